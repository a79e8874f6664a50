' Shows the 4807D rows loaded from tblF4807D_NoCorr for one entity and turns the ticked ones into
' correction records. The constructor takes the connection and entity ID from the tax return
' passed in, which it casts according to MyHostType. It points both table adapters at that
' connection before any fill or insert. The search box narrows the grid through the binding
' source's filter. Select All and the tick boxes set each row's Selected flag, and Add inserts one
' record per selected row through TblF4807DcTableAdapter, then closes with OK.
Imports MSAccessManager
Imports System.Data.OleDb
Imports VALRENO.Utilities

Public Class frmPayeeSelectCorr

    'Class variables.
    Dim TaxReturn As Object      'AnnualTaxReturn
    ''' <summary>
    ''' Shared by both table adapters and set once in the constructor from the tax return.
    ''' </summary>
    Dim Connection As OleDbConnection
    Dim EntityID As Integer
    ''' <summary>
    ''' Changed only in the IEL branch of the constructor, so annual and parent returns always show
    ''' English text.
    ''' </summary>
    Dim ENGLanguage As Boolean = True
    ''' <summary>
    ''' Flipped on each Select All click, so clicks alternate between ticking and clearing every
    ''' row.
    ''' </summary>
    Dim selectAllRecords As Boolean = False
    Dim viewDetails As Boolean = False

    Sub New(ByVal theTaxReturn As Object)
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        Me.TaxReturn = theTaxReturn
        ' Each return type is cast to its own class, but all three supply the same FileConnection
        ' and EntityID members.
        If MyHostType = ReturnType.ANNUAL Then
            Dim ATR = CType(TaxReturn, AnnualTaxReturn)
            Connection = ATR.FileConnection
            EntityID = ATR.EntityID
        ElseIf MyHostType = ReturnType.PARENT Then
            Dim ATR = CType(TaxReturn, InformativeTaxReturn)
            Connection = ATR.FileConnection
            EntityID = ATR.EntityID
        Else
            Dim ATR = CType(TaxReturn, IELTaxReturn)
            Connection = ATR.FileConnection
            EntityID = ATR.EntityID
            ' The culture's language is compared, so "en-US" counts as English as a neutral
            ' "en" culture does.
            ENGLanguage = IIf(System.Globalization.CultureInfo.CurrentUICulture.TwoLetterISOLanguageName = "en", True, False)
            Me.BasicSearchPanel.BackColor = System.Drawing.Color.White
            Me.BasicSearchPanel.BackColor2 = System.Drawing.Color.White
        End If

        ' If the fill fails, the error is reported and the form still opens, with an empty grid.
        Try
            'Set connection and fill DataTables
            Me.TblF4807DcTableAdapter.Connection = Connection
            Me.TblF4807D_NoCorrTableAdapter.Connection = Connection
            Me.TblF4807D_NoCorrTableAdapter.Fill(Me.DsClientData.tblF4807D_NoCorr, Me.EntityID)
        Catch ex As System.Exception
            MyErrorHandler(ex)
        End Try

        ' Only IEL returns can reach this with a non-English culture.
        If MyHostType = ReturnType.IEL AndAlso Not ENGLanguage Then
            Me.EmployeeSearchTextBox.PromptedText = "Buscar"
        End If

    End Sub

    Private Sub TblPayeesDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles TblPayeesDataGridView.CellContentClick

    End Sub

    Private Sub EmployeeSearchTextBox_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles EmployeeSearchTextBox.KeyUp
        ' Created only to read column names for the filter text; it holds no rows.
        Dim TblF4807D As New dsClientData.tblF4807D_NoCorrDataTable
        Dim filter As String = Nothing

        ' Empty text leaves the filter as Nothing, which clears it and shows every row again.
        If Me.EmployeeSearchTextBox.TextLength > 0 Then
            Dim num As Integer
            ' Text that parses as an integer is matched as a prefix of the social security number,
            ' e.g. "123" gives "SocialSecurityNo LIKE '123*'".
            If Integer.TryParse(Me.EmployeeSearchTextBox.Text, num) Then
                filter = String.Concat(TblF4807D.SocialSecurityNoColumn.ColumnName, " LIKE '", Me.EmployeeSearchTextBox.Text, "*'")
            Else
                ' A name matches anywhere in the text, e.g. "ANA" gives "Name LIKE '*ANA*'".
                ' Single quotes are doubled and *, %, [ and ] bracketed for the filter syntax.
                filter = String.Concat(TblF4807D.NameColumn.ColumnName, " LIKE '*", VALRENO.Utilities.Functions.EscapeLikeValue(Me.EmployeeSearchTextBox.Text), "*'")
            End If
        End If

        Me.TblF4807D_NoCorrBindingSource.Filter = filter
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub btnSelectAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelectAll.Click
        ' Acts on the whole table, so rows hidden by the search filter are ticked or cleared too.
        selectAllRecords = Not selectAllRecords
        For Each row As dsClientData.tblF4807D_NoCorrRow In Me.DsClientData.tblF4807D_NoCorr
            row.Selected = selectAllRecords
        Next
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' Mono leaves the last ticked box in the grid's edit: commit it to the row first.
        Me.TblPayeesDataGridView.EndEdit() : Me.TblF4807D_NoCorrBindingSource.EndEdit()

        Dim TblF4807D_NoCorr() As dsClientData.tblF4807D_NoCorrRow
        ' Queries the DataTable rather than the binding source, so selected rows hidden by the
        ' current filter are still corrected.
        TblF4807D_NoCorr = DsClientData.tblF4807D_NoCorr.Select("Selected=True")

        If TblF4807D_NoCorr.Length = 0 Then
            MsgBox(GetTextLanguage("You have no 4807Ds selected for correction.", "Seleccione la(s) 4807D que desea corregir."), MsgBoxStyle.Information, My.Settings.MsgBoxTitle)
            Exit Sub
        End If

        Dim QuestionResult As MsgBoxResult = MsgBox(GetTextLanguage("Do you wish to create corrections for the selected 4807Ds?", "Desea corregir la(s) 4807D seleccionada(s)?"), MsgBoxStyle.Question + MsgBoxStyle.YesNo, My.Settings.MsgBoxTitle)
        If QuestionResult = MsgBoxResult.Yes Then
            ' The bar runs from 0 to the number of selected rows in steps of 1; for example, three
            ' rows give three steps.
            Dim progBar As VALRENO.Utilities.ProgressBar = New VALRENO.Utilities.ProgressBar("Create 4807D Corrections", 0, TblF4807D_NoCorr.Length, 1)
            progBar.progressDesc = "Creating corrections...Please Wait"
            progBar.Show()

            For Each row In TblF4807D_NoCorr
                progBar.IncreaseProgress()
                Try
                    ' For each row, the fields are copied across, an empty string follows the
                    ' social security number, False is passed, and today's date goes in as a short
                    ' date string.
                    TblF4807DcTableAdapter.Insert(row.F4807DID, EntityID, row.Name, row.SocialSecurityNo, "", row.PayeeAddress1, row.PayeeAddress2, row.PayeeCity, row.PayeeState, row.PayeeZip, row.TypeOfBusiness, row.PayeeID, row.CustomerNo, row.Line01Acc, row.Line01Tot, row.Line01Int, row.Line02Acc, row.Line02Tot, row.Line02Int, row.Line03Acc, row.Line03Tot, row.Line03Int,
                     row.Line04Acc, row.Line04Tot, row.Line04Int, row.Line05Acc, row.Line05Tot, row.Line05Int, row.Line06Acc, row.Line06Tot, row.Line06Int, row.Line07Acc, row.Line07Tot, row.Line07Int, row.Line08Acc, row.Line08Tot, row.Line08Int, row.Line09Acc, row.Line09Tot, row.Line09Int, row.Line10Acc, row.Line10Tot, row.Line10Int, row.ControlNo, False, Date.Now.ToShortDateString)
                Catch ex As System.Exception
                    ' The first failed insert stops the loop and leaves the dialog open without an
                    ' OK result. Rows inserted before it are not removed here.
                    MyErrorHandler(ex)
                    progBar.Close()
                    Exit Sub
                End Try
            Next
            progBar.Close()
        Else
            Exit Sub
        End If

        ' OK is set only after every selected row has been inserted.
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub lnkViewDetails_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkViewDetails.LinkClicked
        ' The link text names the next action, so it is chosen from the state before the flip: the
        ' first click shows the columns and reads "Hide Details".
        If Not viewDetails Then
            If Not ENGLanguage Then
                Me.lnkViewDetails.Text = "Esconder Detalles"
            Else
                Me.lnkViewDetails.Text = "Hide Details"
            End If
        Else
            If Not ENGLanguage Then
                Me.lnkViewDetails.Text = "Ver Detalles"
            Else
                Me.lnkViewDetails.Text = "View Details"
            End If
        End If
        viewDetails = Not viewDetails

        ' The five address columns share one flag, so they always appear or hide together.
        Me.PayeeAddress1DataGridViewTextBoxColumn.Visible = viewDetails
        Me.PayeeAddress2DataGridViewTextBoxColumn.Visible = viewDetails
        Me.PayeeCityDataGridViewTextBoxColumn.Visible = viewDetails
        Me.PayeeStateDataGridViewTextBoxColumn.Visible = viewDetails
        Me.PayeeZipDataGridViewTextBoxColumn.Visible = viewDetails
    End Sub

    ''' <summary>
    ''' Picks the message text for the dialogs from ENGLanguage, so the message boxes appear in
    ''' Spanish only for non-English IEL returns.
    ''' </summary>
    Private Function GetTextLanguage(ByVal parEnglishText As String, ByVal parSpanishText As String) As String
        If ENGLanguage Then
            Return parEnglishText
        Else
            Return parSpanishText
        End If
    End Function
End Class
