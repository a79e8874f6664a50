-- 480.5 summary (003): one summary per entity and form type (TypeOf480 1-4 = 480.6A-D, 8 = 480.7C,
-- 9 = 480.7D); the plugin's tblForms list reads the same table.
-- Its SQL also reads tables and saved queries of others: tblBasicInfo (015); tblF4806X, tblF4806XC
-- and qryF4806X_ElectronicFiling (005); tblF4807C, tblF4807Cc, tblPayees and
-- qryF4807C_ElectronicFiling (006); tblF4807D, tblF4807Dc and qryF4807D_ElectronicFiling (007).
CREATE TABLE tblF4805 (
    F4805ID INTEGER PRIMARY KEY AUTOINCREMENT,
    EntityID INTEGER,
    F4805Amended BIT NOT NULL DEFAULT 0,
    F4805Duplicate BIT NOT NULL DEFAULT 0,
    F4805NumberOfDocuments INTEGER DEFAULT 0,
    F4805AmountWithheld CURRENCY DEFAULT 0,
    F4805TotalAmountPaid CURRENCY DEFAULT 0,
    F4805Date TEXT,
    F4805Title TEXT,
    TypeOf480 INTEGER,
    AmendedDate TEXT
);
