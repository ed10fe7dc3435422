/*
 * Entity Framework 6 context for the CMS database that exposes the tracked tables, builds a
 * SQL-authenticated connection from user credentials, and brings each entity set's cached rows up
 * to date with rows whose DataEntryDate passed a per-set timestamp kept in setReloads. The
 * credential constructor seeds those timestamps from the server clock and stores the connection
 * string in the static FullConStrBuilder, which CreateListiner reuses for SqlDependency
 * notifications. Insert, Update, Delete and SetDeleteStateForItem wrap SaveChanges and roll
 * tracked state back on failure through RefreshData or store-wins refreshes. ReportJointHistory
 * links a report to a weld joint inside a database transaction, picking the table to write from
 * the report type name and the joint's FrontState.
 */
using System;
using System.Collections.Generic;
using System.ComponentModel.DataAnnotations;
using System.ComponentModel.DataAnnotations.Schema;
using System.Data;
using System.Data.Entity;
using System.Data.Entity.Core.Metadata.Edm;
using System.Data.Entity.Core.Objects;
using System.Data.Entity.Infrastructure;
using System.Data.SqlClient;
using SqlParameter = System.Data.SQLite.SQLiteParameter;
using System.Globalization;
using System.Linq;
using System.Reflection;
using System.Text;
using System.Threading.Tasks;
using System.Xml;
using System.Xml.Linq;
using CMS.Core.Extensions;
using Telerik.Windows.Controls;

namespace CMS.Core
{
    /// <summary>
    /// The context doubles as a data-access service: besides the DbSets it offers metadata lookups
    /// (key, foreign key and nullability by name), reflection helpers over entity types, and
    /// raw-SQL paths that write through the same Database connection the context tracks with.
    /// </summary>
    public class CMSDBEntities : DbContext
    {
        #region Properies
        /// <summary>
        /// Constract Full Connection String
        /// </summary>
        public static SqlConnectionStringBuilder FullConStrBuilder;

        /// <summary>
        /// Set Access set and DateTime for RealTime refresh
        /// </summary>
        public IDictionary<string, DateTime> setReloads = new Dictionary<string, DateTime>();
        #endregion Properies

        #region DataBase Model Setting
        /// <summary>
        /// Uses the named connection string unchanged and leaves setReloads empty and
        /// FullConStrBuilder untouched. With an empty setReloads the DbSet-based refresh methods
        /// find no timestamp entry and query nothing, and CreateListiner depends on
        /// FullConStrBuilder having been set by an instance built with credentials.
        /// </summary>
        public CMSDBEntities()
            : base("name=CMSDBEntities")
        {

        }
        /// <summary>
        /// Entity Framework calls this when it first builds the model for this context type and
        /// caches the result, so the mapping is fixed for the rest of the process.
        /// </summary>
        protected override void OnModelCreating(DbModelBuilder modelBuilder)
        {
            // Code First mapping to the existing tables.
            CMSDBModel.Build(modelBuilder);
        }

        /// <summary>
        /// Each set's element type name is also its key in setReloads and the table name the
        /// refresh methods put into their SQL, so an entity type name must match its table name for
        /// those methods to work.
        /// </summary>
        public virtual DbSet<Result> Results { get; set; }
        public virtual DbSet<DocTransmital> DocTransmitals { get; set; }
        public virtual DbSet<NDTPWHT> NDTPWHTs { get; set; }
        public virtual DbSet<TestPackage> TestPackages { get; set; }
        public virtual DbSet<Welder> Welders { get; set; }
        public virtual DbSet<Report> Reports { get; set; }
        public virtual DbSet<ClassMat> ClassMats { get; set; }
        public virtual DbSet<MTO> MTOes { get; set; }
        public virtual DbSet<BaseDocument> BaseDocuments { get; set; }
        public virtual DbSet<NameCategory> NameCategories { get; set; }
        public virtual DbSet<Document> Documents { get; set; }
        public virtual DbSet<Project> Projects { get; set; }
        public virtual DbSet<Department> Departments { get; set; }
        public virtual DbSet<ClientTool> ClientTools { get; set; }
        public virtual DbSet<GroupRpType> GroupRpTypes { get; set; }
        public virtual DbSet<Refer> Refers { get; set; }
        public virtual DbSet<ReportType> ReportTypes { get; set; }
        public virtual DbSet<ToolsGroup> ToolsGroups { get; set; }
        public virtual DbSet<UserAccess> UserAccesses { get; set; }
        public virtual DbSet<Server> Servers { get; set; }
        public virtual DbSet<Support> Supports { get; set; }
        public virtual DbSet<IsoMetric> IsoMetrics { get; set; }
        public virtual DbSet<SignBox> SignBoxes { get; set; }
        public virtual DbSet<Package> Packages { get; set; }
        public virtual DbSet<DocRelation> DocRelations { get; set; }
        public virtual DbSet<PackageTest> PackageTests { get; set; }
        public virtual DbSet<JointReportSource> JointReportSources { get; set; }
        public virtual DbSet<Contract> Contracts { get; set; }
        public virtual DbSet<TaskActivity> TaskActivities { get; set; }
        public virtual DbSet<WorkSystem> WorkSystems { get; set; }
        public virtual DbSet<JointHistory> JointHistories { get; set; }
        public virtual DbSet<JointType> JointTypes { get; set; }
        public virtual DbSet<Fluid> Fluids { get; set; }
        public virtual DbSet<Insulation> Insulations { get; set; }
        public virtual DbSet<IsoPart> IsoParts { get; set; }
        public virtual DbSet<Paint> Paints { get; set; }
        public virtual DbSet<Painting> Paintings { get; set; }
        public virtual DbSet<TaskWork> TaskWorks { get; set; }
        public virtual DbSet<WorkSubSystem> WorkSubSystems { get; set; }
        public virtual DbSet<Spool> Spools { get; set; }
        public virtual DbSet<BOM> BOMs { get; set; }
        public virtual DbSet<Equipment> Equipments { get; set; }
        public virtual DbSet<MaterialEntrance> MaterialEntrances { get; set; }
        public virtual DbSet<MaterialOutput> MaterialOutputs { get; set; }
        public virtual DbSet<Contractor> Contractors { get; set; }
        public virtual DbSet<Group> Groups { get; set; }
        public virtual DbSet<WQT> WQTs { get; set; }
        public virtual DbSet<WeldingRepair> WeldingRepairs { get; set; }
        #endregion DataBase Model Setting
        #region Connection
        /// <summary>
        /// Build the connection string from the given credentials and address
        /// </summary>
        /// <param name="UserName"></param>
        /// <param name="Password"></param>
        /// <param name="Address"></param>
        public CMSDBEntities(string UserName, string Password, string Address)
        : base("name=CMSDBEntities")
        {
            #region Build Connection String
            // Starts from the configured store connection string so every setting other than the
            // four overwritten below is kept; the string must parse as a SQL Server connection
            // string.
            FullConStrBuilder = new SqlConnectionStringBuilder(Database.Connection.ConnectionString);
            // 1- Build Conection
            SqlConnectionStringBuilder Normalcon = new SqlConnectionStringBuilder(Address);
            // Only the catalog and data source are taken from Address; any other keys it carries,
            // such as its own credentials, are ignored. For example, "Data Source=srv;Initial
            // Catalog=cms" contributes srv and cms.
            FullConStrBuilder.InitialCatalog = Normalcon.InitialCatalog;
            // Turning integrated security off makes the server use the UserID and Password set
            // next instead of the Windows account.
            FullConStrBuilder.IntegratedSecurity = false;
            FullConStrBuilder.UserID = UserName;
            FullConStrBuilder.Password = Password;
            FullConStrBuilder.DataSource = Normalcon.DataSource;
            // The new string is assigned before any query runs, so the GETDATE call below is the
            // first round trip made with these credentials; FullConStrBuilder is static, so the
            // latest instance built with credentials decides the string every instance's
            // CreateListiner uses.
            Database.Connection.ConnectionString = FullConStrBuilder.ToString();
            #endregion Build Connection String

            #region Set Last Refresh Time
            // The conceptual-model container lists every entity set, which gives one timestamp
            // entry per set below.
            var objectContext = ((IObjectContextAdapter)this).ObjectContext;
            var container = objectContext.MetadataWorkspace.GetEntityContainer(
                  objectContext.DefaultContainerName, DataSpace.CSpace);
            setReloads.Clear();
            // The baseline comes from the database server's clock rather than DateTime.Now on this
            // machine, and every set starts from that same moment.
            DateTime lastrefresh = (DateTime)Database.ExecuteScalar("select GETDATE()");
            foreach (EntitySet entitySet in container.EntitySets)
            {
                // Keys are element type names, the same names FastRefresh and the reload methods
                // match against; Add throws if two sets ever produced the same name.
                setReloads.Add(new KeyValuePair<string, DateTime>(entitySet.ElementType.Name, lastrefresh));
            }
            #endregion Set Last Refresh Time
        }

        /// <summary>
        ///  Destructor Of entityContext class
        /// </summary>
        ~CMSDBEntities()
        {
        }
        #endregion Connection

        #region Refresh DataBase
        /// <summary>
        /// Get Data From SqlServer And Fast Refresh Local Data For dataChanged
        /// </summary>
        /// <param name="Set"></param>
        public void FastRefresh(DbSet Set)
        {
            #region Initial Setting
            // Maps the DbSet to its model entity set so its key columns can be read;
            // FirstOrDefault returns null for a set outside this model and the next statement
            // would then fail.
            var objectContext = ((IObjectContextAdapter)this).ObjectContext;
            var container = objectContext.MetadataWorkspace.GetEntityContainer(
                    objectContext.DefaultContainerName, DataSpace.CSpace);
            var set = container.BaseEntitySets.FirstOrDefault(es =>
                es.ElementType.Name == Set.ElementType.Name);
            // Only the first key member is used, so the row lookup below passes a single value to
            // Find even for a composite key.
            string KeyPropertyName = set.ElementType.KeyMembers
                                      .Select(k => k.Name)
                                      .ToArray().First();
            string Name = Set.ElementType.Name;
            #endregion Initial Setting
            // This value is replaced by the stored timestamp when the set has an entry in
            // setReloads; when it has none, no query runs and only the dispatcher step below
            // executes, with nothing to mark.
            var LastRefresh = DateTime.Now;
            var refreshed = new List<object>();
            #region Update Local Data
            // The dictionary is searched by name; the break after the write ends the loop at once,
            // so the enumerator is never advanced past a change to the dictionary.
            foreach (KeyValuePair<string, DateTime> col in setReloads)
            {
                if (col.Key == Set.ElementType.Name)
                {
                    #region refresh
                    LastRefresh = col.Value;

                    // The cutoff is formatted to whole seconds, so rows stamped within the same
                    // second as the stored time come back again. Example: stored 10:15:30.700
                    // becomes "10:15:30", and a row stamped 10:15:30.700 is still greater and is
                    // re-read.
                    DataTable ndttable = Database.ExecuteDataTable("Select * from " + Name + " Where DataEntryDate >'" + LastRefresh.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture) + "'");
                    foreach (DataRow ndtrow in ndttable.Rows)
                    {
                        // Find returns the tracked entity when there is one and otherwise queries
                        // the database, so changed rows not loaded yet become tracked here as
                        // well.
                        var currow = Set.Find(ndtrow[KeyPropertyName]);

                        if (currow != null)
                        {
                            refreshed.Add(currow);
                            var tp = Set.ElementType;
                            foreach (DataColumn prop in ndttable.Columns)
                            {
                                // DataEntryDate is never copied into the entity; it only moves
                                // LastRefresh forward to the newest stamp seen, e.g. stored 09:00
                                // with rows at 09:05 and 09:10 leaves 09:10.
                                if (prop.ColumnName == "DataEntryDate")
                                {
                                    if ((DateTime)ndtrow[prop.ColumnName] > LastRefresh)
                                        LastRefresh = (DateTime)ndtrow[prop.ColumnName];
                                }
                                else if (tp.GetProperty(prop.ColumnName).GetValue(currow) != null)
                                {
                                    // Writing both original and current values makes the store
                                    // value the baseline, so the property is not marked modified
                                    // and a later SaveChanges does not send it back. Every
                                    // non-DataEntryDate column needs a same-named property on the
                                    // entity, or GetProperty returns null and the call fails.
                                    if (ndtrow[prop.ColumnName].GetType() == typeof(DBNull))
                                    {
                                        Entry(currow).OriginalValues[prop.ColumnName] = null;
                                        Entry(currow).CurrentValues[prop.ColumnName] = null;
                                    }
                                    else if (!tp.GetProperty(prop.ColumnName).GetValue(currow).Equals(ndtrow[prop.ColumnName]))
                                    {
                                        // Boxed values are compared with Equals, so only columns
                                        // whose store value differs from the entity's current
                                        // value are written.
                                        Entry(currow).OriginalValues[prop.ColumnName] = ndtrow[prop.ColumnName];
                                        Entry(currow).CurrentValues[prop.ColumnName] = ndtrow[prop.ColumnName];
                                    }
                                }
                                else
                                {
                                    // When the entity's value is null, only a non-null store value
                                    // is copied; null against DBNull is left alone.
                                    if (ndtrow[prop.ColumnName].GetType() != typeof(DBNull))
                                    {
                                        Entry(currow).OriginalValues[prop.ColumnName] = ndtrow[prop.ColumnName];
                                        Entry(currow).CurrentValues[prop.ColumnName] = ndtrow[prop.ColumnName];
                                    }
                                }
                            }
                        }
                    }
                    // If no rows matched, LastRefresh still holds the stored value and the
                    // timestamp stays the same.
                    setReloads[col.Key] = LastRefresh;
                    break;
                }
                #endregion
            }
            // This runs synchronously on the WPF dispatcher and needs a running Application. Only
            // the entities refreshed above become Unchanged; pending inserts, edits and deletions
            // of other entities are still sent by SaveChanges.
            System.Windows.Application.Current.Dispatcher.Invoke(System.Windows.Threading.DispatcherPriority.Loaded, (Action)(() =>
            {
                foreach (object entity in refreshed)
                {
                    Entry(entity).State = EntityState.Unchanged;
                }
            }));
            #endregion Update Local Data
        }

        /// <summary>
        /// Refreshes the tracked T entities from rows changed after a cutoff the caller supplies;
        /// setReloads is neither read nor updated, and only entities already in the local cache are
        /// touched.
        /// </summary>
        public void FastRefresh<T>(DateTime LastRefresh)
            where T : class
        {
            #region Initial Setting
            var objectContext = ((IObjectContextAdapter)this).ObjectContext;
            var container = objectContext.MetadataWorkspace.GetEntityContainer(
                    objectContext.DefaultContainerName, DataSpace.CSpace);
            var set = container.BaseEntitySets.FirstOrDefault(es =>
                es.ElementType.Name == typeof(T).Name);
            string KeyPropertyName = set.ElementType.KeyMembers
                                      .Select(k => k.Name)
                                      .ToArray().First();
            string Name = typeof(T).Name;
            #endregion Initial Setting
            #region Update Local Data
            #region refresh

            // Same second-precision cutoff as the DbSet overload, with the table name taken from
            // the CLR type name of T.
            DataTable ndttable = Database.ExecuteDataTable("Select * from " + Name + " Where DataEntryDate >'" + LastRefresh.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture) + "'");
            T currow = null;
            foreach (DataRow currow1 in ndttable.Rows)
            {
                // Searches only Local, so no database query is made and rows without a tracked
                // entity are skipped. A match requires the key to read as int? and equal the
                // column converted with Convert.ToInt32, so keys that are not int never match.
                currow = Set<T>().Local.FirstOrDefault(m => m.GetType().GetProperty(KeyPropertyName) != null ? (m.GetType().GetProperty(KeyPropertyName).GetValue(m) as int?) == Convert.ToInt32(currow1[KeyPropertyName]) : false);
                if (currow != null)
                {
                    Type t = typeof(T);
                    foreach (DataColumn prop in ndttable.Columns)
                    {
                        #region Light Refresh
                        // Unlike the DbSet overload, DataEntryDate gets no special case and is
                        // copied like any other column; each column still needs a matching
                        // property on T.
                        if (t.GetProperty(prop.ColumnName).GetValue(currow) != null)
                        {
                            if (currow1[prop.ColumnName].GetType() == typeof(DBNull))
                            {
                                t.GetProperty(prop.ColumnName).SetValue(currow, null);
                            }
                            else if (!t.GetProperty(prop.ColumnName).GetValue(currow).Equals(currow1[prop.ColumnName]))
                            {
                                // Values go through property setters, which change only current
                                // values, so a differing column leaves the entity Modified and a
                                // later SaveChanges will write these values back.
                                t.GetProperty(prop.ColumnName).SetValue(currow, currow1[prop.ColumnName]);
                            }
                        }
                        else
                        {
                            if (currow1[prop.ColumnName].GetType() != typeof(DBNull))
                            {
                                t.GetProperty(prop.ColumnName).SetValue(currow, currow1[prop.ColumnName]);
                            }
                        }
                        #endregion Light Refresh
                    }
                }
            }
            // Makes the tracker compare the values set through reflection with the original
            // values, which is what marks those entities Modified.
            this.ChangeTracker.DetectChanges();
            #endregion
            #endregion Update Local Data
        }

        /// <summary>
        /// Get Data From SqlServer And Fast Refresh Local Data For dataChanged
        /// </summary>
        /// <param name="Set"></param>
        public void FastRefreshByReload(DbSet Set)
        {
            #region Initial Setting
            // Same metadata lookup as FastRefresh; the set must belong to this model.
            var objectContext = ((IObjectContextAdapter)this).ObjectContext;
            var container = objectContext.MetadataWorkspace.GetEntityContainer(
                    objectContext.DefaultContainerName, DataSpace.CSpace);
            var set = container.BaseEntitySets.FirstOrDefault(es =>
                es.ElementType.Name == Set.ElementType.Name);
            string KeyPropertyName = set.ElementType.KeyMembers
                                      .Select(k => k.Name)
                                      .ToArray().First();
            string Name = Set.ElementType.Name;
            // Used only when the set has an entry in setReloads; without one, nothing is reloaded.
            DateTime LastRefresh = DateTime.Now;
            #endregion Initial Setting
            #region Update Local Data
            foreach (KeyValuePair<string, DateTime> col in setReloads)
            {
                if (col.Key == Set.ElementType.Name)
                {
                    #region refresh
                    LastRefresh = col.Value;

                    // The key column is read as int, so this works only for single int keys.
                    // SqlQuery runs when enumerated, which happens in the foreach below, after the
                    // max query on the next line has already run.
                    var ndtIDs = Database.SqlQuery<int>("Select " + KeyPropertyName + " from " + Name + " Where DataEntryDate >'" + LastRefresh.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture) + "'");
                    // The new timestamp is the maximum over the whole table, not only over the
                    // returned rows; a null result from an empty table or all-null stamps keeps
                    // the previous value.
                    LastRefresh = Database.ExecuteScalar("select max(DataEntryDate) from " + Name) as DateTime? ?? LastRefresh;
                    foreach (var ndtID in ndtIDs)
                    {
                        // Find loads a row that is not tracked yet, and Reload then overwrites all
                        // of the entity's values with the stored ones, discarding any unsaved
                        // local edits to it.
                        var currow = Set.Find(ndtID);
                        Entry(currow).Reload();
                    }
                    // Stored before break, which ends the search once the dictionary has been
                    // written.
                    setReloads[col.Key] = LastRefresh;
                    break;
                }
                #endregion
            }
            this.ChangeTracker.DetectChanges();
            #endregion Update Local Data
        }

        /// <summary>
        /// Get Data From SqlServer And Fast Refresh Local Data For dataChanged
        /// </summary>
        /// <param name="Set"></param>
        public void FastRefreshByReload2(DbSet Set)
        {
            #region Initial Setting
            // Same metadata lookup as the other refresh methods; KeyPropertyName is computed but
            // the reload below works from the local cache instead of from keys.
            var objectContext = ((IObjectContextAdapter)this).ObjectContext;
            var container = objectContext.MetadataWorkspace.GetEntityContainer(
                    objectContext.DefaultContainerName, DataSpace.CSpace);
            var set = container.BaseEntitySets.FirstOrDefault(es =>
                es.ElementType.Name == Set.ElementType.Name);
            string KeyPropertyName = set.ElementType.KeyMembers
                                      .Select(k => k.Name)
                                      .ToArray().First();
            string Name = Set.ElementType.Name;
            DateTime LastRefresh = DateTime.Now;
            #endregion Initial Setting
            #region Update Local Data
            foreach (KeyValuePair<string, DateTime> col in setReloads)
            {
                if (col.Key == Set.ElementType.Name)
                {
                    #region refresh
                    LastRefresh = col.Value;
                    // The timestamp still advances to the table's newest DataEntryDate, although
                    // every loaded non-Added entity is reloaded whatever its stamp; an empty table
                    // keeps the previous value.
                    LastRefresh = Database.ExecuteScalar("select max(DataEntryDate) from " + Name) as DateTime? ?? LastRefresh;
                    // Reload replaces the values of each loaded row with the stored ones; rows added
                    // here and not yet saved have nothing stored to reload.
                    foreach (var entity in Set.Local.Cast<object>().Where(e => Entry(e).State != EntityState.Added).ToList())
                        Entry(entity).Reload();
                    setReloads[col.Key] = LastRefresh;
                    break;
                }
                #endregion
            }
            // Brings the tracker's view of change states up to date after the reloads.
            this.ChangeTracker.DetectChanges();
            #endregion Update Local Data
        }

        /// <summary>
        /// Get ForeignKey of a navigation property
        /// </summary>
        /// <param name="tablename"></param>
        /// <param name="navprop"></param>
        /// <returns></returns>
        public string GetforeignKeyForNavProp(string tablename, string navprop)
        {
            // Takes an entity type name and one of its navigation property names and returns the
            // first foreign-key property behind that navigation, or an empty string when the
            // navigation name is not found.
            var objectContext = ((IObjectContextAdapter)this).ObjectContext;
            var container = objectContext.MetadataWorkspace.GetEntityContainer(
                    objectContext.DefaultContainerName, DataSpace.CSpace);
            // First throws when no entity set has that element type name, so tablename must match
            // a model entity type exactly.
            var set = container.EntitySets.First(s =>
                s.ElementType.Name == tablename);
            var navProperty = set.ElementType.NavigationProperties.FirstOrDefault(np => np.Name == navprop);
            string foreignKeyName = string.Empty;
            if (navProperty != null)
            {
                // First throws when the relationship exposes no dependent properties; only the
                // first is returned for a multi-column foreign key.
                foreignKeyName = navProperty.GetDependentProperties().First().Name;
            }
            return foreignKeyName;
        }

        /// <summary>
        /// Get PrimaryKey of the entity a navigation property points to
        /// </summary>
        /// <param name="tablename"></param>
        /// <param name="navprop"></param>
        /// <returns></returns>
        public string GetPrimKeyForNavProp(string tablename, string navprop)
        {
            // Returns the name of the first key property of the entity at the far end of the
            // navigation, or an empty string when the navigation name is not found.
            var objectContext = ((IObjectContextAdapter)this).ObjectContext;
            var container = objectContext.MetadataWorkspace.GetEntityContainer(
                    objectContext.DefaultContainerName, DataSpace.CSpace);
            var set = container.EntitySets.First(s =>
                s.ElementType.Name == tablename);
            var navProperty = set.ElementType.NavigationProperties.FirstOrDefault(np => np.Name == navprop);
            string primKeyName = string.Empty;
            if (navProperty != null)
            {
                // ToEndMember is the end the navigation points to, so the key returned belongs to
                // the related type, not to tablename.
                EntityType targetType = navProperty.ToEndMember.GetEntityType();
                primKeyName = targetType.KeyProperties
                                      .Select(k => k.Name)
                                      .First();
            }
            return primKeyName;
        }

        /// <summary>
        /// Get PrimaryKey of object
        /// </summary>
        /// <param name="ent"></param>
        /// <returns></returns>
        public string GetPrimkeyOfentity(object ent)
        {


            #region Initial Setting
            // Returns the name of the first key property of the entity's type, looked up in the
            // model metadata.
            var objectContext = ((IObjectContextAdapter)this).ObjectContext;
            var container = objectContext.MetadataWorkspace.GetEntityContainer(
                    objectContext.DefaultContainerName, DataSpace.CSpace);
            // GetObjectType maps a proxy type back to the entity type it wraps, so a lazy-loading
            // proxy instance still finds its set; First throws for an object whose type is not in
            // the model.
            var set = container.EntitySets.First(s =>
                s.ElementType.Name ==
                ObjectContext.GetObjectType(ent.GetType()).Name);
            string KeyPropertyName = set.ElementType.KeyProperties
                                      .Select(k => k.Name)
                                      .ToArray().First();
            #endregion Initial Setting
            return KeyPropertyName;
        }

        /// <summary>
        /// NULL Able Checker
        /// </summary>
        /// <param name="entity"></param>
        /// <param name="propname"></param>
        /// <returns></returns>
        public bool PropertyIsNullable(Object entity, String propname)
        {

            // Returns the model's nullability of an entity property, reporting true whenever the
            // type or the property cannot be found, so an unknown name counts as nullable.
            var objectContext = ((IObjectContextAdapter)this).ObjectContext;
            var mappings = objectContext.MetadataWorkspace;

            // The entity type name comes through Set(entity.GetType()), so the entity's runtime
            // type must be usable to obtain a set from this context.
            var entityType = mappings.GetItems<EntityType>(DataSpace.CSpace)
                .FirstOrDefault(e => e.Name == Set(entity.GetType()).ElementType.Name);

            if (entityType == null) { return true; };

            var property = entityType.Properties.Where(p => p.Name == propname)
                .FirstOrDefault();
            if (property == null) return true;
            return property.Nullable;
        }
        #endregion Refresh DataBase

        #region Transactions
        /// <summary>
        /// Delete Entity from the datase
        /// </summary>
        /// <param name="Item"></param>
        /// <returns></returns>
        public bool Delete(object Item)
        {
            // Deletes through the change tracker and returns true when SaveChanges reports at
            // least one affected row.
            bool Result = false;

            try
            {
                // SetDeleteStateForItem either returns true or throws, so the save always runs
                // unless it throws; its exception goes to the catch below.
                if ((Result = SetDeleteStateForItem(Item)) == true)
                {
                    // SaveChanges sends every pending change in the context, not only this
                    // deletion; zero affected rows is turned into an exception.
                    if ((Result = this.SaveChanges() != 0) == false)
                    {
                        throw new Exception("Delete Not Done");
                    }
                }
            }
            catch (Exception ex)
            {
                // Any failure re-attaches and reloads every changed tracked entity, including the
                // item marked Deleted, before rethrowing.
                RefreshData();
                Result = false;
                throw ex;
            }
            return Result;
        }

        /// <summary>
        /// insert entity to database
        /// </summary>
        /// <param name="Item"></param>
        /// <returns></returns>
        public bool Insert(object Item)
        {

            // Adds the item to the set of its runtime type and saves; true means SaveChanges
            // reported at least one row.
            bool Result = false;
            try
            {
                this.Set(Item.GetType()).Add(Item);
                if ((Result = this.SaveChanges() != 0) == false)
                {
                    throw new Exception("Insert Not Done");
                }
            }
            catch (Exception ex)
            {
                // On failure, every tracked entry that is not Unchanged is detached, which removes
                // the failed insert and any other pending edits, additions or deletions in the
                // context before rethrowing.
                foreach (var entry in this.ChangeTracker.Entries())
                {
                    if (entry.Entity != null)
                    {
                        if (entry.State == System.Data.Entity.EntityState.Unchanged)
                            continue;
                        entry.State = System.Data.Entity.EntityState.Detached;
                    }
                }
                throw ex;
            }
            return Result;

        }

        /// <summary>
        /// Saves only when the item's own entry is already Modified; otherwise nothing is saved and
        /// false is returned. The save still includes every other pending change in the context.
        /// </summary>
        public async Task<bool> UpdateAsync(Object Item)
        {
            bool Valid = false;
            if (this.Entry(Item).State == System.Data.Entity.EntityState.Modified)
            {
                try
                {
                    // An awaited save that affects zero rows is reported as a failure.
                    if ((Valid = await this.SaveChangesAsync() != 0) == false)
                    {
                        throw new Exception("Update Not Done");
                    }
                }
                catch (Exception ex)
                {
                    ((IObjectContextAdapter)this).ObjectContext.Refresh(RefreshMode.StoreWins, Item);
                    // Before this rethrow the item's values were overwritten from the store and
                    // its edits dropped; other tracked entries keep their state, unlike in Update.
                    throw ex;
                }
            }

            return Valid;
        }

        /// <summary>
        /// Synchronous counterpart of UpdateAsync, with the same rule that only a Modified item
        /// triggers a save.
        /// </summary>
        public bool Update(Object Item)
        {
            bool Valid = false;
            if (this.Entry(Item).State == System.Data.Entity.EntityState.Modified)
            {
                try
                {
                    if ((Valid = this.SaveChanges() != 0) == false)
                    {
                        throw new Exception("Update Not Done");
                    }
                }
                catch (Exception ex)
                {
                    ((IObjectContextAdapter)this).ObjectContext.Refresh(RefreshMode.StoreWins, Item);
                    // After the store-wins refresh of the item, RefreshData also re-attaches and
                    // reloads every other changed entry, so the whole context is put back to
                    // stored values.
                    RefreshData();
                    throw ex;
                }
            }
            return Valid;
        }
        #endregion Transactions

        #region Private Function
        /// <summary>
        /// Convert Hex To String
        /// </summary>
        /// <param name="hex"></param>
        /// <returns>String</returns>
        private static string HexToString(string hex)
        {
            // Two hex digits make one byte: a 6-character input gives 3 bytes, and a 7-character
            // input also gives 3, the last character dropped. Convert.ToByte throws on a pair that
            // is not hexadecimal.
            byte[] raw = new byte[hex.Length / 2];
            for (int i = 0; i < raw.Length; i++)
            {
                raw[i] = Convert.ToByte(hex.Substring(i * 2, 2), 16);
            }
            return UTF8Encoding.UTF8.GetString(raw);
        }

        /// <summary>
        /// Registers a SqlDependency on Query and, whenever it fires, pushes the dependency's Id
        /// onto TQueue and registers again, because a SqlDependency notifies only once. Nothing
        /// happens unless the AutoTableRefresh setting is on, and FullConStrBuilder must already be
        /// set by a context built with credentials.
        /// </summary>
        public void CreateListiner(string Query, Queue<string> TQueue)
        {
            if (CMS.Properties.Settings.Default.AutoTableRefresh == true)
            {
                SqlConnection connect = new SqlConnection(FullConStrBuilder.ToString());
                SqlCommand command = new SqlCommand(Query, connect);
                // The dependency has to be bound to the command before it runs, since running the
                // command is what registers the notification with the server.
                var Dependency = new SqlDependency(command);
                connect.Open();
                // The reader is never read; executing the command is enough to register the query
                // for notification.
                command.ExecuteReader();
                connect.Close();
                Dependency.OnChange += (sender, e) =>
                {
                    // TQueue is written from the notification callback, so whoever drains it must
                    // cope with items arriving on another thread.
                    TQueue.Enqueue(Dependency.Id);

                    CreateListiner(Query, TQueue);
                };
            }
        }
        // find collections
        public static IEnumerable<PropertyInfo> GetCollectionProperties(Type type)
        {
            // Returns every public property whose type is or implements IEnumerable<T>, which
            // includes string properties, since string implements IEnumerable<char>.
            return type.GetProperties().Where(p => IsCollection(p.PropertyType));
        }

        public static bool IsCollection(Type type)
        {
            // A property typed exactly as IEnumerable<T> is matched directly because GetInterfaces
            // on that interface type does not list the interface itself.
            if (type.IsGenericType && (type.GetGenericTypeDefinition() == typeof(IEnumerable<>)))
            {
                return true;
            }
            else return type.GetInterfaces().Any(i => i.IsGenericType && i.GetGenericTypeDefinition() == typeof(IEnumerable<>));
        }

        /// <summary>
        /// Scalar types, plain and nullable, that ExecuteEditCommandForItem writes as columns;
        /// enums, byte arrays and other types are not listed, so such properties are left out of
        /// its UPDATE.
        /// </summary>
        public static HashSet<System.Type> simpleTypes = new HashSet<Type>() {
            typeof(byte),
            typeof(sbyte),
            typeof(short),
            typeof(ushort),
            typeof(int),
            typeof(uint),
            typeof(long),
            typeof(ulong),
            typeof(float),
            typeof(double),
            typeof(decimal),
            typeof(bool),
            typeof(char),
            typeof(string),
            typeof(DateTime),
            typeof(TimeSpan),
            typeof(Guid),
            typeof(byte?),
            typeof(sbyte?),
            typeof(short?),
            typeof(ushort?),
            typeof(int?),
            typeof(uint?),
            typeof(long?),
            typeof(ulong?),
            typeof(float?),
            typeof(double?),
            typeof(decimal?),
            typeof(bool?),
            typeof(char?),
            typeof(DateTime?),
            typeof(TimeSpan?),
            typeof(Guid?)
        };
        #endregion Private Function

        #region Public Function

        /// <summary>
        /// Turns an XML list of NDTDetail elements into one string, each element giving
        /// DefectName(BeginSegment-EndSegment) followed by "/". Example: two details P 1-3 and S
        /// 5-6 give "P(1-3)/S(5-6)/". Null or empty input returns an empty string; malformed XML
        /// makes Parse throw.
        /// </summary>
        public static string NDTDefectsMethod(string XmlDefect)
        {
            string result = string.Empty;

            if (XmlDefect != null && XmlDefect != string.Empty)
            {
                XElement xm = XElement.Parse(XmlDefect);
                XmlReader xr = xm.CreateReader();
                // Moves to the first NDTDetail anywhere below the root; the loop then walks only
                // its siblings, so details nested under different parents are not all read.
                xr.ReadToFollowing("NDTDetail");
                do
                {
                    result += $"{xr.GetAttribute("DefectName")}({xr.GetAttribute("BeginSegment")}-{xr.GetAttribute("EndSegment")})/";
                }
                while (xr.ReadToNextSibling("NDTDetail"));
            }
            return result;
        }

        /// <summary>
        /// Returns the first public property found with a [Key] attribute declared on it, or null
        /// when there is none; for a composite key only the first found is returned.
        /// </summary>
        public static PropertyInfo GetObjectKeyPropery(Type ObjectType)
        {
            foreach (var property in ObjectType.GetProperties())
            {
                if (property.GetCustomAttributes(typeof(KeyAttribute), false).Any())
                    return property;
            }

            return null;
        }
        /// <summary>
        /// Returns the name from a [Table] attribute, including one inherited from a base class, or
        /// null when the type has none.
        /// </summary>
        public static string GetTableName(Type entityType)
        {
            var tableAttr =
                entityType.GetCustomAttributes(typeof(TableAttribute), true).FirstOrDefault() as TableAttribute;
            return tableAttr != null ? tableAttr.Name : null;
        }
        #endregion

        #region Edit Function

        /// <summary>
        /// Writes the item's modified scalar properties straight to the table with a parameterized
        /// UPDATE and returns the affected row count, or 0 when the type has no [Key] property.
        /// </summary>
        public int ExecuteEditCommandForItem(object Item)
        {
            var key = GetObjectKeyPropery(Item.GetType());
            int exectResult;
            if (key != null)
            {
                // The table is the [Table] name when present, otherwise the entity type name with
                // any proxy type unwrapped.
                string sqlCommand = "Update " + (GetTableName(Item.GetType()) ?? ObjectContext.GetObjectType(Item.GetType()).Name) + " Set ";
                // SqlParameter in this file is an alias of SQLiteParameter, so the parameters
                // built here are of that type.
                var parList = new List<SqlParameter>();
                // Keeps only scalar properties that the change tracker reports as modified, so
                // unchanged columns are not rewritten.
                var propList = Item.GetType().GetProperties(BindingFlags.Public | BindingFlags.Instance).Where(p => (simpleTypes.Contains(p.PropertyType) || Nullable.GetUnderlyingType(p.PropertyType) != null && simpleTypes.Contains(Nullable.GetUnderlyingType(p.PropertyType))) && Entry(Item).Property(p.Name).IsModified).ToList();
                foreach (var prop in propList)
                {
                    var par = new SqlParameter("@" + prop.Name, prop.GetValue(Item));
                    parList.Add(par);
                    // The comma is left off after the last property. Example: modified A and B on
                    // a type Foo keyed by Id give "Update Foo Set A=@A,B=@B Where Id=@KeyValue".
                    sqlCommand += prop.Name + "=" + par.ParameterName + ((propList.IndexOf(prop) + 1) != propList.Count ? "," : string.Empty);
                }
                // The key gets its own fixed parameter name, so it cannot collide with a parameter
                // named after the key property.
                var keyPar = new SqlParameter("@KeyValue", key.GetValue(Item));
                parList.Add(keyPar);
                sqlCommand = sqlCommand + " Where " + key.Name + "=" + keyPar.ParameterName;
                exectResult = Database.ExecuteSqlCommand(sqlCommand, parList.ToArray());
            }
            else
                exectResult = 0;

            return exectResult;
        }
        #endregion

        /// <summary>
        /// Builds, without throwing, the exception used when a report does not fit the joint's
        /// state. Example: a Weld report on a joint whose FrontState is Fitup gives "Your Report is
        /// Weld But Joint is Ready For Fitup".
        /// </summary>
        private Exception ReportJointAsync(JointHistory jointparam, Report Reportparam)
        {
            return new Exception(
                "Your Report is " + Reportparam.ReportType.Name + " But Joint is Ready For " +
                Enum.GetName(typeof(JointState), jointparam.FrontState));
        }

        public void ReportJointHistory(JointHistory joint, Report report)
        {
            // Every write below shares one transaction; leaving the using block without reaching
            // Commit disposes it uncommitted, which rolls those writes back.
            using (var DBContextTransaction = Database.BeginTransaction())
            {
                // Shared generic failure thrown when an update touches zero rows; its Data
                // dictionary also carries ids the catch block reads to undo in-memory changes.
                Exception exception = new Exception();
                try
                {
                    var ReportIDParam = new SqlParameter("@ReportId", report.ReportID);
                    var JointIDParam = new SqlParameter("@JointId", joint.JointID);
                    #region Write report on joint
                    // The report type name chooses the branch; the joint's FrontState then decides
                    // whether the report is accepted and which table is written.
                    switch (report.ReportType.Name)
                    {
                        case "Fitup":
                            // A non-null SupportID marks a support joint; pipe report types return
                            // here before any write, and the support branches below do the
                            // reverse.
                            if (joint.SupportID != null) return;
                            if (joint.FrontState == JointState.Fitup)
                            {
                                int excute = Database.ExecuteSqlCommand("update JointHistory set FitupReportID=@ReportId where JointID=@JointId", ReportIDParam, JointIDParam);
                                // A positive row count is required; the in-memory joint is then
                                // updated to match and PropertyChanged is raised so bound views
                                // refresh.
                                if (excute > default(int))
                                {
                                    joint.FitupReportID = report.ReportID;
                                    joint.Fitup = report;
                                    joint.OnPropertyChanged("Fitup");
                                }
                                else throw exception;
                            }
                            else if (joint.FrontState == JointState.FitupCutOut && joint.FrontRepair != null && joint.FrontRepair.WeldingRepair == null)
                            {
                                var NDTID = new SqlParameter("@NDTID", joint.FrontRepair.NDTID);
                                int rowsAffected = Database.ExecuteSqlCommand("insert into WeldingRepair(NDTRejID,FitupReportID) values(@NDTID,@ReportId)", ReportIDParam, NDTID);
                                if (rowsAffected > default(int))
                                {
                                    // Reloading the set brings the newly inserted repair row into
                                    // the context so the joint's repair navigation can see it.
                                    WeldingRepairs.Load();
                                }
                            }
                            else throw ReportJointAsync(joint, report);
                            break;
                        case "WeldingRepair":
                            if (joint.SupportID != null) return;
                            if (joint.FrontState == JointState.WeldingRepair && joint.FrontRepair != null)
                            {
                                var NDTID = new SqlParameter("@NDTID", joint.FrontRepair.NDTID);
                                // The same report id fills both the fitup and the weld column of
                                // the new repair row.
                                int rowsAffected = Database.ExecuteSqlCommand("insert into WeldingRepair(NDTRejID,FitupReportID,WeldReportID) values(@NDTID,@ReportId,@ReportId)", ReportIDParam, NDTID);
                                if (rowsAffected > default(int)) WeldingRepairs.Load();
                            }
                            else throw ReportJointAsync(joint, report);
                            break;
                        case "Weld":
                            if (joint.SupportID != null) return;
                            if (joint.FrontState == JointState.Weld)
                            {
                                int excute = Database.ExecuteSqlCommand("update JointHistory set WeldReportID=@ReportId where JointID=@JointId", ReportIDParam, JointIDParam);
                                if (excute > default(int))
                                {
                                    joint.WeldReportID = report.ReportID;
                                    joint.Weld = report;
                                    joint.OnPropertyChanged("Weld");
                                }
                                else throw exception;
                            }
                            else if (joint.FrontState == JointState.WeldCutOut)
                            {
                                var NDTID = new SqlParameter("@NDTID", joint.FrontRepair.NDTID);
                                int rowsAffected = Database.ExecuteSqlCommand("update WeldingRepair set WeldReportID=@ReportId where NDTRejID=@NDTID", ReportIDParam, NDTID);
                                if (rowsAffected > default(int))
                                {
                                    joint.FrontRepair.WeldingRepair.Weld = report;
                                    joint.FrontRepair.WeldingRepair.OnPropertyChanged("Weld");
                                }
                                // else Report has not related fitupcutout repair
                            }
                            else throw ReportJointAsync(joint, report);
                            break;
                        case "FitupSupport":
                            if (joint.SupportID == null) return;
                            // Support joints follow the same fitup and weld updates as pipe
                            // joints, with no cut-out or repair paths.
                            if (joint.FrontState == JointState.Fitup)
                            {
                                int excute = Database.ExecuteSqlCommand("update JointHistory set FitupReportID=@ReportId where JointID=@JointId", ReportIDParam, JointIDParam);
                                if (excute > default(int))
                                {
                                    joint.FitupReportID = report.ReportID;
                                    joint.Fitup = report;
                                    joint.OnPropertyChanged("Fitup");
                                }
                                else throw exception;
                            }
                            else throw ReportJointAsync(joint, report);
                            break;
                        case "WeldSupport":
                            if (joint.SupportID == null) return;
                            if (joint.FrontState == JointState.Weld)
                            {
                                int excute = Database.ExecuteSqlCommand("update JointHistory set WeldReportID=@ReportId where JointID=@JointId", ReportIDParam, JointIDParam);
                                if (excute > default(int))
                                {
                                    joint.WeldReportID = report.ReportID;
                                    joint.Weld = report;
                                    joint.OnPropertyChanged("Weld");
                                }
                                else throw exception;
                            }
                            else throw ReportJointAsync(joint, report);
                            break;
                        case "Front":
                            {
                                // A front report is accepted only once; a joint that already has
                                // one gets the state-mismatch exception.
                                if (joint.FrontID != null)
                                    throw ReportJointAsync(joint, report);
                                int excute = Database.ExecuteSqlCommand("update JointHistory set FrontID=@ReportId where JointID=@JointId", ReportIDParam, JointIDParam);
                                if (excute > default(int))
                                {
                                    joint.FrontID = report.ReportID;
                                    joint.Front = report;
                                    joint.OnPropertyChanged("Front");
                                }
                                else throw exception;
                            }
                            break;
                        default:
                            // Request types need an accepted weld ("Acc") and no open record (one
                            // with no Result) for the same request type; otherwise this exception
                            // is thrown, including when such an open request already exists.
                            if (report.ReportType.Name.EndsWith("Request"))
                            {
                                string newResult = joint.WeldResult?.Abbreviation;
                                if (newResult == "Acc" && !joint.NDTPWHTs.Where(M => M.Request.ReportType == report.ReportType && M.Result == null).Any())
                                {
                                    int rowsAffected = Database.ExecuteSqlCommand("insert into NDTPWHT(JointID,RequestID) values(@JointId,@ReportId)", JointIDParam, ReportIDParam);
                                    if (rowsAffected > default(int))
                                    {
                                        NDTPWHTs.Load();
                                    }
                                }
                                else throw new Exception("joint has not weld accept");
                            }
                            else if (report.ReportType.Name.EndsWith("Report"))
                            {
                                // The confirmation callback sets userDeclined; only a negative
                                // answer registered before the check below skips the write, and
                                // the break then leads to Commit with nothing written.
                                bool userDeclined = false;
                                if (joint.Weld != null && joint.Weld.ReportDate > report.ReportDate)
                                {
                                    RadWindow.Confirm("Weld date is after of NDT.do you add this?", (s, e) => { if (!e.DialogResult.GetValueOrDefault()) { userDeclined = true; } });
                                }
                                if (userDeclined) { break; }
                                IEnumerable<NDTPWHT> Firstndt = new List<NDTPWHT>();
                                // Matches open requests to this report by name prefix: dropping
                                // the 7 characters of "Request" and the 6 of "Report". Example:
                                // "RTRequest" and "RTReport" both give "RT". The length guard
                                // keeps Substring from failing on short request names.
                                Firstndt = joint.NDTPWHTs.Where(ndt => ndt.Result == null && ndt.Request.ReportType.Name.Length > 7 && ndt.Request.ReportType.Name.Substring(0, ndt.Request.ReportType.Name.Length - 7) == report.ReportType.Name.Substring(0, report.ReportType.Name.Length - 6));
                                // With no matching open request nothing is written and the
                                // transaction commits empty.
                                if (Firstndt.Count() > 0)
                                {
                                    // The id is recorded before the update so that, if anything
                                    // later throws, the catch block can refresh this request from
                                    // the store.
                                    exception.Data.Add("NPFirstID", Firstndt.First().NDTID);
                                    SqlParameter NDTID = new SqlParameter("@NDTID", Firstndt.First().NDTID);
                                    int PNNdtResult = Database.ExecuteSqlCommand("update NDTPWHT set ReportID=@ReportId where NDTID=@NDTID", ReportIDParam, NDTID);
                                    if (PNNdtResult > default(int))
                                    {
                                        Firstndt.First().Report = report;
                                        Firstndt.First().ReportID = report.ReportID;
                                        Firstndt.First().OnPropertyChanged("Report");
                                    }
                                }
                            }
                            else throw ReportJointAsync(joint, report);
                            break;
                    }
                    #endregion Write report on joint
                }
                catch (Exception ex)
                {
                    // Undoes in-memory changes according to the report type prefix: names starting
                    // with "Fitup" include FitupSupport, and names starting with "Weld" include
                    // WeldSupport and WeldingRepair.
                    if (report.ReportType.Name.StartsWith("Fitup"))
                    {
                        // Reads ids from the shared exception's Data; an id that is present
                        // identifies the record to detach or refresh, otherwise the joint itself
                        // is refreshed from the store.
                        object FitupCutID = exception.Data["FitupCutID"];
                        if (FitupCutID != null)
                        {
                            var NDTRep = WeldingRepairs.Find(FitupCutID);
                            Entry(NDTRep).State = System.Data.Entity.EntityState.Detached;
                        }
                        else
                        {
                            ((IObjectContextAdapter)this).ObjectContext.Refresh(RefreshMode.StoreWins, joint);
                        }
                    }
                    else if (report.ReportType.Name.StartsWith("Weld"))
                    {
                        // The joint's FrontState decides whether the joint or its repair row held
                        // the changed weld reference.
                        if (joint.FrontState == JointState.Weld)
                            ((IObjectContextAdapter)this).ObjectContext.Refresh(RefreshMode.StoreWins, joint);
                        else if (joint.FrontState == JointState.WeldCutOut)
                            ((IObjectContextAdapter)this).ObjectContext.Refresh(RefreshMode.StoreWins, joint.FrontRepair.WeldingRepair);
                    }
                    else if (report.ReportType.Name.EndsWith("Request"))
                    {
                        object NDTReqID = exception.Data["NDTReqID"];
                        if (NDTReqID != null)
                        {
                            var NDTReq = NDTPWHTs.Find(NDTReqID);
                            Entry(NDTReq).State = System.Data.Entity.EntityState.Detached;
                        }
                    }
                    else if (report.ReportType.Name.EndsWith("Report"))
                    {
                        object NPFirstID = exception.Data["NPFirstID"];
                        if (NPFirstID != null)
                        {
                            var Req = NDTPWHTs.Find(NPFirstID);
                            ((IObjectContextAdapter)this).ObjectContext.Refresh(RefreshMode.StoreWins, Req);
                        }
                    }
                    else if (report.ReportType.Name == "WeldingRepair")
                    {
                        object RepairID = exception.Data["RepairID"];
                        if (RepairID != null)
                        {
                            var FitupCut = WeldingRepairs.Find(RepairID);
                            if (FitupCut != null)
                                Entry(FitupCut).State = System.Data.Entity.EntityState.Detached;
                        }
                    }
                    // The exception is rethrown before Commit, so the transaction is disposed
                    // uncommitted and the database writes made here are rolled back.
                    throw ex;
                }
                // Reached after every successful branch, including a declined confirmation, which
                // commits a transaction with no writes.
                DBContextTransaction.Commit();
            }
        }

        /// <summary>
        /// Returns the highest Number among reports of the given type and contractor, or 0 when
        /// there are none. Example: numbers 3 and 7 give 7. The match uses the two ids only.
        /// </summary>
        public int GetLastReportNumber(Contractor contractor, ReportType reportType)
        {
            return Reports.Where(m => m.ReportType.ReportTypeID == reportType.ReportTypeID &&
                                      m.Contractor.ContractorID == contractor.ContractorID).Count() != 0 ?
                    Reports.Where(m => m.ReportType.ReportTypeID == reportType.ReportTypeID &&
                                       m.Contractor.ContractorID == contractor.ContractorID).Max(m => m.Number)
                    : 0;
        }

        /// <summary>
        /// Marks the item Deleted, then throws if any tracked entry anywhere in the context is
        /// Modified; the item stays marked Deleted when it throws.
        /// </summary>
        public bool SetDeleteStateForItem(Object Item)
        {
            bool Validation = true;

            // The state is only set when it differs, so calling this twice on the same item is
            // harmless.
            if (Entry(Item).State != System.Data.Entity.EntityState.Deleted)
                Entry(Item).State = System.Data.Entity.EntityState.Deleted;

            foreach (var entry in this.ChangeTracker.Entries())
            {
                if (entry.Entity != null && entry.State == System.Data.Entity.EntityState.Modified)
                {
                    Validation = false;
                }
            }
            if (Validation == false)
            {
                throw new Exception("Entity have related item");
            }
            return Validation;
        }
        /// <summary>
        /// Refresh Database Context
        /// </summary>
        public void RefreshData()
        {
            // Every changed entry is detached, attached again as Unchanged and reloaded, so added,
            // modified and deleted entries all return to their stored values; Unchanged entries
            // are skipped.
            foreach (var entry in this.ChangeTracker.Entries())
            {
                if (entry.Entity != null)
                {
                    if (entry.State == System.Data.Entity.EntityState.Unchanged)
                    {
                        continue;
                    }
                    entry.State = System.Data.Entity.EntityState.Detached;

                    // Attach uses the set of the entity's runtime type so the reload that follows
                    // can find it tracked again.
                    this.Set(entry.Entity.GetType()).Attach(entry.Entity);
                    entry.Reload();
                }
            }
        }
    }
}
