-- The WPF part's database (CMSDBEntities) on SQLite: one table per entity, named after it.
-- CMS.Core.CMSDBInitializer runs this file on an empty database at the first use of the context;
-- @UserName is the name of the user who starts the program then.
-- Not here: the SQL Server objects the code also names (views Package and JointReportSource,
-- functions dbo.BaseDocCheck and dbo.GetFTPUser, procedure dbo.DocFileOperationFirstLevel).
CREATE TABLE BaseDocument (
    BaseDocID integer PRIMARY KEY,
    DocNo nvarchar(100),
    DocPath nvarchar,
    ContractorID int REFERENCES Contractor(ContractorID),
    DepartmentID tinyint REFERENCES Department(DepartmentID),
    DataEntryDate datetime
);
CREATE TABLE Contractor (
    ContractorID integer PRIMARY KEY,
    Name nvarchar(50) NOT NULL,
    Abbreviation nvarchar(10) NOT NULL,
    Manager nvarchar(50),
    DataEntryDate datetime
);
CREATE TABLE Contract (
    ContractID integer PRIMARY KEY,
    ContractorID int NOT NULL REFERENCES Contractor(ContractorID),
    DataEntryDate datetime NOT NULL,
    ContractNo nvarchar(50) NOT NULL
);
CREATE TABLE TaskWork (
    TaskID integer PRIMARY KEY,
    TypeID smallint,
    Number int,
    TaskActivityID int NOT NULL REFERENCES TaskActivity(TaskActivityID),
    Level4NumberID int,
    ModuleID smallint,
    SpentMH int,
    EstimMH int,
    StartDate datetime,
    EndDate datetime,
    DataEntryDate datetime,
    ReportID int REFERENCES Report(ReportID),
    ResultID tinyint REFERENCES Result(ResultID),
    ContractID int NOT NULL REFERENCES Contract(ContractID),
    Description nvarchar(100),
    NotificationID int REFERENCES Report(ReportID),
    TaskDepartmentID tinyint REFERENCES Department(DepartmentID),
    IsoMetricID int REFERENCES IsoMetric(IsoMetricID),
    EquipmentID int REFERENCES Equipment(EquipmentID),
    DocID int REFERENCES Document(DocID)
);
CREATE TABLE Department (
    DepartmentID tinyint PRIMARY KEY NOT NULL,
    Name nvarchar(50) NOT NULL
);
CREATE TABLE TaskActivity (
    TaskActivityID integer PRIMARY KEY,
    Name nvarchar(50) NOT NULL,
    Description nvarchar(100),
    DataEntryDate datetime,
    DepartmentID tinyint NOT NULL REFERENCES Department(DepartmentID)
);
CREATE TABLE Document (
    DocID integer PRIMARY KEY,
    BaseDocID int NOT NULL REFERENCES BaseDocument(BaseDocID),
    Rev smallint NOT NULL,
    RevSufix nvarchar(50),
    Class tinyint,
    RecieveTrans nvarchar(50),
    RecieveDate datetime,
    StatusID tinyint,
    FEDesignerResultID tinyint REFERENCES Result(ResultID),
    FEDiciplineResultID tinyint REFERENCES Result(ResultID),
    EngManagerResultID tinyint REFERENCES Result(ResultID),
    CompanyResultId tinyint REFERENCES Result(ResultID),
    TimeImpact bit,
    CostImpact bit,
    FEDiciplineRecieveDate datetime,
    CompanySendDate datetime,
    CompanyRecieveDate datetime,
    FEDiciplineRemark nvarchar(400),
    CompanyRemark nvarchar(500),
    FEDesignerRemark nvarchar(500),
    DataEntryDate datetime
);
CREATE TABLE Result (
    ResultID tinyint PRIMARY KEY NOT NULL,
    Name nvarchar(50) NOT NULL,
    NDT bit NOT NULL DEFAULT 0,
    Welding bit NOT NULL DEFAULT 0,
    Abbreviation nvarchar(50) NOT NULL,
    PackageTest bit NOT NULL DEFAULT 0
);
CREATE TABLE JointHistory (
    JointID integer PRIMARY KEY,
    IsoMetricID int NOT NULL REFERENCES IsoMetric(IsoMetricID),
    JointNo int NOT NULL,
    JointSuffix nvarchar(20),
    Sheet int,
    DeleteRemark nvarchar(100),
    Remark nvarchar(100),
    SpoolNo nvarchar(20),
    DataEntryDate datetime,
    TPID int REFERENCES TestPackage(TPID),
    TieInJoint bit NOT NULL DEFAULT 0,
    PunchB bit NOT NULL DEFAULT 0,
    GoldenJoint bit NOT NULL DEFAULT 0,
    FitupReportID int REFERENCES Report(ReportID),
    FitterID int REFERENCES Welder(WelderID),
    HeatNo1 nvarchar(25),
    HeatNo2 nvarchar(25),
    FitupResultID tinyint REFERENCES Result(ResultID),
    FitupRemark nvarchar(100),
    TWID int REFERENCES Welder(WelderID),
    WeldReportID int REFERENCES Report(ReportID),
    GT1ID int REFERENCES Welder(WelderID),
    SM1ID int REFERENCES Welder(WelderID),
    GT2ID int REFERENCES Welder(WelderID),
    SM2ID int REFERENCES Welder(WelderID),
    WeldResultID tinyint REFERENCES Result(ResultID),
    WeldRemark nvarchar(100),
    Production bit NOT NULL DEFAULT 0,
    SupportID int REFERENCES Support(SupportID),
    ItemCode1ID int NOT NULL REFERENCES MTO(MTOID),
    ItemCode2ID int NOT NULL REFERENCES MTO(MTOID),
    FrontID int REFERENCES Report(ReportID),
    ReverseConnection bit NOT NULL DEFAULT 0,
    NextJointID int REFERENCES JointHistory(JointID),
    LenghtToNJ int,
    ContractorID int NOT NULL REFERENCES Contractor(ContractorID),
    PackageChecked bit NOT NULL DEFAULT 0,
    WPS tinyint,
    Shop bit NOT NULL DEFAULT 0,
    Length int,
    ExternalID int,
    JointTypeID tinyint REFERENCES JointType(JointTypeID),
    CustomSize float,
    CustomSch nvarchar(10),
    CustomThk float,
    AutoFitMTO bit NOT NULL DEFAULT 0,
    Rev nvarchar(10),
    ItemType1 nvarchar(20),
    ItemType2 nvarchar(20)
);
CREATE TABLE JointType (
    JointTypeID tinyint PRIMARY KEY NOT NULL,
    Name nvarchar(50) NOT NULL,
    PWHT bit,
    RT bit,
    PT bit,
    MT bit,
    UT bit
);
CREATE TABLE MTO (
    MTOID integer PRIMARY KEY,
    ItemCode nvarchar(25) NOT NULL,
    Description nvarchar(255),
    Size1 float NOT NULL,
    Size2 float NOT NULL,
    JointType1ID tinyint NOT NULL REFERENCES JointType(JointTypeID),
    JointType2ID tinyint NOT NULL REFERENCES JointType(JointTypeID),
    Type nvarchar(20),
    ClassID int REFERENCES ClassMat(ClassID),
    WPS1 tinyint NOT NULL,
    WPS2 tinyint NOT NULL,
    Detail nvarchar,
    DataEntryDate datetime,
    Sch2 nvarchar(10),
    Thk2 float,
    Sch1 nvarchar(10) NOT NULL,
    Thk1 float NOT NULL
);
CREATE TABLE BOM (
    BOMID integer PRIMARY KEY,
    IsoMetricID int NOT NULL REFERENCES IsoMetric(IsoMetricID),
    MTOID int NOT NULL REFERENCES MTO(MTOID),
    Sheet float,
    DataEntryDate datetime
);
CREATE TABLE IsoMetric (
    IsoMetricID integer PRIMARY KEY,
    IsoNo nvarchar(50) NOT NULL,
    Rev nvarchar(50),
    Size float,
    FluidID int NOT NULL REFERENCES Fluid(FluidID),
    UnitNumber int,
    LineNumber int,
    ClassID int NOT NULL REFERENCES ClassMat(ClassID),
    InsID tinyint NOT NULL REFERENCES Insulation(InsulationID),
    SheetNumber int,
    DocID int NOT NULL REFERENCES Document(DocID),
    DeletedDate datetime,
    Ug bit,
    PWHT bit,
    RTBW tinyint,
    RTSW tinyint,
    PT tinyint,
    MT tinyint,
    Surface float,
    PaintLayer tinyint,
    Remark nvarchar(100),
    SubSystemID int NOT NULL REFERENCES WorkSubSystem(SubSystemID),
    EquipmentGroupID tinyint NOT NULL,
    UnitName nvarchar(20),
    DataEntryDate datetime
);
CREATE TABLE ClassMat (
    ClassID integer PRIMARY KEY,
    Material nvarchar(50),
    DataEntryDate datetime
);
CREATE TABLE WQT (
    WQTID integer PRIMARY KEY,
    WelderID int NOT NULL REFERENCES Welder(WelderID),
    Number int NOT NULL,
    JointTypeID tinyint NOT NULL REFERENCES JointType(JointTypeID),
    Size float NOT NULL,
    Thk float NOT NULL,
    ClassID int NOT NULL REFERENCES ClassMat(ClassID),
    ProccessID tinyint NOT NULL,
    PositionID tinyint NOT NULL,
    ReportID int NOT NULL REFERENCES Report(ReportID),
    NDTRequestID int REFERENCES Report(ReportID),
    NDTReportID int REFERENCES Report(ReportID),
    ResultID tinyint REFERENCES Result(ResultID),
    Remark nvarchar(100),
    DataEntryDate datetime
);
CREATE TABLE Report (
    ReportID integer PRIMARY KEY,
    ReportTypeID tinyint NOT NULL REFERENCES ReportType(ReportTypeID),
    Number int NOT NULL,
    ReportDate datetime NOT NULL,
    ContractorID int NOT NULL REFERENCES Contractor(ContractorID),
    DataEntryDate datetime,
    Remark nvarchar(50)
);
CREATE TABLE DocTransmital (
    DocTransID integer PRIMARY KEY,
    ReportID int NOT NULL REFERENCES Report(ReportID),
    DocID int NOT NULL REFERENCES Document(DocID),
    RecieveDate datetime,
    Remark nvarchar(100),
    DataEntryDate datetime
);
CREATE TABLE MaterialEntrance (
    EntranceID integer PRIMARY KEY,
    ReportID int NOT NULL REFERENCES Report(ReportID),
    ItemID int NOT NULL REFERENCES MTO(MTOID),
    Qty int NOT NULL,
    SpecialAmount float,
    SpecialUnit nvarchar(10),
    Remark nvarchar(100),
    DataEntryDate datetime,
    ContractorID int NOT NULL REFERENCES Contractor(ContractorID),
    HeatNumber nvarchar(25)
);
CREATE TABLE MaterialOutput (
    OutputID integer PRIMARY KEY,
    ReportID int NOT NULL REFERENCES Report(ReportID),
    ItemID int NOT NULL REFERENCES MTO(MTOID),
    Qty int NOT NULL,
    SpecialAmount float,
    SpecialUnit nvarchar(10),
    Remark nvarchar(100),
    DataEntryDate datetime,
    ContractorID int NOT NULL REFERENCES Contractor(ContractorID),
    HeatNumber nvarchar(25)
);
CREATE TABLE NDTPWHT (
    NDTID integer PRIMARY KEY,
    JointID int NOT NULL REFERENCES JointHistory(JointID),
    RequestID int NOT NULL REFERENCES Report(ReportID),
    Additional bit NOT NULL DEFAULT 0,
    ReportID int REFERENCES Report(ReportID),
    ResultID tinyint REFERENCES Result(ResultID),
    ReportRemark nvarchar(100),
    DataEntryDate datetime,
    RTNo nvarchar(50),
    ResultDetail nvarchar,
    DeactiveRecord bit NOT NULL DEFAULT 0
);
CREATE TABLE WeldingRepair (
    RepairID integer PRIMARY KEY,
    NDTRejID int NOT NULL UNIQUE REFERENCES NDTPWHT(NDTID),
    FitupReportID int NOT NULL REFERENCES Report(ReportID),
    FitupResultID tinyint REFERENCES Result(ResultID),
    TWID int REFERENCES Welder(WelderID),
    FitupRemark nvarchar(200),
    WeldReportID int REFERENCES Report(ReportID),
    GT1ID int REFERENCES Welder(WelderID),
    SM1ID int REFERENCES Welder(WelderID),
    GT2ID int REFERENCES Welder(WelderID),
    SM2ID int REFERENCES Welder(WelderID),
    WeldResultID tinyint REFERENCES Result(ResultID),
    WeldRemark nvarchar(100),
    Production bit NOT NULL DEFAULT 0,
    FitterID int REFERENCES Welder(WelderID),
    CostumWPS tinyint,
    DataEntryDate datetime,
    DeactiveRecord bit NOT NULL DEFAULT 0
);
CREATE TABLE Welder (
    WelderID integer PRIMARY KEY,
    WelderCode nvarchar(10),
    Name nvarchar(50) NOT NULL,
    Stamp nvarchar(50) NOT NULL,
    PNo tinyint,
    FNo tinyint,
    MinSize float,
    MaxSize float,
    MinThk float,
    MaxThk float,
    MAT nvarchar(80),
    Remark nvarchar(100),
    DataEntryDate datetime,
    ExpireDate datetime,
    StartDate datetime,
    GTAW bit,
    SMAW bit,
    TackWelder bit,
    Active bit,
    Fitter bit,
    ContractorID int NOT NULL REFERENCES Contractor(ContractorID)
);
CREATE TABLE PackageTest (
    PTestID integer PRIMARY KEY,
    PackageID int NOT NULL REFERENCES TestPackage(TPID),
    NotID int NOT NULL REFERENCES Report(ReportID),
    TestDate datetime,
    ReportID int REFERENCES Report(ReportID),
    ResultID tinyint REFERENCES Result(ResultID),
    DataEntryDate datetime
);
CREATE TABLE TestPackage (
    TPID integer PRIMARY KEY,
    TestPackageNo nvarchar(50) NOT NULL,
    IssuedDate datetime,
    UG bit,
    Unit tinyint,
    BaseLineID int REFERENCES IsoMetric(IsoMetricID),
    TestPressure int,
    DataEntryDate datetime,
    Remark nvarchar(100),
    QCPriority int,
    InchMeter float,
    ContractorID int NOT NULL REFERENCES Contractor(ContractorID),
    TestTypeCode tinyint
);
CREATE TABLE Painting (
    PaintingID integer PRIMARY KEY,
    IsoPartID int NOT NULL REFERENCES IsoPart(IsoPartID),
    NotificationID int REFERENCES Report(ReportID),
    ReportID int NOT NULL REFERENCES Report(ReportID),
    PaintID int NOT NULL REFERENCES Paint(PaintID),
    Thk float NOT NULL,
    LayerNumber tinyint NOT NULL,
    Surface float,
    ResultID tinyint REFERENCES Result(ResultID),
    Remark nvarchar(50),
    DataEntryDate datetime
);
CREATE TABLE IsoPart (
    IsoPartID integer PRIMARY KEY,
    IsoMetricID int NOT NULL REFERENCES IsoMetric(IsoMetricID),
    PartNo int NOT NULL,
    PartSuffix nvarchar(10),
    Sheet int,
    FromJointID int REFERENCES JointHistory(JointID),
    ToJointID int REFERENCES JointHistory(JointID),
    LinePartSurface float,
    Remark nvarchar(100),
    DataEntryDate datetime,
    ContractorID int NOT NULL REFERENCES Contractor(ContractorID)
);
CREATE TABLE Paint (
    PaintID integer PRIMARY KEY,
    Name nvarchar(20) NOT NULL,
    Color nvarchar(20) NOT NULL,
    Remark nvarchar(50)
);
CREATE TABLE Refer (
    ReferID integer PRIMARY KEY,
    GroupID smallint NOT NULL REFERENCES "Group"(GroupID),
    ReportID int NOT NULL REFERENCES Report(ReportID),
    Referral nvarchar(60) NOT NULL,
    ReferDate datetime NOT NULL,
    Remark nvarchar(100),
    ReceiveDate datetime,
    DataEntryDate datetime,
    ContractorID int NOT NULL REFERENCES Contractor(ContractorID)
);
CREATE TABLE "Group" (
    GroupID integer PRIMARY KEY,
    Name nvarchar(50) NOT NULL,
    ProjectID smallint NOT NULL REFERENCES Project(ProjectID)
);
CREATE TABLE GroupRpType (
    GroupRPTypeID integer PRIMARY KEY,
    GroupID smallint NOT NULL REFERENCES "Group"(GroupID),
    ReportTypeID tinyint NOT NULL REFERENCES ReportType(ReportTypeID)
);
CREATE TABLE ReportType (
    ReportTypeID tinyint PRIMARY KEY NOT NULL,
    Name nvarchar(50) NOT NULL,
    Abbreviation nvarchar(50) NOT NULL
);
CREATE TABLE Project (
    ProjectID integer PRIMARY KEY,
    Name nvarchar(50) NOT NULL,
    Abbreviation nvarchar(10) NOT NULL,
    Description nvarchar(100)
);
CREATE TABLE ToolsGroup (
    TGID integer PRIMARY KEY,
    ToolID int NOT NULL REFERENCES ClientTool(ToolID),
    GroupID smallint NOT NULL REFERENCES "Group"(GroupID)
);
CREATE TABLE ClientTool (
    ToolID integer PRIMARY KEY,
    ToolName nvarchar(50),
    CommandName nvarchar(50),
    CommandParameter nvarchar(200),
    Icon nvarchar(50),
    Shortcut nvarchar(20)
);
CREATE TABLE UserAccess (
    UserAccessID integer PRIMARY KEY,
    GroupID smallint NOT NULL REFERENCES "Group"(GroupID),
    UserName nvarchar(60) NOT NULL,
    Fitup bit NOT NULL DEFAULT 0,
    Welding bit NOT NULL DEFAULT 0,
    NDT bit NOT NULL DEFAULT 0,
    TestPackage bit NOT NULL DEFAULT 0,
    Mechanical bit NOT NULL DEFAULT 0,
    Electrical bit NOT NULL DEFAULT 0,
    Civil bit NOT NULL DEFAULT 0,
    Piping bit NOT NULL DEFAULT 0,
    FEDesigner bit NOT NULL DEFAULT 0,
    FEDicipline bit NOT NULL DEFAULT 0,
    Company bit NOT NULL DEFAULT 0,
    FTPPermission tinyint NOT NULL,
    ProjectAccess bit NOT NULL DEFAULT 0,
    Painting bit NOT NULL DEFAULT 0,
    ContractorID int REFERENCES Contractor(ContractorID),
    Remark nvarchar(50)
);
CREATE TABLE Spool (
    SpoolID integer PRIMARY KEY,
    IsoMetricID int NOT NULL REFERENCES IsoMetric(IsoMetricID),
    SpoolName nvarchar(20) NOT NULL,
    Location nvarchar(20),
    Remark nvarchar(100),
    ReleaseReportID int REFERENCES Report(ReportID),
    ReleaseResultID tinyint REFERENCES Result(ResultID),
    DataEntryDate datetime,
    ContractorID int NOT NULL REFERENCES Contractor(ContractorID)
);
CREATE TABLE Fluid (
    FluidID integer PRIMARY KEY,
    FluidName nvarchar(50),
    Abbreviation nvarchar(50) NOT NULL
);
CREATE TABLE Insulation (
    InsulationID tinyint PRIMARY KEY NOT NULL,
    Name nvarchar(50) NOT NULL,
    Abbreviation nvarchar(50) NOT NULL
);
CREATE TABLE WorkSubSystem (
    SubSystemID integer PRIMARY KEY,
    SystemID smallint NOT NULL REFERENCES WorkSystem(SystemID),
    Name nvarchar(4) NOT NULL,
    Number smallint NOT NULL,
    Description nvarchar(100),
    DataEntryDate datetime
);
CREATE TABLE Equipment (
    EquipmentID integer PRIMARY KEY,
    EquipmentTag nvarchar(20) NOT NULL,
    DataEntryDate datetime,
    SubSystemID int NOT NULL REFERENCES WorkSubSystem(SubSystemID),
    Description nvarchar(100)
);
CREATE TABLE WorkSystem (
    SystemID integer PRIMARY KEY,
    Name nvarchar(50) NOT NULL,
    Decription nvarchar(50),
    DataEntryDate datetime
);
CREATE TABLE Support (
    SupportID integer PRIMARY KEY,
    Name nvarchar(50) NOT NULL,
    Detail nvarchar,
    PunchB bit,
    Size float,
    THK float,
    DataEntryDate datetime
);
CREATE TABLE DocRelation (
    DocRelationID integer PRIMARY KEY,
    Doc1ID int NOT NULL REFERENCES Document(DocID),
    Doc2ID int NOT NULL REFERENCES Document(DocID),
    DataEntryDate datetime
);
CREATE TABLE NameCategory (
    ID integer PRIMARY KEY,
    Name nvarchar(20) NOT NULL,
    Category int NOT NULL,
    Description nvarchar(400)
);
CREATE TABLE Server (
    ID tinyint PRIMARY KEY NOT NULL,
    ServerName nvarchar(50) NOT NULL,
    ServerAddress nvarchar(50) NOT NULL
);
CREATE TABLE SignBox (
    ID integer PRIMARY KEY,
    TableName nvarchar(50) NOT NULL,
    ColumnName nvarchar(50) NOT NULL,
    RowID int NOT NULL,
    UserName nvarchar(60) NOT NULL,
    CertificateName nvarchar(60) NOT NULL,
    Date datetime NOT NULL,
    Value nvarchar(60) NOT NULL,
    Signautre blob NOT NULL
);

-- First rows: a project and contractor to rename, the administrators' group with the part's tools
-- (each opens its view through the ViewModel's OpenViewCommand), the first user in that group, and
-- the results, report types and joint types the code names.
INSERT INTO Project (ProjectID, Name, Abbreviation, Description) VALUES (1, 'Project', 'PRJ', 'Project');
INSERT INTO Contractor (ContractorID, Name, Abbreviation) VALUES (1, 'Contractor', 'CON');
INSERT INTO "Group" (GroupID, Name, ProjectID) VALUES (1, 'Administrators', 1);
INSERT INTO ClientTool (ToolID, ToolName, CommandName, CommandParameter) VALUES
    (1, 'Documents', 'OpenViewCommand', 'CMS.Views.Engineering.DocManagerView'),
    (2, 'Material', 'OpenViewCommand', 'CMS.Views.Material.MaterialView'),
    (3, 'Joints', 'OpenViewCommand', 'CMS.Views.Piping.JointHistoryView'),
    (4, 'Welders', 'OpenViewCommand', 'CMS.Views.Piping.WelderView'),
    (5, 'Test Packages', 'OpenViewCommand', 'CMS.Views.Piping.TestPackageView'),
    (6, 'Spools', 'OpenViewCommand', 'CMS.Views.Painting.IsoPartView');
INSERT INTO ToolsGroup (ToolID, GroupID) SELECT ToolID, 1 FROM ClientTool;
INSERT INTO UserAccess (GroupID, UserName, Fitup, Welding, NDT, TestPackage, Mechanical, Electrical, Civil, Piping,
    FEDesigner, FEDicipline, Company, FTPPermission, ProjectAccess, Painting, ContractorID)
    VALUES (1, @UserName, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 0, 1, 1, 1);
INSERT INTO Result (ResultID, Name, NDT, Welding, Abbreviation, PackageTest) VALUES
    (1, 'Accept', 1, 1, 'Acc', 1),
    (2, 'Reject', 1, 1, 'Rej', 1),
    (3, 'Repair', 1, 0, 'Rep', 0),
    (4, 'CutOut', 1, 0, 'Cut', 0);
INSERT INTO ReportType (ReportTypeID, Name, Abbreviation) VALUES
    (1, 'Fitup', 'FU'), (2, 'Weld', 'WL'), (3, 'WeldingRepair', 'WR'), (4, 'FitupSupport', 'FS'),
    (5, 'WeldSupport', 'WS'), (6, 'Front', 'FR'),
    (7, 'RTRequest', 'RTQ'), (8, 'RTReport', 'RT'), (9, 'PTRequest', 'PTQ'), (10, 'PTReport', 'PT'),
    (11, 'PWHTRequest', 'PWHTQ'), (12, 'PWHTReport', 'PWHT'), (13, 'MTRequest', 'MTQ'), (14, 'MTReport', 'MT'),
    (15, 'UTRequest', 'UTQ'), (16, 'UTReport', 'UT'), (17, 'WQT', 'WQT'), (18, 'SpoolReleas', 'SR'),
    (19, 'LineCheck', 'TPLC'), (20, 'Cleaning', 'TPClean'), (21, 'Test', 'TPTest'), (22, 'Drying', 'TPDry'),
    (23, 'Flushing', 'TPFlush'), (24, 'Reinstatement', 'TPRins'), (25, 'MaterialIn', 'MI'), (26, 'MaterialOut', 'MO'),
    (27, 'Transmittal', 'TR');
INSERT INTO GroupRpType (GroupID, ReportTypeID) SELECT 1, ReportTypeID FROM ReportType;
INSERT INTO JointType (JointTypeID, Name) VALUES
    (1, 'BW'), (2, 'SW'), (3, 'FW'), (4, 'BR'), (5, 'PAD'), (6, 'OLET'), (7, 'THD');
