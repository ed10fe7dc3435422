namespace CMS.Properties
{
    /// <summary>
    /// The part's settings; values in App.config (userSettings/CMS.Properties.Settings).
    /// </summary>
    internal sealed partial class Settings : global::System.Configuration.ApplicationSettingsBase
    {
        private static Settings defaultInstance = ((Settings)(global::System.Configuration.ApplicationSettingsBase.Synchronized(new Settings())));

        public static Settings Default
        {
            get { return defaultInstance; }
        }

        /// <summary>
        /// Local folder of the documents' files (welder photos in its Image folder).
        /// </summary>
        [global::System.Configuration.UserScopedSettingAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("Documents")]
        public string LocaDocPath
        {
            get { return ((string)(this["LocaDocPath"])); }
            set { this["LocaDocPath"] = value; }
        }

        /// <summary>
        /// Refresh tables when the server reports a change (SqlDependency).
        /// </summary>
        [global::System.Configuration.UserScopedSettingAttribute()]
        [global::System.Configuration.DefaultSettingValueAttribute("False")]
        public bool AutoTableRefresh
        {
            get { return ((bool)(this["AutoTableRefresh"])); }
            set { this["AutoTableRefresh"] = value; }
        }
    }
}
