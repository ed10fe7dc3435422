// View, report-row and list types of the SELRADEX layer (the report rows were stored-procedure results).
using System;

namespace SELRADEX.ServerData
{
    /// <summary>View selradex_uvw_junior_sales_executive: a junior executive with his senior and group in-charge.</summary>
    public partial class selradex_uvw_junior_sales_executive
    {
        /// <summary>
        /// This property is set as the view's key in OnModelCreating, because a view has no key of
        /// its own. Rows that share a key come back as one entity, so each junior must appear only
        /// once in the view.
        /// </summary>
        public long JuniorID { get; set; }
        public string Junior { get; set; }
        /// <summary>
        /// SeniorID and GroupInchargeID are nullable, so a junior may come back with no senior or
        /// group in-charge. Check HasValue before using either ID.
        /// </summary>
        public long? SeniorID { get; set; }
        public string Senior { get; set; }
        public long? GroupInchargeID { get; set; }
        public string GroupIncharge { get; set; }
    }

    public partial class cms_usp_distributor_lastchange_Result
    {
        /// <summary>
        /// Old and new values are both strings, so any dates or numbers among them arrive as text
        /// and must be parsed before they can be compared.
        /// </summary>
        public string Field { get; set; }
        public string OldValue { get; set; }
        public string NewValue { get; set; }
        public string ChangedBy { get; set; }
    }

    /// <summary>One row per distributor for the verification and customer-details reports.</summary>
    public partial class cms_usp_distributor_info_Result
    {
        public long ID { get; set; }
        public string OrganizationName { get; set; }
        public string DistributorType { get; set; }
        public string Company { get; set; }
        public string NatureOfEntity { get; set; }
        public string PANNo { get; set; }
        public string GSTNo { get; set; }
        public string AuthorizedPersonName { get; set; }
        public string AuthorizedPersonGender { get; set; }
        /// <summary>
        /// Nullable dates here and below mean no value came back. Don't read a null as
        /// DateTime.MinValue.
        /// </summary>
        public DateTime? AuthorizedPersonDateOfBirth { get; set; }
        public string RepresentativeName { get; set; }
        public string MobileNo { get; set; }
        public string Email { get; set; }
        public string PostalAddress { get; set; }
        public string PostalAddressPIN { get; set; }
        public string District { get; set; }
        public string State { get; set; }
        public string PrimaryBankName { get; set; }
        public string PrimaryAccountNo { get; set; }
        public string PrimaryIFSCode { get; set; }
        public string PesticideLicenseNo { get; set; }
        public DateTime? PesticideLicenseValidUpto { get; set; }
        public string AreaOfOperation { get; set; }
        /// <summary>
        /// These amounts are nullable. LINQ Sum skips nulls, and a comparison involving a null is
        /// false, so a missing limit neither counts as zero nor raises an error.
        /// </summary>
        public decimal? ProposedBusinessPlan { get; set; }
        public decimal? ProposedLimit { get; set; }
        public decimal? ApprovedLimit { get; set; }
        public string GroupIncharge { get; set; }
        public string Senior { get; set; }
        public string Junior { get; set; }
        public string Status { get; set; }
        public long DistributorID { get; set; }
    }

    public partial class cms_usp_distributor_profile_query_Result
    {
        public long ID { get; set; }
        public string OrganizationName { get; set; }
        public string DistributorType { get; set; }
        public string PANNo { get; set; }
        public string GSTNo { get; set; }
        public string RepresentativeName { get; set; }
        public string MobileNo { get; set; }
        public string District { get; set; }
        public string State { get; set; }
        public string GroupIncharge { get; set; }
        public string Senior { get; set; }
        public string Junior { get; set; }
        public decimal? ApprovedLimit { get; set; }
    }

    public partial class cms_usp_distributor_supporting_Result
    {
        public long ID { get; set; }
        public string OrganizationName { get; set; }
        public string DistributorType { get; set; }
        public string PANNo { get; set; }
        public string GSTNo { get; set; }
        public string PesticideLicenseNo { get; set; }
        public DateTime? PesticideLicenseValidUpto { get; set; }
        public string IDProofFile { get; set; }
        public string AddressProofFile { get; set; }
        public string PANFile { get; set; }
        public string GSTCertificateFile { get; set; }
        public string PesticideLicenseFile { get; set; }
        public string BankStatementFile { get; set; }
    }

    public partial class cms_usp_customer_creditlimit_reconcile_Result
    {
        public long CustomerID { get; set; }
        public string Name { get; set; }
        public decimal? CurrentCreditLimit { get; set; }
        public decimal? LastApprovedLimit { get; set; }
        public DateTime? LastVerifiedOn { get; set; }
        /// <summary>
        /// Difference is read from the result as delivered. Nothing in this class derives it from
        /// CurrentCreditLimit and LastApprovedLimit, so changing either of those does not update
        /// it.
        /// </summary>
        public decimal? Difference { get; set; }
    }

    public partial class cms_usp_customer_creditlimit_history_Result
    {
        public long ID { get; set; }
        public long CustomerID { get; set; }
        public string Name { get; set; }
        public string ChangeRequired { get; set; }
        public decimal? AmountOfChange { get; set; }
        public decimal? ProposedLimit { get; set; }
        public decimal? ApprovedLimit { get; set; }
        public string Status { get; set; }
        public string RequestedBy { get; set; }
        public DateTime? RequestedOn { get; set; }
        public string VerifiedBy { get; set; }
        public DateTime? VerifiedOn { get; set; }
    }

    public partial class cms_usp_customer_creditlimit_asondate_Result
    {
        public long CustomerID { get; set; }
        public string Name { get; set; }
        public decimal? CreditLimit { get; set; }
        public DateTime? ApprovedOn { get; set; }
    }

    public partial class faar_usp_customers_performance_Result
    {
        public long CustomerID { get; set; }
        public string Name { get; set; }
        public string Ledgers { get; set; }
        public decimal? CurrentCreditLimit { get; set; }
        /// <summary>
        /// Requests, Approved and Rejected are non-nullable ints. A null count in the result makes
        /// materialization fail, so the query must return 0 for a customer without requests.
        /// </summary>
        public int Requests { get; set; }
        public int Approved { get; set; }
        public int Rejected { get; set; }
        public decimal? LastApprovedLimit { get; set; }
        public DateTime? LastApprovedOn { get; set; }
    }

    /// <summary>A file the user chose for upload (Key names its slot) and where it went.</summary>
    public class CMSFile
    {
        public string Key { get; set; }
        public string LocalFilePath { get; set; }
        public string RemoteFileName { get; set; }
        /// <summary>
        /// An empty string counts as absent. A file chosen but not yet uploaded has only
        /// LocalFilePath and gives true. After upload, a slot with only RemoteFileName also gives
        /// true. With both null or empty, it gives false.
        /// </summary>
        public bool HasFile { get { return !string.IsNullOrEmpty(LocalFilePath) || !string.IsNullOrEmpty(RemoteFileName); } }
        public string Message { get; set; }
    }

    /// <summary>JSON reply of the file-upload server.</summary>
    public class UploadFileResponse
    {
        /// <summary>
        /// The lowercase names mirror the keys of the server's JSON reply. Renaming them can stop a
        /// case-sensitive deserializer from filling them.
        /// </summary>
        public bool success { get; set; }
        public string path { get; set; }
        public string message { get; set; }
    }

    public class Executive
    {
        public long ID { get; set; }
        public string Name { get; set; }
    }

    public class DistributorshipCropsCultivated
    {
        public string TypeName { get; set; }
        public string Crop { get; set; }
        public string ApproximateArea { get; set; }
        /// <summary>
        /// Non-nullable decimals in these form rows default to 0, so a row left unset reads as zero
        /// volume rather than as missing.
        /// </summary>
        public decimal ApproximateVolumeInMT { get; set; }
    }

    public class DistributorshipCropsSold
    {
        public string Category { get; set; }
        public string Molecules { get; set; }
        public string Crops { get; set; }
        public string KeyBrands { get; set; }
        public decimal ApproximateVolumeInMT { get; set; }
    }

    public class DistributorshipPesticidesExp
    {
        public string CompanyName { get; set; }
        /// <summary>
        /// This is an int and defaults to 0 when unset. It has no way to tell "not given" apart
        /// from zero.
        /// </summary>
        public int VintageOfRelationship { get; set; }
        public string KeyProductsSoldLastYear { get; set; }
        public decimal ApproximateTurnoverLastYear { get; set; }
    }

    public class DistributorshipMicronutrientsExp
    {
        public string CompanyName { get; set; }
        public int VintageOfRelationship { get; set; }
        public string KeyProductsSoldLastYear { get; set; }
        public decimal ApproximateTurnoverLastYear { get; set; }
    }

    public class DistributorshipMarketExp
    {
        public string MarketOrRegionName { get; set; }
        public decimal ApproximateTurnover { get; set; }
        public int NoOfRetailers { get; set; }
        public string NameOfKeyRetailers { get; set; }
    }

    public class DistributorshipSalesPlan
    {
        public string Category { get; set; }
        /// <summary>
        /// This value is not nullable, unlike the optional ProductID link of
        /// cms_distributor_sales_plan in the model mapping. It defaults to 0 when unset.
        /// </summary>
        public long ProductId { get; set; }
        public string Product { get; set; }
        public decimal QuantityYear1 { get; set; }
        public decimal QuantityYear2 { get; set; }
    }

    /// <summary>Row of the approved-distributors list (Add Customer).</summary>
    public class DistributorshipApproved
    {
        public long ID { get; set; }
        /// <summary>
        /// CustomerID is nullable, like the optional CustomerID link from cms_distributor_master to
        /// selradex_customer_master in the model mapping. ID, in contrast, is always present.
        /// </summary>
        public long? CustomerID { get; set; }
        public string OrganizationName { get; set; }
        public string GroupIncharge { get; set; }
        public string Senior { get; set; }
        public decimal? ApprovedCreditLimit { get; set; }
        public DateTime? VerifiedOn { get; set; }
    }

    /// <summary>Row of the approved-customers list.</summary>
    public class DistributorshipCustomer
    {
        public long ID { get; set; }
        public long? CustomerID { get; set; }
        public int SerialNo { get; set; }
        public string RepresentativeName { get; set; }
        public string OrganizationName { get; set; }
        public string GroupIncharge { get; set; }
        public string Senior { get; set; }
        public decimal? ApprovedCreditLimit { get; set; }
        public string DistributorType { get; set; }
        /// <summary>
        /// CompanyId is an int, unlike the long ID and CustomerID of the same row.
        /// </summary>
        public int CompanyId { get; set; }
    }

    /// <summary>Row of the credit-limit request list: a customer and his last request.</summary>
    public class CreditLimitRequestItem
    {
        /// <summary>
        /// ID is nullable while CustomerID is not. The row is anchored on the customer, and the
        /// request ID may be absent.
        /// </summary>
        public long? ID { get; set; }
        public long CustomerID { get; set; }
        public string Name { get; set; }
        public decimal? CurrentCreditLimit { get; set; }
        public DateTime? RequestedOn { get; set; }
        /// <summary>
        /// StatusId is a plain int and defaults to 0 when unset.
        /// </summary>
        public int StatusId { get; set; }
    }
}
