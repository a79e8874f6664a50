-- 499R-3 (012): the form's table and the W-2 summaries its transfer reads (tblF499R2W2 is 009's).
CREATE TABLE tblF499R3 (
  F499R3ID INTEGER PRIMARY KEY AUTOINCREMENT,
  EntityID INTEGER,
  F499R3NumberStatements INTEGER DEFAULT 0,
  F499R3OperStartingDate TEXT,
  F499R301 CURRENCY DEFAULT 0,
  F499R302 CURRENCY DEFAULT 0,
  F499R303 CURRENCY DEFAULT 0,
  F499R304 CURRENCY DEFAULT 0,
  F499R305 CURRENCY DEFAULT 0,
  F499R306 CURRENCY DEFAULT 0,
  F499R307 CURRENCY DEFAULT 0,
  F499R308 CURRENCY DEFAULT 0,
  F499R309 CURRENCY DEFAULT 0,
  F499R310 CURRENCY DEFAULT 0,
  F499R311 CURRENCY DEFAULT 0,
  F499R3Amended BIT DEFAULT 0,
  F499R3Date TEXT,
  F499R3Title TEXT
);

-- Lines 1-4, 6-11 and the number of statements; line 5 (1+2+3+4) is summed by FillReturnIEL.
CREATE VIEW qrySummary_F499R3 AS
SELECT COUNT(F499R2W2ID) AS TotalW2,
  COALESCE(SUM(F499R2W2Wages), 0) AS TotalWages,
  COALESCE(SUM(F499R2W2Commissions), 0) AS TotalCommissions,
  COALESCE(SUM(F499R2W2Allowances), 0) AS TotalAllowances,
  COALESCE(SUM(F499R2W2Tips), 0) AS TotalTips,
  COALESCE(SUM(F499R2W2ReimbursedExpenses), 0) AS TotalReimbursedExpenses,
  COALESCE(SUM(F499R2W2TaxWithheld), 0) AS TotalTaxWithheld,
  COALESCE(SUM(F499R2W2RetirementFund), 0) AS TotalRetirementFund,
  COALESCE(SUM(F499R2W2ContCODAPlans), 0) AS TotalContCODAPlans,
  COALESCE(SUM(F499R2W2SalActNO324), 0) AS TotalSalActNo324,
  COALESCE(SUM(F499R2W2CostPensionAnnuity), 0) AS TotalCostPensionAnnuity,
  COALESCE(SUM(F499R2W2SaveDuplicate), 0) AS TotalSaveDuplicate
FROM tblF499R2W2;

-- The same sums per entity, read by FillReturn ("Transfer from W-2").
CREATE VIEW tblSum499W2 AS
SELECT EntityID, COUNT(F499R2W2ID) AS TotalStatements,
  COALESCE(SUM(F499R2W2Wages), 0) AS SumWages,
  COALESCE(SUM(F499R2W2Commissions), 0) AS SumCommissions,
  COALESCE(SUM(F499R2W2Allowances), 0) AS SumAllowances,
  COALESCE(SUM(F499R2W2Tips), 0) AS SumTips,
  COALESCE(SUM(F499R2W2ReimbursedExpenses), 0) AS SumReimbursedExpenses,
  COALESCE(SUM(F499R2W2TaxWithheld), 0) AS SumTaxWithheld,
  COALESCE(SUM(F499R2W2RetirementFund), 0) AS SumRetirementFund,
  COALESCE(SUM(F499R2W2ContCODAPlans), 0) AS SumContCODAPlans,
  COALESCE(SUM(F499R2W2SalActNO324), 0) AS SumSalActNO324,
  COALESCE(SUM(F499R2W2SaveDuplicate), 0) AS SumSaveDuplicate
FROM tblF499R2W2
GROUP BY EntityID;
