/*
 * Keeps an observable list of the files stored on an FTP server for one document revision, and
 * exposes bindable commands that list, upload, download and delete those files. The constructor
 * reads the FTP address, credentials, host platform and project folder from the database, then
 * builds the AsyncFtpClient and progress reporter that every later operation shares. On a Windows
 * database host, listing uses a per-document folder and upload or delete go through a stored
 * procedure whose result code 250 counts as success; otherwise plain FTP calls work on the
 * Temporary folder. Each operation replaces the shared cancellation source before it starts, and
 * exceptions caught inside the operations end up as text in FTPProgressContent.
 */
using FluentFTP;
using System;
using System.Collections.Generic;
using System.Collections.ObjectModel;
using System.ComponentModel;
using System.Data;
using System.Data.Entity;
using System.Data.SqlClient;
using System.Linq;
using System.Net;
using System.Runtime.CompilerServices;
using System.Threading;
using System.Threading.Tasks;
using System.Windows.Controls;
using System.Windows.Threading;
using Telerik.Windows.Controls;
using Telerik.Windows.Controls.GridView;

namespace CMS.Core
{
    /// <summary>
    /// Deriving from ObservableCollection lets bound grids see rows added, removed or cleared,
    /// while the class's own PropertyChanged event carries the notifications raised through
    /// OnPropertyChanged.
    /// </summary>
    public class DocFileManager : ObservableCollection<FtpResult>,INotifyPropertyChanged
    {
        /// <summary>
        /// Supplies DocNo, Rev, RevSufix and DocID for remote names and listing filters, and
        /// BaseDocument.DocPath as the local download folder.
        /// </summary>
        private Document Document;
        private string LocalSource;

        public AsyncFtpClient Client { get; set; }
        private FtpPermission _UserDocAccess = FtpPermission.None;
        /// <summary>
        /// Filled in the constructor from the SQL Server host platform; true selects the
        /// per-document folder and stored-procedure path in listing, upload and delete.
        /// </summary>
        private bool IsWinOprationSystem = true;
        public bool WriteAccess
        {
            get
            {
                return true;
            }
        }

        /// <summary>
        /// Optional name appended in parentheses to uploaded file names; null or empty adds
        /// nothing.
        /// </summary>
        private string _Oprator;
        public event PropertyChangedEventHandler PropertyChanged;
        /// <summary>
        /// Address of the Servers row named RemoteFTP; also prefixed to remote paths handed to the
        /// stored procedure.
        /// </summary>
        private string FTPServer;
        /// <summary>
        /// Becomes true after a listing finishes; upload lists first while it is false so the
        /// duplicate-name check has rows to compare against.
        /// </summary>
        private bool ListLoaded = false;
        private bool _FTPBussy = false;
        private CMSDBEntities _entities;
        private double _ProgressPrecent;

        /// <summary>
        /// Progress&lt;T&gt; captures the synchronization context current when the constructor runs
        /// and raises OnProgressChanged there.
        /// </summary>
        public IProgress<FtpProgress> MyProgress { get; set; }
        /// <summary>
        /// Replaced by each operation as it starts, so the cancel command reaches only the most
        /// recently started operation.
        /// </summary>
        public CancellationTokenSource CancelationTSource;

        public double ProgerssPrecent
        {
            get { return _ProgressPrecent; }
            private set
            {
                _ProgressPrecent = value;
                OnPropertyChanged("ProgerssPrecent");
            }
        }
        private string ProjectFolderName;

        /// <summary>
        /// Order matters: the server address and credentials must be read before the client is
        /// built from them.
        /// </summary>
        public DocFileManager(Document document, string localSource, CMSDBEntities entities, string Oprator = null)
        {
            _entities = entities;

            _entities.Servers.Load();
            // FirstOrDefault yields null when no server row is named RemoteFTP.
            FTPServer = _entities.Servers.Local.Where(m => m.ServerName == "RemoteFTP").Select(m => m.ServerAddress).FirstOrDefault();
            _Oprator = Oprator;
            Document = document;
            LocalSource = localSource;
            var UserPass = entities.Database.SqlQuery<string>("select dbo.GetFTPUser()").ToList().FirstOrDefault();

            IsWinOprationSystem = entities.Database.SqlQuery<string>("select host_platform as os_type from sys.dm_os_host_info").ToList().FirstOrDefault()=="Windows";
            // The function result is split on '+' into user and password, for example "user+pass"
            // gives "user" and "pass".
            var credential = UserPass.Split('+');
            this.Client = new AsyncFtpClient(FTPServer, new NetworkCredential(credential[0], credential[1]));

            var progressHandler = new Action<FtpProgress>(OnProgressChanged);
            MyProgress = new Progress<FtpProgress>(progressHandler);

            // The first project's abbreviation becomes the root folder of every remote path this
            // class builds.
            ProjectFolderName = _entities.Projects.FirstOrDefault().Abbreviation;
        }

        public DelegateCommand CancelOprationCommand
        {
            get
            {
                // Cancels whichever token source the latest started operation created.
                return new DelegateCommand(new Action<object>((object o) => { CancelationTSource.Cancel(); }));
            }
        }
        public DelegateCommand UploadDocumentToWebCommand
        {
            get
            {
                // Marks the manager busy around the awaited upload; the returned status is not
                // used here.
                return new DelegateCommand(new Action<object>(async (object o) =>
                {
                    FTPBussy = true;
                    var result = await UploadDocumentToWebTaskAsync();
                    FTPBussy = false;
                }));
            }
        }

        /// <summary>
        /// Shows a file picker, renames the chosen file after the document revision, uploads it to
        /// the Temporary folder and adds a row for it. For DocNo "A-100", Rev 2, RevSufix "B",
        /// operator "ops" and a ".pdf" file the name is "A-100-2_B(ops).pdf" and the target
        /// "/PRJ/Temporary/A-100-2_B(ops).pdf" when the project abbreviation is PRJ. Returns
        /// Success when the dialog is cancelled, Skipped for a name already listed, and otherwise
        /// the upload status.
        /// </summary>
        public async Task<FtpStatus> UploadDocumentToWebTaskAsync()
        {
            if(!ListLoaded)
               await UpdateWebFileListAsync();
            
           CancelationTSource = new CancellationTokenSource();
            RadOpenFileDialog openFileDialog = new RadOpenFileDialog();
            FtpStatus Stat = FtpStatus.Success;
            if (openFileDialog.ShowDialog() == true)
            {
                string path = openFileDialog.FileName;
                System.IO.FileInfo fileinfo = new System.IO.FileInfo(path);
                 // Awaiting the dispatcher operation lets the status text update before the
                 // transfer begins.
                 await Dispatcher.CurrentDispatcher.BeginInvoke(new Action(() => { FTPProgressContent = $"Uploading {fileinfo.Name}\n"; }),System.Windows.Threading.DispatcherPriority.Background);

                if (path != null && path!=string.Empty)
                {
                    try
                    {
                        

                        System.IO.FileInfo dialogfile = new System.IO.FileInfo(path);
                        // Concatenating null adds nothing, so a missing suffix or operator drops
                        // its "_" or "(...)" part entirely.
                        string newfilename = Document.BaseDocument.DocNo + "-" + Document.Rev.ToString() + ((Document.RevSufix == null | Document.RevSufix==string.Empty) ? null : "_" + Document.RevSufix) + ((_Oprator == null | _Oprator==string.Empty) ? null : "(" + _Oprator + ")") + dialogfile.Extension;
                        string remotefilename = $@"/{ProjectFolderName}/Temporary/" + newfilename;

                        // The duplicate check compares against the rows currently held, and
                        // returns before any transfer or disconnect.
                        foreach (FtpResult item in this)
                        {
                            if (item.Name == newfilename)
                            {
                                return FtpStatus.Skipped;
                            }
                        }

                        // Overwrites an existing remote file, creates missing remote folders,
                        // skips verification and reports progress through MyProgress.
                        Stat = await Client.UploadFile(dialogfile.FullName, remotefilename, FtpRemoteExists.Overwrite, true, FtpVerify.None, MyProgress, CancelationTSource.Token);
                        await Client.Disconnect(CancelationTSource.Token);
                        if (Stat == FtpStatus.Success)
                        {
                            // Add file to list
                            FtpResult newfile = new FtpResult()
                            {
                                RemotePath = remotefilename,
                                Size = dialogfile.Length,
                                IsDownload = false,
                                Name = newfilename
                            };

                            // On Windows hosts the stored procedure receives the full server path
                            // and DocID; only result code 250 repoints the new row at the
                            // per-document folder, otherwise it keeps the Temporary path.
                            if (IsWinOprationSystem && await DocFileOprationClientLevel(FTPServer + remotefilename, Document.DocID) == 250)
                            {
                                newfile.RemotePath = $@"/{ProjectFolderName}/" + Document.BaseDocument.DocNo + @"/" + newfilename;
                            }



                            // An empty string from the local check means no copy exists in
                            // DocPath, so IsDownload stays false.
                            newfile.LocalPath = CheckLocalFileCopy(newfilename);
                            if (newfile.LocalPath != string.Empty)
                            {
                                newfile.IsDownload = true;
                            }
                            Add(newfile);

                            await Dispatcher.CurrentDispatcher.BeginInvoke(new Action(() => { FTPProgressContent += $"{fileinfo.Name} Uploaded \n"; }), System.Windows.Threading.DispatcherPriority.Background);
                        }

                    }
                    catch (Exception e)
                    {
                        // Replaces, rather than appends to, the accumulated progress text.
                        FTPProgressContent = e.Message;
                    }


                }
            }

            return Stat;

        }

        /// <summary>
        /// Runs DocFileOperationFirstLevel with the path and document id and returns its
        /// ResultCodeFl output. Returns -1 when the call throws or the output cannot be cast to
        /// int, since the cast sits inside the try. Uses the caller's current CancelationTSource
        /// token.
        /// </summary>
        private async Task<int> DocFileOprationClientLevel(string Remotefilename, int Docid)
        {
            SqlParameter paramPath = new SqlParameter("@PathFl", SqlDbType.NVarChar, 200);
            paramPath.Value = Remotefilename;
            SqlParameter paramDocId = new SqlParameter("@DocIDFl", SqlDbType.Int);
            paramDocId.Value = Docid;
            SqlParameter paramResultCode = new SqlParameter("@ResultCodeFl", SqlDbType.Int);
            paramResultCode.Direction = ParameterDirection.Output;
            SqlParameter paramOutVal = new SqlParameter("@OutValFl", SqlDbType.NVarChar, 400);
            paramOutVal.Direction = ParameterDirection.Output;
            int Result = -1;
            try {
                await _entities.Database.ExecuteSqlCommandAsync("EXEC [dbo].[DocFileOperationFirstLevel] @PathFl,@DocIDFl, @ResultCodeFl OUTPUT, @OutValFl OUTPUT", CancelationTSource.Token, paramPath, paramDocId, paramResultCode, paramOutVal);
                Result = (int)paramResultCode.Value;
            }
            catch (Exception e)
            {
                FTPProgressContent = e.Message;
            }
            return Result;
        }

        public DelegateCommand DownloadOneDocumentFilesCommand
        {
            get
            {
                // The async void download is not awaited here; it clears FTPBussy itself when it
                // finishes.
                return new DelegateCommand(new Action<object>((object o) =>
                {
                    FTPBussy = true;
                    DownloadOneDocumentFilesAsync(o as FtpResult);
                }));
            }
        }
        /// <summary>
        /// Downloads one row's remote file into DocPath under the row's Name, leaving an existing
        /// local file untouched, and relists on success so IsDownload and LocalPath are refreshed.
        /// </summary>
        public async void DownloadOneDocumentFilesAsync(FtpResult item)
        {
            CancelationTSource = new CancellationTokenSource();
            try
            {
                var results = await Client.DownloadFile(Document.BaseDocument.DocPath + "\\" + item.Name, item.RemotePath, FtpLocalExists.Skip, FtpVerify.None, MyProgress, CancelationTSource.Token);
                if (results == FtpStatus.Success)
                {
                    await UpdateWebFileListAsync();
                }
            }
            catch (Exception e)
            {
                FTPProgressContent = e.Message;
            }
            FTPBussy = false;
        }

        public DelegateCommand DownloadAllDocumentFilesCommand
        {
            get
            {
                return new DelegateCommand(new Action<object>((object o) =>
                {
                    FTPBussy = true;
                    DownloadAllDocumentFilesAsync();
                }));
            }
        }

        /// <summary>
        /// Downloads every row not yet marked as downloaded into DocPath, existing local files
        /// skipped, then relists.
        /// </summary>
        public async void DownloadAllDocumentFilesAsync()
        {
            CancelationTSource = new CancellationTokenSource();

            try
            {
                IList <FtpResult> notdowanloaded = this.Where(m => m.IsDownload == false).ToList();
                IList<FtpResult> results = await Client.DownloadFiles(Document.BaseDocument.DocPath, notdowanloaded.Select(m=>m.RemotePath), FtpLocalExists.Skip, FtpVerify.None, FtpError.None, CancelationTSource.Token, MyProgress);
            }
            catch (Exception e)
            {
                FTPProgressContent = e.Message;
            }

            // Relisting runs even after a failure, so rows reflect whatever files did arrive.
            await UpdateWebFileListAsync();
            FTPBussy = false;
        }

        public DelegateCommand UpdateWebFileListAsyncCommand
        {

            get
            {
                // Marks the manager busy around the awaited listing.
                return new DelegateCommand(new Action<object>(async (object o) => 
                {
                    FTPBussy = true;
                    await UpdateWebFileListAsync();
                    FTPBussy = false;
                }));
            }
        }

        /// <summary>
        /// Lists the remote folder, keeps entries belonging to the current revision and rebuilds
        /// the collection, flagging those with a local copy. A name is cut at its first '_', '.' or
        /// '(' and compared with DocNo-Rev: with DocNo "A-100" and Rev 2, "A-100-2_B(ops).pdf"
        /// gives "A-100-2" and is kept, while "A-100-3.pdf" gives "A-100-3" and is skipped. Returns
        /// the row count, including after a failure.
        /// </summary>
        public async Task<int> UpdateWebFileListAsync()
        {
            
            CancelationTSource = new CancellationTokenSource();
            try
            {
                FtpListItem[] items = new FtpListItem[Items.Count];
                await Dispatcher.CurrentDispatcher.BeginInvoke(new Action(() => { FTPProgressContent = "Getting List Of Files....\n"; }), System.Windows.Threading.DispatcherPriority.Background);
                if (IsWinOprationSystem)
                {
                    // Windows hosts list the per-document folder under the project root.
                    items = await Client.GetListing($@"/{ProjectFolderName}/" + Document.BaseDocument.DocNo, CancelationTSource.Token);
                }
                else
                {
                    // Other hosts list the shared Temporary folder.
                    items = await Client.GetListing($@"/{ProjectFolderName}/Temporary", CancelationTSource.Token);
                }

                await Client.Disconnect(CancelationTSource.Token);

                // Rows are cleared only after a listing arrives, so a failed listing leaves the
                // previous rows in place.
                Clear();
                foreach (FtpListItem item in items)
                {
                    int nameEnd = item.Name.IndexOfAny(new char[] { '_', '.', '(' });
                    string docRev = nameEnd < 0 ? item.Name : item.Name.Substring(0, nameEnd);
                    if (docRev != Document.BaseDocument.DocNo + "-" + Document.Rev.ToString())
                    {
                        continue;
                    }
                    else
                    {
                        // RemotePath comes from the server's full name, which the download methods
                        // use as the source path.
                        FtpResult file = new FtpResult() { Name = item.Name, Size = item.Size, RemotePath = item.FullName, Type = item.Type };

                        string localfilename = CheckLocalFileCopy(item.Name);

                        if (localfilename != string.Empty)
                        {
                            file.IsDownload = true;
                            file.LocalPath = localfilename;
                        }
                        Add(file);
                    }
                }

                await Dispatcher.CurrentDispatcher.BeginInvoke(new Action(() => { FTPProgressContent += $"{Count} Flie Listed\n"; }), DispatcherPriority.Background);
                // Set only when the listing completed without an exception.
                ListLoaded = true;
            }
            catch (Exception e)
            {
                FTPProgressContent = e.Message;

            }
            return Count;
        }

        /// <summary>
        /// Returns the full path of a file in DocPath whose name matches exactly, case-sensitive by
        /// string equality, or an empty string when there is none or the folder does not exist.
        /// </summary>
        public string CheckLocalFileCopy(string FileName)
        {
            System.IO.DirectoryInfo LocalDir = new System.IO.DirectoryInfo(Document.BaseDocument.DocPath);
            if (LocalDir.Exists) //Check for local copy
            {

                IList<System.IO.FileInfo> localfiles = LocalDir.GetFiles().ToList();
                foreach (System.IO.FileInfo localfile in localfiles)
                {
                    if (localfile.Name == FileName)
                        return localfile.FullName;
                }
            }
            return string.Empty;
        }
        string _FTPProgressContent;
        /// <summary>
        /// Status text bound by the UI; operations assign it to start a new message or append with
        /// += to extend one.
        /// </summary>
        public string FTPProgressContent
        {
            get { return _FTPProgressContent; }
            private set
            {
                _FTPProgressContent = value;
                OnPropertyChanged("FTPProgressContent");
            }
        }

        public DelegateCommand DeleteWebItemCommand
        {
            get
            {
                // Deletion runs in the dialog's Closed callback, and only when the user confirms.
                return new DelegateCommand(new Action<object>((object o) =>
                {
                    DialogParameters d = new DialogParameters
                    {
                        Content = "Are you sure?",
                        Header = "Login",
                        Closed = async (s, e) =>
                        {
                            if (e.DialogResult == true)
                            {
                                FTPBussy = true;
                                await DeleteWebItem(o as FtpResult);
                                FTPBussy = false;
                            }
                        }
                    };
                    Telerik.Windows.Controls.RadWindow.Confirm(d);

                   
                }));
            }
        }


        /// <summary>
        /// On Windows hosts the stored procedure is called with the full server path and the row is
        /// removed only for result code 250; other hosts delete over FTP, disconnect and then
        /// remove the row.
        /// </summary>
        public async Task DeleteWebItem(FtpResult item)
        {
            await Dispatcher.CurrentDispatcher.BeginInvoke(new Action(() => { FTPProgressContent = "Deleting " + item.Name + "\n"; }), System.Windows.Threading.DispatcherPriority.Background);
            CancelationTSource = new CancellationTokenSource();
            try
            {
                if (IsWinOprationSystem)
                {
                    var OperS = await DocFileOprationClientLevel(FTPServer + item.RemotePath, Document.DocID);
                    if (OperS == 250)
                    {
                        Remove(item);
                    }
                }
                else
                {
                    await Client.DeleteFile(item.RemotePath, CancelationTSource.Token);
                    await Client.Disconnect(CancelationTSource.Token);
                    Remove(item);
                }


                await Dispatcher.CurrentDispatcher.BeginInvoke(new Action(() => { FTPProgressContent += item.Name + " Deleted\n"; }), System.Windows.Threading.DispatcherPriority.Background);

            }
            catch (Exception e)
            {
                FTPProgressContent = e.Message;
            }
        }

        /// <summary>
        /// The handler is copied to a local first so a subscriber leaving between the null check
        /// and the call cannot cause a null invocation.
        /// </summary>
        public void OnPropertyChanged([CallerMemberName] string memberName = "")
        {
            PropertyChangedEventHandler handler = PropertyChanged;
            if (handler != null)
            {

                handler(this, new PropertyChangedEventArgs(memberName));
            }
        }

        public bool FTPBussy
        {
            get { return _FTPBussy; }
            // Raises the notification on every assignment, even when the value is unchanged.
            set { _FTPBussy = value; OnPropertyChanged("FTPBussy"); }
        }

        /// <summary>
        /// Queues, at Background priority, an update of the percentage and a status text of speed,
        /// ETA and both paths; this replaces messages such as "Uploading ..." while a transfer
        /// runs.
        /// </summary>
        public void OnProgressChanged(FtpProgress e)
        {
            Dispatcher.CurrentDispatcher.BeginInvoke(new Action(() =>
            {
                ProgerssPrecent = e.Progress;
                FTPProgressContent = $"Speed: {e.TransferSpeedToString()}\nEstimate Time: {e.ETA.ToString()}\nRemote File: {e.RemotePath}\nLocal File: {e.LocalPath}\n";
            }), DispatcherPriority.Background);
        }
    }
}
