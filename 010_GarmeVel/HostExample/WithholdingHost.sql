-- The withholding host's payments ledger, as far as the plugins read it (the 480.6X saved queries, the
-- 480.6B.1 and 480.30 transfers): payments to payees, their lines by type of payment, the form line
-- each type of payment goes to per type of business, and the host's saved query of active payees.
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
