/*
 * Code-behind for a WPF UserControl whose constructor only loads its markup-defined content.
 */
using CMS.Core;
using System.Windows;
using System.Windows.Controls;
using Telerik.Windows.Controls;
using System.Data.Entity;
using System.Windows.Markup;

namespace CMS
{
    /// <summary>
    /// Interaction logic for ManagerView.xaml
    /// </summary>
    public partial class ManagerView : UserControl
    {


        public ManagerView()
        {
            
            // Creates the named elements from the XAML, so they exist only after this call.
            InitializeComponent();
        }
     
    }



}
