using System;
using System.Linq;
using System.Reflection;
using System.Windows.Forms;
using CMS;
using Infragistics.Win.Misc;
using Infragistics.Win.UltraWinTabControl;
using Infragistics.Win.UltraWinToolbars;

namespace WinForms.Tests
{
    /// <summary>Steps for ProgramRunner.Run that drive the program as a user would.</summary>
    public static class Ui
    {
        /// <summary>Logs in as the seeded administrator and waits for the main window.</summary>
        public static Func<bool>[] LoginAsAdmin()
        {
            return new Func<bool>[]
            {
                () => ProgramRunner.SubmitLogin("admin", "admin123"),
                () => ProgramRunner.Login == null && ProgramRunner.Mdi != null && ProgramRunner.Mdi.Visible
            };
        }

        /// <summary>Raises the ribbon's ToolClick for the tool with this caption, as a click on it does.</summary>
        public static bool Tool(string caption)
        {
            var mdi = ProgramRunner.Mdi;
            var tool = mdi.mainToolBarManager.Tools.OfType<ButtonTool>().First(t => t.CaptionResolved == caption);
            var handler = typeof(MDIForm).GetMethod("mainToolBarsManager_ToolClick", BindingFlags.Instance | BindingFlags.NonPublic);
            Invoke(() => handler.Invoke(mdi, new object[] { mdi.mainToolBarManager, new ToolClickEventArgs(tool) }));
            return true;
        }

        /// <summary>The open MDI child (or owned form) of this type, if any.</summary>
        public static T Child<T>() where T : Form
        {
            return Application.OpenForms.OfType<T>().FirstOrDefault(f => f.Visible);
        }

        /// <summary>Clicks a form's button after this tick, so a modal box it shows runs while the timer ticks.</summary>
        public static bool Click(Form form, string button)
        {
            var b = ProgramRunner.Field<UltraButton>(form, button);
            Invoke(() => b.PerformClick());
            return true;
        }

        /// <summary>Runs an action after this tick returns; its exception fails the test.</summary>
        public static void Invoke(Action action)
        {
            ProgramRunner.Mdi.BeginInvoke((Action)(() =>
            {
                try { action(); }
                catch (TargetInvocationException ex) { ProgramRunner.Fail(ex.InnerException); }
                catch (Exception ex) { ProgramRunner.Fail(ex); }
            }));
        }

        /// <summary>Answers the message box shown now with the button of this text; returns its message.</summary>
        public static string Answer(string button, Action<string> message = null)
        {
            var box = ProgramRunner.MessageBox;
            if (box == null) return null;
            string text = (string)box.GetType().GetField("msgbox_text", BindingFlags.Instance | BindingFlags.NonPublic).GetValue(box);
            var b = Descendants(box).OfType<Button>().FirstOrDefault(x => x.Text.Replace("&", "") == button);
            if (b != null) b.PerformClick(); else box.Close();
            message?.Invoke(text);
            return text;
        }

        /// <summary>Answers every box (Yes to a question), keeping its message, until the form of this type has closed.</summary>
        public static Func<bool> AnswerUntilClosed<T>(System.Collections.Generic.List<string> messages) where T : Form
        {
            return () => { var m = Answer("Yes"); if (m != null) messages.Add(m); return Child<T>() == null && ProgramRunner.MessageBox == null; };
        }

        /// <summary>Types this path into the open-file dialog shown now and presses Open; false while none is shown.</summary>
        public static bool ChooseFile(string path)
        {
            var dialog = Application.OpenForms.Cast<Form>().FirstOrDefault(f => f.Visible && f.GetType().Name == "DialogForm");
            if (dialog == null) return false;
            // Mono's dialog: the file-name box is the one editable combo box (the folder and type boxes are lists).
            Descendants(dialog).OfType<ComboBox>().First(c => c.GetType() == typeof(ComboBox) && c.DropDownStyle == ComboBoxStyle.DropDown).Text = path;
            Descendants(dialog).OfType<Button>().First(b => b.Text.Replace("&", "") == "Open").PerformClick();
            return true;
        }

        /// <summary>Brings the tab holding this control of the form to the front, as a user does before using it.</summary>
        public static void ShowTabOf(Form form, string control)
        {
            Control c = ProgramRunner.Field<Control>(form, control);
            while (c != null && !(c is UltraTabPageControl)) c = c.Parent;
            if (c == null) return;
            Control tabs = c.Parent;
            while (!(tabs is UltraTabControl)) tabs = tabs.Parent;
            ((UltraTabControl)tabs).SelectedTab = ((UltraTabControl)tabs).Tabs.First(t => t.TabPage == c);
        }

        /// <summary>Clicks the editor button of this key at the right of a text editor (on its tab).</summary>
        public static bool ClickEditorButton(Form form, string editor, string key)
        {
            ShowTabOf(form, editor);
            var e = ProgramRunner.Field<Control>(form, editor);
            var b = Descendants(e).OfType<Button>().First(x => (x.Tag as Infragistics.Win.UltraWinEditors.EditorButton)?.Key == key);
            Invoke(() => b.PerformClick());
            return true;
        }

        public static System.Collections.Generic.IEnumerable<Control> Descendants(Control c)
        {
            foreach (Control x in c.Controls)
            {
                yield return x;
                foreach (var y in Descendants(x)) yield return y;
            }
        }
    }
}
