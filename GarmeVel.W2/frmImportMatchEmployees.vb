' Lets the user decide, for each imported payee row that duplicates an existing employee, whether
' to replace the stored data or ignore it, and then applies the replacements. The constructor
' takes the file connection and entity from the tax return object according to MyHostType and
' binds the duplicate rows to the grid. Load marks every row "Replace", and the two buttons set
' all rows at once. Continue checks that each row has an action, then for each "Replace" row finds
' the employee by social security number and updates both the employee and the W-2 record through
' two table adapters sharing one connection.
Imports System.Data.OleDb

Public Class frmImportMatchEmployees

    Private TaxReturn
    Private Connection As OleDbConnection
    Private EntityID As Integer
    Private theImportID As Integer

    ''' <summary>
    ''' Counts rows whose first cell is "Replace" each time it is read, so 5 rows with 3 marked
    ''' Replace give 3 at that moment.
    ''' </summary>
    ReadOnly Property ImportCount As Integer
        Get
            Dim decRows As Integer
            decRows = 0
            For Each aRow As DataGridViewRow In PayeeInformationLayoutDataGridView.Rows
                If aRow.Cells(0).Value = "Replace" Then
                    decRows = decRows + 1
                End If
            Next
            Return decRows
        End Get
    End Property

    Sub New(ByVal theTaxReturn As Object, ByVal ImportID As Integer, ByVal importDuplicates As dsImport.F499R2W2ImportLayoutDataTable)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        TaxReturn = theTaxReturn

        ' The cast target comes from MyHostType, not from the runtime type of theTaxReturn, so the
        ' object passed in must match the host type or the conversion fails.
        Select Case MyHostType
            Case ReturnType.ANNUAL
                Dim x As AnnualTaxReturn
                x = theTaxReturn
                Connection = x.FileConnection
                EntityID = x.EntityID
            Case ReturnType.IEL
                Dim x As IELTaxReturn
                x = theTaxReturn
                Connection = x.FileConnection
                EntityID = x.EntityID
            Case Else
                Dim x As PayrollTaxReturn
                x = theTaxReturn
                Connection = x.FileConnection
                EntityID = x.EntityID
        End Select

        F499R2W2ImportLayoutBindingSource.DataSource = importDuplicates
        theImportID = ImportID
    End Sub

    ''' <summary>
    ''' Because every row starts as "Replace", pressing Continue without changes replaces all
    ''' duplicates.
    ''' </summary>
    Private Sub frmImportMatchEmployees_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        For Each aRow As DataGridViewRow In PayeeInformationLayoutDataGridView.Rows
            aRow.Cells(0).Value = "Replace"
        Next
    End Sub

    Private Sub btnReplaceAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReplaceAll.Click
        For Each aRow As DataGridViewRow In PayeeInformationLayoutDataGridView.Rows
            aRow.Cells(0).Value = "Replace"
        Next
    End Sub

    Private Sub btnIgnoreAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIgnoreAll.Click
        For Each aRow As DataGridViewRow In PayeeInformationLayoutDataGridView.Rows
            aRow.Cells(0).Value = "Ignore"
        Next
    End Sub

    Private Sub btnContinue_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnContinue.Click
        Dim q As New GarmeVel.dsClientDataTableAdapters.tblEmployeesTableAdapter, X As New GarmeVel.dsClientDataTableAdapters.tblF499R2W2TableAdapter
        q.Connection = Connection
        X.Connection = Connection

        For Each aRow As DataGridViewRow In PayeeInformationLayoutDataGridView.Rows
            ' All rows are checked before any update, so one row without an action stops the whole
            ' save and nothing is written.
            If aRow.Cells(0).Value <> "Replace" And aRow.Cells(0).Value <> "Ignore" Then
                MsgBox("Please select an action to take in every payee.", MsgBoxStyle.Critical, My.Settings.MsgBoxTitle)
                Exit Sub
            End If
        Next
        Me.Cursor = System.Windows.Forms.Cursors.WaitCursor

        For Each aRow As DataGridViewRow In PayeeInformationLayoutDataGridView.Rows
            If aRow.Cells(0).Value = "Replace" Then
                Try
                    Dim theRow As dsImport.F499R2W2ImportLayoutRow
                    ' The grid row is mapped back to the typed import row through its DataRowView,
                    ' which relies on the grid being bound through
                    ' F499R2W2ImportLayoutBindingSource.
                    theRow = CType(CType(aRow.DataBoundItem, DataRowView).Row, Global.GarmeVel.dsImport.F499R2W2ImportLayoutRow)
                    Dim EmployeeID As Integer?
                    ' The nullable EmployeeID from the lookup is passed unchanged to both updates.
                    EmployeeID = q.GetEmployeeID(EntityID, theRow.SocialSecurityNo)
                    q.UpdateEmployee(theRow.FirstName, theRow.MiddleName, theRow.LastFather, theRow.LastMother, theRow.Address1, theRow.Address2, theRow.City, theRow.State, theRow.ZipCode, EmployeeID)
                    X.UpdateW2(EntityID, "", EmployeeID, theRow.DatePenStart, theRow.CostPensionAnnuity, theRow.Wages, theRow.Commissions, theRow.Allowances, theRow.Tips, theRow.ReimbursedExpenses, theRow.TaxWithheld, theRow.RetirementFund, theRow.ContCODAPlans, theRow.SocSecWages, theRow.SocSecTaxWithheld, theRow.MedWagesTips, theRow.SocSecTips, theRow.UncSocSecTaxTips, theRow.UncMedTaxTips, theRow.SalActNo324, theImportID, theRow.GroupCode, False, Date.MinValue, Date.MinValue, theRow.MedTaxWithheld, theRow.HealthCoverage, theRow.Contributions, theRow.SaveDuplicate, False, EmployeeID)
                Catch ex As Exception
                    ' An error on one row is reported and the loop moves on, so rows already
                    ' updated stay updated.
                    MyErrorHandler(ex)
                End Try
            End If
        Next
        Me.Cursor = System.Windows.Forms.Cursors.Default
        ' The form closes once all rows are processed, even if some of them failed.
        Me.Close()
    End Sub
End Class
