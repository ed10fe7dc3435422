using System;
using System.ComponentModel;
using System.Windows;

namespace CMS
{
    /// <summary>
    /// Starts the part: checks the licence, then opens the main window on a ViewModel for the
    /// signed-in user.
    /// </summary>
    [LicenseProvider(typeof(CMSLicenseProvider))]
    public partial class App : Application
    {
        protected override void OnStartup(StartupEventArgs e)
        {
            base.OnStartup(e);
            // Throws LicenseException when the provider gives no licence.
            LicenseManager.Validate(typeof(App), this);
            AppDomain.CurrentDomain.SetData("DataDirectory", AppDomain.CurrentDomain.BaseDirectory);
            MainWindow window = new MainWindow();
            window.DataContext = new ViewModel(Environment.UserName);
            window.Show();
        }
    }
}
