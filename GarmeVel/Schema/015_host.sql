-- The host's tables and saved queries (GarmeVel). Tables a plugin owns that the host's own SQL
-- and count adapters read are made here only if the plugin's script (run earlier) has not made them.

CREATE TABLE tblBasicInfo (
    EntityID INTEGER PRIMARY KEY,
    CompanyName TEXT,
    BusinessName TEXT,
    CompanyIDNumber TEXT,
    EmployerAccountNum TEXT,
    ChofferAccountNum TEXT,
    PostalAddress1 TEXT,
    PostalAddress2 TEXT,
    PostalCity TEXT,
    PostalState TEXT,
    PostalZipCode TEXT,
    PhysicalAddress1 TEXT,
    PhysicalAddress2 TEXT,
    PhysicalCity TEXT,
    PhysicalState TEXT,
    PhysicalZipCode TEXT,
    PhoneNumber TEXT,
    TypeofBusiness INTEGER,
    IndustrialCode TEXT,
    ContactPerson TEXT,
    ContactPhone TEXT,
    ContactEmail TEXT,
    SpecialistNumber TEXT,
    PINSocSec TEXT,
    TypeOfDepositor INTEGER,
    OperClosingDate TEXT,
    ClosingBussInd BIT NOT NULL DEFAULT 0,
    MethodOfNotification INTEGER,
    ResubIndicator INTEGER,
    ResubWFID TEXT,
    ResubIndicatorCorr INTEGER,
    ResubWFIDCorr TEXT,
    TaxYear TEXT,
    PayrollType INTEGER,
    PreparerCode TEXT,
    EmployerCode TEXT,
    AccessCode TEXT,
    CompanyPostalAddress1 TEXT,
    CompanyPostalAddress2 TEXT,
    CompanyPostalCity TEXT,
    CompanyPostalState TEXT,
    CompanyPostalZip TEXT,
    CompanyPhysicalAddress1 TEXT,
    CompanyPhysicalAddress2 TEXT,
    CompanyPhysicalCity TEXT,
    CompanyPhysicalState TEXT,
    CompanyPhysicalZip TEXT,
    CompanyPhone TEXT,
    CompanyTypeofBusiness INTEGER,
    CompanyTaxYear TEXT,
    CompanyIndustrialCode TEXT,
    CreatedBy INTEGER,
    CreatedDateTime DATETIME,
    CompanyPIN TEXT,
    CompanyMuninID INTEGER DEFAULT 0,
    CompanyBankAcct TEXT,
    FormType SMALLINT,
    EFInternetOnly BIT NOT NULL DEFAULT 0,
    CreatedIn511 BIT NOT NULL DEFAULT 0
);

CREATE TABLE tblControlNumbers (
    ControlFormID INTEGER PRIMARY KEY AUTOINCREMENT,
    ControlForm TEXT,
    ControlPrefix TEXT,
    ControlFrom TEXT,
    ControlTo TEXT,
    ControlMax TEXT,
    EntityID INTEGER
);

CREATE TABLE tblEFConfirmation (
    ConfirmationID INTEGER PRIMARY KEY AUTOINCREMENT,
    ConfirmationNumber TEXT,
    FormType TEXT,
    TotalRecords SMALLINT,
    AmendedForms SMALLINT,
    ConfirmationStatus TEXT,
    ConfirmationDate DATETIME
);

-- Saved queries: the last accepted internet filing of each form type, and the confirmation sheet's two lists.
CREATE VIEW qryLastInternetEF AS
    SELECT MAX(ConfirmationID) AS ConfirmationID, FormType FROM tblEFConfirmation
    WHERE ConfirmationStatus = 'OK' GROUP BY FormType;

CREATE VIEW tblEFConfirmationForms AS
    SELECT c.ConfirmationID, c.ConfirmationNumber, c.FormType, c.TotalRecords, c.AmendedForms, c.ConfirmationStatus, c.ConfirmationDate
    FROM tblEFConfirmation c INNER JOIN qryLastInternetEF q ON c.ConfirmationID = q.ConfirmationID;

CREATE VIEW tblEFConfirmationSummaries AS
    SELECT ConfirmationDate, ConfirmationStatus, AmendedForms, TotalRecords, FormType, ConfirmationNumber, ConfirmationID
    FROM tblEFConfirmation;

-- Read by the host (menu counts, DeleteEmployeesNotInW2, filing marks); owned by the plugins.
CREATE TABLE IF NOT EXISTS tblEmployees (EmployeeID INTEGER PRIMARY KEY AUTOINCREMENT, EntityID INTEGER);
CREATE TABLE IF NOT EXISTS tblF499R2W2 (F499R2W2ID INTEGER PRIMARY KEY AUTOINCREMENT, EntityID INTEGER, F499R2W2EmployeeID INTEGER, EFiled BIT NOT NULL DEFAULT 0, EFiledDate DATETIME, EFiledTime DATETIME);
CREATE TABLE IF NOT EXISTS tblF499R2cW2c (F499R2cW2cID INTEGER PRIMARY KEY AUTOINCREMENT, EntityID INTEGER, EFiled BIT NOT NULL DEFAULT 0, EFiledDate DATETIME);
CREATE TABLE IF NOT EXISTS tblF499R3 (F499R3ID INTEGER PRIMARY KEY AUTOINCREMENT, EntityID INTEGER, F499R3Amended BIT NOT NULL DEFAULT 0);
CREATE TABLE IF NOT EXISTS tblF4806X (F4806XID INTEGER PRIMARY KEY AUTOINCREMENT, EntityID INTEGER, F4806XType TEXT, ControlNumber TEXT, Efiled BIT NOT NULL DEFAULT 0);
CREATE TABLE IF NOT EXISTS tblF4807C (F4807CID INTEGER PRIMARY KEY AUTOINCREMENT, EntityID INTEGER, ControlNo TEXT, Efiled BIT NOT NULL DEFAULT 0);
CREATE TABLE IF NOT EXISTS tblF4807D (F4807DID INTEGER PRIMARY KEY AUTOINCREMENT, EntityID INTEGER, Efiled BIT NOT NULL DEFAULT 0);
