/*
 * Code-behind for a SyntaxEditor view that adds C# syntax tagging once the editor control has
 * loaded, using the editor's tagger registry.
 */
using Telerik.Windows.Controls.SyntaxEditor.Tagging.Taggers;

namespace CMS.Views
{
    /// <summary>
    /// CodeEditorView.xaml 的交互逻辑
    /// </summary>
    public partial class CodeEditorView
    {
        public CodeEditorView()
        {
            InitializeComponent();
        }

        private void syntaxEditor_Loaded(object sender, System.Windows.RoutedEventArgs e)
        {
            // Each Loaded event creates a new C# tagger bound to this editor and registers it.
            CSharpTagger csharpTagger = new CSharpTagger(syntaxEditor);
            syntaxEditor.TaggersRegistry.RegisterTagger(csharpTagger);
        }
    }
}
