-- The withholding host's payments ledger, as far as the plugins read it (the 480.6X saved queries, the
-- 480.6B.1 and 480.30 transfers): payments to payees, their lines by type of payment, the form line
-- each type of payment goes to per type of business, and the host's saved query of active payees; last, its company
-- row (entity 1), which the plugins' imports, checks and e-files read.
CREATE TABLE tblTransactions (
    TransID INTEGER PRIMARY KEY AUTOINCREMENT,
    EntityID INTEGER,
    PayeeID INTEGER,
    ProviderID INTEGER,
    ControlNumberID INTEGER,
    TypeOfTransID INTEGER DEFAULT 1,
    TransGroupID INTEGER,
    CheckNumber TEXT,
    TransDate DATETIME,
    TransDescription TEXT,
    AcctID INTEGER,
    VendorNumber TEXT,
    MunID INTEGER,
    ProjNumber TEXT,
    InvoiceNumber TEXT,
    TransRegister BIT NOT NULL DEFAULT -1,
    Include BIT NOT NULL DEFAULT -1,
    TransVoid BIT NOT NULL DEFAULT 0,
    TransVoidCredit BIT NOT NULL DEFAULT 0
);

CREATE TABLE tblTransGroups (
    TransGroupID INTEGER PRIMARY KEY AUTOINCREMENT,
    TransGroupName TEXT
);

CREATE TABLE tblTransDetail (
    TransDetID INTEGER PRIMARY KEY AUTOINCREMENT,
    TransID INTEGER,
    TypeOfPmtID INTEGER,
    AmountBilled CURRENCY DEFAULT 0,
    AmountWithheld CURRENCY DEFAULT 0
);

CREATE TABLE tblTypeOfPmtInfo (
    TypeOfPmtID INTEGER,
    TypeOfBusiness INTEGER,
    TypeOfPmtDescription TEXT,
    LineNumberA INTEGER,
    LineNumberB INTEGER,
    LineNumberC INTEGER,
    LineNumberD INTEGER,
    PRIMARY KEY (TypeOfPmtID, TypeOfBusiness)
);

CREATE VIEW qryProviders AS SELECT * FROM tblPayees WHERE PayeeActive <> 0;

INSERT INTO tblBasicInfo (EntityID, CompanyName, CompanyIDNumber, PostalAddress1, PostalCity, PostalState, PostalZipCode,
    PhysicalAddress1, PhysicalCity, PhysicalState, PhysicalZipCode, PhoneNumber, TypeofBusiness, ContactPerson, ContactPhone,
    ContactEmail, TaxYear, CompanyPostalAddress1, CompanyPostalCity, CompanyPostalState, CompanyPostalZip, CompanyPhone, CompanyTaxYear,
    CompanyPhysicalAddress1, CompanyPhysicalCity, CompanyPhysicalState, CompanyPhysicalZip, CompanyTypeofBusiness, CompanyIndustrialCode)
VALUES (1, 'SERVICIOS EJEMPLO INC', '660000003', 'PO BOX 3', 'PONCE', 'PR', '00731', 'CALLE TRES 3', 'PONCE', 'PR', '00731',
    '7875553333', 3, 'LUIS SOTO', '7875550003', 'LUIS@EJEMPLO.PR', '2011', 'PO BOX 3', 'PONCE', 'PR', '00731', '7875553333', '2011',
    'CALLE TRES 3', 'PONCE', 'PR', '00731', 3, '5400');
