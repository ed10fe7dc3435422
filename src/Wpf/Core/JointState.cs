namespace CMS.Core {
    /// <summary>
    /// Where a joint stands; a name is compared with ReportType.Abbreviation.
    /// </summary>
    public enum JointState {
        Fitup,
        FitupWaiting,
        Weld,
        WeldWaiting,
        WeldingRepair,
        FitupCutOut,
        WeldCutOut,
        RT,
        PT,
        PWHT,
        MT,
        UT,
        Ready
    }
}
