namespace CMS.Core.Piping
{
    /// <summary>
    /// Named by WelderView's alias "ViewModel". Inside namespace CMS.Views.Piping the name
    /// ViewModel resolves to CMS.ViewModel first, so the view works on the main view model and
    /// nothing uses this class's members.
    /// </summary>
    public class WelderViewModel
    {
    }
}
