' Prints the forms ticked in the grid and filters the grid by form type and search text. The print
' handler loads each ticked form's report row by ID into a fresh dataset and sorts the rows by the
' fields stored in tblSortSettings for the form's table name. It then adds the entity's basic info
' and passes the dataset and form type code to Printpdf. The search and form type handlers build
' the same binding source filter: original type codes match OrigAmend 1, and codes ending in "c"
' match their first character with OrigAmend 2. The form type handler also swaps the original and
' correction toolbar buttons unless the host type is IEL.
Imports GarmeVel.dsClientData
Imports System.IO
Imports System.Data.OleDb

Partial Public Class NavigationControl
    Inherits System.Windows.Forms.UserControl


    Private Sub btnPrint_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnPrint.Click, PrintPayeesCopyToolStripMenuItem.Click

        ' Commits any pending cell edit so the optSelected values read below include the latest
        ' checkbox click.
        FormsDataGridView.EndEdit()
        Dim progress As New VALRENO.Utilities.ProgressBar(GetTextLanguage("Preparing for Print", "Preparando para imprimir"), 0, 100, 1)
        ' There is one increment per grid row plus five fixed steps, so three rows give a maximum
        ' of 8 and the bar ends full.
        progress.progressMax = 5 + FormsDataGridView.Rows.Count
        progress.Show()
        Try
        Dim pdfPrint As New Printpdf
        Dim objds As New dsClientData
        ' Constraints are not enforced on objds while report rows and basic info are loaded into
        ' it.
        objds.EnforceConstraints = False
        Dim intSelection As Integer = 0
        progress.IncreaseProgress()
        Dim objdatatable As New dsClientDataTableAdapters.tblF4806X_rptTableAdapter
        objdatatable.Connection = Connection
        progress.IncreaseProgress()

        For Each objrow As DataGridViewRow In FormsDataGridView.Rows
            progress.IncreaseProgress()

            If CBool(objrow.Cells(Me.optSelected.Index).Value) Then
                ' Original type codes load through FillByFormID and correction codes through
                ' FillCorrByFormID.
                If cmbFormType.SelectedValue = "2" Or cmbFormType.SelectedValue = "3" Or cmbFormType.SelectedValue = "5" Or cmbFormType.SelectedValue = "X" Then
                    objdatatable.FillByFormID(DsClientData.tblF4806X_rpt, CInt(objrow.Cells(Me.F4806XID.Index).Value))
                Else
                    objdatatable.FillCorrByFormID(DsClientData.tblF4806X_rpt, CInt(objrow.Cells(Me.F4806XID.Index).Value))
                End If

                ' Row 0 of the shared table is taken as the form just filled. The EFiled flag is
                ' set there, before the copy, so the imported row carries it.
                If MyHostType <> ReturnType.IEL Then
                    DsClientData.tblF4806X_rpt(0).EFiled = True
                End If

                objds.tblF4806X_rpt.ImportRow(DsClientData.tblF4806X_rpt.Rows(0))
                intSelection += 1

            End If
        Next
        progress.IncreaseProgress()

        ' When no row is ticked, nothing is printed and only the message is shown.
        If intSelection > 0 Then
            Dim strsortfield As String
            Dim strtablename As String = ""
            ' Maps each form code and its "c" variant to the table name key in tblSortSettings,
            ' for example "3c" to "480.6B". Any other code leaves the key empty.
            If (cmbFormType.SelectedValue = "2") Or (cmbFormType.SelectedValue = "2c") Then
                strtablename = "480.6A"
            ElseIf (cmbFormType.SelectedValue = "3") Or (cmbFormType.SelectedValue = "3c") Then
                strtablename = "480.6B"
            ElseIf (cmbFormType.SelectedValue = "5") Or (cmbFormType.SelectedValue = "5c") Then
                strtablename = "480.6C"
            ElseIf (cmbFormType.SelectedValue = "X") Or (cmbFormType.SelectedValue = "Xc") Then
                strtablename = "480.6D"
            End If
            ' OleDb binds "?" by position, so the order of added parameters matters and their
            ' names do not.
            Dim dadatasort As New OleDbDataAdapter("SELECT * FROM tblSortSettings WHERE TableName=? ORDER BY SortOrder", Connection)
            dadatasort.SelectCommand.Parameters.AddWithValue("TableName", strtablename)
            Dim objview As New DataView(objds.tblF4806X_rpt)

            strsortfield = ""

            ' Cleared first so settings from an earlier print do not add to this table name's
            ' fields.
            Me.DsClientData.tblSortSettings.Clear()
            dadatasort.Fill(Me.DsClientData.tblSortSettings)
            progress.IncreaseProgress()

            ' FieldName values "Name" and "SocialSecurityNo" build "Name, SocialSecurityNo, ",
            ' which the trim turns into "Name, SocialSecurityNo". Each name must be a column of
            ' tblF4806X_rpt, or setting Sort throws.
            If DsClientData.tblSortSettings.Rows.Count > 0 Then
                For Each objrow As dsClientData.tblSortSettingsRow In DsClientData.tblSortSettings.Rows
                    strsortfield &= objrow.FieldName & ", "
                Next
                strsortfield = strsortfield.Substring(0, strsortfield.Length - 2)
                objview.Sort = strsortfield
            Else
                strsortfield = "SocialSecurityNo"
                objview.Sort = strsortfield
            End If

            Try
                ' The sorted view is written to a temporary file and read back into the cleared
                ' table, so the report receives the rows in sort order. If the write fails the
                ' table keeps its rows as they are; if the read fails the sorted rows are taken
                ' from the in-memory copy. The delete ignores its errors.
                Dim sortedTable As DataTable = objview.ToTable
                sortedTable.WriteXml(ApplicationDataPath & "\tmpxml.xml")

                objds.tblF4806X_rpt.Clear()
                Try
                    objds.tblF4806X_rpt.ReadXml(ApplicationDataPath & "\tmpxml.xml")
                Catch
                    objds.tblF4806X_rpt.Clear()
                    For Each sortedRow As DataRow In sortedTable.Rows
                        objds.tblF4806X_rpt.ImportRow(sortedRow)
                    Next
                End Try
            Catch

            End Try

            Try
                File.Delete(ApplicationDataPath & "\tmpxml.xml")
            Catch

            End Try


            ' Basic info for EntityID is loaded into the same dataset, so the report receives both
            ' tables together.
            Dim adapter As New dsClientDataTableAdapters.tblBasicInfoTableAdapter
            adapter.Connection = Connection
            adapter.Fill(objds.tblBasicInfo, EntityID)

            pdfPrint.Print(objds, CType(Me.cmbFormType.SelectedValue, String))
            progress.IncreaseProgress()
            progress.Close()
        Else
            progress.Close()
            MsgBox(GetTextLanguage("Please select at least one form to print.", "Seleccione al menos una forma para imprimir."), MsgBoxStyle.Critical, My.Settings.MsgBoxTitle)
        End If
        Catch
            progress.Close()
            Throw
        End Try

    End Sub

    Private Sub PictureBox2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        LoadData()
    End Sub

    Private Sub EmployeeSearchTextBox_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles EmployeeSearchTextBox.KeyUp
        ' This table is used only for its column names in the filter.
        Dim present As New dsClientData.tblF4806XGridViewDataTable
        Dim strFilter As String
        Dim Int As Integer
        ' Builds the same type filter as cmbFormType_SelectedIndexChanged. For "3c" it matches
        ' type '3' with OrigAmend 2.
        If cmbFormType.SelectedValue = "2" Or cmbFormType.SelectedValue = "3" Or cmbFormType.SelectedValue = "5" Or cmbFormType.SelectedValue = "X" Then
            strFilter = DsClientData.tblF4806XGridView.F4806XTypeColumn.ColumnName & "='" & cmbFormType.SelectedValue & "' And " & DsClientData.tblF4806XGridView.OrigAmendColumn.ColumnName & "=1"
        Else
            strFilter = DsClientData.tblF4806XGridView.F4806XTypeColumn.ColumnName & "='" & cmbFormType.SelectedValue.ToString.Substring(0, 1) & "' And " & DsClientData.tblF4806XGridView.OrigAmendColumn.ColumnName & "=2"
        End If
        If Me.EmployeeSearchTextBox.TextLength > 0 Then
            strFilter &= " AND "
            ' Numeric text matches the start of the social security number, so "12" gives LIKE
            ' '12*'. Other text matches anywhere in the name, with quotes doubled and the
            ' characters LIKE reads as wildcards or brackets taken literally.
            If Integer.TryParse(EmployeeSearchTextBox.Text, Int) Then
                strFilter &= present.SocialSecurityNoColumn.ColumnName & " LIKE '" & EmployeeSearchTextBox.Text & "*'"
            Else
                strFilter &= present.NameColumn.ColumnName & " LIKE '*" & VALRENO.Utilities.Functions.EscapeLikeValue(EmployeeSearchTextBox.Text) & "*'"
            End If
        End If
        With Me.TblF4806XGridViewBindingSource
            ' Setting Filter on every key release re-filters the grid as the user types.
            .Filter = strFilter
        End With

    End Sub

    Private Sub cmbFormType_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbFormType.SelectedIndexChanged

        ' The caption is set before the Nothing check. Any value not listed shows the generic
        ' "480.6X" caption.
        Select Case cmbFormType.SelectedValue
            Case "2"
                NavigateBarCaption1.Caption = "Form 480.6A"
            Case "3"
                NavigateBarCaption1.Caption = "Form 480.6B"
            Case "5"
                NavigateBarCaption1.Caption = "Form 480.6C"
            Case "X"
                NavigateBarCaption1.Caption = "Form 480.6D"
            Case "2c"
                NavigateBarCaption1.Caption = "Form 480.6Ac"
            Case "3c"
                NavigateBarCaption1.Caption = "Form 480.6Bc"
            Case "5c"
                NavigateBarCaption1.Caption = "Form 480.6Cc"
            Case "Xc"
                NavigateBarCaption1.Caption = "Form 480.6Dc"
            Case Else
                NavigateBarCaption1.Caption = "Form 480.6X"
        End Select

        ' Stops before the filter is built, since the correction branch calls ToString and
        ' Substring on the value.
        If Me.cmbFormType.SelectedValue Is Nothing Then Exit Sub
        If cmbFormType.SelectedValue = "2" Or cmbFormType.SelectedValue = "3" Or cmbFormType.SelectedValue = "5" Or cmbFormType.SelectedValue = "X" Then
            Me.TblF4806XGridViewBindingSource.Filter = DsClientData.tblF4806XGridView.F4806XTypeColumn.ColumnName & "='" & cmbFormType.SelectedValue & "' And " & DsClientData.tblF4806XGridView.OrigAmendColumn.ColumnName & "=1"

            ' Under IEL the toolbar button visibility is left unchanged.
            If MyHostType <> ReturnType.IEL Then
                AddSplitButton1.Visible = True
                ImportSplitButton2.Visible = True
                ToolStripSplitButton1.Visible = True
                DeleteToolStripSplitButton2.Visible = True
                AddCorrToolStripButton1.Visible = False
                btnDeleteCorr.Visible = False
                ToolsCorr.Visible = False
            End If
        Else
            With Me.TblF4806XGridViewBindingSource
                ' Substring(0, 1) drops the trailing "c", so the correction filter uses the base
                ' type code.
                .Filter = DsClientData.tblF4806XGridView.F4806XTypeColumn.ColumnName & "='" & cmbFormType.SelectedValue.ToString.Substring(0, 1) & "' And " & DsClientData.tblF4806XGridView.OrigAmendColumn.ColumnName & "=2"

            End With
            If MyHostType <> ReturnType.IEL Then
                AddSplitButton1.Visible = False
                ImportSplitButton2.Visible = False
                ToolStripSplitButton1.Visible = False
                DeleteToolStripSplitButton2.Visible = False
                AddCorrToolStripButton1.Visible = True
                btnDeleteCorr.Visible = True
                ToolsCorr.Visible = True

            End If

        End If

    End Sub

End Class
