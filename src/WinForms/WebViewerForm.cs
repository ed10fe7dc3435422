using System;
using System.IO;
using System.Net;
using System.Drawing;
using System.Windows.Forms;

namespace CMS
{
    /// <summary>
    /// Shows an uploaded document (a photo or a scanned file) read from the image storage by its URL.
    /// </summary>
    public class WebViewerForm : Form
    {
        private PictureBox uPicImageFile;
        private string _Url;

        public string Url
        {
            get { return this._Url; }
            set
            {
                this._Url = value;
                WebRequest request = WebRequest.Create(value);
                using (WebResponse response = request.GetResponse())
                using (Stream stream = response.GetResponseStream())
                using (MemoryStream ms = new MemoryStream())
                {
                    stream.CopyTo(ms);
                    ms.Position = 0;
                    // Throws ArgumentException for a file that is not an image; the callers show
                    // "Invalid File Format" then.
                    this.uPicImageFile.Image = new Bitmap(ms);
                }
            }
        }

        public WebViewerForm()
        {
            InitializeComponent();
        }

        private void InitializeComponent()
        {
            this.uPicImageFile = new PictureBox();
            this.SuspendLayout();
            // 
            // uPicImageFile
            // 
            this.uPicImageFile.Dock = DockStyle.Fill;
            this.uPicImageFile.Name = "uPicImageFile";
            this.uPicImageFile.SizeMode = PictureBoxSizeMode.Zoom;
            // 
            // WebViewerForm
            // 
            this.ClientSize = new Size(800, 600);
            this.Controls.Add(this.uPicImageFile);
            this.Name = "WebViewerForm";
            this.StartPosition = FormStartPosition.CenterParent;
            this.ResumeLayout(false);
        }
    }
}
