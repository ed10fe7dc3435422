/*
 * Code-behind for the ReferView user control, whose constructor only builds the UI declared in its
 * XAML.
 */
using System.Dynamic;
using System.Windows;
using System.Windows.Controls;
using Telerik.Windows.Controls.GridView;

namespace CMS.Views
{
    /// <summary>
    /// ReferView.xaml 的交互逻辑
    /// </summary>
    public partial class ReferView : UserControl
    {
        public ReferView()
        {
            InitializeComponent();
        }
    }
}
