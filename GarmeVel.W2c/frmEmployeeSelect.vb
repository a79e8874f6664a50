' Runs a dialog that lists an entity's W-2 rows from the no-correction table and creates a W-2c
' correction row for each one the user ticks. The constructor gets the OleDb connection and entity
' ID from the tax return object, chosen by MyHostType, and shares that connection with both table
' adapters before it loads the grid. Typing in the search box filters the binding source. The
' select-all and details links toggle form-level flags. The Add button commits pending grid edits,
' inserts one correction per ticked row with a progress window, and closes with OK.
Imports VALRENO.Utilities

Public Class frmEmployeeSelect

    ''' <summary>
    ''' Kept as Object because its concrete type depends on MyHostType; it is cast only inside the
    ''' constructor.
    ''' </summary>
    Private TaxReturn As Object
    ''' <summary>
    ''' Shared by both table adapters, so reads and inserts go through the same tax return file.
    ''' </summary>
    Private Connection As OleDb.OleDbConnection

    ''' <summary>
    ''' Used both as the Fill parameter and as the entity column of every inserted correction.
    ''' </summary>
    Private EntityID As Integer
    ''' <summary>
    ''' Picks English or Spanish in GetTextLanguage and on the details link; with the default False,
    ''' the Spanish text is shown.
    ''' </summary>
    Private ENGLanguage As Boolean = False

    ''' <summary>
    ''' Tracks the select-all toggle, so the first click ticks every row and the next click unticks
    ''' them.
    ''' </summary>
    Private selectAllRecords As Boolean = False
    Private viewDetails As Boolean = False

    Public Sub New(ByVal theTaxReturn As Object)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        TaxReturn = theTaxReturn

        ' The argument must match MyHostType. A mismatched object makes CType throw before the Try
        ' below, so construction fails.
        If MyHostType = ReturnType.ANNUAL Then
            Dim myTaxReturn As AnnualTaxReturn = CType(theTaxReturn, AnnualTaxReturn)
            Connection = myTaxReturn.FileConnection
            EntityID = myTaxReturn.EntityID
        ElseIf MyHostType = ReturnType.PARENT Then
            Dim myTaxReturn As PayrollTaxReturn = CType(theTaxReturn, PayrollTaxReturn)
            Connection = myTaxReturn.FileConnection
            EntityID = myTaxReturn.EntityID
        Else
            ' Any other host type is handled as an IEL return and also gets a Spanish search
            ' prompt.
            Dim myTaxReturn As IELTaxReturn = CType(theTaxReturn, IELTaxReturn)
            Connection = myTaxReturn.FileConnection
            EntityID = myTaxReturn.EntityID
            EmployeeSearchTextBox.PromptedText = "Buscar"
        End If


        ' If the connection setup or Fill fails, MyErrorHandler reports it and the constructor
        ' still finishes, leaving the grid empty.
        Try
            TblF499R2cW2cTableAdapter.Connection = Connection
            TblF499R2W2_NoCorrTableAdapter.Connection = Connection

            ' Loads only rows whose entity matches EntityID.
            TblF499R2W2_NoCorrTableAdapter.Fill(DsClientData.tblF499R2W2_NoCorr, EntityID)
        Catch ex As Exception
            MyErrorHandler(ex)
        End Try

    End Sub

    ''' <summary>
    ''' Rebuilds the filter on each key release. Empty text leaves the filter as Nothing, which
    ''' clears it and shows every row again.
    ''' </summary>
    Private Sub EmployeeSearchTextBox_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles EmployeeSearchTextBox.KeyUp


        ' Created only to read column names, so the filter strings follow the dataset schema.
        Dim tempDataTable As New dsClientData.tblF499R2W2_NoCorrDataTable
        Dim tempFilter As String = Nothing

        If EmployeeSearchTextBox.TextLength > 0 Then

            Dim temp As Integer
            ' Input that parses as an Integer matches on the start of the social security number,
            ' so "58" gives "SocialSecurityNo LIKE '58*'". Ten-digit input is over
            ' Integer.MaxValue, so it fails to parse and falls through to the name search.
            If Integer.TryParse(EmployeeSearchTextBox.Text, temp) Then
                tempFilter = tempDataTable.SocialSecurityNoColumn.ColumnName & " LIKE '" & EmployeeSearchTextBox.Text & "*'"
            Else
                ' Any other text matches anywhere in the complete name; the text is escaped first
                ' so LIKE wildcard characters are taken literally.
                tempFilter = tempDataTable.CompleteNameColumn.ColumnName & " LIKE '*" & VALRENO.Utilities.Functions.EscapeLikeValue(EmployeeSearchTextBox.Text) & "*'"
            End If

        End If

        ' Perform the filter
        TblF499R2W2NoCorrBindingSource.Filter = tempFilter

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click

        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()

    End Sub

    Private Sub btnSelectAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelectAll.Click

        ' Ticks or unticks every row in the table, including rows hidden by the current search
        ' filter.
        selectAllRecords = Not (selectAllRecords)
        Dim currentRow As dsClientData.tblF499R2W2_NoCorrRow
        For Each currentRow In DsClientData.tblF499R2W2_NoCorr
            currentRow.Selected = selectAllRecords
        Next

    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click

        Dim foundRows() As dsClientData.tblF499R2W2_NoCorrRow

        ' Mono leaves the last ticked box in the grid's edit: commit it to the row first.
        Me.TblPayeesDataGridView.EndEdit() : Me.TblF499R2W2NoCorrBindingSource.EndEdit()

        ' Selects from the DataTable instead of the filtered binding source, so ticked rows hidden
        ' by a search are still corrected.
        foundRows = DsClientData.tblF499R2W2_NoCorr.Select("Selected=True")

        If foundRows.Length = 0 Then
            MsgBox(GetTextLanguage("You have no W2 selected for correction.", "Selecione la(s) formas a corregir"), MsgBoxStyle.Critical, My.Settings.MsgBoxTitle)
            Exit Sub
        End If

        If MsgBox(GetTextLanguage("Do you wish to create corrections for the selected W2's?", "Quiere crear la(s) correccion(es) para la(s) forma(s) seleccionada(s)"), _
                  MsgBoxStyle.Question + MsgBoxStyle.YesNo, My.Settings.MsgBoxTitle) = MsgBoxResult.No Then
            Exit Sub
        End If

        Dim theProgressForm As ProgressBar

        ' The progress range runs from 0 to the number of ticked rows, in steps of 1, one step per
        ' insert.
        theProgressForm = New ProgressBar(GetTextLanguage("Create W2 Corrections", "Creando correcciones de W2"), 0, foundRows.Length, 1)
        theProgressForm.progressDesc = GetTextLanguage("Creating corrections...Please Wait", "Creando correciones... Espere")
        theProgressForm.Show()

        Dim currentRow As dsClientData.tblF499R2W2_NoCorrRow
        Dim tempName As String
        For Each currentRow In foundRows

            theProgressForm.IncreaseProgress()

            Try
                tempName = currentRow.FirstName
                ' The middle name gets a trailing period. First "A", middle "B", last names "C"
                ' and "D" give "A B. C D". An empty middle name is skipped, and the Trim below
                ' drops the trailing space when the mother's last name is empty.
                If currentRow.MiddleName.Length > 0 Then tempName = tempName & " " & currentRow.MiddleName & "."
                tempName = tempName & " " & currentRow.LastFather & " " & currentRow.LastMother


                ' The identity and name fields are passed twice, so both sets start with the same
                ' values. The total argument is wages plus commissions plus tips plus allowances:
                ' 1000 + 200 + 50 + 0 = 1250.
                TblF499R2cW2cTableAdapter.InsertW2c( _
                currentRow.EmployeeID, _
                currentRow.F499R2W2ID, _
                EntityID, _
                currentRow.SocialSecurityNo, _
                currentRow.FirstName, _
                currentRow.MiddleName, _
                currentRow.LastFather, _
                currentRow.LastMother, _
                currentRow.Address1, _
                currentRow.Address2, _
                currentRow.City, _
                currentRow.State, _
                currentRow.ZipCode, _
                currentRow.SocialSecurityNo, _
                currentRow.FirstName, _
                currentRow.MiddleName, _
                currentRow.LastFather, _
                currentRow.LastMother, _
                tempName.Trim(), _
                currentRow.F499R2W2DatePenStart, _
                currentRow.F499R2W2ControlNumber, _
                currentRow.F499R2W2CostPensionAnnuity, _
                currentRow.F499R2W2Wages, _
                currentRow.F499R2W2Commissions, _
                currentRow.F499R2W2Allowances, _
                currentRow.F499R2W2Tips, _
                currentRow.F499R2W2Wages + currentRow.F499R2W2Commissions + currentRow.F499R2W2Tips + currentRow.F499R2W2Allowances, _
                currentRow.F499R2W2TaxWithheld, _
                currentRow.F499R2W2RetirementFund, _
                currentRow.F499R2W2ContCODAPlans, _
                currentRow.F499R2W2SalActNO324, _
                currentRow.F499R2W2SocSecWages, _
                currentRow.F499R2W2SocSecTaxWithheld, _
                currentRow.F499R2W2MedWagesTips, _
                currentRow.F499R2W2MedTaxWithheld, _
                currentRow.F499R2W2SocSecTips, _
                currentRow.F499R2W2UncSocSecTaxTips, _
                currentRow.F499R2W2UncMedTaxTips, _
                currentRow.TaxYear, _
                currentRow.OperClosingDate, _
                currentRow.F499R2W2ReimbursedExpenses, _
                currentRow.F499R2W2HealthCoverage, _
                currentRow.F499R2W2Contributions, _
                currentRow.F499R2W2SaveDuplicate)

            Catch ex As Exception
                ' The first failed insert stops the loop. Rows already inserted stay in place, and
                ' the dialog stays open without an OK result.
                MyErrorHandler(ex)
                theProgressForm.Close()
                Exit Sub
            End Try


        Next

        theProgressForm.Close()
        ' OK is set only after every ticked row has been inserted.
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()

    End Sub

    Private Sub lnkViewDetails_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkViewDetails.LinkClicked

        ' The link text names the next action, so it is set from the state before the flag flips
        ' below.
        If Not (viewDetails) Then
            If ENGLanguage Then
                lnkViewDetails.Text = "Hide Details"
            Else
                lnkViewDetails.Text = "Esconder Detalles"
            End If
        Else
            If ENGLanguage Then
                lnkViewDetails.Text = "View Details"
            Else
                lnkViewDetails.Text = "Ver Detalles"
            End If
        End If
        viewDetails = Not (viewDetails)


        ' These grid columns show or hide together, following the toggled flag.
        F499R2W2Allowances.Visible = viewDetails
        F499R2W2Commissions.Visible = viewDetails
        F499R2W2ContCODAPlans.Visible = viewDetails
        F499R2W2CostPensionAnnuity.Visible = viewDetails
        F499R2W2MedTaxWithheld.Visible = viewDetails
        F499R2W2MedWagesTips.Visible = viewDetails
        F499R2W2ReimbursedExpenses.Visible = viewDetails
        F499R2W2RetirementFund.Visible = viewDetails
        F499R2W2SalActNO324.Visible = viewDetails
        F499R2W2SocSecTaxWithheld.Visible = viewDetails
        F499R2W2SocSecTips.Visible = viewDetails
        F499R2W2SocSecWages.Visible = viewDetails
        F499R2W2TaxWithheld.Visible = viewDetails
        F499R2W2Tips.Visible = viewDetails
        F499R2W2UncMedTaxTips.Visible = viewDetails
        F499R2W2UncSocSecTaxTips.Visible = viewDetails
        F499R2W2Wages.Visible = viewDetails
        F499R2W2HIRE.Visible = viewDetails
    End Sub

    ''' <summary>
    ''' Returns the English argument when ENGLanguage is True and the Spanish one otherwise.
    ''' </summary>
    Private Function GetTextLanguage(ByVal parEnglishText As String, ByVal parSpanishText As String) As String
        If ENGLanguage Then
            Return parEnglishText
        Else
            Return parSpanishText
        End If
    End Function

End Class
