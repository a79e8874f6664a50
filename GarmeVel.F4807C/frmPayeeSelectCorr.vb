' Lets the user pick 4807C records of the current entity and create a correction for each one. The
' constructor takes the connection and entity ID from a tax return whose type is chosen by
' MyHostType, then loads the tblF4807C_NoCorr grid for that entity. The user can narrow the grid
' by SSN prefix or by name, tick rows, and toggle between all and none. Add first commits pending
' grid edits, then reads the ticked rows from the DataTable and inserts a correction for each one
' through TblF4807CcTableAdapter. Labels and messages are English unless the IEL branch finds a
' non-English UI culture.
Imports System.Data.OleDb
Imports GarmeVel.modUtilities
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared

Public Class frmPayeeSelectCorr
    ''' <summary>
    ''' Held as Object because its real type depends on MyHostType and is cast in the constructor.
    ''' </summary>
    Dim TaxReturn As Object
    Dim Connection As OleDbConnection
    Dim EntityID As Integer
    ''' <summary>
    ''' Stays True for annual and parent returns; only the IEL branch reads the UI culture.
    ''' </summary>
    Dim ENGLanguage As Boolean = True
    ''' <summary>
    ''' Tracks the last Select All toggle, not the state of any ticks made by hand.
    ''' </summary>
    Dim selectAllRecords As Boolean = False
    Dim viewDetails As Boolean = False

    Public Sub New(ByVal theTaxReturn As Object)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        TaxReturn = theTaxReturn

        ' Only this branch reads the culture and whitens the search panel.
        If MyHostType = ReturnType.ANNUAL Then
            With CType(TaxReturn, AnnualTaxReturn)
                Connection = .FileConnection
                EntityID = .EntityID
            End With  'CType(TaxReturn, AnnualTaxReturn)
        ElseIf MyHostType = ReturnType.PARENT Then
            With CType(TaxReturn, InformativeTaxReturn)
                Connection = .FileConnection
                EntityID = .EntityID
            End With  'CType(TaxReturn, InformativeTaxReturn)
        Else
            With CType(TaxReturn, IELTaxReturn)
                Connection = .FileConnection
                EntityID = .EntityID
                ' The culture's language is compared, so a name such as "en-US" counts as English
                ' too.
                ENGLanguage = IIf(System.Globalization.CultureInfo.CurrentUICulture.TwoLetterISOLanguageName = "en", True, False)
                BasicSearchPanel.BackColor = Color.White
                BasicSearchPanel.BackColor2 = Color.White
            End With  'CType(TaxReturn, IELTaxReturn)
        End If

        ' The correction adapter only gets its connection here, because Add uses it later for
        ' inserts. If the fill fails, the error is handled and the form still opens with whatever
        ' was loaded.
        Try
            'Connect and Fill the Table from the Database
            Me.TblF4807CcTableAdapter.Connection = Me.Connection

            TblF4807C_NoCorrTableAdapter.Connection = Me.Connection
            TblF4807C_NoCorrTableAdapter.Fill(Me.DsClientData.tblF4807C_NoCorr, EntityID)

        Catch ex As Exception
            MyErrorHandler(ex)
        End Try

       
    End Sub

    Private Sub TblPayeesDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles TblPayeesDataGridView.CellContentClick

    End Sub

    ''' <summary>
    ''' A digits-only entry filters on SSN prefix, so "58" gives "SocialSecurityNo LIKE '58*'". Any
    ''' other text matches anywhere in the name, so "ana" gives "Name LIKE '*ana*'". Empty text
    ''' leaves the filter Nothing, which shows every row again.
    ''' </summary>
    Private Sub EmployeeSearchTextBox_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles EmployeeSearchTextBox.KeyUp
        Dim theEmployees As New dsClientData.tblF4807C_NoCorrDataTable
        Dim theFilterText As String = Nothing
        Dim myNumber As Integer

        If EmployeeSearchTextBox.TextLength > 0 Then
            ' Single quotes are doubled so the SSN filter stays a valid string literal.
            Dim theSearchText As String = Me.EmployeeSearchTextBox.Text.Replace("'", "''")
            If Integer.TryParse(EmployeeSearchTextBox.Text, myNumber) Then
                theFilterText = theEmployees.SocialSecurityNoColumn.ColumnName & " LIKE '" & theSearchText & "*'"
            Else
                theFilterText = theEmployees.NameColumn.ColumnName & " LIKE '*" & VALRENO.Utilities.Functions.EscapeLikeValue(Me.EmployeeSearchTextBox.Text) & "*'"
            End If


        End If
        TblF4807C_NoCorrBindingSource.Filter = theFilterText
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub btnSelectAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelectAll.Click
        ' The first click ticks every row and the next click clears them. This loops over the
        ' DataTable, so rows hidden by the current filter change too.
        selectAllRecords = Not selectAllRecords

        For Each myRow As dsClientData.tblF4807C_NoCorrRow In DsClientData.tblF4807C_NoCorr
            myRow.Selected = selectAllRecords
        Next
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' Mono leaves the last ticked box in the grid's edit: commit it to the row first.
        Me.TblPayeesDataGridView.EndEdit() : Me.TblF4807C_NoCorrBindingSource.EndEdit()
        Dim selectedRows() As dsClientData.tblF4807C_NoCorrRow
        ' Queries the DataTable rather than the grid, so ticked rows hidden by the filter are
        ' included.
        selectedRows = DsClientData.tblF4807C_NoCorr.Select("Selected=True")

        If selectedRows.Length = 0 Then
            MsgBox(GetTextLanguage("You have no 4807Cs selected for correction.", "Seleccione la(s) 4807C que desea corregir."), MsgBoxStyle.Information, My.Settings.MsgBoxTitle)
            Exit Sub
        End If

        If MsgBox(GetTextLanguage("Do you wish to create corrections for the selected 4807Cs?", "Desea corregir la(s) 4807C seleccionada(s)?"), MsgBoxStyle.YesNo + MsgBoxStyle.Question, My.Settings.MsgBoxTitle) = MsgBoxResult.Yes Then
            ' The range runs from 0 to the number of selected rows with a step of 1, so each
            ' IncreaseProgress call covers one row.
            Dim pbCorrectF4807C As New VALRENO.Utilities.ProgressBar("Create 4807C Corrections", 0, selectedRows.Length, 1)
            pbCorrectF4807C.progressDesc = "Creating corrections...Please Wait"
            pbCorrectF4807C.Show()
            For Each row As dsClientData.tblF4807C_NoCorrRow In selectedRows
                pbCorrectF4807C.IncreaseProgress()
                ' Each row's fields are copied column by column into the insert. The first failure
                ' reports the error and stops the remaining rows.
                Try
                    TblF4807CcTableAdapter.Insert1(row.F4807CID, row.PayeeID, row.Name, row.SocialSecurityNo, _
                    row.PayeeAddress1, row.PayeeAddress2, _
                        row.PayeeCity, row.PayeeState, row.PayeeZip, row.TypeOfBusiness, row.AcctNumber, _
                        row.optFormDist, row.optPlan, row.DistributionCode, row.ControlNo, row.Paid1, row.Paid2, row.Paid3, _
                        row.Paid4, row.Paid5, row.Paid6, row.Paid7, row.Paid8, row.Paid9, row.Paid10, row.Paid11, row.Paid12, row.Paid13, row.Paid14, _
                        row.Paid15A, row.Paid15B, row.Paid15C, row.Paid15D, row.Paid15E)

                Catch ex As Exception
                    MyErrorHandler(ex)
                    pbCorrectF4807C.Close()
                    Exit For
                End Try
            Next
            pbCorrectF4807C.Close()
            ' An OK result tells the caller that corrections were attempted.
            DialogResult = DialogResult.OK
            Me.Close()
        End If

    End Sub

    ''' <summary>
    ''' The label text is chosen from the state before the flip, so it always names the action that
    ''' the next click will take.
    ''' </summary>
    Private Sub lnkViewDetails_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkViewDetails.LinkClicked
        If Not viewDetails Then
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
        viewDetails = Not viewDetails

        ' Only the address, account, plan and amount columns toggle. The name, SSN and selection
        ' columns stay visible.
        PayeeAddress1DataGridViewTextBoxColumn.Visible = viewDetails
        PayeeAddress2DataGridViewTextBoxColumn.Visible = viewDetails
        PayeeCityDataGridViewTextBoxColumn.Visible = viewDetails
        PayeeStateDataGridViewTextBoxColumn.Visible = viewDetails
        PayeeZipDataGridViewTextBoxColumn.Visible = viewDetails
        AcctNumberDataGridViewTextBoxColumn.Visible = viewDetails
        OptFormDistDataGridViewTextBoxColumn.Visible = viewDetails
        OptPlanDataGridViewTextBoxColumn.Visible = viewDetails
        Paid1DataGridViewTextBoxColumn.Visible = viewDetails
        Paid2DataGridViewTextBoxColumn.Visible = viewDetails
        Paid3DataGridViewTextBoxColumn.Visible = viewDetails
        Paid4DataGridViewTextBoxColumn.Visible = viewDetails
        Paid5DataGridViewTextBoxColumn.Visible = viewDetails
        Paid6DataGridViewTextBoxColumn.Visible = viewDetails
        Paid7DataGridViewTextBoxColumn.Visible = viewDetails
        Paid8DataGridViewTextBoxColumn.Visible = viewDetails
        Paid9DataGridViewTextBoxColumn.Visible = viewDetails
        Paid10DataGridViewTextBoxColumn.Visible = viewDetails
        Paid11DataGridViewTextBoxColumn.Visible = viewDetails
        Paid14EDataGridViewTextBoxColumn.Visible = viewDetails
        Paid12DataGridViewTextBoxColumn.Visible = viewDetails
        Paid13DataGridViewTextBoxColumn.Visible = viewDetails
        Paid14ADataGridViewTextBoxColumn.Visible = viewDetails
        Paid14BDataGridViewTextBoxColumn.Visible = viewDetails
        Paid14CDataGridViewTextBoxColumn.Visible = viewDetails
        Paid14DDataGridViewTextBoxColumn.Visible = viewDetails
        DistributionCodeDataGridViewTextBoxColumn.Visible = viewDetails
    End Sub

    ''' <summary>
    ''' Returns the English text when ENGLanguage is set and the Spanish text otherwise.
    ''' </summary>
    Private Function GetTextLanguage(ByVal parEnglishText As String, ByVal parSpanishText As String) As String
        If ENGLanguage Then
            Return parEnglishText
        Else
            Return parSpanishText
        End If
    End Function

End Class
