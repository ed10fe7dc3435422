// Stand-in for the SqlServerTypes loader that the Microsoft.SqlServer.Types package adds as source: there are no native SQL Server type libraries to load here.
using System;

namespace SqlServerTypes
{
    /// <summary>
    /// Utility methods related to CLR Types for SQL Server
    /// </summary>
    public static class Utilities
    {
        /// <summary>
        /// Loads the required native assemblies for the current architecture (x86 or x64)
        /// </summary>
        /// <param name="rootApplicationPath">
        /// Root path of the current application.
        /// </param>
        public static void LoadNativeAssemblies(string rootApplicationPath)
        {
            // Nothing native ships with the program on this platform; the data layer needs no SQL Server types.
        }
    }
}
