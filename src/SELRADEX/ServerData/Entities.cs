// Entities of the SELRADEX database (tables of the same names), mapped Code First by SELRADEXEntities.
using System;
using System.Collections.Generic;

namespace SELRADEX.ServerData
{
    public partial class selradex_module_master
    {
        /// <summary>
        /// A new instance has ID 0 until a value is assigned, since long defaults to zero. Menus
        /// refer to a module through this value in their ModuleID.
        /// </summary>
        public long ID { get; set; }
        public string ModuleName { get; set; }
        /// <summary>
        /// This is a non-nullable bool, so an instance built without setting it starts inactive
        /// (false). The same holds for every IsActive property on the entities in this file.
        /// </summary>
        public bool IsActive { get; set; }
    }

    public partial class selradex_menu_master
    {
        public long ID { get; set; }
        /// <summary>
        /// Required link value: a plain long, so it cannot express a menu without a module. It
        /// pairs with the selradex_module_master navigation below.
        /// </summary>
        public long ModuleID { get; set; }
        public string Name { get; set; }
        public bool IsActive { get; set; }
        public virtual selradex_module_master selradex_module_master { get; set; }
    }

    public partial class selradex_user_master
    {
        public selradex_user_master()
        {
            // Both collections start as empty HashSets, so a freshly constructed user can have
            // employees or privileges added without a null check. The employee, customer and
            // distributor constructors follow the same pattern.
            selradex_employee_master = new HashSet<selradex_employee_master>();
            selradex_user_menu_priviledge = new HashSet<selradex_user_menu_priviledge>();
        }

        public long ID { get; set; }
        public string Name { get; set; }
        public string LoginID { get; set; }
        /// <summary>
        /// Stored as a plain string property; nothing in this type records how the value is
        /// encoded.
        /// </summary>
        public string Password { get; set; }
        /// <summary>
        /// AccessType and UserTypeID are plain ints with no enum in this code, so the meaning of
        /// each number is not defined by this type. Both are 0 on a new instance.
        /// </summary>
        public int AccessType { get; set; }
        public int UserTypeID { get; set; }
        public bool IsActive { get; set; }
        /// <summary>
        /// Inverse side of selradex_employee_master.UserID. The employee class carries that ID but
        /// has no navigation back to the user, so the link can be walked as objects only from this
        /// side.
        /// </summary>
        public virtual ICollection<selradex_employee_master> selradex_employee_master { get; set; }
        public virtual ICollection<selradex_user_menu_priviledge> selradex_user_menu_priviledge { get; set; }
    }

    public partial class selradex_user_menu_priviledge
    {
        public long ID { get; set; }
        /// <summary>
        /// UserID and MenuID together name one user's rights on one menu, and each has its own
        /// navigation below.
        /// </summary>
        public long UserID { get; set; }
        public long MenuID { get; set; }
        /// <summary>
        /// Each right is a nullable bool with three states: null, true and false. A C# if cannot
        /// take bool? directly, so checks are written as IsView == true or with
        /// GetValueOrDefault(). For example, a row whose IsView is null passes neither IsView ==
        /// true nor IsView == false.
        /// </summary>
        public bool? IsView { get; set; }
        public bool? IsAdd { get; set; }
        public bool? IsEdit { get; set; }
        public bool? IsDelete { get; set; }
        public bool? IsPrint { get; set; }
        public virtual selradex_user_master selradex_user_master { get; set; }
        public virtual selradex_menu_master selradex_menu_master { get; set; }
    }

    public partial class selradex_inventory_master
    {
        public long ID { get; set; }
        public string Name { get; set; }
        /// <summary>
        /// Nullable, so an inventory may have no state; when it is null, the selradex_state_master
        /// navigation has no row to point at.
        /// </summary>
        public long? StateID { get; set; }
        public bool IsActive { get; set; }
        public virtual selradex_state_master selradex_state_master { get; set; }
    }

    public partial class selradex_employee_master
    {
        public selradex_employee_master()
        {
            selradex_employee_inventory = new HashSet<selradex_employee_inventory>();
        }

        public long ID { get; set; }
        /// <summary>
        /// Nullable link to a login account, so an employee can exist without a user. It is matched
        /// by the selradex_user_master.selradex_employee_master collection.
        /// </summary>
        public long? UserID { get; set; }
        public string Name { get; set; }
        public string Email { get; set; }
        public string MobileNo { get; set; }
        public int? EmployeeTypeID { get; set; }
        /// <summary>
        /// Self-reference: SeniorID names another employee row, reached through
        /// selradex_employee_master_senior. Null marks an employee with no senior. Nothing in the
        /// type stops a chain of seniors from looping back to the same employee.
        /// </summary>
        public long? SeniorID { get; set; }
        public bool IsActive { get; set; }
        /// <summary>
        /// The _senior suffix tells this navigation apart from the other navigations to this same
        /// class: _junior, _requester and _verifier on the customer, credit limit and distributor
        /// entities.
        /// </summary>
        public virtual selradex_employee_master selradex_employee_master_senior { get; set; }
        public virtual ICollection<selradex_employee_inventory> selradex_employee_inventory { get; set; }
    }

    public partial class selradex_employee_inventory
    {
        public long ID { get; set; }
        /// <summary>
        /// Link row between one employee and one inventory, so an employee can cover many
        /// inventories through the collection on selradex_employee_master. Nothing here prevents
        /// the same pair from appearing twice.
        /// </summary>
        public long EmployeeID { get; set; }
        public long InventoryID { get; set; }
        public virtual selradex_employee_master selradex_employee_master { get; set; }
        public virtual selradex_inventory_master selradex_inventory_master { get; set; }
    }

    public partial class selradex_state_master
    {
        public long ID { get; set; }
        public string Name { get; set; }
        public bool IsActive { get; set; }
    }

    public partial class selradex_district_master
    {
        public long ID { get; set; }
        public long? StateID { get; set; }
        public string Name { get; set; }
        public bool IsActive { get; set; }
        public virtual selradex_state_master selradex_state_master { get; set; }
    }

    public partial class selradex_location_master
    {
        public long ID { get; set; }
        /// <summary>
        /// Both StateID and DistrictID are held, but only the district has a navigation. The state
        /// is reachable here as a bare ID or through the district's own StateID, and nothing in
        /// these types keeps the two equal.
        /// </summary>
        public long? StateID { get; set; }
        public long? DistrictID { get; set; }
        public string Name { get; set; }
        public bool IsActive { get; set; }
        public virtual selradex_district_master selradex_district_master { get; set; }
    }

    public partial class selradex_product_category_master
    {
        public long ID { get; set; }
        public string Name { get; set; }
        public bool IsActive { get; set; }
    }

    public partial class selradex_product_master
    {
        public long ID { get; set; }
        /// <summary>
        /// Required category: a non-nullable long, unlike the nullable IDs elsewhere, paired with
        /// the category navigation below.
        /// </summary>
        public long CategoryID { get; set; }
        public string Name { get; set; }
        public bool IsActive { get; set; }
        public virtual selradex_product_category_master selradex_product_category_master { get; set; }
    }

    public partial class selradex_ledger_master
    {
        public long ID { get; set; }
        public string Name { get; set; }
        public string Suffix { get; set; }
        public bool IsActive { get; set; }
    }

    public partial class selradex_customer_master
    {
        public selradex_customer_master()
        {
            selradex_customer_ledger_master = new HashSet<selradex_customer_ledger_master>();
            cms_customer_creditlimit = new HashSet<cms_customer_creditlimit>();
        }

        public long ID { get; set; }
        public string Name { get; set; }
        public string Address { get; set; }
        public string PANNo { get; set; }
        public string MobileNo { get; set; }
        /// <summary>
        /// InventoryID, LocationID and JuniorRepresentativeID are all nullable, so a customer can
        /// be saved before being assigned to any of them. Each has a matching navigation below.
        /// </summary>
        public long? InventoryID { get; set; }
        public long? LocationID { get; set; }
        public long? JuniorRepresentativeID { get; set; }
        /// <summary>
        /// Null means no limit is recorded, which differs from 0. Code that sums or compares limits
        /// must decide how to treat null, because C# lifted arithmetic gives null + 100 == null.
        /// </summary>
        public decimal? CurrentCreditLimit { get; set; }
        /// <summary>
        /// bool?, so null, true and false are distinct states. LastOnHoldReason is a separate
        /// free-text field, and nothing in the type ties it to when this flag changed.
        /// </summary>
        public bool? CanHoldOrder { get; set; }
        public string LastOnHoldReason { get; set; }
        public bool IsActive { get; set; }
        /// <summary>
        /// LastUpdatedBy is a long with no navigation, so it is a raw ID. Both it and LastUpdatedOn
        /// stay null until some code sets them. The same pair recurs on the distributor master and
        /// most of its info classes.
        /// </summary>
        public long? LastUpdatedBy { get; set; }
        public DateTime? LastUpdatedOn { get; set; }
        public virtual selradex_location_master selradex_location_master { get; set; }
        public virtual selradex_inventory_master selradex_inventory_master { get; set; }
        public virtual selradex_employee_master selradex_employee_master_junior { get; set; }
        public virtual ICollection<selradex_customer_ledger_master> selradex_customer_ledger_master { get; set; }
        /// <summary>
        /// Credit limit change requests for this customer, the inverse of
        /// cms_customer_creditlimit.CustomerID. The constructor starts it as an empty set.
        /// </summary>
        public virtual ICollection<cms_customer_creditlimit> cms_customer_creditlimit { get; set; }
    }

    public partial class selradex_customer_ledger_master
    {
        public long ID { get; set; }
        public long CustomerID { get; set; }
        /// <summary>
        /// TypeName and Name are free text. This class holds no ID or navigation to
        /// selradex_ledger_master.
        /// </summary>
        public string TypeName { get; set; }
        public string Name { get; set; }
        public virtual selradex_customer_master selradex_customer_master { get; set; }
    }

    public partial class cms_customer_creditlimit
    {
        public long ID { get; set; }
        public long CustomerID { get; set; }
        /// <summary>
        /// ChangeRequired is free text rather than an enum. AmountOfChnage, ProposedLimit and
        /// ApprovedLimit are independent nullable decimals, and nothing in this class derives one
        /// from another.
        /// </summary>
        public string ChangeRequired { get; set; }
        public decimal? ProposedBusinessPlan { get; set; }
        public decimal? AmountOfChnage { get; set; }
        public decimal? ProposedLimit { get; set; }
        public decimal? ApprovedLimit { get; set; }
        public string RequesterJustification { get; set; }
        public string VerifierJustification { get; set; }
        /// <summary>
        /// Non-nullable, unlike cms_distributor_master.StatusId, so a request always carries some
        /// status value. A new instance holds 0 until one is assigned.
        /// </summary>
        public int StatusId { get; set; }
        public long? RequestedBy { get; set; }
        public DateTime? RequestedOn { get; set; }
        /// <summary>
        /// VerifierID and VerifiedBy are separate nullable IDs alongside RequestedBy. The two
        /// employee navigations below carry the requester and verifier suffixes, and which ID each
        /// follows is set by the mapping in SELRADEXEntities, not by this class.
        /// </summary>
        public long? VerifierID { get; set; }
        public long? VerifiedBy { get; set; }
        public DateTime? VerifiedOn { get; set; }
        public virtual selradex_customer_master selradex_customer_master { get; set; }
        public virtual selradex_employee_master selradex_employee_master_requester { get; set; }
        public virtual selradex_employee_master selradex_employee_master_verifier { get; set; }
    }

    public partial class cms_distributor_master
    {
        public cms_distributor_master()
        {
            // The seven child collections start empty, so a distributor's crop, market,
            // experience, sales plan and history rows can be added in memory without null checks.
            cms_distributor_crops_cultivated = new HashSet<cms_distributor_crops_cultivated>();
            cms_distributor_crops_sold = new HashSet<cms_distributor_crops_sold>();
            cms_distributor_market_exp = new HashSet<cms_distributor_market_exp>();
            cms_distributor_micronutrients_exp = new HashSet<cms_distributor_micronutrients_exp>();
            cms_distributor_pesticides_exp = new HashSet<cms_distributor_pesticides_exp>();
            cms_distributor_sales_plan = new HashSet<cms_distributor_sales_plan>();
            cms_distributor_history = new HashSet<cms_distributor_history>();
        }

        public long ID { get; set; }
        public string OrganizationName { get; set; }
        /// <summary>
        /// NatureOfEntity and OtherNatureOfEntity are separate strings, and the type does not tie
        /// the second to any particular value of the first.
        /// </summary>
        public string NatureOfEntity { get; set; }
        public string OtherNatureOfEntity { get; set; }
        public string PANNo { get; set; }
        /// <summary>
        /// An int? with no navigation, while most IDs in these entities are long?.
        /// </summary>
        public int? CompanyId { get; set; }
        public string DistributorType { get; set; }
        public string AuthorizedPersonName { get; set; }
        public string AuthorizedPersonGender { get; set; }
        public DateTime? AuthorizedPersonDateOfBirth { get; set; }
        public string AuthorizedPersonRelationship { get; set; }
        /// <summary>
        /// Holds text, not image bytes, like the *File properties of cms_distributor_fileinfo.
        /// </summary>
        public string AuthorizedPersonPhoto { get; set; }
        public long? JuniorRepresentativeID { get; set; }
        public long? VerifierID { get; set; }
        /// <summary>
        /// Nullable, so a distributor row can exist with no status at all. RejectionReason and
        /// IsReinstatement are separate fields, and the type does not tie them to particular status
        /// values.
        /// </summary>
        public int? StatusId { get; set; }
        public string RejectionReason { get; set; }
        public bool IsReinstatement { get; set; }
        /// <summary>
        /// Nullable link to a customer row. While it is null, the selradex_customer_master
        /// navigation has nothing to load.
        /// </summary>
        public long? CustomerID { get; set; }
        public long? VerifiedBy { get; set; }
        public DateTime? VerifiedOn { get; set; }
        public long? LastUpdatedBy { get; set; }
        public DateTime? LastUpdatedOn { get; set; }
        public virtual selradex_employee_master selradex_employee_master_junior { get; set; }
        public virtual selradex_customer_master selradex_customer_master { get; set; }
        /// <summary>
        /// Ten single-object navigations split the application into sections. Each section class
        /// carries DistributorID, has no ID of its own and no navigation back. All ten are null on
        /// a newly constructed distributor, since the constructor sets only the collections.
        /// </summary>
        public virtual cms_distributor_addressinfo cms_distributor_addressinfo { get; set; }
        public virtual cms_distributor_bankinginfo cms_distributor_bankinginfo { get; set; }
        public virtual cms_distributor_businessinfo cms_distributor_businessinfo { get; set; }
        public virtual cms_distributor_companyinfo cms_distributor_companyinfo { get; set; }
        public virtual cms_distributor_contactinfo cms_distributor_contactinfo { get; set; }
        public virtual cms_distributor_creditlimitinfo cms_distributor_creditlimitinfo { get; set; }
        public virtual cms_distributor_fileinfo cms_distributor_fileinfo { get; set; }
        public virtual cms_distributor_officialinfo cms_distributor_officialinfo { get; set; }
        public virtual cms_distributor_selradex cms_distributor_selradex { get; set; }
        public virtual cms_distributor_elvovel cms_distributor_elvovel { get; set; }
        public virtual ICollection<cms_distributor_crops_cultivated> cms_distributor_crops_cultivated { get; set; }
        public virtual ICollection<cms_distributor_crops_sold> cms_distributor_crops_sold { get; set; }
        public virtual ICollection<cms_distributor_market_exp> cms_distributor_market_exp { get; set; }
        public virtual ICollection<cms_distributor_micronutrients_exp> cms_distributor_micronutrients_exp { get; set; }
        public virtual ICollection<cms_distributor_pesticides_exp> cms_distributor_pesticides_exp { get; set; }
        public virtual ICollection<cms_distributor_sales_plan> cms_distributor_sales_plan { get; set; }
        /// <summary>
        /// Audit rows for this distributor; each records one field change in the shape of
        /// cms_distributor_history.
        /// </summary>
        public virtual ICollection<cms_distributor_history> cms_distributor_history { get; set; }
    }

    public partial class cms_distributor_addressinfo
    {
        /// <summary>
        /// Has no ID of its own; DistributorID is the only identifier it carries, matching one
        /// cms_distributor_master.
        /// </summary>
        public long DistributorID { get; set; }
        public string TypeOfLocation { get; set; }
        public string PlantAddressStreet { get; set; }
        public string PlantAddressPO { get; set; }
        /// <summary>
        /// The plant and postal addresses each have a district ID and a state ID with their own
        /// navigation, four in all. The _plantaddress and _postaladdress suffixes are what separate
        /// them, since two point at the district class and two at the state class.
        /// </summary>
        public long? PlantAddressDistrictID { get; set; }
        public long? PlantAddressStateID { get; set; }
        /// <summary>
        /// A string, so leading zeros and formatting are kept exactly as entered.
        /// </summary>
        public string PlantAddressPIN { get; set; }
        public string PostalAddressStreet { get; set; }
        public string PostalAddressPO { get; set; }
        public long? PostalAddressDistrictID { get; set; }
        public long? PostalAddressStateID { get; set; }
        public string PostalAddressPIN { get; set; }
        public long? LastUpdatedBy { get; set; }
        public DateTime? LastUpdatedOn { get; set; }
        public virtual selradex_district_master selradex_district_master_plantaddress { get; set; }
        public virtual selradex_state_master selradex_state_master_plantaddress { get; set; }
        public virtual selradex_district_master selradex_district_master_postaladdress { get; set; }
        public virtual selradex_state_master selradex_state_master_postaladdress { get; set; }
    }

    public partial class cms_distributor_bankinginfo
    {
        public long DistributorID { get; set; }
        public string PrimaryBankName { get; set; }
        public string PrimaryBranchNameWithAddress { get; set; }
        public string PrimaryIFSCode { get; set; }
        public string PrimaryAccountNo { get; set; }
        public string PrimaryAccountType { get; set; }
        /// <summary>
        /// Stored as a string rather than a bool, as are many Has and Is fields in the distributor
        /// classes. The type does not limit which strings it holds.
        /// </summary>
        public string HasCCODBankFacility { get; set; }
        public string CCODBankName { get; set; }
        public string CCODBranchNameWithAddress { get; set; }
        /// <summary>
        /// Null means not entered, which is distinct from 0. The value is a decimal in whatever
        /// unit the name gives, so fractional amounts such as 2.5 are kept exactly.
        /// </summary>
        public decimal? CCODLimitInLakhs { get; set; }
        public decimal? SecurityDeposite { get; set; }
        public string PaidThrough { get; set; }
        public string ChequeNo { get; set; }
        public long? LastUpdatedBy { get; set; }
        public DateTime? LastUpdatedOn { get; set; }
    }

    public partial class cms_distributor_businessinfo
    {
        public long DistributorID { get; set; }
        public string HasRegisteredGST { get; set; }
        public string HasCompositeGST { get; set; }
        public string GSTNo { get; set; }
        public string PesticideLicenseNo { get; set; }
        /// <summary>
        /// License validity dates are nullable. A null ValidUpto cannot be ordered against a date,
        /// because lifted comparisons involving null return false both ways: null &lt; today and
        /// null &gt;= today are both false.
        /// </summary>
        public DateTime? PesticideLicenseValidUpto { get; set; }
        public string PesticideLicenseIssuedBy { get; set; }
        public string MicronutrientLicenseNo { get; set; }
        public DateTime? MicronutrientLicenseValidUpto { get; set; }
        public string MicronutrientLicenseIssuedBy { get; set; }
        public string ExistingDistributorOfEvsaroSeeds { get; set; }
        public string ExistingNetworkEffect { get; set; }
        public string NearestDistributorsName { get; set; }
        public string NearestDistributorsDistance { get; set; }
        public long? LastUpdatedBy { get; set; }
        public DateTime? LastUpdatedOn { get; set; }
    }

    public partial class cms_distributor_companyinfo
    {
        public long DistributorID { get; set; }
        /// <summary>
        /// Year of establishment is a string while the dealing years below is an int?, so only the
        /// latter supports arithmetic directly.
        /// </summary>
        public string YearOfEstablishment { get; set; }
        public int? PesticidesOrMicronutrientsDealingYears { get; set; }
        public string IsExistingDistributorOfPesticide { get; set; }
        public string IsExistingDistributorOfMicronutrient { get; set; }
        public string HasOtherAgricultureBusiness { get; set; }
        /// <summary>
        /// The three IsDealingIn flags are plain bools, false by default, each paired with a
        /// free-text DistributorOf field. Nothing in the type clears the text when its flag is
        /// false.
        /// </summary>
        public bool IsDealingInFartilizer { get; set; }
        public string FartilizerDistributorOf { get; set; }
        public bool IsDealingInSeeds { get; set; }
        public string SeedsDistributorOf { get; set; }
        public bool IsDealingInOthers { get; set; }
        public string OthersDistributorOf { get; set; }
        public string HasNonAgricultureBusiness { get; set; }
        public string NonAgricultureBusinessOverview { get; set; }
        public string AreaOfOperation { get; set; }
        public string ExistingDistributorOf { get; set; }
        public string Suggestion { get; set; }
        public long? LastUpdatedBy { get; set; }
        public DateTime? LastUpdatedOn { get; set; }
    }

    public partial class cms_distributor_contactinfo
    {
        public long DistributorID { get; set; }
        public string RepresentativeName { get; set; }
        public string RepresentativeType { get; set; }
        public string CommunicationMode { get; set; }
        public string OfficeNo { get; set; }
        public string ResidenceNo { get; set; }
        public string MobileNo { get; set; }
        public string WhatsAppNo { get; set; }
        public string Email { get; set; }
        public long? LastUpdatedBy { get; set; }
        public DateTime? LastUpdatedOn { get; set; }
    }

    public partial class cms_distributor_creditlimitinfo
    {
        public long DistributorID { get; set; }
        public decimal? ProposedBusinessPlan { get; set; }
        public decimal? ProposedLimit { get; set; }
        public string RequesterJustification { get; set; }
        public decimal? ApprovedLimit { get; set; }
        /// <summary>
        /// Holds the same four limit and justification fields as cms_distributor_limit requests on
        /// customers, but keyed by distributor, with no status or dates. Unlike its sibling info
        /// classes, it has no LastUpdatedBy/LastUpdatedOn pair.
        /// </summary>
        public string VerifierJustification { get; set; }
    }

    public partial class cms_distributor_officialinfo
    {
        public long DistributorID { get; set; }
        public string IsOfficeOwnedByDistributor { get; set; }
        public string ApproxOfficeSize { get; set; }
        public string OfficeAddress { get; set; }
        public string IsGodownOwnedByDistributor { get; set; }
        public string ApproxGodownSize { get; set; }
        public string GodownAddress { get; set; }
        public int? NumberOfEmployees { get; set; }
        /// <summary>
        /// Has2Wheelers is a string while NoOf2Wheelers is an int?. The type does not tie the count
        /// to the flag, so the two can disagree; the same holds for the 4-wheeler fields.
        /// </summary>
        public string Has2Wheelers { get; set; }
        public int? NoOf2Wheelers { get; set; }
        public string UsedFor2Wheelers { get; set; }
        public string Has4Wheelers { get; set; }
        public int? NoOf4Wheelers { get; set; }
        public string UsedFor4Wheelers { get; set; }
        public string HasLandPercel { get; set; }
        public string HasHouseProperty { get; set; }
        public long? LastUpdatedBy { get; set; }
        public DateTime? LastUpdatedOn { get; set; }
    }

    public partial class cms_distributor_fileinfo
    {
        public long DistributorID { get; set; }
        /// <summary>
        /// Each checklist answer is a separate string. The *File properties below hold text, not
        /// file contents.
        /// </summary>
        public string IDProofType { get; set; }
        public string IDProofTalliesWIthPAN { get; set; }
        public string IDProofSignedAndStamped { get; set; }
        public string PesticideLicenseRenewalApplied { get; set; }
        public string AddressProofType { get; set; }
        public string AddressProofTalliesWithIDProof { get; set; }
        public string AddressProofTalliesWIthPAN { get; set; }
        public string AddressProofSignedAndStamped { get; set; }
        public string PANTalliesWithIDProof { get; set; }
        public string PANSignedAndStamped { get; set; }
        public string GSTCertificateTalliesWithIDProof { get; set; }
        public string GSTCertificateSignedAndStamped { get; set; }
        public string PesticideLicenseTalliesWithIDProof { get; set; }
        public string IsPesticideLicenseValidFromDate { get; set; }
        public string PesticideLicenseRenewalAppCollected { get; set; }
        public string PesticideLicenseSignedAndStamped { get; set; }
        public string BankStatementTalliesWithIDProof { get; set; }
        public string BankStatementForLast3Months { get; set; }
        public string BankStatementSignificantTransaction { get; set; }
        public string BankStatementSignedAndStamped { get; set; }
        public string SecurityDepositeCollected { get; set; }
        /// <summary>
        /// A nullable decimal paired with the SecurityDepositeCollected string above. It is
        /// separate from cms_distributor_bankinginfo.SecurityDeposite, and nothing in these types
        /// keeps the two amounts equal.
        /// </summary>
        public decimal? SecurityDepositeAmount { get; set; }
        public string IDProofFile { get; set; }
        public string AddressProofFile { get; set; }
        public string PANFile { get; set; }
        public string GSTCertificateFile { get; set; }
        public string PesticideLicenseFile { get; set; }
        public string PesticideLicenseRenewalFile { get; set; }
        public string BankStatementFile { get; set; }
        public string CancelledChequeFile { get; set; }
        public long? LastUpdatedBy { get; set; }
        public DateTime? LastUpdatedOn { get; set; }
    }

    /// <summary>The checklist of a group company's own full form and blank cheque, kept alike in cms_distributor_selradex and cms_distributor_elvovel.</summary>
    public interface IFullFormInfo
    {
        /// <summary>
        /// Pages 1, 2, 3, 4 and 6 have members; there is none for page 5.
        /// </summary>
        string FilledupPage1MandetoryFields { get; set; }
        string FilledupPage2MandetoryFields { get; set; }
        string FilledupPage3MandetoryFields { get; set; }
        string FilledupPage4MandetoryFields { get; set; }
        string FilledupPage6MandetoryFields { get; set; }
        string RepresentativeSignatureOnPage1 { get; set; }
        string RepresentativePhotographOnPage1 { get; set; }
        string RepresentativeSignatureOnPage6 { get; set; }
        string BlankCheque3Leaf { get; set; }
        string BankNameOfBlankCheque { get; set; }
        string BlankChequeNonCooperativeBank { get; set; }
        string BlankChequeValidSignature { get; set; }
        string BlankChequeContainsNoDate { get; set; }
        string BlankChequeIsNoCrossed { get; set; }
        /// <summary>
        /// Part of the interface, so code working through IFullFormInfo can set who changed the
        /// checklist and when without knowing which of the two classes it holds.
        /// </summary>
        long? LastUpdatedBy { get; set; }
        DateTime? LastUpdatedOn { get; set; }
    }

    public partial class cms_distributor_selradex : IFullFormInfo
    {
        /// <summary>
        /// DistributorID, BlankChequeFile and FullFormFile are outside IFullFormInfo, so code
        /// holding only an interface reference must cast to reach them.
        /// </summary>
        public long DistributorID { get; set; }
        public string FilledupPage1MandetoryFields { get; set; }
        public string FilledupPage2MandetoryFields { get; set; }
        public string FilledupPage3MandetoryFields { get; set; }
        public string FilledupPage4MandetoryFields { get; set; }
        public string FilledupPage6MandetoryFields { get; set; }
        public string RepresentativeSignatureOnPage1 { get; set; }
        public string RepresentativePhotographOnPage1 { get; set; }
        public string RepresentativeSignatureOnPage6 { get; set; }
        public string BlankCheque3Leaf { get; set; }
        public string BankNameOfBlankCheque { get; set; }
        public string BlankChequeNonCooperativeBank { get; set; }
        public string BlankChequeValidSignature { get; set; }
        public string BlankChequeContainsNoDate { get; set; }
        public string BlankChequeIsNoCrossed { get; set; }
        public string BlankChequeFile { get; set; }
        public string FullFormFile { get; set; }
        public long? LastUpdatedBy { get; set; }
        public DateTime? LastUpdatedOn { get; set; }
    }

    public partial class cms_distributor_elvovel : IFullFormInfo
    {
        /// <summary>
        /// Has the same members as cms_distributor_selradex. Adding a checklist column to one class
        /// needs the matching change here, and in IFullFormInfo if interface code must see it.
        /// </summary>
        public long DistributorID { get; set; }
        public string FilledupPage1MandetoryFields { get; set; }
        public string FilledupPage2MandetoryFields { get; set; }
        public string FilledupPage3MandetoryFields { get; set; }
        public string FilledupPage4MandetoryFields { get; set; }
        public string FilledupPage6MandetoryFields { get; set; }
        public string RepresentativeSignatureOnPage1 { get; set; }
        public string RepresentativePhotographOnPage1 { get; set; }
        public string RepresentativeSignatureOnPage6 { get; set; }
        public string BlankCheque3Leaf { get; set; }
        public string BankNameOfBlankCheque { get; set; }
        public string BlankChequeNonCooperativeBank { get; set; }
        public string BlankChequeValidSignature { get; set; }
        public string BlankChequeContainsNoDate { get; set; }
        public string BlankChequeIsNoCrossed { get; set; }
        public string BlankChequeFile { get; set; }
        public string FullFormFile { get; set; }
        public long? LastUpdatedBy { get; set; }
        public DateTime? LastUpdatedOn { get; set; }
    }

    public partial class cms_distributor_crops_cultivated
    {
        /// <summary>
        /// A multi-row child of cms_distributor_master with its own ID, unlike the one-to-one info
        /// classes. It has no navigation back to the distributor.
        /// </summary>
        public long ID { get; set; }
        public long DistributorID { get; set; }
        public string TypeName { get; set; }
        public string Crop { get; set; }
        /// <summary>
        /// Area is free text while volume is a nullable decimal, so only volume can be summed. For
        /// example, rows with volumes 2.5 and null give 2.5 under LINQ Sum over decimal?, which
        /// skips nulls.
        /// </summary>
        public string ApproximateArea { get; set; }
        public decimal? ApproximateVolumeInMT { get; set; }
    }

    public partial class cms_distributor_crops_sold
    {
        public long ID { get; set; }
        public long DistributorID { get; set; }
        public string Category { get; set; }
        public string Molecules { get; set; }
        public string Crops { get; set; }
        public string KeyBrands { get; set; }
        public decimal? ApproximateVolumeInMT { get; set; }
    }

    public partial class cms_distributor_market_exp
    {
        public long ID { get; set; }
        public long DistributorID { get; set; }
        public string MarketOrRegionName { get; set; }
        /// <summary>
        /// NoOfRetailers is a count, while NameOfKeyRetailers is a single string, so several names
        /// share one field.
        /// </summary>
        public decimal? ApproximateTurnover { get; set; }
        public int? NoOfRetailers { get; set; }
        public string NameOfKeyRetailers { get; set; }
    }

    public partial class cms_distributor_micronutrients_exp
    {
        public long ID { get; set; }
        public long DistributorID { get; set; }
        public string CompanyName { get; set; }
        /// <summary>
        /// An int? whose unit the type does not state.
        /// </summary>
        public int? VintageOfRelationship { get; set; }
        public string KeyProductsSoldLastYear { get; set; }
        public decimal? ApproximateTurnoverLastYear { get; set; }
    }

    public partial class cms_distributor_pesticides_exp
    {
        public long ID { get; set; }
        public long DistributorID { get; set; }
        public string CompanyName { get; set; }
        public int? VintageOfRelationship { get; set; }
        public string KeyProductsSoldLastYear { get; set; }
        /// <summary>
        /// Same shape as cms_distributor_micronutrients_exp, but kept as a separate class with its
        /// own collection on the distributor.
        /// </summary>
        public decimal? ApproximateTurnoverLastYear { get; set; }
    }

    public partial class cms_distributor_sales_plan
    {
        public long ID { get; set; }
        public long DistributorID { get; set; }
        /// <summary>
        /// Nullable, so a plan line may name no product. Year1QuantityInMT and Year2QuantityInMT
        /// are independent nullable decimals; for example, a plan of 10 then 15 is stored as two
        /// values, not as a growth figure.
        /// </summary>
        public long? ProductID { get; set; }
        public decimal? Year1QuantityInMT { get; set; }
        public decimal? Year2QuantityInMT { get; set; }
        public virtual selradex_product_master selradex_product_master { get; set; }
    }

    public partial class cms_distributor_history
    {
        public long ID { get; set; }
        public long DistributorID { get; set; }
        /// <summary>
        /// Each row records one field's change as text, so values of any type are stored as
        /// strings. Comparing or restoring a number or date means parsing OldValue or NewValue
        /// back.
        /// </summary>
        public string Field { get; set; }
        public string OldValue { get; set; }
        public string NewValue { get; set; }
        /// <summary>
        /// ChangedBy is a raw ID with no navigation, and both it and ChangedOn may be null.
        /// </summary>
        public long? ChangedBy { get; set; }
        public DateTime? ChangedOn { get; set; }
    }

    public partial class selradex_configuration
    {
        public long ID { get; set; }
        /// <summary>
        /// A plain key-value pair. Nothing in the type makes KeyName unique, so a lookup by name
        /// may match more than one row, and KeyValue comes back as a string for the caller to
        /// parse.
        /// </summary>
        public string KeyName { get; set; }
        public string KeyValue { get; set; }
    }
}
