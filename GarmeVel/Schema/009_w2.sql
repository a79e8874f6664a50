-- Plugin 009 (W-2 / 499R-2): its tables, and the payroll tables its transfer and checks read.
-- IF NOT EXISTS: tblEmployees and the payroll tables are shared with other parts (the host's 015_host.sql
-- holds a minimal tblEmployees / tblF499R2W2 for its own reads; these full shapes run first).

CREATE TABLE IF NOT EXISTS tblEmployees (
    EmployeeID INTEGER PRIMARY KEY AUTOINCREMENT,
    EntityID INTEGER,
    PayrollGroupID INTEGER,
    IsActive BIT NOT NULL DEFAULT 0,
    SocialSecurityNo TEXT,
    EmployeeNumber TEXT,
    FirstName TEXT,
    MiddleName TEXT,
    LastFather TEXT,
    LastMother TEXT,
    Address1 TEXT,
    Address2 TEXT,
    City TEXT,
    State TEXT,
    ZipCode TEXT,
    Sex TEXT,
    LicenseNumber TEXT,
    IsDriver BIT NOT NULL DEFAULT 0,
    CFSECode TEXT,
    ComputeDisability BIT NOT NULL DEFAULT 0,
    IncomeTaxType SMALLINT,
    FixedRate DOUBLE,
    ExemptionType SMALLINT,
    FillingType INTEGER,
    ExemptionPercent DOUBLE,
    NumberOfDependants SMALLINT,
    ConcesionByDeductionClass SMALLINT,
    ConcesionByDeductionType SMALLINT,
    ConcesionByDeductionOptional CURRENCY DEFAULT 0,
    SuplementaryRetirementPlan BIT NOT NULL DEFAULT 0,
    PensionAmount CURRENCY DEFAULT 0,
    CreatedDateTime DATETIME,
    LastModifyDateTime DATETIME,
    ImportID INTEGER,
    B107 CURRENCY DEFAULT 0,
    IsFederalEmp BIT NOT NULL DEFAULT 0,
    RetirementType INTEGER
);

CREATE TABLE IF NOT EXISTS tblF499R2W2 (
    F499R2W2ID INTEGER PRIMARY KEY AUTOINCREMENT,
    EntityID INTEGER,
    F499R2W2ControlNumber TEXT,
    F499R2W2EmployeeID INTEGER,
    F499R2W2DatePenStart TEXT,
    F499R2W2CostPensionAnnuity CURRENCY DEFAULT 0,
    F499R2W2Wages CURRENCY DEFAULT 0,
    F499R2W2Commissions CURRENCY DEFAULT 0,
    F499R2W2Allowances CURRENCY DEFAULT 0,
    F499R2W2Tips CURRENCY DEFAULT 0,
    F499R2W2ReimbursedExpenses CURRENCY DEFAULT 0,
    F499R2W2TaxWithheld CURRENCY DEFAULT 0,
    F499R2W2RetirementFund CURRENCY DEFAULT 0,
    F499R2W2ContCODAPlans CURRENCY DEFAULT 0,
    F499R2W2SocSecWages CURRENCY DEFAULT 0,
    F499R2W2SocSecTaxWithheld CURRENCY DEFAULT 0,
    F499R2W2MedWagesTips CURRENCY DEFAULT 0,
    F499R2W2SocSecTips CURRENCY DEFAULT 0,
    F499R2W2UncSocSecTaxTips CURRENCY DEFAULT 0,
    F499R2W2UncMedTaxTips CURRENCY DEFAULT 0,
    F499R2W2SalActNO324 CURRENCY DEFAULT 0,
    ImportID INTEGER,
    GroupCode TEXT,
    Efiled BIT NOT NULL DEFAULT 0,
    EfiledDate DATETIME,
    EfiledTime DATETIME,
    F499R2W2MedTaxWithheld CURRENCY DEFAULT 0,
    F499R2W2HealthCoverage CURRENCY DEFAULT 0,
    F499R2W2Contributions CURRENCY DEFAULT 0,
    F499R2W2SaveDuplicate CURRENCY DEFAULT 0,
    NoTaxWithheld BIT NOT NULL DEFAULT 0,
    -- Seven columns under the names the code hides (the report and no-correction adapters select
    -- them): kept as written, never read for another column; 0 unless something writes them.
    F483U5I4CktDdrOlbma CURRENCY DEFAULT 0,
    F410W0R6ZmbKpnUnyAqhgptuz CURRENCY DEFAULT 0,
    F480X4N4XszGqoIexf CURRENCY DEFAULT 0,
    F458F4L0AgbNqkNaqHxgTzpt CURRENCY DEFAULT 0,
    F402J6M5OhlGujZpsTmdw CURRENCY DEFAULT 0,
    F489A8K3VwvDzeQU241 CURRENCY DEFAULT 0,
    F414T4P7KzwPqlZxdjmkyj CURRENCY DEFAULT 0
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

CREATE TABLE IF NOT EXISTS tblPayrollGroups (
    PayrollGroupID INTEGER PRIMARY KEY AUTOINCREMENT,
    EntityID INTEGER,
    PayrollGroupName TEXT
);

CREATE TABLE IF NOT EXISTS tblPayrollSettings (
    EntityID INTEGER,
    MaxDisability CURRENCY DEFAULT 0,
    MaxStateUnemployment CURRENCY DEFAULT 0,
    MaxSocialSecurity CURRENCY DEFAULT 0,
    MaxBonus CURRENCY DEFAULT 0,
    RateDisability DOUBLE,
    RateStateUnemployment DOUBLE,
    RateSpecialAssesment DOUBLE,
    RateSocialSecurity DOUBLE,
    RateBonus DOUBLE,
    RateMedicare DOUBLE,
    MaxSocSecTaxWith CURRENCY DEFAULT 0,
    MaxCODA CURRENCY DEFAULT 0,
    MaxFederalUnemployment CURRENCY DEFAULT 0,
    RateFederalUnemployment INTEGER,
    RateChauffer DOUBLE,
    RateDisability_Employee DOUBLE,
    RateDisability_Employer DOUBLE,
    RateStateUnemployment_Employer DOUBLE,
    RateFederalUnemployment_Employer DOUBLE,
    RateSpecialAssesment_Employer DOUBLE,
    RateSocialSecurity_Employee DOUBLE,
    RateSocialSecurity_Employer DOUBLE,
    RateBonus_Employer DOUBLE,
    RateMedicare_Employee DOUBLE,
    RateMedicare_Employer DOUBLE,
    RateChauffer_Employee DOUBLE,
    RateChauffer_Employer DOUBLE
);

CREATE TABLE IF NOT EXISTS tblPayroll (
    PayrollID INTEGER PRIMARY KEY AUTOINCREMENT,
    EntityID INTEGER,
    PayrollDate DATETIME
);

CREATE TABLE IF NOT EXISTS tblPayrollDetail (
    PayrollDetailID INTEGER PRIMARY KEY AUTOINCREMENT,
    PayrollID INTEGER,
    EmployeeID INTEGER,
    Wages CURRENCY DEFAULT 0,
    Commissions CURRENCY DEFAULT 0,
    Allowances CURRENCY DEFAULT 0,
    Tips CURRENCY DEFAULT 0,
    ReimbursedExpenses CURRENCY DEFAULT 0,
    SalActNo324 CURRENCY DEFAULT 0,
    TaxWithheld CURRENCY DEFAULT 0,
    SocSecTaxWithheld CURRENCY DEFAULT 0,
    MedTaxWithheld CURRENCY DEFAULT 0,
    ChaufferSS CURRENCY DEFAULT 0,
    ChaufferTotalWeeks INTEGER,
    Disability CURRENCY DEFAULT 0,
    MedicalInsurance CURRENCY DEFAULT 0,
    ContCODAPlans CURRENCY DEFAULT 0,
    RetirementFund CURRENCY DEFAULT 0,
    OtherDeductions CURRENCY DEFAULT 0,
    ImportID INTEGER,
    CreatedDateTime DATETIME,
    LastModifyDateTime DATETIME,
    PayrollTransfered BIT NOT NULL DEFAULT 0,
    PayrollTransferedDate TEXT
);


-- The blank file carries the year's Social Security limits for its one entity: the W-2 checks read them
-- through tblBasicInfo's join on tblPayrollSettings (106800 and 6.2% of it, as ValidateInfo).
INSERT INTO tblPayrollSettings (EntityID, MaxSocialSecurity, MaxSocSecTaxWith) VALUES (1, 106800, 6621.60);
