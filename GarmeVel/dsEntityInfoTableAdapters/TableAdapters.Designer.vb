Option Strict Off
Option Explicit On

Namespace dsEntityInfoTableAdapters

    Partial Public Class tblBasicInfoTableAdapter
        Inherits Global.System.ComponentModel.Component

        Private _adapter As Global.System.Data.OleDb.OleDbDataAdapter
        Private _connection As Global.System.Data.OleDb.OleDbConnection
        Private _clearBeforeFill As Boolean = True

        Protected Friend ReadOnly Property Adapter() As Global.System.Data.OleDb.OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter()
                End If
                Return Me._adapter
            End Get
        End Property

        Friend Property Connection() As Global.System.Data.OleDb.OleDbConnection
            Get
                Return Me._connection
            End Get
            Set(ByVal value As Global.System.Data.OleDb.OleDbConnection)
                Me._connection = value
                For Each cmd As Global.System.Data.OleDb.OleDbCommand In New Global.System.Data.OleDb.OleDbCommand() {Me.Adapter.SelectCommand, Me.Adapter.InsertCommand, Me.Adapter.UpdateCommand, Me.Adapter.DeleteCommand}
                    If (Not (cmd) Is Nothing) Then
                        cmd.Connection = value
                    End If
                Next
            End Set
        End Property

        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set(ByVal value As Boolean)
                Me._clearBeforeFill = value
            End Set
        End Property

        Private Shared Function Cmd(ByVal sql As String, ParamArray cols() As Object) As Global.System.Data.OleDb.OleDbCommand
            ' cols: pairs of source column and OleDbType
            Dim c As New Global.System.Data.OleDb.OleDbCommand(sql)
            For i As Integer = 0 To cols.Length - 1 Step 2
                c.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter(CStr(cols(i)), CType(cols(i + 1), Global.System.Data.OleDb.OleDbType), 0, CStr(cols(i)).Replace("Original_", "")))
                If CStr(cols(i)).StartsWith("Original_") Then c.Parameters(c.Parameters.Count - 1).SourceVersion = Global.System.Data.DataRowVersion.Original
            Next
            Return c
        End Function

        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter
            Dim tableMapping As New Global.System.Data.Common.DataTableMapping("Table", "tblBasicInfo")
            tableMapping.ColumnMappings.Add("EntityID", "EntityID")
            tableMapping.ColumnMappings.Add("CompanyName", "CompanyName")
            tableMapping.ColumnMappings.Add("BusinessName", "BusinessName")
            tableMapping.ColumnMappings.Add("CompanyIDNumber", "CompanyIDNumber")
            tableMapping.ColumnMappings.Add("EmployerAccountNum", "EmployerAccountNum")
            tableMapping.ColumnMappings.Add("ChofferAccountNum", "ChofferAccountNum")
            tableMapping.ColumnMappings.Add("PostalAddress1", "PostalAddress1")
            tableMapping.ColumnMappings.Add("PostalAddress2", "PostalAddress2")
            tableMapping.ColumnMappings.Add("PostalCity", "PostalCity")
            tableMapping.ColumnMappings.Add("PostalState", "PostalState")
            tableMapping.ColumnMappings.Add("PostalZipCode", "PostalZipCode")
            tableMapping.ColumnMappings.Add("PhysicalAddress1", "PhysicalAddress1")
            tableMapping.ColumnMappings.Add("PhysicalAddress2", "PhysicalAddress2")
            tableMapping.ColumnMappings.Add("PhysicalCity", "PhysicalCity")
            tableMapping.ColumnMappings.Add("PhysicalState", "PhysicalState")
            tableMapping.ColumnMappings.Add("PhysicalZipCode", "PhysicalZipCode")
            tableMapping.ColumnMappings.Add("PhoneNumber", "PhoneNumber")
            tableMapping.ColumnMappings.Add("TypeofBusiness", "TypeofBusiness")
            tableMapping.ColumnMappings.Add("IndustrialCode", "IndustrialCode")
            tableMapping.ColumnMappings.Add("ContactPerson", "ContactPerson")
            tableMapping.ColumnMappings.Add("ContactPhone", "ContactPhone")
            tableMapping.ColumnMappings.Add("ContactEmail", "ContactEmail")
            tableMapping.ColumnMappings.Add("SpecialistNumber", "SpecialistNumber")
            tableMapping.ColumnMappings.Add("PINSocSec", "PINSocSec")
            tableMapping.ColumnMappings.Add("TypeOfDepositor", "TypeOfDepositor")
            tableMapping.ColumnMappings.Add("OperClosingDate", "OperClosingDate")
            tableMapping.ColumnMappings.Add("ClosingBussInd", "ClosingBussInd")
            tableMapping.ColumnMappings.Add("MethodOfNotification", "MethodOfNotification")
            tableMapping.ColumnMappings.Add("ResubIndicator", "ResubIndicator")
            tableMapping.ColumnMappings.Add("ResubWFID", "ResubWFID")
            tableMapping.ColumnMappings.Add("ResubIndicatorCorr", "ResubIndicatorCorr")
            tableMapping.ColumnMappings.Add("ResubWFIDCorr", "ResubWFIDCorr")
            tableMapping.ColumnMappings.Add("TaxYear", "TaxYear")
            tableMapping.ColumnMappings.Add("PayrollType", "PayrollType")
            tableMapping.ColumnMappings.Add("PreparerCode", "PreparerCode")
            tableMapping.ColumnMappings.Add("EmployerCode", "EmployerCode")
            tableMapping.ColumnMappings.Add("AccessCode", "AccessCode")
            tableMapping.ColumnMappings.Add("CompanyPostalAddress1", "CompanyPostalAddress1")
            tableMapping.ColumnMappings.Add("CompanyPostalAddress2", "CompanyPostalAddress2")
            tableMapping.ColumnMappings.Add("CompanyPostalCity", "CompanyPostalCity")
            tableMapping.ColumnMappings.Add("CompanyPostalState", "CompanyPostalState")
            tableMapping.ColumnMappings.Add("CompanyPostalZip", "CompanyPostalZip")
            tableMapping.ColumnMappings.Add("CompanyPhysicalAddress1", "CompanyPhysicalAddress1")
            tableMapping.ColumnMappings.Add("CompanyPhysicalAddress2", "CompanyPhysicalAddress2")
            tableMapping.ColumnMappings.Add("CompanyPhysicalCity", "CompanyPhysicalCity")
            tableMapping.ColumnMappings.Add("CompanyPhysicalState", "CompanyPhysicalState")
            tableMapping.ColumnMappings.Add("CompanyPhysicalZip", "CompanyPhysicalZip")
            tableMapping.ColumnMappings.Add("CompanyPhone", "CompanyPhone")
            tableMapping.ColumnMappings.Add("CompanyTypeofBusiness", "CompanyTypeofBusiness")
            tableMapping.ColumnMappings.Add("CompanyTaxYear", "CompanyTaxYear")
            tableMapping.ColumnMappings.Add("CompanyIndustrialCode", "CompanyIndustrialCode")
            tableMapping.ColumnMappings.Add("CreatedBy", "CreatedBy")
            tableMapping.ColumnMappings.Add("CreatedDateTime", "CreatedDateTime")
            tableMapping.ColumnMappings.Add("CompanyPIN", "CompanyPIN")
            tableMapping.ColumnMappings.Add("CompanyMuninID", "CompanyMuninID")
            tableMapping.ColumnMappings.Add("CompanyBankAcct", "CompanyBankAcct")
            tableMapping.ColumnMappings.Add("FormType", "FormType")
            tableMapping.ColumnMappings.Add("EFInternetOnly", "EFInternetOnly")
            tableMapping.ColumnMappings.Add("CreatedIn511", "CreatedIn511")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.SelectCommand = New Global.System.Data.OleDb.OleDbCommand("SELECT EntityID, CompanyName, BusinessName, CompanyIDNumber, EmployerAccountNum, ChofferAccountNum, PostalAddress1, PostalAddress2, PostalCity, PostalState, PostalZipCode, PhysicalAddress1, PhysicalAddress2, PhysicalCity, PhysicalState, PhysicalZipCode, PhoneNumber, TypeofBusiness, IndustrialCode, ContactPerson, ContactPhone, ContactEmail, SpecialistNumber, PINSocSec, TypeOfDepositor, OperClosingDate, ClosingBussInd, MethodOfNotification, ResubIndicator, ResubWFID, ResubIndicatorCorr, ResubWFIDCorr, TaxYear, PayrollType, PreparerCode, EmployerCode, AccessCode, CompanyPostalAddress1, CompanyPostalAddress2, CompanyPostalCity, CompanyPostalState, CompanyPostalZip, CompanyPhysicalAddress1, CompanyPhysicalAddress2, CompanyPhysicalCity, CompanyPhysicalState, CompanyPhysicalZip, CompanyPhone, CompanyTypeofBusiness, CompanyTaxYear, CompanyIndustrialCode, CreatedBy, CreatedDateTime, CompanyPIN, CompanyMuninID, CompanyBankAcct, FormType, EFInternetOnly, CreatedIn511 FROM tblBasicInfo")
            Me._adapter.InsertCommand = Cmd("INSERT INTO tblBasicInfo (EntityID, CompanyName, BusinessName, CompanyIDNumber, EmployerAccountNum, ChofferAccountNum, PostalAddress1, PostalAddress2, PostalCity, PostalState, PostalZipCode, PhysicalAddress1, PhysicalAddress2, PhysicalCity, PhysicalState, PhysicalZipCode, PhoneNumber, TypeofBusiness, IndustrialCode, ContactPerson, ContactPhone, ContactEmail, SpecialistNumber, PINSocSec, TypeOfDepositor, OperClosingDate, ClosingBussInd, MethodOfNotification, ResubIndicator, ResubWFID, ResubIndicatorCorr, ResubWFIDCorr, TaxYear, PayrollType, PreparerCode, EmployerCode, AccessCode, CompanyPostalAddress1, CompanyPostalAddress2, CompanyPostalCity, CompanyPostalState, CompanyPostalZip, CompanyPhysicalAddress1, CompanyPhysicalAddress2, CompanyPhysicalCity, CompanyPhysicalState, CompanyPhysicalZip, CompanyPhone, CompanyTypeofBusiness, CompanyTaxYear, CompanyIndustrialCode, CreatedBy, CreatedDateTime, CompanyPIN, CompanyMuninID, CompanyBankAcct, FormType, EFInternetOnly, CreatedIn511) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)", "EntityID", Global.System.Data.OleDb.OleDbType.Integer, "CompanyName", Global.System.Data.OleDb.OleDbType.VarWChar, "BusinessName", Global.System.Data.OleDb.OleDbType.VarWChar, "CompanyIDNumber", Global.System.Data.OleDb.OleDbType.VarWChar, "EmployerAccountNum", Global.System.Data.OleDb.OleDbType.VarWChar, "ChofferAccountNum", Global.System.Data.OleDb.OleDbType.VarWChar, "PostalAddress1", Global.System.Data.OleDb.OleDbType.VarWChar, "PostalAddress2", Global.System.Data.OleDb.OleDbType.VarWChar, "PostalCity", Global.System.Data.OleDb.OleDbType.VarWChar, "PostalState", Global.System.Data.OleDb.OleDbType.VarWChar, "PostalZipCode", Global.System.Data.OleDb.OleDbType.VarWChar, "PhysicalAddress1", Global.System.Data.OleDb.OleDbType.VarWChar, "PhysicalAddress2", Global.System.Data.OleDb.OleDbType.VarWChar, "PhysicalCity", Global.System.Data.OleDb.OleDbType.VarWChar, "PhysicalState", Global.System.Data.OleDb.OleDbType.VarWChar, "PhysicalZipCode", Global.System.Data.OleDb.OleDbType.VarWChar, "PhoneNumber", Global.System.Data.OleDb.OleDbType.VarWChar, "TypeofBusiness", Global.System.Data.OleDb.OleDbType.Integer, "IndustrialCode", Global.System.Data.OleDb.OleDbType.VarWChar, "ContactPerson", Global.System.Data.OleDb.OleDbType.VarWChar, "ContactPhone", Global.System.Data.OleDb.OleDbType.VarWChar, "ContactEmail", Global.System.Data.OleDb.OleDbType.VarWChar, "SpecialistNumber", Global.System.Data.OleDb.OleDbType.VarWChar, "PINSocSec", Global.System.Data.OleDb.OleDbType.VarWChar, "TypeOfDepositor", Global.System.Data.OleDb.OleDbType.Integer, "OperClosingDate", Global.System.Data.OleDb.OleDbType.VarWChar, "ClosingBussInd", Global.System.Data.OleDb.OleDbType.Boolean, "MethodOfNotification", Global.System.Data.OleDb.OleDbType.Integer, "ResubIndicator", Global.System.Data.OleDb.OleDbType.Integer, "ResubWFID", Global.System.Data.OleDb.OleDbType.VarWChar, "ResubIndicatorCorr", Global.System.Data.OleDb.OleDbType.Integer, "ResubWFIDCorr", Global.System.Data.OleDb.OleDbType.VarWChar, "TaxYear", Global.System.Data.OleDb.OleDbType.VarWChar, "PayrollType", Global.System.Data.OleDb.OleDbType.Integer, "PreparerCode", Global.System.Data.OleDb.OleDbType.VarWChar, "EmployerCode", Global.System.Data.OleDb.OleDbType.VarWChar, "AccessCode", Global.System.Data.OleDb.OleDbType.VarWChar, "CompanyPostalAddress1", Global.System.Data.OleDb.OleDbType.VarWChar, "CompanyPostalAddress2", Global.System.Data.OleDb.OleDbType.VarWChar, "CompanyPostalCity", Global.System.Data.OleDb.OleDbType.VarWChar, "CompanyPostalState", Global.System.Data.OleDb.OleDbType.VarWChar, "CompanyPostalZip", Global.System.Data.OleDb.OleDbType.VarWChar, "CompanyPhysicalAddress1", Global.System.Data.OleDb.OleDbType.VarWChar, "CompanyPhysicalAddress2", Global.System.Data.OleDb.OleDbType.VarWChar, "CompanyPhysicalCity", Global.System.Data.OleDb.OleDbType.VarWChar, "CompanyPhysicalState", Global.System.Data.OleDb.OleDbType.VarWChar, "CompanyPhysicalZip", Global.System.Data.OleDb.OleDbType.VarWChar, "CompanyPhone", Global.System.Data.OleDb.OleDbType.VarWChar, "CompanyTypeofBusiness", Global.System.Data.OleDb.OleDbType.Integer, "CompanyTaxYear", Global.System.Data.OleDb.OleDbType.VarWChar, "CompanyIndustrialCode", Global.System.Data.OleDb.OleDbType.VarWChar, "CreatedBy", Global.System.Data.OleDb.OleDbType.Integer, "CreatedDateTime", Global.System.Data.OleDb.OleDbType.Date, "CompanyPIN", Global.System.Data.OleDb.OleDbType.VarWChar, "CompanyMuninID", Global.System.Data.OleDb.OleDbType.Integer, "CompanyBankAcct", Global.System.Data.OleDb.OleDbType.VarWChar, "FormType", Global.System.Data.OleDb.OleDbType.SmallInt, "EFInternetOnly", Global.System.Data.OleDb.OleDbType.Boolean, "CreatedIn511", Global.System.Data.OleDb.OleDbType.Boolean)
            Me._adapter.UpdateCommand = Cmd("UPDATE tblBasicInfo SET EntityID = ?, CompanyName = ?, BusinessName = ?, CompanyIDNumber = ?, EmployerAccountNum = ?, ChofferAccountNum = ?, PostalAddress1 = ?, PostalAddress2 = ?, PostalCity = ?, PostalState = ?, PostalZipCode = ?, PhysicalAddress1 = ?, PhysicalAddress2 = ?, PhysicalCity = ?, PhysicalState = ?, PhysicalZipCode = ?, PhoneNumber = ?, TypeofBusiness = ?, IndustrialCode = ?, ContactPerson = ?, ContactPhone = ?, ContactEmail = ?, SpecialistNumber = ?, PINSocSec = ?, TypeOfDepositor = ?, OperClosingDate = ?, ClosingBussInd = ?, MethodOfNotification = ?, ResubIndicator = ?, ResubWFID = ?, ResubIndicatorCorr = ?, ResubWFIDCorr = ?, TaxYear = ?, PayrollType = ?, PreparerCode = ?, EmployerCode = ?, AccessCode = ?, CompanyPostalAddress1 = ?, CompanyPostalAddress2 = ?, CompanyPostalCity = ?, CompanyPostalState = ?, CompanyPostalZip = ?, CompanyPhysicalAddress1 = ?, CompanyPhysicalAddress2 = ?, CompanyPhysicalCity = ?, CompanyPhysicalState = ?, CompanyPhysicalZip = ?, CompanyPhone = ?, CompanyTypeofBusiness = ?, CompanyTaxYear = ?, CompanyIndustrialCode = ?, CreatedBy = ?, CreatedDateTime = ?, CompanyPIN = ?, CompanyMuninID = ?, CompanyBankAcct = ?, FormType = ?, EFInternetOnly = ?, CreatedIn511 = ? WHERE (EntityID = ?)", "EntityID", Global.System.Data.OleDb.OleDbType.Integer, "CompanyName", Global.System.Data.OleDb.OleDbType.VarWChar, "BusinessName", Global.System.Data.OleDb.OleDbType.VarWChar, "CompanyIDNumber", Global.System.Data.OleDb.OleDbType.VarWChar, "EmployerAccountNum", Global.System.Data.OleDb.OleDbType.VarWChar, "ChofferAccountNum", Global.System.Data.OleDb.OleDbType.VarWChar, "PostalAddress1", Global.System.Data.OleDb.OleDbType.VarWChar, "PostalAddress2", Global.System.Data.OleDb.OleDbType.VarWChar, "PostalCity", Global.System.Data.OleDb.OleDbType.VarWChar, "PostalState", Global.System.Data.OleDb.OleDbType.VarWChar, "PostalZipCode", Global.System.Data.OleDb.OleDbType.VarWChar, "PhysicalAddress1", Global.System.Data.OleDb.OleDbType.VarWChar, "PhysicalAddress2", Global.System.Data.OleDb.OleDbType.VarWChar, "PhysicalCity", Global.System.Data.OleDb.OleDbType.VarWChar, "PhysicalState", Global.System.Data.OleDb.OleDbType.VarWChar, "PhysicalZipCode", Global.System.Data.OleDb.OleDbType.VarWChar, "PhoneNumber", Global.System.Data.OleDb.OleDbType.VarWChar, "TypeofBusiness", Global.System.Data.OleDb.OleDbType.Integer, "IndustrialCode", Global.System.Data.OleDb.OleDbType.VarWChar, "ContactPerson", Global.System.Data.OleDb.OleDbType.VarWChar, "ContactPhone", Global.System.Data.OleDb.OleDbType.VarWChar, "ContactEmail", Global.System.Data.OleDb.OleDbType.VarWChar, "SpecialistNumber", Global.System.Data.OleDb.OleDbType.VarWChar, "PINSocSec", Global.System.Data.OleDb.OleDbType.VarWChar, "TypeOfDepositor", Global.System.Data.OleDb.OleDbType.Integer, "OperClosingDate", Global.System.Data.OleDb.OleDbType.VarWChar, "ClosingBussInd", Global.System.Data.OleDb.OleDbType.Boolean, "MethodOfNotification", Global.System.Data.OleDb.OleDbType.Integer, "ResubIndicator", Global.System.Data.OleDb.OleDbType.Integer, "ResubWFID", Global.System.Data.OleDb.OleDbType.VarWChar, "ResubIndicatorCorr", Global.System.Data.OleDb.OleDbType.Integer, "ResubWFIDCorr", Global.System.Data.OleDb.OleDbType.VarWChar, "TaxYear", Global.System.Data.OleDb.OleDbType.VarWChar, "PayrollType", Global.System.Data.OleDb.OleDbType.Integer, "PreparerCode", Global.System.Data.OleDb.OleDbType.VarWChar, "EmployerCode", Global.System.Data.OleDb.OleDbType.VarWChar, "AccessCode", Global.System.Data.OleDb.OleDbType.VarWChar, "CompanyPostalAddress1", Global.System.Data.OleDb.OleDbType.VarWChar, "CompanyPostalAddress2", Global.System.Data.OleDb.OleDbType.VarWChar, "CompanyPostalCity", Global.System.Data.OleDb.OleDbType.VarWChar, "CompanyPostalState", Global.System.Data.OleDb.OleDbType.VarWChar, "CompanyPostalZip", Global.System.Data.OleDb.OleDbType.VarWChar, "CompanyPhysicalAddress1", Global.System.Data.OleDb.OleDbType.VarWChar, "CompanyPhysicalAddress2", Global.System.Data.OleDb.OleDbType.VarWChar, "CompanyPhysicalCity", Global.System.Data.OleDb.OleDbType.VarWChar, "CompanyPhysicalState", Global.System.Data.OleDb.OleDbType.VarWChar, "CompanyPhysicalZip", Global.System.Data.OleDb.OleDbType.VarWChar, "CompanyPhone", Global.System.Data.OleDb.OleDbType.VarWChar, "CompanyTypeofBusiness", Global.System.Data.OleDb.OleDbType.Integer, "CompanyTaxYear", Global.System.Data.OleDb.OleDbType.VarWChar, "CompanyIndustrialCode", Global.System.Data.OleDb.OleDbType.VarWChar, "CreatedBy", Global.System.Data.OleDb.OleDbType.Integer, "CreatedDateTime", Global.System.Data.OleDb.OleDbType.Date, "CompanyPIN", Global.System.Data.OleDb.OleDbType.VarWChar, "CompanyMuninID", Global.System.Data.OleDb.OleDbType.Integer, "CompanyBankAcct", Global.System.Data.OleDb.OleDbType.VarWChar, "FormType", Global.System.Data.OleDb.OleDbType.SmallInt, "EFInternetOnly", Global.System.Data.OleDb.OleDbType.Boolean, "CreatedIn511", Global.System.Data.OleDb.OleDbType.Boolean, "Original_EntityID", Global.System.Data.OleDb.OleDbType.Integer)
            Me._adapter.DeleteCommand = Cmd("DELETE FROM tblBasicInfo WHERE (EntityID = ?)", "Original_EntityID", Global.System.Data.OleDb.OleDbType.Integer)
        End Sub

        Public Overloads Overridable Function Fill(ByVal dataTable As dsEntityInfo.tblBasicInfoDataTable) As Integer
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            Return Me.Adapter.Fill(dataTable)
        End Function

        Public Overloads Overridable Function GetData() As dsEntityInfo.tblBasicInfoDataTable
            Dim dataTable As New dsEntityInfo.tblBasicInfoDataTable
            Me.Fill(dataTable)
            Return dataTable
        End Function

        Public Overloads Overridable Function Update(ByVal dataTable As dsEntityInfo.tblBasicInfoDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function

        Public Overloads Overridable Function Update(ByVal dataSet As dsEntityInfo) As Integer
            Return Me.Adapter.Update(dataSet, "tblBasicInfo")
        End Function

        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function

        ''' <summary>Writes one tblBasicInfo row found by its original key.</summary>
        Public Overloads Overridable Function Update(ByVal EntityID As Global.System.Nullable(Of Integer), ByVal CompanyName As String, ByVal BusinessName As String, ByVal CompanyIDNumber As String, ByVal EmployerAccountNum As String, ByVal ChofferAccountNum As String, ByVal PostalAddress1 As String, ByVal PostalAddress2 As String, ByVal PostalCity As String, ByVal PostalState As String, ByVal PostalZipCode As String, ByVal PhysicalAddress1 As String, ByVal PhysicalAddress2 As String, ByVal PhysicalCity As String, ByVal PhysicalState As String, ByVal PhysicalZipCode As String, ByVal PhoneNumber As String, ByVal TypeofBusiness As Global.System.Nullable(Of Integer), ByVal IndustrialCode As String, ByVal ContactPerson As String, ByVal ContactPhone As String, ByVal ContactEmail As String, ByVal SpecialistNumber As String, ByVal PINSocSec As String, ByVal TypeOfDepositor As Global.System.Nullable(Of Integer), ByVal OperClosingDate As String, ByVal ClosingBussInd As Boolean, ByVal MethodOfNotification As Global.System.Nullable(Of Integer), ByVal ResubIndicator As Global.System.Nullable(Of Integer), ByVal ResubWFID As String, ByVal ResubIndicatorCorr As Global.System.Nullable(Of Integer), ByVal ResubWFIDCorr As String, ByVal TaxYear As String, ByVal PayrollType As Global.System.Nullable(Of Integer), ByVal PreparerCode As String, ByVal EmployerCode As String, ByVal AccessCode As String, ByVal CompanyPostalAddress1 As String, ByVal CompanyPostalAddress2 As String, ByVal CompanyPostalCity As String, ByVal CompanyPostalState As String, ByVal CompanyPostalZip As String, ByVal CompanyPhysicalAddress1 As String, ByVal CompanyPhysicalAddress2 As String, ByVal CompanyPhysicalCity As String, ByVal CompanyPhysicalState As String, ByVal CompanyPhysicalZip As String, ByVal CompanyPhone As String, ByVal CompanyTypeofBusiness As Global.System.Nullable(Of Integer), ByVal CompanyTaxYear As String, ByVal CompanyIndustrialCode As String, ByVal CreatedBy As Global.System.Nullable(Of Integer), ByVal CreatedDateTime As Global.System.Nullable(Of Date), ByVal CompanyPIN As String, ByVal CompanyMuninID As Global.System.Nullable(Of Integer), ByVal CompanyBankAcct As String, ByVal FormType As Global.System.Nullable(Of Short), ByVal EFInternetOnly As Boolean, ByVal CreatedIn511 As Boolean, ByVal Original_EntityID As Global.System.Nullable(Of Integer), ByVal Original_CompanyName As String, ByVal Original_BusinessName As String, ByVal Original_CompanyIDNumber As String, ByVal Original_EmployerAccountNum As String, ByVal Original_ChofferAccountNum As String, ByVal Original_PostalAddress1 As String, ByVal Original_PostalAddress2 As String, ByVal Original_PostalCity As String, ByVal Original_PostalState As String, ByVal Original_PostalZipCode As String, ByVal Original_PhysicalAddress1 As String, ByVal Original_PhysicalAddress2 As String, ByVal Original_PhysicalCity As String, ByVal Original_PhysicalState As String, ByVal Original_PhysicalZipCode As String, ByVal Original_PhoneNumber As String, ByVal Original_TypeofBusiness As Global.System.Nullable(Of Integer), ByVal Original_IndustrialCode As String, ByVal Original_ContactPerson As String, ByVal Original_ContactPhone As String, ByVal Original_ContactEmail As String, ByVal Original_SpecialistNumber As String, ByVal Original_PINSocSec As String, ByVal Original_TypeOfDepositor As Global.System.Nullable(Of Integer), ByVal Original_OperClosingDate As String, ByVal Original_ClosingBussInd As Boolean, ByVal Original_MethodOfNotification As Global.System.Nullable(Of Integer), ByVal Original_ResubIndicator As Global.System.Nullable(Of Integer), ByVal Original_ResubWFID As String, ByVal Original_ResubIndicatorCorr As Global.System.Nullable(Of Integer), ByVal Original_ResubWFIDCorr As String, ByVal Original_TaxYear As String, ByVal Original_PayrollType As Global.System.Nullable(Of Integer), ByVal Original_PreparerCode As String, ByVal Original_EmployerCode As String, ByVal Original_AccessCode As String, ByVal Original_CompanyPostalAddress1 As String, ByVal Original_CompanyPostalAddress2 As String, ByVal Original_CompanyPostalCity As String, ByVal Original_CompanyPostalState As String, ByVal Original_CompanyPostalZip As String, ByVal Original_CompanyPhysicalAddress1 As String, ByVal Original_CompanyPhysicalAddress2 As String, ByVal Original_CompanyPhysicalCity As String, ByVal Original_CompanyPhysicalState As String, ByVal Original_CompanyPhysicalZip As String, ByVal Original_CompanyPhone As String, ByVal Original_CompanyTypeofBusiness As Global.System.Nullable(Of Integer), ByVal Original_CompanyTaxYear As String, ByVal Original_CompanyIndustrialCode As String, ByVal Original_CreatedBy As Global.System.Nullable(Of Integer), ByVal Original_CreatedDateTime As Global.System.Nullable(Of Date), ByVal Original_CompanyPIN As String, ByVal Original_CompanyMuninID As Global.System.Nullable(Of Integer), ByVal Original_CompanyBankAcct As String, ByVal Original_FormType As Global.System.Nullable(Of Short), ByVal Original_EFInternetOnly As Boolean, ByVal Original_CreatedIn511 As Boolean) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = If(EntityID.HasValue, CObj(EntityID.Value), Global.System.DBNull.Value)
            Me.Adapter.UpdateCommand.Parameters(1).Value = If(CompanyName Is Nothing, CObj(Global.System.DBNull.Value), CompanyName)
            Me.Adapter.UpdateCommand.Parameters(2).Value = If(BusinessName Is Nothing, CObj(Global.System.DBNull.Value), BusinessName)
            Me.Adapter.UpdateCommand.Parameters(3).Value = If(CompanyIDNumber Is Nothing, CObj(Global.System.DBNull.Value), CompanyIDNumber)
            Me.Adapter.UpdateCommand.Parameters(4).Value = If(EmployerAccountNum Is Nothing, CObj(Global.System.DBNull.Value), EmployerAccountNum)
            Me.Adapter.UpdateCommand.Parameters(5).Value = If(ChofferAccountNum Is Nothing, CObj(Global.System.DBNull.Value), ChofferAccountNum)
            Me.Adapter.UpdateCommand.Parameters(6).Value = If(PostalAddress1 Is Nothing, CObj(Global.System.DBNull.Value), PostalAddress1)
            Me.Adapter.UpdateCommand.Parameters(7).Value = If(PostalAddress2 Is Nothing, CObj(Global.System.DBNull.Value), PostalAddress2)
            Me.Adapter.UpdateCommand.Parameters(8).Value = If(PostalCity Is Nothing, CObj(Global.System.DBNull.Value), PostalCity)
            Me.Adapter.UpdateCommand.Parameters(9).Value = If(PostalState Is Nothing, CObj(Global.System.DBNull.Value), PostalState)
            Me.Adapter.UpdateCommand.Parameters(10).Value = If(PostalZipCode Is Nothing, CObj(Global.System.DBNull.Value), PostalZipCode)
            Me.Adapter.UpdateCommand.Parameters(11).Value = If(PhysicalAddress1 Is Nothing, CObj(Global.System.DBNull.Value), PhysicalAddress1)
            Me.Adapter.UpdateCommand.Parameters(12).Value = If(PhysicalAddress2 Is Nothing, CObj(Global.System.DBNull.Value), PhysicalAddress2)
            Me.Adapter.UpdateCommand.Parameters(13).Value = If(PhysicalCity Is Nothing, CObj(Global.System.DBNull.Value), PhysicalCity)
            Me.Adapter.UpdateCommand.Parameters(14).Value = If(PhysicalState Is Nothing, CObj(Global.System.DBNull.Value), PhysicalState)
            Me.Adapter.UpdateCommand.Parameters(15).Value = If(PhysicalZipCode Is Nothing, CObj(Global.System.DBNull.Value), PhysicalZipCode)
            Me.Adapter.UpdateCommand.Parameters(16).Value = If(PhoneNumber Is Nothing, CObj(Global.System.DBNull.Value), PhoneNumber)
            Me.Adapter.UpdateCommand.Parameters(17).Value = If(TypeofBusiness.HasValue, CObj(TypeofBusiness.Value), Global.System.DBNull.Value)
            Me.Adapter.UpdateCommand.Parameters(18).Value = If(IndustrialCode Is Nothing, CObj(Global.System.DBNull.Value), IndustrialCode)
            Me.Adapter.UpdateCommand.Parameters(19).Value = If(ContactPerson Is Nothing, CObj(Global.System.DBNull.Value), ContactPerson)
            Me.Adapter.UpdateCommand.Parameters(20).Value = If(ContactPhone Is Nothing, CObj(Global.System.DBNull.Value), ContactPhone)
            Me.Adapter.UpdateCommand.Parameters(21).Value = If(ContactEmail Is Nothing, CObj(Global.System.DBNull.Value), ContactEmail)
            Me.Adapter.UpdateCommand.Parameters(22).Value = If(SpecialistNumber Is Nothing, CObj(Global.System.DBNull.Value), SpecialistNumber)
            Me.Adapter.UpdateCommand.Parameters(23).Value = If(PINSocSec Is Nothing, CObj(Global.System.DBNull.Value), PINSocSec)
            Me.Adapter.UpdateCommand.Parameters(24).Value = If(TypeOfDepositor.HasValue, CObj(TypeOfDepositor.Value), Global.System.DBNull.Value)
            Me.Adapter.UpdateCommand.Parameters(25).Value = If(OperClosingDate Is Nothing, CObj(Global.System.DBNull.Value), OperClosingDate)
            Me.Adapter.UpdateCommand.Parameters(26).Value = ClosingBussInd
            Me.Adapter.UpdateCommand.Parameters(27).Value = If(MethodOfNotification.HasValue, CObj(MethodOfNotification.Value), Global.System.DBNull.Value)
            Me.Adapter.UpdateCommand.Parameters(28).Value = If(ResubIndicator.HasValue, CObj(ResubIndicator.Value), Global.System.DBNull.Value)
            Me.Adapter.UpdateCommand.Parameters(29).Value = If(ResubWFID Is Nothing, CObj(Global.System.DBNull.Value), ResubWFID)
            Me.Adapter.UpdateCommand.Parameters(30).Value = If(ResubIndicatorCorr.HasValue, CObj(ResubIndicatorCorr.Value), Global.System.DBNull.Value)
            Me.Adapter.UpdateCommand.Parameters(31).Value = If(ResubWFIDCorr Is Nothing, CObj(Global.System.DBNull.Value), ResubWFIDCorr)
            Me.Adapter.UpdateCommand.Parameters(32).Value = If(TaxYear Is Nothing, CObj(Global.System.DBNull.Value), TaxYear)
            Me.Adapter.UpdateCommand.Parameters(33).Value = If(PayrollType.HasValue, CObj(PayrollType.Value), Global.System.DBNull.Value)
            Me.Adapter.UpdateCommand.Parameters(34).Value = If(PreparerCode Is Nothing, CObj(Global.System.DBNull.Value), PreparerCode)
            Me.Adapter.UpdateCommand.Parameters(35).Value = If(EmployerCode Is Nothing, CObj(Global.System.DBNull.Value), EmployerCode)
            Me.Adapter.UpdateCommand.Parameters(36).Value = If(AccessCode Is Nothing, CObj(Global.System.DBNull.Value), AccessCode)
            Me.Adapter.UpdateCommand.Parameters(37).Value = If(CompanyPostalAddress1 Is Nothing, CObj(Global.System.DBNull.Value), CompanyPostalAddress1)
            Me.Adapter.UpdateCommand.Parameters(38).Value = If(CompanyPostalAddress2 Is Nothing, CObj(Global.System.DBNull.Value), CompanyPostalAddress2)
            Me.Adapter.UpdateCommand.Parameters(39).Value = If(CompanyPostalCity Is Nothing, CObj(Global.System.DBNull.Value), CompanyPostalCity)
            Me.Adapter.UpdateCommand.Parameters(40).Value = If(CompanyPostalState Is Nothing, CObj(Global.System.DBNull.Value), CompanyPostalState)
            Me.Adapter.UpdateCommand.Parameters(41).Value = If(CompanyPostalZip Is Nothing, CObj(Global.System.DBNull.Value), CompanyPostalZip)
            Me.Adapter.UpdateCommand.Parameters(42).Value = If(CompanyPhysicalAddress1 Is Nothing, CObj(Global.System.DBNull.Value), CompanyPhysicalAddress1)
            Me.Adapter.UpdateCommand.Parameters(43).Value = If(CompanyPhysicalAddress2 Is Nothing, CObj(Global.System.DBNull.Value), CompanyPhysicalAddress2)
            Me.Adapter.UpdateCommand.Parameters(44).Value = If(CompanyPhysicalCity Is Nothing, CObj(Global.System.DBNull.Value), CompanyPhysicalCity)
            Me.Adapter.UpdateCommand.Parameters(45).Value = If(CompanyPhysicalState Is Nothing, CObj(Global.System.DBNull.Value), CompanyPhysicalState)
            Me.Adapter.UpdateCommand.Parameters(46).Value = If(CompanyPhysicalZip Is Nothing, CObj(Global.System.DBNull.Value), CompanyPhysicalZip)
            Me.Adapter.UpdateCommand.Parameters(47).Value = If(CompanyPhone Is Nothing, CObj(Global.System.DBNull.Value), CompanyPhone)
            Me.Adapter.UpdateCommand.Parameters(48).Value = If(CompanyTypeofBusiness.HasValue, CObj(CompanyTypeofBusiness.Value), Global.System.DBNull.Value)
            Me.Adapter.UpdateCommand.Parameters(49).Value = If(CompanyTaxYear Is Nothing, CObj(Global.System.DBNull.Value), CompanyTaxYear)
            Me.Adapter.UpdateCommand.Parameters(50).Value = If(CompanyIndustrialCode Is Nothing, CObj(Global.System.DBNull.Value), CompanyIndustrialCode)
            Me.Adapter.UpdateCommand.Parameters(51).Value = If(CreatedBy.HasValue, CObj(CreatedBy.Value), Global.System.DBNull.Value)
            Me.Adapter.UpdateCommand.Parameters(52).Value = If(CreatedDateTime.HasValue, CObj(CreatedDateTime.Value), Global.System.DBNull.Value)
            Me.Adapter.UpdateCommand.Parameters(53).Value = If(CompanyPIN Is Nothing, CObj(Global.System.DBNull.Value), CompanyPIN)
            Me.Adapter.UpdateCommand.Parameters(54).Value = If(CompanyMuninID.HasValue, CObj(CompanyMuninID.Value), Global.System.DBNull.Value)
            Me.Adapter.UpdateCommand.Parameters(55).Value = If(CompanyBankAcct Is Nothing, CObj(Global.System.DBNull.Value), CompanyBankAcct)
            Me.Adapter.UpdateCommand.Parameters(56).Value = If(FormType.HasValue, CObj(FormType.Value), Global.System.DBNull.Value)
            Me.Adapter.UpdateCommand.Parameters(57).Value = EFInternetOnly
            Me.Adapter.UpdateCommand.Parameters(58).Value = CreatedIn511
            Me.Adapter.UpdateCommand.Parameters(59).Value = If(Original_EntityID.HasValue, CObj(Original_EntityID.Value), Global.System.DBNull.Value)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If (previousConnectionState And Global.System.Data.ConnectionState.Open) <> Global.System.Data.ConnectionState.Open Then
                Me.Adapter.UpdateCommand.Connection.Open()
            End If
            Try
                Return Me.Adapter.UpdateCommand.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close()
                End If
            End Try
        End Function
    End Class

    Partial Public Class tblControlNumbersTableAdapter
        Inherits Global.System.ComponentModel.Component

        Private _adapter As Global.System.Data.OleDb.OleDbDataAdapter
        Private _connection As Global.System.Data.OleDb.OleDbConnection
        Private _clearBeforeFill As Boolean = True

        Protected Friend ReadOnly Property Adapter() As Global.System.Data.OleDb.OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter()
                End If
                Return Me._adapter
            End Get
        End Property

        Friend Property Connection() As Global.System.Data.OleDb.OleDbConnection
            Get
                Return Me._connection
            End Get
            Set(ByVal value As Global.System.Data.OleDb.OleDbConnection)
                Me._connection = value
                For Each cmd As Global.System.Data.OleDb.OleDbCommand In New Global.System.Data.OleDb.OleDbCommand() {Me.Adapter.SelectCommand, Me.Adapter.InsertCommand, Me.Adapter.UpdateCommand, Me.Adapter.DeleteCommand}
                    If (Not (cmd) Is Nothing) Then
                        cmd.Connection = value
                    End If
                Next
            End Set
        End Property

        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set(ByVal value As Boolean)
                Me._clearBeforeFill = value
            End Set
        End Property

        Private Shared Function Cmd(ByVal sql As String, ParamArray cols() As Object) As Global.System.Data.OleDb.OleDbCommand
            ' cols: pairs of source column and OleDbType
            Dim c As New Global.System.Data.OleDb.OleDbCommand(sql)
            For i As Integer = 0 To cols.Length - 1 Step 2
                c.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter(CStr(cols(i)), CType(cols(i + 1), Global.System.Data.OleDb.OleDbType), 0, CStr(cols(i)).Replace("Original_", "")))
                If CStr(cols(i)).StartsWith("Original_") Then c.Parameters(c.Parameters.Count - 1).SourceVersion = Global.System.Data.DataRowVersion.Original
            Next
            Return c
        End Function

        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter
            Dim tableMapping As New Global.System.Data.Common.DataTableMapping("Table", "tblControlNumbers")
            tableMapping.ColumnMappings.Add("ControlFormID", "ControlFormID")
            tableMapping.ColumnMappings.Add("ControlForm", "ControlForm")
            tableMapping.ColumnMappings.Add("ControlFrom", "ControlFrom")
            tableMapping.ColumnMappings.Add("ControlTo", "ControlTo")
            tableMapping.ColumnMappings.Add("ControlMax", "ControlMax")
            tableMapping.ColumnMappings.Add("EntityID", "EntityID")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.SelectCommand = New Global.System.Data.OleDb.OleDbCommand("SELECT ControlFormID, ControlForm, ControlFrom, ControlTo, ControlMax, EntityID FROM tblControlNumbers")
            Me._adapter.InsertCommand = Cmd("INSERT INTO tblControlNumbers (ControlForm, ControlFrom, ControlTo, ControlMax, EntityID) VALUES (?, ?, ?, ?, ?)", "ControlForm", Global.System.Data.OleDb.OleDbType.VarWChar, "ControlFrom", Global.System.Data.OleDb.OleDbType.VarWChar, "ControlTo", Global.System.Data.OleDb.OleDbType.VarWChar, "ControlMax", Global.System.Data.OleDb.OleDbType.VarWChar, "EntityID", Global.System.Data.OleDb.OleDbType.Integer)
            Me._adapter.UpdateCommand = Cmd("UPDATE tblControlNumbers SET ControlForm = ?, ControlFrom = ?, ControlTo = ?, ControlMax = ?, EntityID = ? WHERE (ControlFormID = ?)", "ControlForm", Global.System.Data.OleDb.OleDbType.VarWChar, "ControlFrom", Global.System.Data.OleDb.OleDbType.VarWChar, "ControlTo", Global.System.Data.OleDb.OleDbType.VarWChar, "ControlMax", Global.System.Data.OleDb.OleDbType.VarWChar, "EntityID", Global.System.Data.OleDb.OleDbType.Integer, "Original_ControlFormID", Global.System.Data.OleDb.OleDbType.Integer)
            Me._adapter.DeleteCommand = Cmd("DELETE FROM tblControlNumbers WHERE (ControlFormID = ?)", "Original_ControlFormID", Global.System.Data.OleDb.OleDbType.Integer)
        End Sub

        Public Overloads Overridable Function Fill(ByVal dataTable As dsEntityInfo.tblControlNumbersDataTable) As Integer
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            Return Me.Adapter.Fill(dataTable)
        End Function

        Public Overloads Overridable Function GetData() As dsEntityInfo.tblControlNumbersDataTable
            Dim dataTable As New dsEntityInfo.tblControlNumbersDataTable
            Me.Fill(dataTable)
            Return dataTable
        End Function

        Public Overloads Overridable Function Update(ByVal dataTable As dsEntityInfo.tblControlNumbersDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function

        Public Overloads Overridable Function Update(ByVal dataSet As dsEntityInfo) As Integer
            Return Me.Adapter.Update(dataSet, "tblControlNumbers")
        End Function

        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function

        ''' <summary>Adds one control-number range; the arguments come in the order AddFormToFile gives them.</summary>
        Public Overloads Overridable Function Insert(ByVal EntityID As Integer, ByVal ControlFrom As String, ByVal ControlTo As String, ByVal ControlMax As String, ByVal ControlForm As String) As Integer
            With Me.Adapter.InsertCommand
                .Parameters(0).Value = ControlForm
                .Parameters(1).Value = ControlFrom
                .Parameters(2).Value = ControlTo
                .Parameters(3).Value = ControlMax
                .Parameters(4).Value = EntityID
                Dim previousConnectionState As Global.System.Data.ConnectionState = .Connection.State
                If (previousConnectionState And Global.System.Data.ConnectionState.Open) <> Global.System.Data.ConnectionState.Open Then .Connection.Open()
                Try
                    Return .ExecuteNonQuery
                Finally
                    If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then .Connection.Close()
                End Try
            End With
        End Function
    End Class

    ''' <summary>The main menu's count of W2Forms forms, filed or not.</summary>
    Partial Public Class tblW2FormsCountTableAdapter
        Inherits Global.System.ComponentModel.Component

        Private _adapter As Global.System.Data.OleDb.OleDbDataAdapter
        Private _connection As Global.System.Data.OleDb.OleDbConnection
        Private _clearBeforeFill As Boolean = True

        Protected Friend ReadOnly Property Adapter() As Global.System.Data.OleDb.OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter()
                End If
                Return Me._adapter
            End Get
        End Property

        Friend Property Connection() As Global.System.Data.OleDb.OleDbConnection
            Get
                Return Me._connection
            End Get
            Set(ByVal value As Global.System.Data.OleDb.OleDbConnection)
                Me._connection = value
                For Each cmd As Global.System.Data.OleDb.OleDbCommand In New Global.System.Data.OleDb.OleDbCommand() {Me.Adapter.SelectCommand, Me.Adapter.InsertCommand, Me.Adapter.UpdateCommand, Me.Adapter.DeleteCommand}
                    If (Not (cmd) Is Nothing) Then
                        cmd.Connection = value
                    End If
                Next
            End Set
        End Property

        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set(ByVal value As Boolean)
                Me._clearBeforeFill = value
            End Set
        End Property

        Private Shared Function Cmd(ByVal sql As String, ParamArray cols() As Object) As Global.System.Data.OleDb.OleDbCommand
            ' cols: pairs of source column and OleDbType
            Dim c As New Global.System.Data.OleDb.OleDbCommand(sql)
            For i As Integer = 0 To cols.Length - 1 Step 2
                c.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter(CStr(cols(i)), CType(cols(i + 1), Global.System.Data.OleDb.OleDbType), 0, CStr(cols(i)).Replace("Original_", "")))
                If CStr(cols(i)).StartsWith("Original_") Then c.Parameters(c.Parameters.Count - 1).SourceVersion = Global.System.Data.DataRowVersion.Original
            Next
            Return c
        End Function

        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter
            Dim tableMapping As New Global.System.Data.Common.DataTableMapping("Table", "tblW2FormsCount")
            tableMapping.ColumnMappings.Add("FormCount", "FormCount")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.SelectCommand = Cmd("SELECT COUNT(*) AS FormCount FROM tblF499R2W2 WHERE (EFiled = ?)", "EFiled", Global.System.Data.OleDb.OleDbType.Boolean)
        End Sub

        Public Overloads Overridable Function Fill(ByVal dataTable As dsEntityInfo.tblW2FormsCountDataTable, ByVal EFiled As Boolean) As Integer
            Me.Adapter.SelectCommand.Parameters(0).Value = EFiled
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            Return Me.Adapter.Fill(dataTable)
        End Function

        Public Overloads Overridable Function GetData(ByVal EFiled As Boolean) As dsEntityInfo.tblW2FormsCountDataTable
            Dim dataTable As New dsEntityInfo.tblW2FormsCountDataTable
            Me.Fill(dataTable, EFiled)
            Return dataTable
        End Function

    End Class

    ''' <summary>The main menu's count of W2cForms forms, filed or not.</summary>
    Partial Public Class tblW2cFormsCountTableAdapter
        Inherits Global.System.ComponentModel.Component

        Private _adapter As Global.System.Data.OleDb.OleDbDataAdapter
        Private _connection As Global.System.Data.OleDb.OleDbConnection
        Private _clearBeforeFill As Boolean = True

        Protected Friend ReadOnly Property Adapter() As Global.System.Data.OleDb.OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter()
                End If
                Return Me._adapter
            End Get
        End Property

        Friend Property Connection() As Global.System.Data.OleDb.OleDbConnection
            Get
                Return Me._connection
            End Get
            Set(ByVal value As Global.System.Data.OleDb.OleDbConnection)
                Me._connection = value
                For Each cmd As Global.System.Data.OleDb.OleDbCommand In New Global.System.Data.OleDb.OleDbCommand() {Me.Adapter.SelectCommand, Me.Adapter.InsertCommand, Me.Adapter.UpdateCommand, Me.Adapter.DeleteCommand}
                    If (Not (cmd) Is Nothing) Then
                        cmd.Connection = value
                    End If
                Next
            End Set
        End Property

        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set(ByVal value As Boolean)
                Me._clearBeforeFill = value
            End Set
        End Property

        Private Shared Function Cmd(ByVal sql As String, ParamArray cols() As Object) As Global.System.Data.OleDb.OleDbCommand
            ' cols: pairs of source column and OleDbType
            Dim c As New Global.System.Data.OleDb.OleDbCommand(sql)
            For i As Integer = 0 To cols.Length - 1 Step 2
                c.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter(CStr(cols(i)), CType(cols(i + 1), Global.System.Data.OleDb.OleDbType), 0, CStr(cols(i)).Replace("Original_", "")))
                If CStr(cols(i)).StartsWith("Original_") Then c.Parameters(c.Parameters.Count - 1).SourceVersion = Global.System.Data.DataRowVersion.Original
            Next
            Return c
        End Function

        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter
            Dim tableMapping As New Global.System.Data.Common.DataTableMapping("Table", "tblW2cFormsCount")
            tableMapping.ColumnMappings.Add("FormCount", "FormCount")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.SelectCommand = Cmd("SELECT COUNT(*) AS FormCount FROM tblF499R2cW2c WHERE (EFiled = ?)", "EFiled", Global.System.Data.OleDb.OleDbType.Boolean)
        End Sub

        Public Overloads Overridable Function Fill(ByVal dataTable As dsEntityInfo.tblW2cFormsCountDataTable, ByVal EFiled As Boolean) As Integer
            Me.Adapter.SelectCommand.Parameters(0).Value = EFiled
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            Return Me.Adapter.Fill(dataTable)
        End Function

        Public Overloads Overridable Function GetData(ByVal EFiled As Boolean) As dsEntityInfo.tblW2cFormsCountDataTable
            Dim dataTable As New dsEntityInfo.tblW2cFormsCountDataTable
            Me.Fill(dataTable, EFiled)
            Return dataTable
        End Function

    End Class

    ''' <summary>The main menu's count of F4806 forms, filed or not.</summary>
    Partial Public Class tblF4806CountTableAdapter
        Inherits Global.System.ComponentModel.Component

        Private _adapter As Global.System.Data.OleDb.OleDbDataAdapter
        Private _connection As Global.System.Data.OleDb.OleDbConnection
        Private _clearBeforeFill As Boolean = True

        Protected Friend ReadOnly Property Adapter() As Global.System.Data.OleDb.OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter()
                End If
                Return Me._adapter
            End Get
        End Property

        Friend Property Connection() As Global.System.Data.OleDb.OleDbConnection
            Get
                Return Me._connection
            End Get
            Set(ByVal value As Global.System.Data.OleDb.OleDbConnection)
                Me._connection = value
                For Each cmd As Global.System.Data.OleDb.OleDbCommand In New Global.System.Data.OleDb.OleDbCommand() {Me.Adapter.SelectCommand, Me.Adapter.InsertCommand, Me.Adapter.UpdateCommand, Me.Adapter.DeleteCommand}
                    If (Not (cmd) Is Nothing) Then
                        cmd.Connection = value
                    End If
                Next
            End Set
        End Property

        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set(ByVal value As Boolean)
                Me._clearBeforeFill = value
            End Set
        End Property

        Private Shared Function Cmd(ByVal sql As String, ParamArray cols() As Object) As Global.System.Data.OleDb.OleDbCommand
            ' cols: pairs of source column and OleDbType
            Dim c As New Global.System.Data.OleDb.OleDbCommand(sql)
            For i As Integer = 0 To cols.Length - 1 Step 2
                c.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter(CStr(cols(i)), CType(cols(i + 1), Global.System.Data.OleDb.OleDbType), 0, CStr(cols(i)).Replace("Original_", "")))
                If CStr(cols(i)).StartsWith("Original_") Then c.Parameters(c.Parameters.Count - 1).SourceVersion = Global.System.Data.DataRowVersion.Original
            Next
            Return c
        End Function

        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter
            Dim tableMapping As New Global.System.Data.Common.DataTableMapping("Table", "tblF4806Count")
            tableMapping.ColumnMappings.Add("FormCount", "FormCount")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.SelectCommand = Cmd("SELECT COUNT(*) AS FormCount FROM tblF4806X WHERE (F4806XType = ?) AND (Efiled = ?)", "F4806XType", Global.System.Data.OleDb.OleDbType.VarWChar, "EFiled", Global.System.Data.OleDb.OleDbType.Boolean)
        End Sub

        Public Overloads Overridable Function Fill(ByVal dataTable As dsEntityInfo.tblF4806CountDataTable, ByVal F4806XType As String, ByVal EFiled As Boolean) As Integer
            Me.Adapter.SelectCommand.Parameters(0).Value = F4806XType
            Me.Adapter.SelectCommand.Parameters(1).Value = EFiled
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            Return Me.Adapter.Fill(dataTable)
        End Function

        Public Overloads Overridable Function GetData(ByVal F4806XType As String, ByVal EFiled As Boolean) As dsEntityInfo.tblF4806CountDataTable
            Dim dataTable As New dsEntityInfo.tblF4806CountDataTable
            Me.Fill(dataTable, F4806XType, EFiled)
            Return dataTable
        End Function

    End Class

    ''' <summary>The main menu's count of F4807C forms, filed or not.</summary>
    Partial Public Class tblF4807CCountTableAdapter
        Inherits Global.System.ComponentModel.Component

        Private _adapter As Global.System.Data.OleDb.OleDbDataAdapter
        Private _connection As Global.System.Data.OleDb.OleDbConnection
        Private _clearBeforeFill As Boolean = True

        Protected Friend ReadOnly Property Adapter() As Global.System.Data.OleDb.OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter()
                End If
                Return Me._adapter
            End Get
        End Property

        Friend Property Connection() As Global.System.Data.OleDb.OleDbConnection
            Get
                Return Me._connection
            End Get
            Set(ByVal value As Global.System.Data.OleDb.OleDbConnection)
                Me._connection = value
                For Each cmd As Global.System.Data.OleDb.OleDbCommand In New Global.System.Data.OleDb.OleDbCommand() {Me.Adapter.SelectCommand, Me.Adapter.InsertCommand, Me.Adapter.UpdateCommand, Me.Adapter.DeleteCommand}
                    If (Not (cmd) Is Nothing) Then
                        cmd.Connection = value
                    End If
                Next
            End Set
        End Property

        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set(ByVal value As Boolean)
                Me._clearBeforeFill = value
            End Set
        End Property

        Private Shared Function Cmd(ByVal sql As String, ParamArray cols() As Object) As Global.System.Data.OleDb.OleDbCommand
            ' cols: pairs of source column and OleDbType
            Dim c As New Global.System.Data.OleDb.OleDbCommand(sql)
            For i As Integer = 0 To cols.Length - 1 Step 2
                c.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter(CStr(cols(i)), CType(cols(i + 1), Global.System.Data.OleDb.OleDbType), 0, CStr(cols(i)).Replace("Original_", "")))
                If CStr(cols(i)).StartsWith("Original_") Then c.Parameters(c.Parameters.Count - 1).SourceVersion = Global.System.Data.DataRowVersion.Original
            Next
            Return c
        End Function

        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter
            Dim tableMapping As New Global.System.Data.Common.DataTableMapping("Table", "tblF4807CCount")
            tableMapping.ColumnMappings.Add("FormCount", "FormCount")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.SelectCommand = Cmd("SELECT COUNT(*) AS FormCount FROM tblF4807C WHERE (Efiled = ?)", "EFiled", Global.System.Data.OleDb.OleDbType.Boolean)
        End Sub

        Public Overloads Overridable Function Fill(ByVal dataTable As dsEntityInfo.tblF4807CCountDataTable, ByVal EFiled As Boolean) As Integer
            Me.Adapter.SelectCommand.Parameters(0).Value = EFiled
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            Return Me.Adapter.Fill(dataTable)
        End Function

        Public Overloads Overridable Function GetData(ByVal EFiled As Boolean) As dsEntityInfo.tblF4807CCountDataTable
            Dim dataTable As New dsEntityInfo.tblF4807CCountDataTable
            Me.Fill(dataTable, EFiled)
            Return dataTable
        End Function

    End Class

    ''' <summary>The main menu's count of F4807D forms, filed or not.</summary>
    Partial Public Class tblF4807DCountTableAdapter
        Inherits Global.System.ComponentModel.Component

        Private _adapter As Global.System.Data.OleDb.OleDbDataAdapter
        Private _connection As Global.System.Data.OleDb.OleDbConnection
        Private _clearBeforeFill As Boolean = True

        Protected Friend ReadOnly Property Adapter() As Global.System.Data.OleDb.OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter()
                End If
                Return Me._adapter
            End Get
        End Property

        Friend Property Connection() As Global.System.Data.OleDb.OleDbConnection
            Get
                Return Me._connection
            End Get
            Set(ByVal value As Global.System.Data.OleDb.OleDbConnection)
                Me._connection = value
                For Each cmd As Global.System.Data.OleDb.OleDbCommand In New Global.System.Data.OleDb.OleDbCommand() {Me.Adapter.SelectCommand, Me.Adapter.InsertCommand, Me.Adapter.UpdateCommand, Me.Adapter.DeleteCommand}
                    If (Not (cmd) Is Nothing) Then
                        cmd.Connection = value
                    End If
                Next
            End Set
        End Property

        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set(ByVal value As Boolean)
                Me._clearBeforeFill = value
            End Set
        End Property

        Private Shared Function Cmd(ByVal sql As String, ParamArray cols() As Object) As Global.System.Data.OleDb.OleDbCommand
            ' cols: pairs of source column and OleDbType
            Dim c As New Global.System.Data.OleDb.OleDbCommand(sql)
            For i As Integer = 0 To cols.Length - 1 Step 2
                c.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter(CStr(cols(i)), CType(cols(i + 1), Global.System.Data.OleDb.OleDbType), 0, CStr(cols(i)).Replace("Original_", "")))
                If CStr(cols(i)).StartsWith("Original_") Then c.Parameters(c.Parameters.Count - 1).SourceVersion = Global.System.Data.DataRowVersion.Original
            Next
            Return c
        End Function

        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter
            Dim tableMapping As New Global.System.Data.Common.DataTableMapping("Table", "tblF4807DCount")
            tableMapping.ColumnMappings.Add("FormCount", "FormCount")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.SelectCommand = Cmd("SELECT COUNT(*) AS FormCount FROM tblF4807D WHERE (Efiled = ?)", "EFiled", Global.System.Data.OleDb.OleDbType.Boolean)
        End Sub

        Public Overloads Overridable Function Fill(ByVal dataTable As dsEntityInfo.tblF4807DCountDataTable, ByVal EFiled As Boolean) As Integer
            Me.Adapter.SelectCommand.Parameters(0).Value = EFiled
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            Return Me.Adapter.Fill(dataTable)
        End Function

        Public Overloads Overridable Function GetData(ByVal EFiled As Boolean) As dsEntityInfo.tblF4807DCountDataTable
            Dim dataTable As New dsEntityInfo.tblF4807DCountDataTable
            Me.Fill(dataTable, EFiled)
            Return dataTable
        End Function

    End Class

End Namespace
