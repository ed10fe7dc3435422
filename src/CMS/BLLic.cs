/*
 * Supplies a component-model license provider that grants a license only before a fixed cutoff.
 * The constructor compares the current time with the cutoff once and stores the outcome, and
 * GetLicense then returns a CMSLicense or null from that stored flag. A private helper runs a
 * query against a named table and column, bracket-quoting both names.
 */
using Telerik.Windows.Controls;
using System;
using System.ComponentModel;
using System.Data.SqlClient;
using System.Linq;
using System.Windows;

namespace CMS
{
    public class  CMSLicenseProvider : LicenseProvider
    {
        /// <summary>
        /// Set only by the constructor and read by GetLicense, so a provider created before the
        /// cutoff keeps granting licenses after it passes.
        /// </summary>
        public bool certificate = true;
        public CMSLicenseProvider ()
        {
            // Past the cutoff, an alert is shown during construction and the flag is cleared.
            if (DateTime.Now > new DateTime (2026, 12, 13))
            { RadWindow.Alert("License Error");

                certificate = false;
            }
            else
                certificate = true;
        }
        
        private bool CheckEntryDates(string TableName, string ColumnName, int AdditionDays)
        {
            ViewModel model = ( (App)(System.Windows.Application.Current)).MainWindow.DataContext as ViewModel;

            // Compares the column with now plus AdditionDays days; SQL Server adds an integer to a
            // datetime as whole days, so 30 gives GetDate()+30.
            var s = "SELECT * FROM "+QuoteIdentifier(TableName)+ " where "+ QuoteIdentifier(ColumnName)+" > GetDate()+"+AdditionDays.ToString();
            if ( model.CMSDB.Database.ExecuteSqlCommand(s) > 0 )
            {
                return true;
            }
            else
                return false;
        }

        private static string QuoteIdentifier(string name)
        {
            // Quotes each dot-separated part and doubles any closing bracket: "dbo.Orders" becomes
            // "[dbo].[Orders]", "a]b" becomes "[a]]b]", and null becomes "[]".
            return string.Join(".", (name ?? string.Empty).Split('.').Select(part => "[" + part.Replace("]", "]]") + "]"));
        }


        public override License GetLicense(LicenseContext context, Type type, object instance, bool allowExceptions)
        {
            if (certificate)
            {
                CMSLicense license = new CMSLicense();

                return license;
            }
            else
                return null;
        }

    }

    public class CMSLicense : License
    {
        public override string LicenseKey => "ex";

        public override void Dispose()
        {
        }
    }
}
