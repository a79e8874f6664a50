-- The payroll and annual hosts' own company row (their entity 1), which the plugins' imports, checks and
-- e-files read (the W-2c e-file also its notification method, PIN, employer and preparer codes and resubmission
-- fields); the schema scripts' rows (the payroll settings' Social Security limits) come with their tables.
INSERT INTO tblBasicInfo (EntityID, CompanyName, CompanyIDNumber, PostalAddress1, PostalCity, PostalState, PostalZipCode,
    PhysicalAddress1, PhysicalCity, PhysicalState, PhysicalZipCode, PhoneNumber, TypeofBusiness, ContactPerson, ContactPhone,
    ContactEmail, TaxYear, CompanyPostalAddress1, CompanyPostalCity, CompanyPostalState, CompanyPostalZip, CompanyPhone, CompanyTaxYear,
    PostalAddress2, MethodOfNotification, PINSocSec, EmployerCode, PreparerCode, ResubIndicatorCorr, ResubWFIDCorr,
    CompanyPhysicalAddress1, CompanyPhysicalCity, CompanyPhysicalState, CompanyPhysicalZip, CompanyTypeofBusiness)
VALUES (1, 'EMPRESAS EJEMPLO INC', '660000001', 'PO BOX 1', 'SAN JUAN', 'PR', '00901', 'CALLE UNO 123', 'SAN JUAN', 'PR', '00901',
    '7875551234', 3, 'ANA RIVERA', '7875550000', 'ANA@EJEMPLO.PR', '2011', 'PO BOX 1', 'SAN JUAN', 'PR', '00901', '7875551234', '2011',
    '', 1, 'AB12CD34', 'R', 'L', 0, '', 'CALLE UNO 123', 'SAN JUAN', 'PR', '00901', 3);

-- An employee's W-2s go with him, as the hosts' relationship with cascading deletes does (the W-2's delete under the
-- annual host deletes only the employee).
CREATE TRIGGER trgEmployeeW2s AFTER DELETE ON tblEmployees BEGIN DELETE FROM tblF499R2W2 WHERE F499R2W2EmployeeID = OLD.EmployeeID; END;
