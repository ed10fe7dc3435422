-- Schema of the SELRADEX database (SQLite) and the rows a first start needs.
-- SELRADEXEntities runs this file when the database file named by the connection string does not exist.

CREATE TABLE selradex_module_master (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    ModuleName NVARCHAR(500),
    IsActive BIT NOT NULL DEFAULT 0
);

CREATE TABLE selradex_menu_master (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    ModuleID INTEGER NOT NULL,
    Name NVARCHAR(500),
    IsActive BIT NOT NULL DEFAULT 0
);

CREATE TABLE selradex_user_master (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    Name NVARCHAR(500),
    LoginID NVARCHAR(500),
    Password NVARCHAR(500),
    AccessType INTEGER NOT NULL DEFAULT 0,
    UserTypeID INTEGER NOT NULL DEFAULT 0,
    IsActive BIT NOT NULL DEFAULT 0
);

CREATE TABLE selradex_user_menu_priviledge (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    UserID INTEGER NOT NULL,
    MenuID INTEGER NOT NULL,
    IsView BIT,
    IsAdd BIT,
    IsEdit BIT,
    IsDelete BIT,
    IsPrint BIT
);

CREATE TABLE selradex_inventory_master (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    Name NVARCHAR(500),
    StateID INTEGER,
    IsActive BIT NOT NULL DEFAULT 0
);

CREATE TABLE selradex_employee_master (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    UserID INTEGER,
    Name NVARCHAR(500),
    Email NVARCHAR(500),
    MobileNo NVARCHAR(500),
    EmployeeTypeID INTEGER,
    SeniorID INTEGER,
    IsActive BIT NOT NULL DEFAULT 0
);

CREATE TABLE selradex_employee_inventory (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    EmployeeID INTEGER NOT NULL,
    InventoryID INTEGER NOT NULL
);

CREATE TABLE selradex_state_master (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    Name NVARCHAR(500),
    IsActive BIT NOT NULL DEFAULT 0
);

CREATE TABLE selradex_district_master (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    StateID INTEGER,
    Name NVARCHAR(500),
    IsActive BIT NOT NULL DEFAULT 0
);

CREATE TABLE selradex_location_master (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    StateID INTEGER,
    DistrictID INTEGER,
    Name NVARCHAR(500),
    IsActive BIT NOT NULL DEFAULT 0
);

CREATE TABLE selradex_product_category_master (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    Name NVARCHAR(500),
    IsActive BIT NOT NULL DEFAULT 0
);

CREATE TABLE selradex_product_master (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    CategoryID INTEGER NOT NULL,
    Name NVARCHAR(500),
    IsActive BIT NOT NULL DEFAULT 0
);

CREATE TABLE selradex_ledger_master (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    Name NVARCHAR(500),
    Suffix NVARCHAR(500),
    IsActive BIT NOT NULL DEFAULT 0
);

CREATE TABLE selradex_customer_master (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    Name NVARCHAR(500),
    Address NVARCHAR(500),
    PANNo NVARCHAR(500),
    MobileNo NVARCHAR(500),
    InventoryID INTEGER,
    LocationID INTEGER,
    JuniorRepresentativeID INTEGER,
    CurrentCreditLimit DECIMAL(18,2),
    CanHoldOrder BIT,
    LastOnHoldReason NVARCHAR(500),
    IsActive BIT NOT NULL DEFAULT 0,
    LastUpdatedBy INTEGER,
    LastUpdatedOn DATETIME
);

CREATE TABLE selradex_customer_ledger_master (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    CustomerID INTEGER NOT NULL,
    TypeName NVARCHAR(500),
    Name NVARCHAR(500)
);

CREATE TABLE cms_customer_creditlimit (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    CustomerID INTEGER NOT NULL,
    ChangeRequired NVARCHAR(500),
    ProposedBusinessPlan DECIMAL(18,2),
    AmountOfChnage DECIMAL(18,2),
    ProposedLimit DECIMAL(18,2),
    ApprovedLimit DECIMAL(18,2),
    RequesterJustification NVARCHAR(500),
    VerifierJustification NVARCHAR(500),
    StatusId INTEGER NOT NULL DEFAULT 0,
    RequestedBy INTEGER,
    RequestedOn DATETIME,
    VerifierID INTEGER,
    VerifiedBy INTEGER,
    VerifiedOn DATETIME
);

CREATE TABLE cms_distributor_master (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    OrganizationName NVARCHAR(500),
    NatureOfEntity NVARCHAR(500),
    OtherNatureOfEntity NVARCHAR(500),
    PANNo NVARCHAR(500),
    CompanyId INTEGER,
    DistributorType NVARCHAR(500),
    AuthorizedPersonName NVARCHAR(500),
    AuthorizedPersonGender NVARCHAR(500),
    AuthorizedPersonDateOfBirth DATETIME,
    AuthorizedPersonRelationship NVARCHAR(500),
    AuthorizedPersonPhoto NVARCHAR(500),
    JuniorRepresentativeID INTEGER,
    VerifierID INTEGER,
    StatusId INTEGER,
    RejectionReason NVARCHAR(500),
    IsReinstatement BIT NOT NULL DEFAULT 0,
    CustomerID INTEGER,
    VerifiedBy INTEGER,
    VerifiedOn DATETIME,
    LastUpdatedBy INTEGER,
    LastUpdatedOn DATETIME
);

CREATE TABLE cms_distributor_addressinfo (
    DistributorID INTEGER PRIMARY KEY REFERENCES cms_distributor_master(ID),
    TypeOfLocation NVARCHAR(500),
    PlantAddressStreet NVARCHAR(500),
    PlantAddressPO NVARCHAR(500),
    PlantAddressDistrictID INTEGER,
    PlantAddressStateID INTEGER,
    PlantAddressPIN NVARCHAR(500),
    PostalAddressStreet NVARCHAR(500),
    PostalAddressPO NVARCHAR(500),
    PostalAddressDistrictID INTEGER,
    PostalAddressStateID INTEGER,
    PostalAddressPIN NVARCHAR(500),
    LastUpdatedBy INTEGER,
    LastUpdatedOn DATETIME
);

CREATE TABLE cms_distributor_bankinginfo (
    DistributorID INTEGER PRIMARY KEY REFERENCES cms_distributor_master(ID),
    PrimaryBankName NVARCHAR(500),
    PrimaryBranchNameWithAddress NVARCHAR(500),
    PrimaryIFSCode NVARCHAR(500),
    PrimaryAccountNo NVARCHAR(500),
    PrimaryAccountType NVARCHAR(500),
    HasCCODBankFacility NVARCHAR(500),
    CCODBankName NVARCHAR(500),
    CCODBranchNameWithAddress NVARCHAR(500),
    CCODLimitInLakhs DECIMAL(18,2),
    SecurityDeposite DECIMAL(18,2),
    PaidThrough NVARCHAR(500),
    ChequeNo NVARCHAR(500),
    LastUpdatedBy INTEGER,
    LastUpdatedOn DATETIME
);

CREATE TABLE cms_distributor_businessinfo (
    DistributorID INTEGER PRIMARY KEY REFERENCES cms_distributor_master(ID),
    HasRegisteredGST NVARCHAR(500),
    HasCompositeGST NVARCHAR(500),
    GSTNo NVARCHAR(500),
    PesticideLicenseNo NVARCHAR(500),
    PesticideLicenseValidUpto DATETIME,
    PesticideLicenseIssuedBy NVARCHAR(500),
    MicronutrientLicenseNo NVARCHAR(500),
    MicronutrientLicenseValidUpto DATETIME,
    MicronutrientLicenseIssuedBy NVARCHAR(500),
    ExistingDistributorOfEvsaroSeeds NVARCHAR(500),
    ExistingNetworkEffect NVARCHAR(500),
    NearestDistributorsName NVARCHAR(500),
    NearestDistributorsDistance NVARCHAR(500),
    LastUpdatedBy INTEGER,
    LastUpdatedOn DATETIME
);

CREATE TABLE cms_distributor_companyinfo (
    DistributorID INTEGER PRIMARY KEY REFERENCES cms_distributor_master(ID),
    YearOfEstablishment NVARCHAR(500),
    PesticidesOrMicronutrientsDealingYears INTEGER,
    IsExistingDistributorOfPesticide NVARCHAR(500),
    IsExistingDistributorOfMicronutrient NVARCHAR(500),
    HasOtherAgricultureBusiness NVARCHAR(500),
    IsDealingInFartilizer BIT NOT NULL DEFAULT 0,
    FartilizerDistributorOf NVARCHAR(500),
    IsDealingInSeeds BIT NOT NULL DEFAULT 0,
    SeedsDistributorOf NVARCHAR(500),
    IsDealingInOthers BIT NOT NULL DEFAULT 0,
    OthersDistributorOf NVARCHAR(500),
    HasNonAgricultureBusiness NVARCHAR(500),
    NonAgricultureBusinessOverview NVARCHAR(500),
    AreaOfOperation NVARCHAR(500),
    ExistingDistributorOf NVARCHAR(500),
    Suggestion NVARCHAR(500),
    LastUpdatedBy INTEGER,
    LastUpdatedOn DATETIME
);

CREATE TABLE cms_distributor_contactinfo (
    DistributorID INTEGER PRIMARY KEY REFERENCES cms_distributor_master(ID),
    RepresentativeName NVARCHAR(500),
    RepresentativeType NVARCHAR(500),
    CommunicationMode NVARCHAR(500),
    OfficeNo NVARCHAR(500),
    ResidenceNo NVARCHAR(500),
    MobileNo NVARCHAR(500),
    WhatsAppNo NVARCHAR(500),
    Email NVARCHAR(500),
    LastUpdatedBy INTEGER,
    LastUpdatedOn DATETIME
);

CREATE TABLE cms_distributor_creditlimitinfo (
    DistributorID INTEGER PRIMARY KEY REFERENCES cms_distributor_master(ID),
    ProposedBusinessPlan DECIMAL(18,2),
    ProposedLimit DECIMAL(18,2),
    RequesterJustification NVARCHAR(500),
    ApprovedLimit DECIMAL(18,2),
    VerifierJustification NVARCHAR(500)
);

CREATE TABLE cms_distributor_officialinfo (
    DistributorID INTEGER PRIMARY KEY REFERENCES cms_distributor_master(ID),
    IsOfficeOwnedByDistributor NVARCHAR(500),
    ApproxOfficeSize NVARCHAR(500),
    OfficeAddress NVARCHAR(500),
    IsGodownOwnedByDistributor NVARCHAR(500),
    ApproxGodownSize NVARCHAR(500),
    GodownAddress NVARCHAR(500),
    NumberOfEmployees INTEGER,
    Has2Wheelers NVARCHAR(500),
    NoOf2Wheelers INTEGER,
    UsedFor2Wheelers NVARCHAR(500),
    Has4Wheelers NVARCHAR(500),
    NoOf4Wheelers INTEGER,
    UsedFor4Wheelers NVARCHAR(500),
    HasLandPercel NVARCHAR(500),
    HasHouseProperty NVARCHAR(500),
    LastUpdatedBy INTEGER,
    LastUpdatedOn DATETIME
);

CREATE TABLE cms_distributor_fileinfo (
    DistributorID INTEGER PRIMARY KEY REFERENCES cms_distributor_master(ID),
    IDProofType NVARCHAR(500),
    IDProofTalliesWIthPAN NVARCHAR(500),
    IDProofSignedAndStamped NVARCHAR(500),
    PesticideLicenseRenewalApplied NVARCHAR(500),
    AddressProofType NVARCHAR(500),
    AddressProofTalliesWithIDProof NVARCHAR(500),
    AddressProofTalliesWIthPAN NVARCHAR(500),
    AddressProofSignedAndStamped NVARCHAR(500),
    PANTalliesWithIDProof NVARCHAR(500),
    PANSignedAndStamped NVARCHAR(500),
    GSTCertificateTalliesWithIDProof NVARCHAR(500),
    GSTCertificateSignedAndStamped NVARCHAR(500),
    PesticideLicenseTalliesWithIDProof NVARCHAR(500),
    IsPesticideLicenseValidFromDate NVARCHAR(500),
    PesticideLicenseRenewalAppCollected NVARCHAR(500),
    PesticideLicenseSignedAndStamped NVARCHAR(500),
    BankStatementTalliesWithIDProof NVARCHAR(500),
    BankStatementForLast3Months NVARCHAR(500),
    BankStatementSignificantTransaction NVARCHAR(500),
    BankStatementSignedAndStamped NVARCHAR(500),
    SecurityDepositeCollected NVARCHAR(500),
    SecurityDepositeAmount DECIMAL(18,2),
    IDProofFile NVARCHAR(500),
    AddressProofFile NVARCHAR(500),
    PANFile NVARCHAR(500),
    GSTCertificateFile NVARCHAR(500),
    PesticideLicenseFile NVARCHAR(500),
    PesticideLicenseRenewalFile NVARCHAR(500),
    BankStatementFile NVARCHAR(500),
    CancelledChequeFile NVARCHAR(500),
    LastUpdatedBy INTEGER,
    LastUpdatedOn DATETIME
);

CREATE TABLE cms_distributor_selradex (
    DistributorID INTEGER PRIMARY KEY REFERENCES cms_distributor_master(ID),
    FilledupPage1MandetoryFields NVARCHAR(500),
    FilledupPage2MandetoryFields NVARCHAR(500),
    FilledupPage3MandetoryFields NVARCHAR(500),
    FilledupPage4MandetoryFields NVARCHAR(500),
    FilledupPage6MandetoryFields NVARCHAR(500),
    RepresentativeSignatureOnPage1 NVARCHAR(500),
    RepresentativePhotographOnPage1 NVARCHAR(500),
    RepresentativeSignatureOnPage6 NVARCHAR(500),
    BlankCheque3Leaf NVARCHAR(500),
    BankNameOfBlankCheque NVARCHAR(500),
    BlankChequeNonCooperativeBank NVARCHAR(500),
    BlankChequeValidSignature NVARCHAR(500),
    BlankChequeContainsNoDate NVARCHAR(500),
    BlankChequeIsNoCrossed NVARCHAR(500),
    BlankChequeFile NVARCHAR(500),
    FullFormFile NVARCHAR(500),
    LastUpdatedBy INTEGER,
    LastUpdatedOn DATETIME
);

CREATE TABLE cms_distributor_elvovel (
    DistributorID INTEGER PRIMARY KEY REFERENCES cms_distributor_master(ID),
    FilledupPage1MandetoryFields NVARCHAR(500),
    FilledupPage2MandetoryFields NVARCHAR(500),
    FilledupPage3MandetoryFields NVARCHAR(500),
    FilledupPage4MandetoryFields NVARCHAR(500),
    FilledupPage6MandetoryFields NVARCHAR(500),
    RepresentativeSignatureOnPage1 NVARCHAR(500),
    RepresentativePhotographOnPage1 NVARCHAR(500),
    RepresentativeSignatureOnPage6 NVARCHAR(500),
    BlankCheque3Leaf NVARCHAR(500),
    BankNameOfBlankCheque NVARCHAR(500),
    BlankChequeNonCooperativeBank NVARCHAR(500),
    BlankChequeValidSignature NVARCHAR(500),
    BlankChequeContainsNoDate NVARCHAR(500),
    BlankChequeIsNoCrossed NVARCHAR(500),
    BlankChequeFile NVARCHAR(500),
    FullFormFile NVARCHAR(500),
    LastUpdatedBy INTEGER,
    LastUpdatedOn DATETIME
);

CREATE TABLE cms_distributor_crops_cultivated (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    DistributorID INTEGER NOT NULL,
    TypeName NVARCHAR(500),
    Crop NVARCHAR(500),
    ApproximateArea NVARCHAR(500),
    ApproximateVolumeInMT DECIMAL(18,2)
);

CREATE TABLE cms_distributor_crops_sold (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    DistributorID INTEGER NOT NULL,
    Category NVARCHAR(500),
    Molecules NVARCHAR(500),
    Crops NVARCHAR(500),
    KeyBrands NVARCHAR(500),
    ApproximateVolumeInMT DECIMAL(18,2)
);

CREATE TABLE cms_distributor_market_exp (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    DistributorID INTEGER NOT NULL,
    MarketOrRegionName NVARCHAR(500),
    ApproximateTurnover DECIMAL(18,2),
    NoOfRetailers INTEGER,
    NameOfKeyRetailers NVARCHAR(500)
);

CREATE TABLE cms_distributor_micronutrients_exp (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    DistributorID INTEGER NOT NULL,
    CompanyName NVARCHAR(500),
    VintageOfRelationship INTEGER,
    KeyProductsSoldLastYear NVARCHAR(500),
    ApproximateTurnoverLastYear DECIMAL(18,2)
);

CREATE TABLE cms_distributor_pesticides_exp (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    DistributorID INTEGER NOT NULL,
    CompanyName NVARCHAR(500),
    VintageOfRelationship INTEGER,
    KeyProductsSoldLastYear NVARCHAR(500),
    ApproximateTurnoverLastYear DECIMAL(18,2)
);

CREATE TABLE cms_distributor_sales_plan (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    DistributorID INTEGER NOT NULL,
    ProductID INTEGER,
    Year1QuantityInMT DECIMAL(18,2),
    Year2QuantityInMT DECIMAL(18,2)
);

CREATE TABLE cms_distributor_history (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    DistributorID INTEGER NOT NULL,
    Field NVARCHAR(500),
    OldValue NVARCHAR(500),
    NewValue NVARCHAR(500),
    ChangedBy INTEGER,
    ChangedOn DATETIME
);

CREATE TABLE selradex_configuration (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    KeyName NVARCHAR(500),
    KeyValue NVARCHAR(500)
);

-- A junior executive with his senior and the senior's group in-charge.
CREATE VIEW selradex_uvw_junior_sales_executive AS
SELECT j.ID AS JuniorID, j.Name AS Junior, s.ID AS SeniorID, s.Name AS Senior, g.ID AS GroupInchargeID, g.Name AS GroupIncharge
FROM selradex_employee_master j
LEFT JOIN selradex_employee_master s ON s.ID = j.SeniorID
LEFT JOIN selradex_employee_master g ON g.ID = s.SeniorID;

-- Seed rows
INSERT INTO selradex_module_master (ID, ModuleName, IsActive) VALUES (1, 'CMS', 1);
INSERT INTO selradex_menu_master (ID, ModuleID, Name, IsActive) VALUES
 (1, 1, 'Add Brand Distributor', 1), (2, 1, 'Add Non-Brand Distributor', 1), (3, 1, 'Approve Distributor Request', 1),
 (4, 1, 'Add Customer', 1), (5, 1, 'Approved Customers', 1), (6, 1, 'Customer Details', 1), (7, 1, 'Customer Supporting', 1),
 (8, 1, 'Customer Profile Query', 1), (9, 1, 'Credit Limit Request', 1), (10, 1, 'Credit Limit Approval', 1),
 (11, 1, 'Credit Limit Reconcile', 1), (12, 1, 'Creditlimit History', 1), (13, 1, 'Creditlimit As On Date', 1);

-- Login admin / admin123: a group in-charge (employee type 1) with CMS access and every menu.
INSERT INTO selradex_user_master (ID, Name, LoginID, Password, AccessType, UserTypeID, IsActive) VALUES (1, 'Administrator', 'admin', 'admin123', 2, 2, 1);
INSERT INTO selradex_user_menu_priviledge (UserID, MenuID, IsView, IsAdd, IsEdit, IsDelete, IsPrint)
 SELECT 1, ID, 1, 1, 1, 1, 1 FROM selradex_menu_master;

INSERT INTO selradex_state_master (ID, Name, IsActive) VALUES (1, 'West Bengal', 1), (2, 'Bihar', 1), (3, 'Odisha', 1);
INSERT INTO selradex_district_master (ID, StateID, Name, IsActive) VALUES
 (1, 1, 'Kolkata', 1), (2, 1, 'Howrah', 1), (3, 1, 'Hooghly', 1), (4, 2, 'Patna', 1), (5, 2, 'Gaya', 1), (6, 3, 'Khordha', 1), (7, 3, 'Cuttack', 1);
INSERT INTO selradex_location_master (ID, StateID, DistrictID, Name, IsActive) VALUES
 (1, 1, 1, 'Salt Lake', 1), (2, 1, 2, 'Uluberia', 1), (3, 1, 3, 'Chinsurah', 1), (4, 2, 4, 'Danapur', 1), (5, 2, 5, 'Bodh Gaya', 1),
 (6, 3, 6, 'Bhubaneswar', 1), (7, 3, 7, 'Cuttack Sadar', 1);
INSERT INTO selradex_inventory_master (ID, Name, StateID, IsActive) VALUES (1, 'Kolkata Depot', 1, 1);

-- Sales hierarchy: the administrator (group in-charge) > senior > junior, all on the one inventory.
INSERT INTO selradex_employee_master (ID, UserID, Name, Email, MobileNo, EmployeeTypeID, SeniorID, IsActive) VALUES
 (1, 1, 'Administrator', 'admin@selradex.local', '9000000001', 1, NULL, 1),
 (2, NULL, 'Senior Sales Officer', 'senior@selradex.local', '9000000002', 2, 1, 1),
 (3, NULL, 'Junior Sales Officer', 'junior@selradex.local', '9000000003', 3, 2, 1);
INSERT INTO selradex_employee_inventory (EmployeeID, InventoryID) VALUES (1, 1), (2, 1), (3, 1);

INSERT INTO selradex_product_category_master (ID, Name, IsActive) VALUES (1, 'Herbicides', 1), (2, 'Fungicides', 1), (3, 'Pesticides', 1), (4, 'Micronutrients', 1);
INSERT INTO selradex_product_master (ID, CategoryID, Name, IsActive) VALUES (1, 1, 'Glyphosate 41% SL', 1), (2, 2, 'Mancozeb 75% WP', 1), (3, 3, 'Chlorpyrifos 20% EC', 1), (4, 4, 'Zinc Sulphate', 1);
INSERT INTO selradex_ledger_master (ID, Name, Suffix, IsActive) VALUES (1, 'PESTICIDES', 'P', 1), (2, 'MICRONUTRIENTS', 'M', 1);

-- Settings: mail to the local SMTP sink, files to the local upload server.
INSERT INTO selradex_configuration (KeyName, KeyValue) VALUES
 ('SMTP_SERVER', '127.0.0.1'), ('SMTP_PORT', '2525'), ('SMTP_SSL', 'false'), ('SMTP_USER', ''), ('SMTP_PASSWORD', ''),
 ('SMTP_MAIL_FROM', 'cms@selradex.local'), ('CMS_MAIL_TO', 'approver@selradex.local'),
 ('CMS_FILEUPLOAD_URL', 'http://127.0.0.1:8090/upload'), ('CMS_IMAGE_STORAGE', 'http://127.0.0.1:8090/files/'),
 ('CMS_DISTRIBUTORSHIP_APPROVAL_SUBJECT', 'Distributorship approval request: {0}'),
 ('CMS_DISTRIBUTORSHIP_APPROVAL_MAILBODY', '<p>Distributorship <b>{0}</b> ({1}, {2}) is waiting for approval.</p><p>Group in-charge: {3}<br/>Senior: {4}<br/>Junior: {5}</p>'),
 ('CMS_DISTRIBUTORSHIP_CHANGE_SUBJECT', 'Distributorship changed: {0}'),
 ('CMS_CREDITLIMIT_REQUEST_SUBJECT', 'Credit limit request: {0}'),
 ('CMS_CREDITLIMIT_REQUEST_MAILBODY', '<p>Customer <b>{0}</b>: credit limit of {1} requested by {2} ({3}).</p>');
