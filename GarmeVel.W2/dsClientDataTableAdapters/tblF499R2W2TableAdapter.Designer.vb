Option Strict Off
Option Explicit On

Namespace dsClientDataTableAdapters
    
    Partial Public Class tblF499R2W2TableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(16) {}
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT        F499R2W2ID, EntityID, F499R2W2ControlNumber, F499R2W2EmployeeID, F49"& _ 
                "9R2W2DatePenStart, F499R2W2CostPensionAnnuity, F499R2W2Wages, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         F499R"& _ 
                "2W2Commissions, F499R2W2Allowances, F499R2W2Tips, F499R2W2ReimbursedExpenses, F"& _ 
                "499R2W2TaxWithheld, F499R2W2RetirementFund, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         F499R2W2ContCODAPl"& _ 
                "ans, F499R2W2SocSecWages, F499R2W2SocSecTaxWithheld, F499R2W2MedWagesTips, F499R"& _ 
                "2W2SocSecTips, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         F499R2W2UncSocSecTaxTips, F499R2W2UncMedTaxTips, F499R2W2SalActNO324,"& _ 
                " ImportID, GroupCode, Efiled, EfiledDate, EfiledTime, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         F499R2"& _ 
                "W2MedTaxWithheld, F499R2W2HealthCoverage, F499R2W2Contributions, F499R2W2SaveDu"& _ 
                "plicate, NoTaxWithheld"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            tblF499R2W2"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        (EntityID = ?) AN"& _ 
                "D (F499R2W2ID = ?)"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("EntityID", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "EntityID", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("F499R2W2ID", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "F499R2W2ID", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(1) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "DELETE FROM tblF499R2W2"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE     (F499R2W2ID = ?)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("F499R2W2ID", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "F499R2W2ID", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._commandCollection(2) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "DELETE FROM tblF499R2W2"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        (F499R2W2ID = ?) AND (Efiled = ?)"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("F499R2W2ID", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "F499R2W2ID", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Efiled", Global.System.Data.OleDb.OleDbType.[Boolean], 2, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Efiled", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._commandCollection(3) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "SELECT     F499R2W2ID"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         tblF499R2W2"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE  "& _ 
                "   (F499R2W2EmployeeID = ?)"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("F499R2W2EmployeeID", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "F499R2W2EmployeeID", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(4) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(4).Connection = Me.Connection
            Me._commandCollection(4).CommandText = "SELECT Efiled, EfiledDate, EfiledTime, EntityID, F499R2W2Allowances, F499R2W2Comm"& _ 
                "issions, F499R2W2ContCODAPlans, F499R2W2Contributions, F499R2W2ControlNumber, F4"& _ 
                "99R2W2CostPensionAnnuity, F499R2W2DatePenStart, F499R2W2EmployeeID, F499R2W2Heal"& _ 
                "thCoverage, F499R2W2ID, F499R2W2MedTaxWithheld, F499R2W2MedWagesTips, F499R2W2Rei"& _ 
                "mbursedExpenses, F499R2W2RetirementFund, F499R2W2SalActNO324, F499R2W2SaveDuplic"& _ 
                "ate, F499R2W2SocSecTaxWithheld, F499R2W2SocSecTips, F499R2W2SocSecWages, F499R2W2"& _ 
                "TaxWithheld, F499R2W2Tips, F499R2W2UncMedTaxTips, F499R2W2UncSocSecTaxTips, F499R"& _ 
                "2W2Wages, GroupCode, ImportID, NoTaxWithheld FROM tblF499R2W2 WHERE (EntityID = ?"& _ 
                ")"
            Me._commandCollection(4).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("EntityID", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "EntityID", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(5) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(5).Connection = Me.Connection
            Me._commandCollection(5).CommandText = "SELECT Efiled, EfiledDate, EfiledTime, EntityID, F499R2W2Allowances, F499R2W2Comm"& _ 
                "issions, F499R2W2ContCODAPlans, F499R2W2Contributions, F499R2W2ControlNumber, F4"& _ 
                "99R2W2CostPensionAnnuity, F499R2W2DatePenStart, F499R2W2EmployeeID, F499R2W2Heal"& _ 
                "thCoverage, F499R2W2ID, F499R2W2MedTaxWithheld, F499R2W2MedWagesTips, F499R2W2Rei"& _ 
                "mbursedExpenses, F499R2W2RetirementFund, F499R2W2SalActNO324, F499R2W2SaveDuplic"& _ 
                "ate, F499R2W2SocSecTaxWithheld, F499R2W2SocSecTips, F499R2W2SocSecWages, F499R2W2"& _ 
                "TaxWithheld, F499R2W2Tips, F499R2W2UncMedTaxTips, F499R2W2UncSocSecTaxTips, F499R"& _ 
                "2W2Wages, GroupCode, ImportID, NoTaxWithheld FROM tblF499R2W2 WHERE (EntityID = ?"& _ 
                ") AND (F499R2W2CostPensionAnnuity = 0) AND (F499R2W2Wages = 0) AND (F499R2W2Comm"& _ 
                "issions = 0) AND (F499R2W2Allowances = 0) AND (F499R2W2Tips = 0) AND (F499R2W2Re"& _ 
                "imbursedExpenses = 0) AND (F499R2W2TaxWithheld = 0) AND (F499R2W2RetirementFund "& _ 
                "= 0) AND (F499R2W2ContCODAPlans = 0) AND (F499R2W2SocSecWages = 0) AND (F499R2W2S"& _ 
                "ocSecTaxWithheld = 0) AND (F499R2W2MedWagesTips = 0) AND (F499R2W2SocSecTips = 0"& _ 
                ") AND (F499R2W2UncSocSecTaxTips = 0) AND (F499R2W2UncMedTaxTips = 0) AND (F499R2W"& _ 
                "2SalActNO324 = 0) AND (Efiled = 0) AND (F499R2W2MedTaxWithheld = 0)"
            Me._commandCollection(5).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("EntityID", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "EntityID", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(6) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(6).Connection = Me.Connection
            Me._commandCollection(6).CommandText = "SELECT Efiled, EfiledDate, EfiledTime, EntityID, F499R2W2Allowances, F499R2W2Comm"& _ 
                "issions, F499R2W2ContCODAPlans, F499R2W2Contributions, F499R2W2ControlNumber, F4"& _ 
                "99R2W2CostPensionAnnuity, F499R2W2DatePenStart, F499R2W2EmployeeID, F499R2W2Heal"& _ 
                "thCoverage, F499R2W2ID, F499R2W2MedTaxWithheld, F499R2W2MedWagesTips, F499R2W2Rei"& _ 
                "mbursedExpenses, F499R2W2RetirementFund, F499R2W2SalActNO324, F499R2W2SaveDuplic"& _ 
                "ate, F499R2W2SocSecTaxWithheld, F499R2W2SocSecTips, F499R2W2SocSecWages, F499R2W2"& _ 
                "TaxWithheld, F499R2W2Tips, F499R2W2UncMedTaxTips, F499R2W2UncSocSecTaxTips, F499R"& _ 
                "2W2Wages, GroupCode, ImportID, NoTaxWithheld FROM tblF499R2W2 WHERE (F499R2W2Empl"& _ 
                "oyeeID = ?)"
            Me._commandCollection(6).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("F499R2W2EmployeeID", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "F499R2W2EmployeeID", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(7) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(7).Connection = Me.Connection
            Me._commandCollection(7).CommandText = "SELECT Efiled, EfiledDate, EfiledTime, EntityID, F499R2W2Allowances, F499R2W2Comm"& _ 
                "issions, F499R2W2ContCODAPlans, F499R2W2Contributions, F499R2W2ControlNumber, F4"& _ 
                "99R2W2CostPensionAnnuity, F499R2W2DatePenStart, F499R2W2EmployeeID, F499R2W2Heal"& _ 
                "thCoverage, F499R2W2ID, F499R2W2MedTaxWithheld, F499R2W2MedWagesTips, F499R2W2Rei"& _ 
                "mbursedExpenses, F499R2W2RetirementFund, F499R2W2SalActNO324, F499R2W2SaveDuplic"& _ 
                "ate, F499R2W2SocSecTaxWithheld, F499R2W2SocSecTips, F499R2W2SocSecWages, F499R2W2"& _ 
                "TaxWithheld, F499R2W2Tips, F499R2W2UncMedTaxTips, F499R2W2UncSocSecTaxTips, F499R"& _ 
                "2W2Wages, GroupCode, ImportID, NoTaxWithheld FROM tblF499R2W2 WHERE (F499R2W2ID ="& _ 
                " ?)"
            Me._commandCollection(7).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("F499R2W2ID", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "F499R2W2ID", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(8) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(8).Connection = Me.Connection
            Me._commandCollection(8).CommandText = "SELECT Efiled, EfiledDate, EfiledTime, EntityID, F499R2W2Allowances, F499R2W2Comm"& _ 
                "issions, F499R2W2ContCODAPlans, F499R2W2Contributions, F499R2W2ControlNumber, F4"& _ 
                "99R2W2CostPensionAnnuity, F499R2W2DatePenStart, F499R2W2EmployeeID, F499R2W2Heal"& _ 
                "thCoverage, F499R2W2ID, F499R2W2MedTaxWithheld, F499R2W2MedWagesTips, F499R2W2Rei"& _ 
                "mbursedExpenses, F499R2W2RetirementFund, F499R2W2SalActNO324, F499R2W2SaveDuplic"& _ 
                "ate, F499R2W2SocSecTaxWithheld, F499R2W2SocSecTips, F499R2W2SocSecWages, F499R2W2"& _ 
                "TaxWithheld, F499R2W2Tips, F499R2W2UncMedTaxTips, F499R2W2UncSocSecTaxTips, F499R"& _ 
                "2W2Wages, GroupCode, ImportID, NoTaxWithheld FROM tblF499R2W2 WHERE (EntityID = ?"& _ 
                ") AND (Efiled = False) AND (F499R2W2ControlNumber = '')"
            Me._commandCollection(8).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(8).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("EntityID", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "EntityID", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(9) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(9).Connection = Me.Connection
            Me._commandCollection(9).CommandText = "SELECT     COUNT(F499R2W2ID) AS Amount"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         tblF499R2W2"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE     (Ent"& _ 
                "ityID = ?)"
            Me._commandCollection(9).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(9).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("EntityID", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "EntityID", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(10) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(10).Connection = Me.Connection
            Me._commandCollection(10).CommandText = "SELECT        F499R2W2EmployeeID"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            tblF499R2W2"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHER"& _ 
                "E        (F499R2W2ID = ?)"
            Me._commandCollection(10).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("F499R2W2ID", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "F499R2W2ID", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(11) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(11).Connection = Me.Connection
            Me._commandCollection(11).CommandText = "SELECT Efiled, EfiledDate, EfiledTime, EntityID, F499R2W2Allowances, F499R2W2Comm"& _ 
                "issions, F499R2W2ContCODAPlans, F499R2W2Contributions, F499R2W2ControlNumber, F4"& _ 
                "99R2W2CostPensionAnnuity, F499R2W2DatePenStart, F499R2W2EmployeeID, F499R2W2Heal"& _ 
                "thCoverage, F499R2W2ID, F499R2W2MedTaxWithheld, F499R2W2MedWagesTips, F499R2W2Rei"& _ 
                "mbursedExpenses, F499R2W2RetirementFund, F499R2W2SalActNO324, F499R2W2SaveDuplic"& _ 
                "ate, F499R2W2SocSecTaxWithheld, F499R2W2SocSecTips, F499R2W2SocSecWages, F499R2W2"& _ 
                "TaxWithheld, F499R2W2Tips, F499R2W2UncMedTaxTips, F499R2W2UncSocSecTaxTips, F499R"& _ 
                "2W2Wages, GroupCode, ImportID, NoTaxWithheld FROM tblF499R2W2 WHERE (Efiled = - 1"& _ 
                ")"
            Me._commandCollection(11).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(12) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(12).Connection = Me.Connection
            Me._commandCollection(12).CommandText = "UPDATE    tblF499R2W2"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET              F499R2W2ControlNumber = '', Efiled = 0, E"& _ 
                "filedDate = cdate('1/1/1950'), EfiledTime = cdate('1/1/1950')"
            Me._commandCollection(12).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(13) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(13).Connection = Me.Connection
            Me._commandCollection(13).CommandText = "UPDATE    tblF499R2W2"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET              F499R2W2ControlNumber = ?"
            Me._commandCollection(13).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(13).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("F499R2W2ControlNumber", Global.System.Data.OleDb.OleDbType.WChar, 9, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "F499R2W2ControlNumber", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(14) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(14).Connection = Me.Connection
            Me._commandCollection(14).CommandText = "UPDATE    tblF499R2W2"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET              EntityID = ?, F499R2W2ControlNumber = ?, F"& _ 
                "499R2W2DatePenStart = ?, F499R2W2CostPensionAnnuity = ?, F499R2W2Wages = ?, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      "& _ 
                "F499R2W2Commissions = ?, F499R2W2Allowances = ?, F499R2W2Tips = ?, F499R2W2Reimb"& _ 
                "ursedExpenses = ?, F499R2W2TaxWithheld = ?, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      F499R2W2RetirementFund = ?, F4"& _ 
                "99R2W2ContCODAPlans = ?, F499R2W2SocSecWages = ?, F499R2W2SocSecTaxWithheld = ?,"& _ 
                " "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      F499R2W2MedWagesTips = ?, F499R2W2SocSecTips = ?, F499R2W2"& _ 
                "UncSocSecTaxTips = ?, F499R2W2UncMedTaxTips = ?, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      F499R2W2SalActNO324"& _ 
                " = ?, ImportID = ?, GroupCode = ?, Efiled = ?, EfiledDate = ?, EfiledTime = ?, F"& _ 
                "499R2W2MedTaxWithheld = ?"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE     (F499R2W2EmployeeID = ?)"
            Me._commandCollection(14).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(14).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("EntityID", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "EntityID", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(14).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("F499R2W2ControlNumber", Global.System.Data.OleDb.OleDbType.WChar, 9, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "F499R2W2ControlNumber", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(14).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("F499R2W2DatePenStart", Global.System.Data.OleDb.OleDbType.WChar, 10, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "F499R2W2DatePenStart", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(14).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("F499R2W2CostPensionAnnuity", Global.System.Data.OleDb.OleDbType.Currency, 0, Global.System.Data.ParameterDirection.Input, CType(19, Byte), CType(0, Byte), "F499R2W2CostPensionAnnuity", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(14).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("F499R2W2Wages", Global.System.Data.OleDb.OleDbType.Currency, 0, Global.System.Data.ParameterDirection.Input, CType(19, Byte), CType(0, Byte), "F499R2W2Wages", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(14).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("F499R2W2Commissions", Global.System.Data.OleDb.OleDbType.Currency, 0, Global.System.Data.ParameterDirection.Input, CType(19, Byte), CType(0, Byte), "F499R2W2Commissions", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(14).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("F499R2W2Allowances", Global.System.Data.OleDb.OleDbType.Currency, 0, Global.System.Data.ParameterDirection.Input, CType(19, Byte), CType(0, Byte), "F499R2W2Allowances", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(14).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("F499R2W2Tips", Global.System.Data.OleDb.OleDbType.Currency, 0, Global.System.Data.ParameterDirection.Input, CType(19, Byte), CType(0, Byte), "F499R2W2Tips", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(14).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("F499R2W2ReimbursedExpenses", Global.System.Data.OleDb.OleDbType.Currency, 0, Global.System.Data.ParameterDirection.Input, CType(19, Byte), CType(0, Byte), "F499R2W2ReimbursedExpenses", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(14).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("F499R2W2TaxWithheld", Global.System.Data.OleDb.OleDbType.Currency, 0, Global.System.Data.ParameterDirection.Input, CType(19, Byte), CType(0, Byte), "F499R2W2TaxWithheld", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(14).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("F499R2W2RetirementFund", Global.System.Data.OleDb.OleDbType.Currency, 0, Global.System.Data.ParameterDirection.Input, CType(19, Byte), CType(0, Byte), "F499R2W2RetirementFund", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(14).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("F499R2W2ContCODAPlans", Global.System.Data.OleDb.OleDbType.Currency, 0, Global.System.Data.ParameterDirection.Input, CType(19, Byte), CType(0, Byte), "F499R2W2ContCODAPlans", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(14).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("F499R2W2SocSecWages", Global.System.Data.OleDb.OleDbType.Currency, 0, Global.System.Data.ParameterDirection.Input, CType(19, Byte), CType(0, Byte), "F499R2W2SocSecWages", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(14).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("F499R2W2SocSecTaxWithheld", Global.System.Data.OleDb.OleDbType.Currency, 0, Global.System.Data.ParameterDirection.Input, CType(19, Byte), CType(0, Byte), "F499R2W2SocSecTaxWithheld", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(14).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("F499R2W2MedWagesTips", Global.System.Data.OleDb.OleDbType.Currency, 0, Global.System.Data.ParameterDirection.Input, CType(19, Byte), CType(0, Byte), "F499R2W2MedWagesTips", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(14).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("F499R2W2SocSecTips", Global.System.Data.OleDb.OleDbType.Currency, 0, Global.System.Data.ParameterDirection.Input, CType(19, Byte), CType(0, Byte), "F499R2W2SocSecTips", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(14).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("F499R2W2UncSocSecTaxTips", Global.System.Data.OleDb.OleDbType.Currency, 0, Global.System.Data.ParameterDirection.Input, CType(19, Byte), CType(0, Byte), "F499R2W2UncSocSecTaxTips", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(14).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("F499R2W2UncMedTaxTips", Global.System.Data.OleDb.OleDbType.Currency, 0, Global.System.Data.ParameterDirection.Input, CType(19, Byte), CType(0, Byte), "F499R2W2UncMedTaxTips", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(14).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("F499R2W2SalActNO324", Global.System.Data.OleDb.OleDbType.Currency, 0, Global.System.Data.ParameterDirection.Input, CType(19, Byte), CType(0, Byte), "F499R2W2SalActNO324", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(14).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("ImportID", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "ImportID", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(14).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("GroupCode", Global.System.Data.OleDb.OleDbType.WChar, 50, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "GroupCode", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(14).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Efiled", Global.System.Data.OleDb.OleDbType.[Boolean], 2, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Efiled", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(14).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("EfiledDate", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "EfiledDate", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(14).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("EfiledTime", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "EfiledTime", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(14).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("F499R2W2MedTaxWithheld", Global.System.Data.OleDb.OleDbType.Currency, 0, Global.System.Data.ParameterDirection.Input, CType(19, Byte), CType(0, Byte), "F499R2W2MedTaxWithheld", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(14).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_F499R2W2EmployeeID", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "F499R2W2EmployeeID", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._commandCollection(15) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(15).Connection = Me.Connection
            Me._commandCollection(15).CommandText = "UPDATE    tblF499R2W2"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET              Efiled = - 1, EfiledDate = ?"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"where EntityID"& _ 
                "=?"
            Me._commandCollection(15).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(15).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("EfiledDate", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "EfiledDate", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(15).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_EntityID", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "EntityID", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._commandCollection(16) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(16).Connection = Me.Connection
            Me._commandCollection(16).CommandText = "UPDATE       tblF499R2W2"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET                EntityID = ?, F499R2W2ControlNum"& _ 
                "ber = ?, F499R2W2EmployeeID = ?, F499R2W2DatePenStart = ?, F499R2W2CostPensionA"& _ 
                "nnuity = ?, F499R2W2Wages = ?, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         F499R2W2Commissions = ?, F4"& _ 
                "99R2W2Allowances = ?, F499R2W2Tips = ?, F499R2W2ReimbursedExpenses = ?, F499R2W2"& _ 
                "TaxWithheld = ?, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         F499R2W2RetirementFund = ?, F499R2W2ContCODAPlans "& _ 
                "= ?, F499R2W2SocSecWages = ?, F499R2W2SocSecTaxWithheld = ?, F499R2W2MedWagesTips"& _ 
                " = ?, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         F499R2W2SocSecTips = ?, F499R2W2UncSocSecTaxTips = ?,"& _ 
                " F499R2W2UncMedTaxTips = ?, F499R2W2SalActNO324 = ?, ImportID = ?, GroupCode = ?,"& _ 
                " Efiled = ?, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         EfiledDate = ?, EfiledTime = ?, F499R2W2MedTaxWithheld"& _ 
                " = ?, F499R2W2HealthCoverage = ?, F499R2W2Contributions = ?, F499R2W2SaveDuplica"& _ 
                "te = ?, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         NoTaxWithheld = ?"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        (F499R2W2EmployeeID = ?)"
            Me._commandCollection(16).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(16).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("EntityID", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "EntityID", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(16).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("F499R2W2ControlNumber", Global.System.Data.OleDb.OleDbType.WChar, 9, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "F499R2W2ControlNumber", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(16).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("F499R2W2EmployeeID", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "F499R2W2EmployeeID", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(16).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("F499R2W2DatePenStart", Global.System.Data.OleDb.OleDbType.WChar, 10, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "F499R2W2DatePenStart", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(16).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("F499R2W2CostPensionAnnuity", Global.System.Data.OleDb.OleDbType.Currency, 0, Global.System.Data.ParameterDirection.Input, CType(19, Byte), CType(0, Byte), "F499R2W2CostPensionAnnuity", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(16).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("F499R2W2Wages", Global.System.Data.OleDb.OleDbType.Currency, 0, Global.System.Data.ParameterDirection.Input, CType(19, Byte), CType(0, Byte), "F499R2W2Wages", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(16).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("F499R2W2Commissions", Global.System.Data.OleDb.OleDbType.Currency, 0, Global.System.Data.ParameterDirection.Input, CType(19, Byte), CType(0, Byte), "F499R2W2Commissions", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(16).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("F499R2W2Allowances", Global.System.Data.OleDb.OleDbType.Currency, 0, Global.System.Data.ParameterDirection.Input, CType(19, Byte), CType(0, Byte), "F499R2W2Allowances", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(16).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("F499R2W2Tips", Global.System.Data.OleDb.OleDbType.Currency, 0, Global.System.Data.ParameterDirection.Input, CType(19, Byte), CType(0, Byte), "F499R2W2Tips", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(16).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("F499R2W2ReimbursedExpenses", Global.System.Data.OleDb.OleDbType.Currency, 0, Global.System.Data.ParameterDirection.Input, CType(19, Byte), CType(0, Byte), "F499R2W2ReimbursedExpenses", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(16).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("F499R2W2TaxWithheld", Global.System.Data.OleDb.OleDbType.Currency, 0, Global.System.Data.ParameterDirection.Input, CType(19, Byte), CType(0, Byte), "F499R2W2TaxWithheld", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(16).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("F499R2W2RetirementFund", Global.System.Data.OleDb.OleDbType.Currency, 0, Global.System.Data.ParameterDirection.Input, CType(19, Byte), CType(0, Byte), "F499R2W2RetirementFund", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(16).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("F499R2W2ContCODAPlans", Global.System.Data.OleDb.OleDbType.Currency, 0, Global.System.Data.ParameterDirection.Input, CType(19, Byte), CType(0, Byte), "F499R2W2ContCODAPlans", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(16).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("F499R2W2SocSecWages", Global.System.Data.OleDb.OleDbType.Currency, 0, Global.System.Data.ParameterDirection.Input, CType(19, Byte), CType(0, Byte), "F499R2W2SocSecWages", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(16).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("F499R2W2SocSecTaxWithheld", Global.System.Data.OleDb.OleDbType.Currency, 0, Global.System.Data.ParameterDirection.Input, CType(19, Byte), CType(0, Byte), "F499R2W2SocSecTaxWithheld", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(16).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("F499R2W2MedWagesTips", Global.System.Data.OleDb.OleDbType.Currency, 0, Global.System.Data.ParameterDirection.Input, CType(19, Byte), CType(0, Byte), "F499R2W2MedWagesTips", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(16).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("F499R2W2SocSecTips", Global.System.Data.OleDb.OleDbType.Currency, 0, Global.System.Data.ParameterDirection.Input, CType(19, Byte), CType(0, Byte), "F499R2W2SocSecTips", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(16).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("F499R2W2UncSocSecTaxTips", Global.System.Data.OleDb.OleDbType.Currency, 0, Global.System.Data.ParameterDirection.Input, CType(19, Byte), CType(0, Byte), "F499R2W2UncSocSecTaxTips", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(16).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("F499R2W2UncMedTaxTips", Global.System.Data.OleDb.OleDbType.Currency, 0, Global.System.Data.ParameterDirection.Input, CType(19, Byte), CType(0, Byte), "F499R2W2UncMedTaxTips", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(16).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("F499R2W2SalActNO324", Global.System.Data.OleDb.OleDbType.Currency, 0, Global.System.Data.ParameterDirection.Input, CType(19, Byte), CType(0, Byte), "F499R2W2SalActNO324", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(16).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("ImportID", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "ImportID", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(16).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("GroupCode", Global.System.Data.OleDb.OleDbType.WChar, 50, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "GroupCode", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(16).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Efiled", Global.System.Data.OleDb.OleDbType.[Boolean], 2, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Efiled", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(16).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("EfiledDate", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "EfiledDate", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(16).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("EfiledTime", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "EfiledTime", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(16).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("F499R2W2MedTaxWithheld", Global.System.Data.OleDb.OleDbType.Currency, 0, Global.System.Data.ParameterDirection.Input, CType(19, Byte), CType(0, Byte), "F499R2W2MedTaxWithheld", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(16).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("F499R2W2HealthCoverage", Global.System.Data.OleDb.OleDbType.Currency, 0, Global.System.Data.ParameterDirection.Input, CType(19, Byte), CType(0, Byte), "F499R2W2HealthCoverage", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(16).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("F499R2W2Contributions", Global.System.Data.OleDb.OleDbType.Currency, 0, Global.System.Data.ParameterDirection.Input, CType(19, Byte), CType(0, Byte), "F499R2W2Contributions", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(16).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("F499R2W2SaveDuplicate", Global.System.Data.OleDb.OleDbType.Currency, 0, Global.System.Data.ParameterDirection.Input, CType(19, Byte), CType(0, Byte), "F499R2W2SaveDuplicate", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(16).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("NoTaxWithheld", Global.System.Data.OleDb.OleDbType.[Boolean], 2, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "NoTaxWithheld", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(16).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_F499R2W2EmployeeID", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "F499R2W2EmployeeID", Global.System.Data.DataRowVersion.Original, false, Nothing))
        End Sub
        
    End Class
End Namespace
