''' <summary>
''' A dialog that lists employees found as duplicates during an import and lets the user mark each
''' row "Replace" or "Ignore". The constructor takes the connection and entity from the tax return
''' object and merges the duplicate rows into the form's dataset. On load every row defaults to
''' Replace; the two buttons set all rows at once. Continue checks that every row has an action,
''' then rewrites the tblF499R2W2 record of each Replace employee from that employee's payroll
''' summary for the current tax year, and closes the form.
''' </summary>
Public Class frmTransferDuplicate
    Private TaxReturn
    Private Connection As OleDb.OleDbConnection
    Private EntityID As Integer
    Private theImportID As Integer
    ''' <summary>
    ''' Counts rows whose first cell reads "Replace"; with the Load default and no changes, this
    ''' equals the grid's row count.
    ''' </summary>
    Public ReadOnly Property ImportCount As Integer
        Get
            Dim cnt As Integer = 0
            For Each r As DataGridViewRow In PayeeInformationLayoutDataGridView.Rows
                If r.Cells(0).Value = "Replace" Then
                    cnt += 1
                End If
            Next
            Return cnt
        End Get
    End Property
    Public Sub New(ByVal theTaxReturn As Object, ByVal ImportID As Integer, ByVal Duplicates As dsClientData.tblEmployeesDataTable)

        ' This call is required by the designer.
        InitializeComponent()
        TaxReturn = theTaxReturn

        ' Each branch reads only FileConnection and EntityID, which all later queries use; any
        ' host type other than ANNUAL or PARENT is cast to IELTaxReturn, and DirectCast throws if
        ' the object is a different type.
        If MyHostType = ReturnType.ANNUAL Then
            With DirectCast(theTaxReturn, AnnualTaxReturn)
                Connection = .FileConnection
                EntityID = .EntityID
            End With
        ElseIf MyHostType = ReturnType.PARENT Then
            With DirectCast(theTaxReturn, PayrollTaxReturn)
                Connection = .FileConnection
                EntityID = .EntityID
            End With
        Else
            With DirectCast(theTaxReturn, IELTaxReturn)
                Connection = .FileConnection
                EntityID = .EntityID
            End With
        End If

        ' Copies the duplicate employee rows into the form's own tblEmployees table.
        DsClientData.tblEmployees.Merge(Duplicates)

        ' Add any initialization after the InitializeComponent() call.
        theImportID = ImportID
    End Sub


    ''' <summary>
    ''' Defaults every row to Replace, so the user only has to change the rows to keep.
    ''' </summary>
    Private Sub frmTransferDuplicate_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        For Each r As DataGridViewRow In PayeeInformationLayoutDataGridView.Rows
            r.Cells(0).Value = "Replace"
        Next
    End Sub

    Private Sub btnReplaceAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReplaceAll.Click
        For Each r As DataGridViewRow In PayeeInformationLayoutDataGridView.Rows
            r.Cells(0).Value = "Replace"
        Next
    End Sub

    Private Sub btnIgnoreAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIgnoreAll.Click
        For Each r As DataGridViewRow In PayeeInformationLayoutDataGridView.Rows
            r.Cells(0).Value = "Ignore"
        Next
    End Sub

    Private Sub btnContinue_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnContinue.Click
        Dim theTransferData As New dsTransferToReturn
        Dim f499r2w2ta As New dsClientDataTableAdapters.tblF499R2W2TableAdapter
        Dim spa As New dsTransferToReturnTableAdapters.tblSummaryTableAdapter
        Dim transferR2TA As New dsClientDataTableAdapters.tblF499R2W2TableAdapter

        spa.Connection = Connection
        f499r2w2ta.Connection = Connection
        transferR2TA.Connection = Connection
        Dim settingsTA As New dsTransferToReturnTableAdapters.tblPayrollSettingsTableAdapter
        settingsTA.Connection = Connection
        ' Payroll settings are loaded once before the loop because every employee's capped amount
        ' uses the same MaxSocialSecurity value.
        settingsTA.Fill(theTransferData.tblPayrollSettings, EntityID)

        'validate user input
        For Each r As DataGridViewRow In PayeeInformationLayoutDataGridView.Rows
            ' Validation covers all rows before any update, so one row without an action stops the
            ' whole transfer with nothing written.
            If r.Cells(0).Value <> "Replace" And r.Cells(0).Value <> "Ignore" Then
                MsgBox("Please select an action to take in every payee.", MsgBoxStyle.Critical, My.Settings.MsgBoxTitle)
                Exit Sub
            End If
        Next
        For Each r As DataGridViewRow In PayeeInformationLayoutDataGridView.Rows
            If r.Cells(0).Value = "Replace" Then
                Try
                    ' Builds the range as text from MyCurrentTaxYear: for tax year Y it is "1/1/Y"
                    ' to "12/31/Y". Only the first summary row is used below.
                    spa.Fill(theTransferData.tblSummary, EntityID, "1/1/" & MyCurrentTaxYear, "12/31/" & MyCurrentTaxYear, r.Cells(EmployeeID.Index).Value)
                    If theTransferData.tblSummary.Rows.Count > 0 Then
                        Dim theSummary As dsTransferToReturn.tblSummaryRow = theTransferData.tblSummary.Rows(0)
                        Dim thePayrollSettings As dsTransferToReturn.tblPayrollSettingsRow = theTransferData.tblPayrollSettings.Rows(0)
                        Dim EMPID As Integer = r.Cells(EmployeeID.Index).Value
                        ' The taxable total is Wages minus ContCODAPlans plus Commissions,
                        ' Allowances and Tips, and the social security argument caps it at
                        ' MaxSocialSecurity. Example: wages 50000, CODA 2000, commissions 1000,
                        ' allowances 0, tips 500 gives 49500; with a maximum of 40000 the capped
                        ' value is 40000, while the uncapped 49500 goes in the later argument.
                        transferR2TA.UpdateByEmpID(EntityID, "", _
                                                             "", 0, (theSummary.Wages - theSummary.ContCODAPlans), _
                                                             theSummary.Commissions, theSummary.Allowances, theSummary.Tips, _
                                                             theSummary.ReimbursedExpenses, theSummary.TaxWithheld, theSummary.RetirementFund, theSummary.ContCODAPlans, _
                                                             IIf((theSummary.Wages - theSummary.ContCODAPlans + theSummary.Commissions + theSummary.Allowances + theSummary.Tips) > thePayrollSettings.MaxSocialSecurity, thePayrollSettings.MaxSocialSecurity, theSummary.Wages - theSummary.ContCODAPlans + theSummary.Commissions + theSummary.Allowances + theSummary.Tips), theSummary.SocSecTaxWithheld, _
                                                             theSummary.Wages - theSummary.ContCODAPlans + theSummary.Commissions + theSummary.Allowances + theSummary.Tips, 0, 0, 0, theSummary.SalActNo324, _
                                                             0, "", False, Date.MinValue, Date.MinValue, theSummary.MedTaxWithheld, EMPID)
                    Else
                        ' With no summary for the year, the employee's amounts are overwritten
                        ' with zeros rather than left unchanged.
                        transferR2TA.UpdateByEmpID(EntityID, "", "", 0, 0, 0, 0, 0, 0, 0, 0, 0, _
                                                               0, 0, 0, 0, 0, 0, 0, _
                                                               0, 0, False, Date.MinValue, Date.MinValue, 0, _
                                                               r.Cells(EmployeeID.Index).Value)
                    End If
                Catch ex As Exception
                    ' A failure is reported for this employee only, and the loop goes on to the
                    ' next row.
                    MyErrorHandler(ex)
                End Try
            End If
        Next
        ' Closes after the loop whether or not any update raised an error.
        Me.Close()
    End Sub
End Class
