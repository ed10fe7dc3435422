/*
 * Main window. Each tool button passes its bound GetUserTools_Result to the ViewModel's RunTool,
 * and any exception from that run is shown in an alert instead of ending the program.
 */
using CMS.Core;
using System;
using System.Windows;
using Telerik.Windows.Controls;

namespace CMS
{
    public partial class MainWindow : Window
    {
        public MainWindow()
        {
            InitializeComponent();
        }

        private void ToolButton_Click(object sender, RoutedEventArgs e)
        {
            try
            {
                (DataContext as ViewModel).RunTool((sender as FrameworkElement).DataContext as GetUserTools_Result);
            }
            catch (Exception ex)
            {
                RadWindow.Alert(ex.Message);
            }
        }
    }
}
