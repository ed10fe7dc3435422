/*
 * Code-behind for the TaskView user control; construction just loads its XAML-declared UI.
 */
using System.Windows.Controls;

namespace CMS.Views
{
    /// <summary>
    /// TaskView.xaml 的交互逻辑
    /// </summary>
    public partial class TaskView : UserControl
    {
        public TaskView()
        {
            InitializeComponent();
        }
    }
}
