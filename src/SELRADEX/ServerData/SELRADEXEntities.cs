/*
 * Maps the program's SQLite database as an Entity Framework 6 Code First context and makes sure
 * the database file exists before first use. Each new context calls EnsureDatabase, which runs at
 * most once per process behind a static lock and flag: it reads the data source from the
 * "SELRADEXEntities" connection string, expands |DataDirectory|, and, only if no file is found
 * there, runs the embedded selradex.sql script into a temporary file and then moves that file into
 * place. OnModelCreating then describes the keys and links between the existing tables, and the
 * DbSet properties expose them for queries. The database initializer is switched off, so the
 * shipped script is the only thing that ever creates the schema.
 */
using System;
using System.Configuration;
using System.Data.Entity;
using System.Data.Entity.ModelConfiguration.Conventions;
using System.Data.SQLite;
using System.IO;
using System.Reflection;

namespace SELRADEX.ServerData
{
    /// <summary>
    /// The SELRADEX database: Code First mapping to the existing tables (schema in selradex.sql).
    /// The connection string "SELRADEXEntities" names an SQLite file; when the file is missing it is
    /// created from the schema and seed rows shipped with this assembly.
    /// </summary>
    public partial class SELRADEXEntities : DbContext
    {
        /// <summary>
        /// Serializes EnsureDatabase, so two contexts built at the same moment on different threads
        /// cannot both start creating the file.
        /// </summary>
        private static readonly object _lock = new object();
        /// <summary>
        /// Set only after the file is known to exist. If creation throws, it stays false and the
        /// next context retries. Once it is true, a file deleted later is not recreated in this
        /// process.
        /// </summary>
        private static bool _ready;

        /// <summary>
        /// Passing a null initializer stops Entity Framework from checking, creating or migrating
        /// the schema. Every table must therefore already come from selradex.sql.
        /// </summary>
        static SELRADEXEntities()
        {
            Database.SetInitializer<SELRADEXEntities>(null);
        }

        /// <summary>
        /// The base constructor only records the connection and opens nothing. Calling
        /// EnsureDatabase afterwards still creates the file before any query or save touches it.
        /// </summary>
        public SELRADEXEntities() : base("name=SELRADEXEntities")
        {
            EnsureDatabase();
        }

        /// <summary>Creates the database file from selradex.sql when it does not exist yet.</summary>
        public static void EnsureDatabase()
        {
            lock (_lock)
            {
                // This is the fast path once the database is ready. It stays inside the lock, so a
                // thread that was waiting sees the flag set by the thread that built the file.
                if (_ready) return;
                var setting = ConfigurationManager.ConnectionStrings["SELRADEXEntities"];
                if (setting == null) throw new ConfigurationErrorsException("Connection string 'SELRADEXEntities' is missing.");
                // Parsed so that DataSource, the file path, can be read apart from any other
                // settings in the string.
                var builder = new SQLiteConnectionStringBuilder(setting.ConnectionString);
                // |DataDirectory| is the program's folder unless the host names another.
                var dataDirectory = AppDomain.CurrentDomain.GetData("DataDirectory") as string;
                // Writing the folder back means any later expansion of the same token reads the
                // same folder this method checks.
                if (string.IsNullOrEmpty(dataDirectory))
                    AppDomain.CurrentDomain.SetData("DataDirectory", dataDirectory = AppDomain.CurrentDomain.BaseDirectory);
                // The trailing separator is trimmed and one is added, so the folder may be stored
                // with or without it. For example, "C:\App" or "C:\App\" with
                // "|DataDirectory|selradex.db" both give "C:\App\selradex.db". A data source
                // without the token is used as written, and a relative one resolves against the
                // current directory.
                var path = builder.DataSource.Replace("|DataDirectory|", dataDirectory.TrimEnd('/', '\\') + Path.DirectorySeparatorChar);
                // Only a missing file triggers creation. An existing file is used as it is, even
                // if it is empty or has different tables.
                if (!File.Exists(path))
                {
                    string script;
                    // The script is an embedded resource under this exact name. If the name is not
                    // found, GetManifestResourceStream returns null and the StreamReader
                    // constructor throws ArgumentNullException.
                    using (var stream = Assembly.GetExecutingAssembly().GetManifestResourceStream("SELRADEX.selradex.sql"))
                    using (var reader = new StreamReader(stream))
                        script = reader.ReadToEnd();
                    // GetFullPath comes first, so that a bare file name still yields a folder.
                    // GetDirectoryName of a bare name alone would be empty, and CreateDirectory
                    // rejects an empty path.
                    var dir = Path.GetDirectoryName(Path.GetFullPath(path));
                    if (!Directory.Exists(dir)) Directory.CreateDirectory(dir);
                    // Built under another name and moved into place, so a failed start leaves no half-made database.
                    var temporary = path + ".new";
                    // A leftover file from an earlier failed run is removed, so the script runs
                    // against an empty database rather than on top of partly created tables.
                    if (File.Exists(temporary)) File.Delete(temporary);
                    using (var connection = new SQLiteConnection("Data Source=" + temporary))
                    {
                        // Opening a connection to a file that does not exist makes SQLite create
                        // it empty.
                        connection.Open();
                        using (var command = connection.CreateCommand())
                        {
                            command.CommandText = script;
                            // The whole script goes through in one command. A failing statement
                            // throws out of this method, which leaves the temporary file behind
                            // and _ready false.
                            command.ExecuteNonQuery();
                        }
                    }
                    // Releases pooled connections that could still hold the temporary file open,
                    // since on Windows an open file cannot be moved.
                    SQLiteConnection.ClearAllPools();
                    // File.Move throws if something already exists at path. The lock only covers
                    // threads of this process.
                    File.Move(temporary, path);
                }
                _ready = true;
            }
        }

        /// <summary>
        /// Entity Framework calls this once per context type in an AppDomain and caches the
        /// resulting model, so changes here take effect only on a new process.
        /// </summary>
        protected override void OnModelCreating(DbModelBuilder modelBuilder)
        {
            // Without pluralization, each class name is used as its table name exactly, e.g.
            // selradex_module_master rather than selradex_module_masters, matching the existing
            // schema.
            modelBuilder.Conventions.Remove<PluralizingTableNameConvention>();
            // A view has no primary key, so JuniorID is declared as one. Rows that share a
            // JuniorID would be returned as one entity.
            modelBuilder.Entity<selradex_uvw_junior_sales_executive>().HasKey(e => e.JuniorID);
            // HasRequired makes ModuleID a non-null foreign key. WithMany() with no argument adds
            // no collection on the module side.
            modelBuilder.Entity<selradex_menu_master>().HasRequired(e => e.selradex_module_master).WithMany().HasForeignKey(e => e.ModuleID);
            // This link fills the user's selradex_user_menu_priviledge collection, which is why it
            // names the inverse property, unlike the menu link below.
            modelBuilder.Entity<selradex_user_menu_priviledge>().HasRequired(e => e.selradex_user_master).WithMany(p => p.selradex_user_menu_priviledge).HasForeignKey(e => e.UserID);
            modelBuilder.Entity<selradex_user_menu_priviledge>().HasRequired(e => e.selradex_menu_master).WithMany().HasForeignKey(e => e.MenuID);
            // HasOptional lets StateID be null, so an inventory row may have no state.
            modelBuilder.Entity<selradex_inventory_master>().HasOptional(e => e.selradex_state_master).WithMany().HasForeignKey(e => e.StateID);
            // Self-reference: an employee's SeniorID points to another employee row and may be
            // null at the top of the chain.
            modelBuilder.Entity<selradex_employee_master>().HasOptional(e => e.selradex_employee_master_senior).WithMany().HasForeignKey(e => e.SeniorID);
            modelBuilder.Entity<selradex_employee_inventory>().HasRequired(e => e.selradex_employee_master).WithMany(p => p.selradex_employee_inventory).HasForeignKey(e => e.EmployeeID);
            modelBuilder.Entity<selradex_employee_inventory>().HasRequired(e => e.selradex_inventory_master).WithMany().HasForeignKey(e => e.InventoryID);
            modelBuilder.Entity<selradex_district_master>().HasOptional(e => e.selradex_state_master).WithMany().HasForeignKey(e => e.StateID);
            modelBuilder.Entity<selradex_location_master>().HasOptional(e => e.selradex_district_master).WithMany().HasForeignKey(e => e.DistrictID);
            modelBuilder.Entity<selradex_product_master>().HasRequired(e => e.selradex_product_category_master).WithMany().HasForeignKey(e => e.CategoryID);
            modelBuilder.Entity<selradex_customer_master>().HasOptional(e => e.selradex_location_master).WithMany().HasForeignKey(e => e.LocationID);
            modelBuilder.Entity<selradex_customer_master>().HasOptional(e => e.selradex_inventory_master).WithMany().HasForeignKey(e => e.InventoryID);
            // Customers and distributors both point to a junior employee through
            // JuniorRepresentativeID, each as a separate optional link.
            modelBuilder.Entity<selradex_customer_master>().HasOptional(e => e.selradex_employee_master_junior).WithMany().HasForeignKey(e => e.JuniorRepresentativeID);
            modelBuilder.Entity<selradex_customer_ledger_master>().HasRequired(e => e.selradex_customer_master).WithMany(p => p.selradex_customer_ledger_master).HasForeignKey(e => e.CustomerID);
            modelBuilder.Entity<cms_customer_creditlimit>().HasRequired(e => e.selradex_customer_master).WithMany(p => p.cms_customer_creditlimit).HasForeignKey(e => e.CustomerID);
            // The requester and the verifier are two separate optional links to the employee
            // table. Each has its own foreign key and no inverse, so the two are never mixed up.
            modelBuilder.Entity<cms_customer_creditlimit>().HasOptional(e => e.selradex_employee_master_requester).WithMany().HasForeignKey(e => e.RequestedBy);
            modelBuilder.Entity<cms_customer_creditlimit>().HasOptional(e => e.selradex_employee_master_verifier).WithMany().HasForeignKey(e => e.VerifierID);
            modelBuilder.Entity<cms_distributor_master>().HasOptional(e => e.selradex_employee_master_junior).WithMany().HasForeignKey(e => e.JuniorRepresentativeID);
            modelBuilder.Entity<cms_distributor_master>().HasOptional(e => e.selradex_customer_master).WithMany().HasForeignKey(e => e.CustomerID);
            // The plant and postal addresses each have their own district and state links. Four
            // distinct foreign keys are needed, because one navigation per column keeps them
            // apart.
            modelBuilder.Entity<cms_distributor_addressinfo>().HasOptional(e => e.selradex_district_master_plantaddress).WithMany().HasForeignKey(e => e.PlantAddressDistrictID);
            modelBuilder.Entity<cms_distributor_addressinfo>().HasOptional(e => e.selradex_state_master_plantaddress).WithMany().HasForeignKey(e => e.PlantAddressStateID);
            modelBuilder.Entity<cms_distributor_addressinfo>().HasOptional(e => e.selradex_district_master_postaladdress).WithMany().HasForeignKey(e => e.PostalAddressDistrictID);
            modelBuilder.Entity<cms_distributor_addressinfo>().HasOptional(e => e.selradex_state_master_postaladdress).WithMany().HasForeignKey(e => e.PostalAddressStateID);
            modelBuilder.Entity<cms_distributor_sales_plan>().HasOptional(e => e.selradex_product_master).WithMany().HasForeignKey(e => e.ProductID);
            // Configured from the user side: employees hold an optional UserID, and the user gets
            // a collection of them, but an employee has no navigation back to the user.
            modelBuilder.Entity<selradex_user_master>().HasMany(e => e.selradex_employee_master).WithOptional().HasForeignKey(e => e.UserID);
            // Every child list from here to cms_distributor_history needs a DistributorID. A row
            // cannot exist without its distributor, and the children have no navigation back.
            modelBuilder.Entity<cms_distributor_master>().HasMany(e => e.cms_distributor_crops_cultivated).WithRequired().HasForeignKey(e => e.DistributorID);
            modelBuilder.Entity<cms_distributor_master>().HasMany(e => e.cms_distributor_crops_sold).WithRequired().HasForeignKey(e => e.DistributorID);
            modelBuilder.Entity<cms_distributor_master>().HasMany(e => e.cms_distributor_market_exp).WithRequired().HasForeignKey(e => e.DistributorID);
            modelBuilder.Entity<cms_distributor_master>().HasMany(e => e.cms_distributor_micronutrients_exp).WithRequired().HasForeignKey(e => e.DistributorID);
            modelBuilder.Entity<cms_distributor_master>().HasMany(e => e.cms_distributor_pesticides_exp).WithRequired().HasForeignKey(e => e.DistributorID);
            modelBuilder.Entity<cms_distributor_master>().HasMany(e => e.cms_distributor_sales_plan).WithRequired().HasForeignKey(e => e.DistributorID);
            modelBuilder.Entity<cms_distributor_master>().HasMany(e => e.cms_distributor_history).WithRequired().HasForeignKey(e => e.DistributorID);
            // The key is declared before the one-to-one link, so the details row shares the
            // distributor's key. WithRequired then makes the master the principal, each
            // distributor has at most one address row, and its DistributorID equals the master's
            // ID.
            modelBuilder.Entity<cms_distributor_addressinfo>().HasKey(e => e.DistributorID);
            modelBuilder.Entity<cms_distributor_master>().HasOptional(e => e.cms_distributor_addressinfo).WithRequired();
            // The same shared-key one-to-one pattern is repeated below for banking, business,
            // company, contact, credit limit, file, official, selradex and elvovel details, ten
            // tables in all counting the address row.
            modelBuilder.Entity<cms_distributor_bankinginfo>().HasKey(e => e.DistributorID);
            modelBuilder.Entity<cms_distributor_master>().HasOptional(e => e.cms_distributor_bankinginfo).WithRequired();
            modelBuilder.Entity<cms_distributor_businessinfo>().HasKey(e => e.DistributorID);
            modelBuilder.Entity<cms_distributor_master>().HasOptional(e => e.cms_distributor_businessinfo).WithRequired();
            modelBuilder.Entity<cms_distributor_companyinfo>().HasKey(e => e.DistributorID);
            modelBuilder.Entity<cms_distributor_master>().HasOptional(e => e.cms_distributor_companyinfo).WithRequired();
            modelBuilder.Entity<cms_distributor_contactinfo>().HasKey(e => e.DistributorID);
            modelBuilder.Entity<cms_distributor_master>().HasOptional(e => e.cms_distributor_contactinfo).WithRequired();
            modelBuilder.Entity<cms_distributor_creditlimitinfo>().HasKey(e => e.DistributorID);
            modelBuilder.Entity<cms_distributor_master>().HasOptional(e => e.cms_distributor_creditlimitinfo).WithRequired();
            modelBuilder.Entity<cms_distributor_fileinfo>().HasKey(e => e.DistributorID);
            modelBuilder.Entity<cms_distributor_master>().HasOptional(e => e.cms_distributor_fileinfo).WithRequired();
            modelBuilder.Entity<cms_distributor_officialinfo>().HasKey(e => e.DistributorID);
            modelBuilder.Entity<cms_distributor_master>().HasOptional(e => e.cms_distributor_officialinfo).WithRequired();
            modelBuilder.Entity<cms_distributor_selradex>().HasKey(e => e.DistributorID);
            modelBuilder.Entity<cms_distributor_master>().HasOptional(e => e.cms_distributor_selradex).WithRequired();
            modelBuilder.Entity<cms_distributor_elvovel>().HasKey(e => e.DistributorID);
            modelBuilder.Entity<cms_distributor_master>().HasOptional(e => e.cms_distributor_elvovel).WithRequired();
        }

        /// <summary>
        /// One set for each mapped table. Sets whose types have no fluent mapping above, such as
        /// selradex_ledger_master and selradex_configuration, rely on conventions alone.
        /// </summary>
        public virtual DbSet<selradex_module_master> selradex_module_master { get; set; }
        public virtual DbSet<selradex_menu_master> selradex_menu_master { get; set; }
        public virtual DbSet<selradex_user_master> selradex_user_master { get; set; }
        public virtual DbSet<selradex_user_menu_priviledge> selradex_user_menu_priviledge { get; set; }
        public virtual DbSet<selradex_inventory_master> selradex_inventory_master { get; set; }
        public virtual DbSet<selradex_employee_master> selradex_employee_master { get; set; }
        public virtual DbSet<selradex_employee_inventory> selradex_employee_inventory { get; set; }
        public virtual DbSet<selradex_state_master> selradex_state_master { get; set; }
        public virtual DbSet<selradex_district_master> selradex_district_master { get; set; }
        public virtual DbSet<selradex_location_master> selradex_location_master { get; set; }
        public virtual DbSet<selradex_product_category_master> selradex_product_category_master { get; set; }
        public virtual DbSet<selradex_product_master> selradex_product_master { get; set; }
        public virtual DbSet<selradex_ledger_master> selradex_ledger_master { get; set; }
        public virtual DbSet<selradex_customer_master> selradex_customer_master { get; set; }
        public virtual DbSet<selradex_customer_ledger_master> selradex_customer_ledger_master { get; set; }
        public virtual DbSet<cms_customer_creditlimit> cms_customer_creditlimit { get; set; }
        public virtual DbSet<cms_distributor_master> cms_distributor_master { get; set; }
        public virtual DbSet<cms_distributor_addressinfo> cms_distributor_addressinfo { get; set; }
        public virtual DbSet<cms_distributor_bankinginfo> cms_distributor_bankinginfo { get; set; }
        public virtual DbSet<cms_distributor_businessinfo> cms_distributor_businessinfo { get; set; }
        public virtual DbSet<cms_distributor_companyinfo> cms_distributor_companyinfo { get; set; }
        public virtual DbSet<cms_distributor_contactinfo> cms_distributor_contactinfo { get; set; }
        public virtual DbSet<cms_distributor_creditlimitinfo> cms_distributor_creditlimitinfo { get; set; }
        public virtual DbSet<cms_distributor_officialinfo> cms_distributor_officialinfo { get; set; }
        public virtual DbSet<cms_distributor_fileinfo> cms_distributor_fileinfo { get; set; }
        public virtual DbSet<cms_distributor_selradex> cms_distributor_selradex { get; set; }
        public virtual DbSet<cms_distributor_elvovel> cms_distributor_elvovel { get; set; }
        public virtual DbSet<cms_distributor_crops_cultivated> cms_distributor_crops_cultivated { get; set; }
        public virtual DbSet<cms_distributor_crops_sold> cms_distributor_crops_sold { get; set; }
        public virtual DbSet<cms_distributor_market_exp> cms_distributor_market_exp { get; set; }
        public virtual DbSet<cms_distributor_micronutrients_exp> cms_distributor_micronutrients_exp { get; set; }
        public virtual DbSet<cms_distributor_pesticides_exp> cms_distributor_pesticides_exp { get; set; }
        public virtual DbSet<cms_distributor_sales_plan> cms_distributor_sales_plan { get; set; }
        public virtual DbSet<cms_distributor_history> cms_distributor_history { get; set; }
        public virtual DbSet<selradex_configuration> selradex_configuration { get; set; }
        /// <summary>
        /// Backed by a view and keyed on JuniorID in OnModelCreating.
        /// </summary>
        public virtual DbSet<selradex_uvw_junior_sales_executive> selradex_uvw_junior_sales_executive { get; set; }
    }
}
