using System.IO;
using System.Reflection;

namespace SELRADEX.Utils
{
    /// <summary>The application's style library (an Infragistics .isl), embedded in this assembly.</summary>
    public static class StyleLibrary
    {
        public static Stream CMSIsl
        {
            get { return Assembly.GetExecutingAssembly().GetManifestResourceStream("SELRADEX.Utils.CMS.isl"); }
        }
    }
}
