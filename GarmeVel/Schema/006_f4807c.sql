-- 480.7C and its corrections (GarmeVel.F4807C): forms, payees and their bank accounts, and the saved
-- queries the e-filing and the 480.5 summary (003) read.
CREATE TABLE tblPayees (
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

CREATE TABLE tblPayeesAccts (
    AcctID INTEGER PRIMARY KEY AUTOINCREMENT,
    PayeeID INTEGER,
    AcctNumber TEXT,
    AcctDesc TEXT
);

CREATE TABLE tblF4807C (
    F4807CID INTEGER PRIMARY KEY AUTOINCREMENT,
    EntityID INTEGER,
    PayeeID INTEGER,
    F4807CDup BIT NOT NULL DEFAULT 0,
    F4807CAmended BIT NOT NULL DEFAULT 0,
    optFormDist INTEGER DEFAULT 0,
    optPlan INTEGER DEFAULT 0,
    Paid1 CURRENCY DEFAULT 0,
    Paid2 CURRENCY DEFAULT 0,
    Paid3 CURRENCY DEFAULT 0,
    Paid4 CURRENCY DEFAULT 0,
    Paid5 CURRENCY DEFAULT 0,
    Paid6 CURRENCY DEFAULT 0,
    Paid7 CURRENCY DEFAULT 0,
    Paid8 CURRENCY DEFAULT 0,
    Paid9 CURRENCY DEFAULT 0,
    Paid10 CURRENCY DEFAULT 0,
    Paid11 CURRENCY DEFAULT 0,
    Paid12 CURRENCY DEFAULT 0,
    Paid13 CURRENCY DEFAULT 0,
    Paid14 CURRENCY DEFAULT 0,
    Paid15A CURRENCY DEFAULT 0,
    Paid15B CURRENCY DEFAULT 0,
    Paid15C CURRENCY DEFAULT 0,
    Paid15D CURRENCY DEFAULT 0,
    Paid15E CURRENCY DEFAULT 0,
    Paid16 CURRENCY DEFAULT 0,
    DistributionCode TEXT,
    AccountID INTEGER DEFAULT 0,
    ControlNo TEXT,
    EFiled BIT NOT NULL DEFAULT 0,
    EfiledDate DATETIME,
    AmendedDate TEXT
);

CREATE TABLE tblF4807Cc (
    F4807CcID INTEGER PRIMARY KEY AUTOINCREMENT,
    F4807CID INTEGER,
    PayeeID INTEGER,
    Name TEXT,
    SocialSecurityNo TEXT,
    PayeeCode TEXT,
    PayeeAddress1 TEXT,
    PayeeAddress2 TEXT,
    PayeeCity TEXT,
    PayeeState TEXT,
    PayeeZip TEXT,
    TypeOfBusiness INTEGER DEFAULT 0,
    BankAcctNumber TEXT,
    AccountID INTEGER DEFAULT 0,
    optFormDist INTEGER DEFAULT 0,
    optPlan INTEGER DEFAULT 0,
    DistributionCode TEXT,
    ControlNumber TEXT,
    Paid1 CURRENCY DEFAULT 0,
    Paid2 CURRENCY DEFAULT 0,
    Paid3 CURRENCY DEFAULT 0,
    Paid4 CURRENCY DEFAULT 0,
    Paid5 CURRENCY DEFAULT 0,
    Paid6 CURRENCY DEFAULT 0,
    Paid7 CURRENCY DEFAULT 0,
    Paid8 CURRENCY DEFAULT 0,
    Paid9 CURRENCY DEFAULT 0,
    Paid10 CURRENCY DEFAULT 0,
    Paid11 CURRENCY DEFAULT 0,
    Paid12 CURRENCY DEFAULT 0,
    Paid13 CURRENCY DEFAULT 0,
    Paid14 CURRENCY DEFAULT 0,
    Paid15A CURRENCY DEFAULT 0,
    Paid15B CURRENCY DEFAULT 0,
    Paid15C CURRENCY DEFAULT 0,
    Paid15D CURRENCY DEFAULT 0,
    Paid15E CURRENCY DEFAULT 0,
    EFiled BIT NOT NULL DEFAULT 0,
    EFiledDate DATETIME,
    AmendedDate TEXT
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

-- Originals with no correction, payee details read live from tblPayees.
CREATE VIEW qryF4807C_NoCorr AS
    SELECT tblF4807C.F4807CID, tblF4807C.EntityID, tblF4807C.PayeeID, tblPayees.Name, tblPayees.SocialSecurityNo,
           tblPayees.PayeeCode, tblPayees.PayeeAddress1, tblPayees.PayeeAddress2, tblPayees.PayeeCity, tblPayees.PayeeState,
           tblPayees.PayeeZip, tblPayees.TypeOfBusiness, tblPayeesAccts.AcctNumber AS BankAcctNumber, tblF4807C.optFormDist,
           tblF4807C.optPlan, tblF4807C.Paid1, tblF4807C.Paid2, tblF4807C.Paid3, tblF4807C.Paid4, tblF4807C.Paid5, tblF4807C.Paid6, tblF4807C.Paid7, tblF4807C.Paid8, tblF4807C.Paid9, tblF4807C.Paid10, tblF4807C.Paid11, tblF4807C.Paid12, tblF4807C.Paid13, tblF4807C.Paid14, tblF4807C.Paid15A, tblF4807C.Paid15B, tblF4807C.Paid15C, tblF4807C.Paid15D, tblF4807C.Paid15E, tblF4807C.DistributionCode, tblF4807C.ControlNo, 0 AS F4807CAmended,
           tblF4807C.AmendedDate, '' AS TC_107
    FROM ((tblF4807C LEFT JOIN tblF4807Cc ON tblF4807C.F4807CID = tblF4807Cc.F4807CID)
          INNER JOIN tblPayees ON tblF4807C.PayeeID = tblPayees.PayeeID)
          LEFT JOIN tblPayeesAccts ON tblF4807C.AccountID = tblPayeesAccts.AcctID
    WHERE tblF4807Cc.F4807CcID IS NULL;

-- One row per correction, payee details from the correction; EntityID from the original.
CREATE VIEW qryF4807C_Corr AS
    SELECT tblF4807Cc.F4807CID, tblF4807C.EntityID, tblF4807Cc.PayeeID, tblF4807Cc.Name, tblF4807Cc.SocialSecurityNo,
           tblF4807Cc.PayeeCode, tblF4807Cc.PayeeAddress1, tblF4807Cc.PayeeAddress2, tblF4807Cc.PayeeCity, tblF4807Cc.PayeeState,
           tblF4807Cc.PayeeZip, tblF4807Cc.TypeOfBusiness, tblF4807Cc.BankAcctNumber, tblF4807Cc.optFormDist,
           tblF4807Cc.optPlan, tblF4807Cc.Paid1, tblF4807Cc.Paid2, tblF4807Cc.Paid3, tblF4807Cc.Paid4, tblF4807Cc.Paid5, tblF4807Cc.Paid6, tblF4807Cc.Paid7, tblF4807Cc.Paid8, tblF4807Cc.Paid9, tblF4807Cc.Paid10, tblF4807Cc.Paid11, tblF4807Cc.Paid12, tblF4807Cc.Paid13, tblF4807Cc.Paid14, tblF4807Cc.Paid15A, tblF4807Cc.Paid15B, tblF4807Cc.Paid15C, tblF4807Cc.Paid15D, tblF4807Cc.Paid15E, tblF4807Cc.DistributionCode, tblF4807Cc.ControlNumber, -1 AS F4807CAmended,
           tblF4807Cc.AmendedDate, '' AS TC_107
    FROM tblF4807C INNER JOIN tblF4807Cc ON tblF4807C.F4807CID = tblF4807Cc.F4807CID;

-- Column names come from the first query (ControlNumber).
CREATE VIEW qryF4807C_ElectronicFiling AS
    SELECT * FROM qryF4807C_Corr UNION SELECT * FROM qryF4807C_NoCorr;
