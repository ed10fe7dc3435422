/*
 * Configures the EF6 model builder for tables that CMSDB.sql creates, not EF. It drops pluralised
 * table names, leaves out a type and computed properties that have no column, and declares keys
 * the naming convention misses. It also maps each multi-reference foreign key by hand. Many
 * entities reference the same principal more than once, and EF cannot pair those references with
 * the numbered collections by itself. Any new property without a column must be ignored here, or
 * queries will ask for a column that does not exist.
 */
using System.ComponentModel.DataAnnotations.Schema;
using System.Data.Entity;
using System.Data.Entity.ModelConfiguration.Conventions;

namespace CMS.Core
{
    /// <summary>
    /// Code First mapping of CMSDBEntities to the existing tables (schema in CMSDB.sql): tables are
    /// named after the entity types, keys and foreign keys after the entities' own properties.
    /// Where an entity points at another several times, the principal's numbered collections
    /// (JointHistories, JointHistories1, ...) pair with the dependent's navigation properties in
    /// alphabetical order of those properties' names.
    /// </summary>
    public static class CMSDBModel
    {
        public static void Build(DbModelBuilder mb)
        {
            // Without this, EF6 would look for plural table names such as "Documents" instead of
            // "Document".
            mb.Conventions.Remove<PluralizingTableNameConvention>();
            // WorkStatus is kept out of the model entirely, so no table is looked up for it.
            mb.Ignore<WorkStatus>();

            // Keys the class-name-plus-ID convention does not find.
            mb.Entity<NDTPWHT>().HasKey(e => e.NDTID);
            mb.Entity<TaskWork>().HasKey(e => e.TaskID);
            mb.Entity<ToolsGroup>().HasKey(e => e.TGID);
            mb.Entity<WorkSubSystem>().HasKey(e => e.SubSystemID);
            mb.Entity<WorkSystem>().HasKey(e => e.SystemID);
            mb.Entity<MaterialEntrance>().HasKey(e => e.EntranceID);
            mb.Entity<MaterialOutput>().HasKey(e => e.OutputID);
            mb.Entity<PackageTest>().HasKey(e => e.PTestID);
            // Report views of the SQL Server database, not in CMSDB.sql.
            mb.Entity<JointReportSource>().HasKey(e => e.JointID);
            // Composite key: the same JointNo can appear under different IsoNo values, and only
            // the pair is unique.
            mb.Entity<Package>().HasKey(e => new { e.IsoNo, e.JointNo });

            // Values worked out in code, not columns.
            mb.Entity<JointHistory>().Ignore(e => e.JointTypeAuto).Ignore(e => e.JointSchAuto).Ignore(e => e.JointThkAuto)
                .Ignore(e => e.JointSize).Ignore(e => e.WPSAuto).Ignore(e => e.WeldingRepairs);
            mb.Entity<MTO>().Ignore(e => e.ItemCode2).Ignore(e => e.Description2);
            // FileManager is never filled by queries and never written by SaveChanges.
            mb.Entity<Document>().Ignore(e => e.FileManager);
            mb.Entity<NDTPWHT>().Ignore(e => e.NDTDetailList).Ignore(e => e.PWHTList).Ignore(e => e.HardnessList);

            // A repair belongs to one rejected NDT through its unique NDTRejID column. EF6 joins one to
            // one only by key, so NDTRejID is the repair's key in the model; RepairID stays the
            // table's own identity column.
            mb.Entity<WeldingRepair>().HasKey(e => e.NDTRejID);
            // With NDTRejID as the key, EF would treat RepairID as a plain column and send a value
            // on insert. Marking it Identity lets the database assign it and reads it back.
            mb.Entity<WeldingRepair>().Property(e => e.RepairID).HasDatabaseGeneratedOption(DatabaseGeneratedOption.Identity);
            // Shared-key one-to-one: the repair's NDTRejID is also its foreign key to NDTPWHT, so
            // an NDT row has at most one repair and a repair cannot exist without its NDT.
            mb.Entity<NDTPWHT>().HasOptional(e => e.WeldingRepair).WithRequired(e => e.NDTPWHT);

            var joint = mb.Entity<JointHistory>();
            // Fitter, GT1, GT2, SM1, SM2 and TW sort in that order, which gives them
            // JointHistories through JointHistories5.
            joint.HasOptional(e => e.Fitter).WithMany(p => p.JointHistories).HasForeignKey(e => e.FitterID);
            joint.HasOptional(e => e.GT1).WithMany(p => p.JointHistories1).HasForeignKey(e => e.GT1ID);
            joint.HasOptional(e => e.GT2).WithMany(p => p.JointHistories2).HasForeignKey(e => e.GT2ID);
            joint.HasOptional(e => e.SM1).WithMany(p => p.JointHistories3).HasForeignKey(e => e.SM1ID);
            joint.HasOptional(e => e.SM2).WithMany(p => p.JointHistories4).HasForeignKey(e => e.SM2ID);
            joint.HasOptional(e => e.TW).WithMany(p => p.JointHistories5).HasForeignKey(e => e.TWID);
            // Fitup, Front and Weld sort in that order, so they take JointHistories,
            // JointHistories1 and JointHistories2.
            joint.HasOptional(e => e.Fitup).WithMany(p => p.JointHistories).HasForeignKey(e => e.FitupReportID);
            joint.HasOptional(e => e.Front).WithMany(p => p.JointHistories1).HasForeignKey(e => e.FrontID);
            joint.HasOptional(e => e.Weld).WithMany(p => p.JointHistories2).HasForeignKey(e => e.WeldReportID);
            // FitupResult before WeldResult gives JointHistories, then JointHistories1.
            joint.HasOptional(e => e.FitupResult).WithMany(p => p.JointHistories).HasForeignKey(e => e.FitupResultID);
            joint.HasOptional(e => e.WeldResult).WithMany(p => p.JointHistories1).HasForeignKey(e => e.WeldResultID);
            // Required: the model treats ItemCode1ID and ItemCode2ID as non-null, so a joint
            // cannot be saved without both.
            joint.HasRequired(e => e.ItemCode1).WithMany(p => p.JointHistories).HasForeignKey(e => e.ItemCode1ID);
            joint.HasRequired(e => e.ItemCode2).WithMany(p => p.JointHistories1).HasForeignKey(e => e.ItemCode2ID);
            // The column is JointTypeID while the navigation is CustomJointType, so the key must
            // be named here.
            joint.HasOptional(e => e.CustomJointType).WithMany(p => p.JointHistories).HasForeignKey(e => e.JointTypeID);
            // NextJoint holds the joints whose NextJointID points at this joint. No navigation
            // follows this joint's own NextJointID.
            joint.HasMany(e => e.NextJoint).WithOptional().HasForeignKey(e => e.NextJointID);

            var repair = mb.Entity<WeldingRepair>();
            // These are the same six references as on JointHistory, numbered WeldingRepairs
            // through WeldingRepairs5 in the same name order.
            repair.HasOptional(e => e.Fitter).WithMany(p => p.WeldingRepairs).HasForeignKey(e => e.FitterID);
            repair.HasOptional(e => e.GT1).WithMany(p => p.WeldingRepairs1).HasForeignKey(e => e.GT1ID);
            repair.HasOptional(e => e.GT2).WithMany(p => p.WeldingRepairs2).HasForeignKey(e => e.GT2ID);
            repair.HasOptional(e => e.SM1).WithMany(p => p.WeldingRepairs3).HasForeignKey(e => e.SM1ID);
            repair.HasOptional(e => e.SM2).WithMany(p => p.WeldingRepairs4).HasForeignKey(e => e.SM2ID);
            repair.HasOptional(e => e.TW).WithMany(p => p.WeldingRepairs5).HasForeignKey(e => e.TWID);
            // Unlike on JointHistory, Fitup is required here. The report collections are named
            // WeldingRepairFitups and WeldingRepairWelds rather than numbered.
            repair.HasRequired(e => e.Fitup).WithMany(p => p.WeldingRepairFitups).HasForeignKey(e => e.FitupReportID);
            repair.HasOptional(e => e.Weld).WithMany(p => p.WeldingRepairWelds).HasForeignKey(e => e.WeldReportID);
            repair.HasOptional(e => e.FitupResult).WithMany(p => p.WeldingRepairs).HasForeignKey(e => e.FitupResultID);
            repair.HasOptional(e => e.WeldResult).WithMany(p => p.WeldingRepairs1).HasForeignKey(e => e.WeldResultID);

            // Report is optional and Request is required, so an NDT row exists under its request
            // before any report is set.
            mb.Entity<NDTPWHT>().HasOptional(e => e.Report).WithMany(p => p.NDTPWHTReports).HasForeignKey(e => e.ReportID);
            mb.Entity<NDTPWHT>().HasRequired(e => e.Request).WithMany(p => p.NDTPWHTRequests).HasForeignKey(e => e.RequestID);
            // CompanyResult, EngManagerResult, FEDesignerResult and FEDiciplineResult sort in that
            // order, giving Documents through Documents3.
            mb.Entity<Document>().HasOptional(e => e.CompanyResult).WithMany(p => p.Documents).HasForeignKey(e => e.CompanyResultId);
            mb.Entity<Document>().HasOptional(e => e.EngManagerResult).WithMany(p => p.Documents1).HasForeignKey(e => e.EngManagerResultID);
            mb.Entity<Document>().HasOptional(e => e.FEDesignerResult).WithMany(p => p.Documents2).HasForeignKey(e => e.FEDesignerResultID);
            mb.Entity<Document>().HasOptional(e => e.FEDiciplineResult).WithMany(p => p.Documents3).HasForeignKey(e => e.FEDiciplineResultID);
            // Both ends are required. A document lists the relations where it is Doc1 in
            // DocRelations, and those where it is Doc2 in DocRelations1.
            mb.Entity<DocRelation>().HasRequired(e => e.Doc1).WithMany(p => p.DocRelations).HasForeignKey(e => e.Doc1ID);
            mb.Entity<DocRelation>().HasRequired(e => e.Doc2).WithMany(p => p.DocRelations1).HasForeignKey(e => e.Doc2ID);
            // Both ends are optional, so a part may lack a starting joint, an ending joint, or
            // both.
            mb.Entity<IsoPart>().HasOptional(e => e.FromJoint).WithMany(p => p.IsoParts).HasForeignKey(e => e.FromJointID);
            mb.Entity<IsoPart>().HasOptional(e => e.ToJoint).WithMany(p => p.IsoParts1).HasForeignKey(e => e.ToJointID);
            // The insulation key column is InsID, which the convention would not find.
            mb.Entity<IsoMetric>().HasRequired(e => e.Insulation).WithMany(p => p.IsoMetrics).HasForeignKey(e => e.InsID);
            mb.Entity<MTO>().HasRequired(e => e.JointType1).WithMany(p => p.MTOes).HasForeignKey(e => e.JointType1ID);
            mb.Entity<MTO>().HasRequired(e => e.JointType2).WithMany(p => p.MTOes1).HasForeignKey(e => e.JointType2ID);
            // In both entrance and output rows, the MTO key is held in ItemID, not MTOID.
            mb.Entity<MaterialEntrance>().HasRequired(e => e.MTO).WithMany(p => p.MaterialEntrances).HasForeignKey(e => e.ItemID);
            mb.Entity<MaterialOutput>().HasRequired(e => e.MTO).WithMany(p => p.MaterialOutputs).HasForeignKey(e => e.ItemID);
            mb.Entity<PackageTest>().HasRequired(e => e.Notification).WithMany(p => p.PackageTests).HasForeignKey(e => e.NotID);
            mb.Entity<PackageTest>().HasOptional(e => e.Report).WithMany(p => p.PackageTests1).HasForeignKey(e => e.ReportID);
            mb.Entity<PackageTest>().HasRequired(e => e.TestPackage).WithMany(p => p.PackageTests).HasForeignKey(e => e.PackageID);
            mb.Entity<Painting>().HasOptional(e => e.Notification).WithMany(p => p.Paintings).HasForeignKey(e => e.NotificationID);
            // A painting row needs its report, while the notification may be missing.
            mb.Entity<Painting>().HasRequired(e => e.Report).WithMany(p => p.Paintings1).HasForeignKey(e => e.ReportID);
            mb.Entity<Spool>().HasOptional(e => e.Report).WithMany(p => p.Spools).HasForeignKey(e => e.ReleaseReportID);
            mb.Entity<Spool>().HasOptional(e => e.Result).WithMany(p => p.Spools).HasForeignKey(e => e.ReleaseResultID);
            mb.Entity<TaskWork>().HasOptional(e => e.Notification).WithMany(p => p.TaskWorks).HasForeignKey(e => e.NotificationID);
            mb.Entity<TaskWork>().HasOptional(e => e.Report).WithMany(p => p.TaskWorks1).HasForeignKey(e => e.ReportID);
            // The department key is TaskDepartmentID, so it must be named explicitly.
            mb.Entity<TaskWork>().HasOptional(e => e.Department).WithMany(p => p.TaskWorks).HasForeignKey(e => e.TaskDepartmentID);
            // A test package names its (base line) isometric by BaseLineID, its only column for one.
            mb.Entity<TestPackage>().HasOptional(e => e.IsoMetric).WithMany(p => p.TestPackages).HasForeignKey(e => e.BaseLineID);
            // NDTReport, NDTRequest and Report sort in that order, giving WQTs, WQTs1 and WQTs2.
            mb.Entity<WQT>().HasOptional(e => e.NDTReport).WithMany(p => p.WQTs).HasForeignKey(e => e.NDTReportID);
            mb.Entity<WQT>().HasOptional(e => e.NDTRequest).WithMany(p => p.WQTs1).HasForeignKey(e => e.NDTRequestID);
            mb.Entity<WQT>().HasRequired(e => e.Report).WithMany(p => p.WQTs2).HasForeignKey(e => e.ReportID);
        }
    }
}
