-- 480.7D and its corrections (GarmeVel.F4807D): forms, payees (shared with 006's 480.7C) and the saved
-- query the e-filing and the 480.5 summary (003) read.
CREATE TABLE IF NOT EXISTS tblPayees (
    PayeeID INTEGER PRIMARY KEY AUTOINCREMENT,
    EntityID INTEGER,
    Name TEXT,
    SocialSecurityNo TEXT,
    PayeeCode TEXT,
    PayeeAddress1 TEXT,
    PayeeAddress2 TEXT,
    PayeeCity TEXT,
    PayeeState TEXT,
    PayeeZip TEXT,
    PayeePhone TEXT,
    TypeOfBusiness INTEGER DEFAULT 0,
    TypeOfWithholding INTEGER DEFAULT 0,
    TypeOfEntity INTEGER DEFAULT 0,
    Engaged BIT NOT NULL DEFAULT 0,
    Residency INTEGER DEFAULT 0,
    Citizenship INTEGER DEFAULT 0,
    PayeeActive BIT NOT NULL DEFAULT -1,
    ImportID INTEGER DEFAULT 0,
    CreatedDateTime DATETIME
);

CREATE TABLE IF NOT EXISTS tblSortSettings (
    SortSettingID INTEGER PRIMARY KEY AUTOINCREMENT,
    TableName TEXT,
    FieldName TEXT,
    SortOrder INTEGER,
    Description TEXT
);

CREATE TABLE IF NOT EXISTS tblImportLog (
    ImportID INTEGER PRIMARY KEY AUTOINCREMENT,
    ImportType TEXT,
    ImportCount INTEGER,
    ImportDateTime DATETIME
);

CREATE TABLE tblF4807D (
    F4807DID INTEGER PRIMARY KEY AUTOINCREMENT,
    EntityID INTEGER,
    PayeeID INTEGER,
    CustomerNo TEXT,
    Line01Acc TEXT,
    Line01Tot CURRENCY DEFAULT 0,
    Line01Int CURRENCY DEFAULT 0,
    Line02Acc TEXT,
    Line02Tot CURRENCY DEFAULT 0,
    Line02Int CURRENCY DEFAULT 0,
    Line03Acc TEXT,
    Line03Tot CURRENCY DEFAULT 0,
    Line03Int CURRENCY DEFAULT 0,
    Line04Acc TEXT,
    Line04Tot CURRENCY DEFAULT 0,
    Line04Int CURRENCY DEFAULT 0,
    Line05Acc TEXT,
    Line05Tot CURRENCY DEFAULT 0,
    Line05Int CURRENCY DEFAULT 0,
    Line06Acc TEXT,
    Line06Tot CURRENCY DEFAULT 0,
    Line06Int CURRENCY DEFAULT 0,
    Line07Acc TEXT,
    Line07Tot CURRENCY DEFAULT 0,
    Line07Int CURRENCY DEFAULT 0,
    Line08Acc TEXT,
    Line08Tot CURRENCY DEFAULT 0,
    Line08Int CURRENCY DEFAULT 0,
    Line09Acc TEXT,
    Line09Tot CURRENCY DEFAULT 0,
    Line09Int CURRENCY DEFAULT 0,
    Line10Acc TEXT,
    Line10Tot CURRENCY DEFAULT 0,
    Line10Int CURRENCY DEFAULT 0,    ControlNo TEXT,
    EFiled BIT NOT NULL DEFAULT 0,
    EfiledDate DATETIME,
    AmendedDate TEXT,
    F4807DDup BIT NOT NULL DEFAULT 0
);

CREATE TABLE tblF4807Dc (
    F4807DIDC INTEGER PRIMARY KEY AUTOINCREMENT,
    F4807DID INTEGER,
    EntityID INTEGER,
    Name TEXT,
    SocialSecurityNo TEXT,
    PayeeCode TEXT,
    PayeeAddress1 TEXT,
    PayeeAddress2 TEXT,
    PayeeCity TEXT,
    PayeeState TEXT,
    PayeeZip TEXT,
    TypeOfBusiness INTEGER DEFAULT 0,
    PayeeID INTEGER,
    CustomerNo TEXT,
    Line01Acc TEXT,
    Line01Tot CURRENCY DEFAULT 0,
    Line01Int CURRENCY DEFAULT 0,
    Line02Acc TEXT,
    Line02Tot CURRENCY DEFAULT 0,
    Line02Int CURRENCY DEFAULT 0,
    Line03Acc TEXT,
    Line03Tot CURRENCY DEFAULT 0,
    Line03Int CURRENCY DEFAULT 0,
    Line04Acc TEXT,
    Line04Tot CURRENCY DEFAULT 0,
    Line04Int CURRENCY DEFAULT 0,
    Line05Acc TEXT,
    Line05Tot CURRENCY DEFAULT 0,
    Line05Int CURRENCY DEFAULT 0,
    Line06Acc TEXT,
    Line06Tot CURRENCY DEFAULT 0,
    Line06Int CURRENCY DEFAULT 0,
    Line07Acc TEXT,
    Line07Tot CURRENCY DEFAULT 0,
    Line07Int CURRENCY DEFAULT 0,
    Line08Acc TEXT,
    Line08Tot CURRENCY DEFAULT 0,
    Line08Int CURRENCY DEFAULT 0,
    Line09Acc TEXT,
    Line09Tot CURRENCY DEFAULT 0,
    Line09Int CURRENCY DEFAULT 0,
    Line10Acc TEXT,
    Line10Tot CURRENCY DEFAULT 0,
    Line10Int CURRENCY DEFAULT 0,    ControlNo TEXT,
    EFiled BIT NOT NULL DEFAULT 0,
    EfiledDate DATETIME,
    AmendedDate TEXT,
    F4807DDup BIT NOT NULL DEFAULT 0
);

-- Originals with no correction (Amended 0, payee read from tblPayees) and corrections (Amended -1,
-- payee as corrected), each with the company's details.
CREATE VIEW qryF4807D_ElectronicFiling AS
    SELECT d.EntityID, d.PayeeID, p.Name, p.SocialSecurityNo, p.PayeeCode, p.PayeeAddress1, p.PayeeAddress2,
           p.PayeeCity, p.PayeeState, p.PayeeZip, p.TypeOfBusiness, d.CustomerNo, d.Line01Acc, d.Line01Tot, d.Line01Int, d.Line02Acc, d.Line02Tot, d.Line02Int, d.Line03Acc, d.Line03Tot, d.Line03Int, d.Line04Acc, d.Line04Tot, d.Line04Int, d.Line05Acc, d.Line05Tot, d.Line05Int, d.Line06Acc, d.Line06Tot, d.Line06Int, d.Line07Acc, d.Line07Tot, d.Line07Int, d.Line08Acc, d.Line08Tot, d.Line08Int, d.Line09Acc, d.Line09Tot, d.Line09Int, d.Line10Acc, d.Line10Tot, d.Line10Int,
           d.ControlNo, d.EFiled, d.EfiledDate, d.AmendedDate, d.F4807DDup, 0 AS Amended,
           b.CompanyName, b.CompanyIDNumber, b.CompanyPostalAddress1, b.CompanyPostalAddress2, b.CompanyPostalCity,
           b.CompanyPostalState, b.CompanyPostalZip, b.CompanyPhysicalAddress1, b.CompanyPhysicalAddress2,
           b.CompanyPhysicalCity, b.CompanyPhysicalState, b.CompanyPhysicalZip, b.CompanyPhone, b.CompanyTypeofBusiness,
           b.CompanyTaxYear, b.CompanyBankAcct, b.ContactPerson, b.ContactPhone, b.ContactEmail, b.CompanyPIN,
           b.CompanyIndustrialCode
    FROM ((tblF4807D d INNER JOIN tblPayees p ON d.PayeeID = p.PayeeID)
          LEFT JOIN tblF4807Dc c ON d.F4807DID = c.F4807DID)
          LEFT JOIN tblBasicInfo b ON d.EntityID = b.EntityID
    WHERE c.F4807DIDC IS NULL
    UNION ALL
    SELECT d.EntityID, d.PayeeID, d.Name, d.SocialSecurityNo, d.PayeeCode, d.PayeeAddress1, d.PayeeAddress2,
           d.PayeeCity, d.PayeeState, d.PayeeZip, d.TypeOfBusiness, d.CustomerNo, d.Line01Acc, d.Line01Tot, d.Line01Int, d.Line02Acc, d.Line02Tot, d.Line02Int, d.Line03Acc, d.Line03Tot, d.Line03Int, d.Line04Acc, d.Line04Tot, d.Line04Int, d.Line05Acc, d.Line05Tot, d.Line05Int, d.Line06Acc, d.Line06Tot, d.Line06Int, d.Line07Acc, d.Line07Tot, d.Line07Int, d.Line08Acc, d.Line08Tot, d.Line08Int, d.Line09Acc, d.Line09Tot, d.Line09Int, d.Line10Acc, d.Line10Tot, d.Line10Int,
           d.ControlNo, d.EFiled, d.EfiledDate, d.AmendedDate, d.F4807DDup, -1 AS Amended,
           b.CompanyName, b.CompanyIDNumber, b.CompanyPostalAddress1, b.CompanyPostalAddress2, b.CompanyPostalCity,
           b.CompanyPostalState, b.CompanyPostalZip, b.CompanyPhysicalAddress1, b.CompanyPhysicalAddress2,
           b.CompanyPhysicalCity, b.CompanyPhysicalState, b.CompanyPhysicalZip, b.CompanyPhone, b.CompanyTypeofBusiness,
           b.CompanyTaxYear, b.CompanyBankAcct, b.ContactPerson, b.ContactPhone, b.ContactEmail, b.CompanyPIN,
           b.CompanyIndustrialCode
    FROM tblF4807Dc d LEFT JOIN tblBasicInfo b ON d.EntityID = b.EntityID;
