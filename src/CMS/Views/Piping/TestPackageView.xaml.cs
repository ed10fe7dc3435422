using CMS.Core;
using CMS.Core.Control;
using System;
using System.Windows;
using Telerik.ReportViewer.Wpf;
using Telerik.Windows.Controls;
using Telerik.Windows.Controls.GridView;
using Telerik.Windows.Controls.Navigation;
using Telerik.Windows.Data;

namespace CMS.Views.Piping
{
    public partial class TestPackageView : System.Windows.Controls.UserControl
    {
        public TestPackageView()
        {
            InitializeComponent();
        }


        private void PackageTestGrid_AddingNewDataItem(object sender, GridViewAddingNewEventArgs e)
        {
            try
            {
                DataGridView grid = sender as DataGridView;
                // Create on the set builds an entity from the context rather than with new. The
                // package is null if the grid's DataContext isn't a TestPackage.
                PackageTest packageTest = (this.DataContext as ViewModel).CMSDB.PackageTests.Create();
                packageTest.TestPackage = (grid).DataContext as TestPackage;
                e.NewObject = packageTest;
            }
            catch (Exception)
            {
                throw;
            }
        }
    }
}
