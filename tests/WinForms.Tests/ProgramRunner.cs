using System;
using System.Collections.Generic;
using System.Data.SQLite;
using System.IO;
using System.Linq;
using System.Reflection;
using System.Threading;
using System.Windows.Forms;
using CMS;
using Infragistics.Win.Misc;
using Infragistics.Win.UltraWinEditors;

namespace WinForms.Tests
{
    /// <summary>
    /// Starts the program as its Main does (MDIForm, which shows LoginForm modally) on an STA thread,
    /// and drives it from a timer on that thread: each tick runs the next step once it is ready.
    /// A fresh database is made from the SELRADEX schema and seed rows once per test run.
    /// </summary>
    public static class ProgramRunner
    {
        private static readonly object _lock = new object();
        private static bool _dbReady;

        public static void EnsureDatabase()
        {
            lock (_lock)
            {
                if (_dbReady) return;
                string dir = Path.Combine(Path.GetTempPath(), "winforms-tests-" + Guid.NewGuid().ToString("N"));
                Directory.CreateDirectory(dir);
                AppDomain.CurrentDomain.SetData("DataDirectory", dir);
                SELRADEX.ServerData.SELRADEXEntities.EnsureDatabase();
                // A second user who may view only two of the ribbon's menus.
                using (var connection = new SQLiteConnection("Data Source=" + Path.Combine(dir, "selradex.db")))
                {
                    connection.Open();
                    Exec(connection, "INSERT INTO selradex_user_master (ID, Name, LoginID, Password, AccessType, UserTypeID, IsActive) VALUES (@id, @name, @login, @pwd, 2, 1, 1)",
                        ("@id", 50), ("@name", "Credit Clerk"), ("@login", "clerk"), ("@pwd", "clerk123"));
                    Exec(connection, "INSERT INTO selradex_user_menu_priviledge (UserID, MenuID, IsView, IsAdd, IsEdit, IsDelete, IsPrint) SELECT 50, ID, @view, 0, 0, 0, 0 FROM selradex_menu_master WHERE Name IN (@m1, @m2)",
                        ("@view", 1), ("@m1", "Credit Limit Request"), ("@m2", "Creditlimit History"));
                    Exec(connection, "INSERT INTO selradex_user_menu_priviledge (UserID, MenuID, IsView, IsAdd, IsEdit, IsDelete, IsPrint) SELECT 50, ID, @view, 0, 0, 0, 0 FROM selradex_menu_master WHERE Name = @m1",
                        ("@view", 0), ("@m1", "Credit Limit Approval"));
                }
                _dbReady = true;
            }
        }

        private static void Exec(SQLiteConnection connection, string sql, params (string, object)[] args)
        {
            using (var command = connection.CreateCommand())
            {
                command.CommandText = sql;
                foreach (var a in args) command.Parameters.AddWithValue(a.Item1, a.Item2);
                command.ExecuteNonQuery();
            }
        }

        /// <summary>
        /// Runs Program.Main; each step is tried on every tick until it returns true, then the next.
        /// After the last step the program is closed. Rethrows a step's exception.
        /// </summary>
        private static Exception failure;

        /// <summary>Ends the run with this exception (for actions run outside a step).</summary>
        public static void Fail(Exception ex)
        {
            if (failure == null) failure = ex;
        }

        // Every run uses one STA thread: Mono's WinForms keeps per-process state (the synchronization
        // context BackgroundWorker reports through) tied to the first thread that shows a form.
        private static readonly System.Collections.Concurrent.BlockingCollection<Action> _runs = new System.Collections.Concurrent.BlockingCollection<Action>();
        private static Thread _uiThread;

        private static void StartUiThread()
        {
            lock (_lock)
            {
                if (_uiThread != null) return;
                _uiThread = new Thread(() =>
                {
                    // An exception a handler lets out fails the test instead of showing Mono's dialog.
                    Application.ThreadException += (s, e) => Fail(e.Exception);
                    foreach (var run in _runs.GetConsumingEnumerable()) run();
                }) { IsBackground = true };
                _uiThread.SetApartmentState(ApartmentState.STA);
                _uiThread.Start();
            }
        }

        public static void Run(params Func<bool>[] steps)
        {
            EnsureDatabase();
            StartUiThread();
            failure = null;
            var done = new ManualResetEventSlim();
            _runs.Add(() =>
            {
                int index = 0;
                var timer = new System.Windows.Forms.Timer { Interval = 100 };
                DateTime deadline = DateTime.Now.AddSeconds(30);
                timer.Tick += (s, e) =>
                {
                    if (failure != null) index = steps.Length;
                    if (index >= steps.Length) { CloseNext(); return; }
                    try
                    {
                        if (DateTime.Now > deadline) throw new TimeoutException("step " + index + " did not complete");
                        if (steps[index]()) index++;
                    }
                    catch (Exception ex)
                    {
                        Fail(ex is TargetInvocationException && ex.InnerException != null ? ex.InnerException : ex);
                        index = steps.Length;
                    }
                };
                timer.Start();
                try
                {
                    MethodInfo main = typeof(MDIForm).Assembly.EntryPoint;
                    main.Invoke(null, main.GetParameters().Length == 0 ? null : new object[] { new string[0] });
                }
                catch (Exception ex) { Fail(ex); }
                finally
                {
                    timer.Dispose();
                    done.Set();
                }
            });
            if (!done.Wait(TimeSpan.FromSeconds(120))) throw new TimeoutException("the program did not end");
            if (failure != null) throw new Exception("step failed: " + failure.Message, failure);
        }

        /// <summary>
        /// Ends the program one window a tick, as a user would: a message box is closed, the
        /// login dialog by its Close button (which closes the main window too), else the main window.
        /// </summary>
        private static void CloseNext()
        {
            var box = MessageBox;
            if (box != null) { box.Close(); return; }
            // Modal dialogs, then windows owned by a form (such as a report preview).
            var dialog = Application.OpenForms.Cast<Form>().LastOrDefault(f => f.Visible && (f.Modal || f.Owner != null) && !(f is LoginForm));
            if (dialog != null) { dialog.Close(); return; }
            var login = Login;
            if (login != null) { Field<UltraButton>(login, "uBtnClose").PerformClick(); return; }
            var mdi = Mdi;
            if (mdi != null) { mdi.Close(); return; }
            Application.ExitThread();
        }

        /// <summary>The main window (while the login dialog is up it is not yet among the open forms).</summary>
        public static MDIForm Mdi
        {
            get { return Application.OpenForms.OfType<MDIForm>().FirstOrDefault() ?? Login?.Owner as MDIForm; }
        }

        public static LoginForm Login { get { return Application.OpenForms.OfType<LoginForm>().FirstOrDefault(f => f.Visible); } }

        /// <summary>The message box shown now, if any (Mono shows it as a form of its own).</summary>
        public static Form MessageBox
        {
            get { return Application.OpenForms.Cast<Form>().FirstOrDefault(f => f.Visible && f.GetType().Name == "MessageBoxForm"); }
        }

        public static T Field<T>(object owner, string name)
        {
            return (T)owner.GetType().GetField(name, BindingFlags.Instance | BindingFlags.NonPublic | BindingFlags.Public).GetValue(owner);
        }

        /// <summary>Types the credentials into the login dialog and presses Submit.</summary>
        public static bool SubmitLogin(string login, string password)
        {
            var form = Login;
            if (form == null) return false;
            Field<UltraTextEditor>(form, "txtLoginid").Text = login;
            Field<UltraTextEditor>(form, "txtPassword").Text = password;
            var submit = Field<UltraButton>(form, "uBtnSubmit");
            // Clicked after this tick returns: a message box it shows runs its own modal loop, in
            // which the timer must keep ticking.
            form.BeginInvoke((Action)(() => submit.PerformClick()));
            return true;
        }
    }
}
