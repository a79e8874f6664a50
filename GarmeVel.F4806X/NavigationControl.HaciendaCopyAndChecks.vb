' Prints the Hacienda copy of the forms ticked in FormsDataGridView, and holds field validators.
' Both print handlers take the same path: commit grid edits, then load each ticked form's report
' row through one adapter into the shared DsClientData.tblF4806X_rpt, and copy it into a private
' dsTemp. Next they sort that copy by the fields stored in tblSortSettings for the form type, add
' the entity's basic info, and pass dsTemp to Printpdf.PrintHaciendaCopy. Both handlers clear and
' refill the shared DsClientData tables, so those tables keep the last form and sort settings
' loaded. The validators are independent true/false checks on single values.
Imports VALRENO.Utilities
Imports System.Data.OleDb

Imports System.Drawing.Printing
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports System.IO


Partial Public Class NavigationControl
    Inherits System.Windows.Forms.UserControl

    Private Enum ImportSourceEnum
        Excel
        Other
    End Enum

    Private Sub PrintHaciendasCopyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintHaciendasCopyToolStripMenuItem.Click, PrintHaciendasCopyToolStripMenuItem2.Click

        ' The limit counts every row in the grid, ticked or not, so six rows block printing even
        ' if only one is selected.
        If FormsDataGridView.Rows.Count > 5 Then
            MsgBox("You have more return that the Deparment of the Treasury allow to print on originals." & vbCr & _
                   "Use Electronic Filling instead of this option for submit your returns.", MsgBoxStyle.Critical, My.Settings.MsgBoxTitle)
            Exit Sub
        End If
        ' Commits a pending cell edit so a checkbox the user just ticked is already in
        ' optSelected's value when the loop reads it.
        FormsDataGridView.EndEdit()

        Dim Report = New Printpdf
        Dim dsTemp As New dsClientData
        ' Constraint checking is off so rows imported one by one, and the basic-info fill later,
        ' go into dsTemp without the typed dataset's constraints being enforced.
        dsTemp.EnforceConstraints = False
        Dim selectctr As Integer

        selectctr = 0

        Dim pb As New VALRENO.Utilities.ProgressBar(GetTextLanguage("Preparing for Print", "Preparando para impresion"), 0, 100, 1)
        ' There are five fixed IncreaseProgress calls plus one per grid row, so the bar ends full;
        ' with 3 rows the maximum is 8.
        pb.progressMax = 5 + FormsDataGridView.Rows.Count
        pb.Show()
        Try

        pb.IncreaseProgress()

        Dim tmptabl As New dsClientDataTableAdapters.tblF4806X_rptTableAdapter
        tmptabl.Connection = Connection
        pb.IncreaseProgress()
        For Each row As DataGridViewRow In FormsDataGridView.Rows
            pb.IncreaseProgress()
            If row.Cells(optSelected.Index).Value = True Then
                ' Form types "2", "3", "5" and "X" load through FillByFormID; any other type loads
                ' through FillCorrByFormID.
                If cmbFormType.SelectedValue = "2" Or cmbFormType.SelectedValue = "3" Or cmbFormType.SelectedValue = "5" Or cmbFormType.SelectedValue = "X" Then
                    tmptabl.FillByFormID(DsClientData.tblF4806X_rpt, row.Cells(F4806XID.Index).Value)
                Else
                    tmptabl.FillCorrByFormID(DsClientData.tblF4806X_rpt, row.Cells(F4806XID.Index).Value)
                End If
                ' Takes row 0 of the shared table as the form just filled, so the fill must leave
                ' that form's row first.
                dsTemp.tblF4806X_rpt.ImportRow(DsClientData.tblF4806X_rpt.Rows.Item(0))
                selectctr = selectctr + 1
            End If
        Next

        pb.IncreaseProgress()
        ' If no row was ticked, no report is built and the user gets a message instead.
        If selectctr > 0 Then
            Dim dvwTemp = New DataView(dsTemp.Tables("tblF4806X_rpt"))

            ' The settings are filtered by form name and ordered by SortOrder, so the fields join
            ' the sort expression in their saved order.
            Dim daSortSettings As New OleDbDataAdapter("SELECT * FROM tblSortSettings WHERE TableName=? ORDER BY SortOrder", Connection)
            ' The form's name ("480.6A" for 480.6A and its corrections), under which the settings save the sort and the payee's copy reads it.
            daSortSettings.SelectCommand.Parameters.AddWithValue("@TableName", Strings.Left(cmbFormType.Text, 6))
            Dim strSortExpression As String = ""
            DsClientData.tblSortSettings.Clear()
            daSortSettings.Fill(DsClientData.tblSortSettings)
            pb.IncreaseProgress()
            If DsClientData.tblSortSettings.Rows.Count > 0 Then
                Dim srtrow As dsClientData.tblSortSettingsRow
                For Each srtrow In DsClientData.tblSortSettings.Rows
                    strSortExpression = strSortExpression & srtrow.FieldName & ", "
                Next
                ' Cuts the trailing ", " left by the loop; the fields LastName and FirstName build
                ' "LastName, FirstName, " and end as "LastName, FirstName".
                strSortExpression = strSortExpression.Substring(0, strSortExpression.Length - 2)
                dvwTemp.Sort = strSortExpression
            Else
                ' With no saved settings the copy is sorted by SocialSecurityNo.
                strSortExpression = "SocialSecurityNo"
                dvwTemp.Sort = strSortExpression
            End If

            Try
                ' The sorted view is written out and read back so the table's own rows sit in the
                ' saved sort order, which the report reads. If the write fails the table keeps its
                ' rows as they are; if the read fails the sorted rows are taken from the in-memory
                ' copy. The delete below swallows its own error.
                Dim sortedTable As DataTable = dvwTemp.ToTable
                sortedTable.WriteXml(ApplicationDataPath & "\tmpxml.xml")
                dsTemp.Tables("tblF4806X_rpt").Clear()
                Try
                    dsTemp.Tables("tblF4806X_rpt").ReadXml(ApplicationDataPath & "\tmpxml.xml")
                Catch
                    dsTemp.Tables("tblF4806X_rpt").Clear()
                    For Each sortedRow As DataRow In sortedTable.Rows
                        dsTemp.Tables("tblF4806X_rpt").ImportRow(sortedRow)
                    Next
                End Try
            Catch
            End Try
            Try
                File.Delete(ApplicationDataPath & "\tmpxml.xml")
            Catch
            End Try


            ' Adds the entity's basic info to dsTemp, so the report gets the payee rows and the
            ' entity data from one dataset.
            Dim ta1ben As New dsClientDataTableAdapters.tblBasicInfoTableAdapter
            ta1ben.Connection = Connection
            ta1ben.Fill(dsTemp.tblBasicInfo, EntityID)
            ' The form type's value is passed along, so the report can differ by form type.
            Report.PrintHaciendaCopy(dsTemp, cmbFormType.SelectedValue)
            pb.IncreaseProgress()
            pb.Close()
        Else
            pb.Close()
            MsgBox(GetTextLanguage("Please select at least one form to print", "Seleccione al menos una forma para imprimir"), MsgBoxStyle.Critical, My.Settings.MsgBoxTitle)
        End If
        Catch
            pb.Close()
            Throw
        End Try


    End Sub

    ''' <summary>
    ''' Same flow as the handler above but with no five-row limit, and on any host other than IEL
    ''' each copied row is flagged as e-filed.
    ''' </summary>
    Private Sub PrintHaciendasCopyToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintHaciendasCopyToolStripMenuItem1.Click
        FormsDataGridView.EndEdit()
        Dim Report = New Printpdf
        Dim dsTemp As New dsClientData
        dsTemp.EnforceConstraints = False
        Dim selectctr As Integer

        selectctr = 0
        Dim pb As New VALRENO.Utilities.ProgressBar(GetTextLanguage("Preparing for Print", "Preparando para impresion"), 0, 100, 1)
        pb.progressMax = 5 + FormsDataGridView.Rows.Count
        pb.Show()
        Try
        pb.IncreaseProgress()
        Dim tmptabl As New dsClientDataTableAdapters.tblF4806X_rptTableAdapter
        tmptabl.Connection = Connection
        pb.IncreaseProgress()
        For Each row As DataGridViewRow In FormsDataGridView.Rows
            pb.IncreaseProgress()
            If row.Cells(optSelected.Index).Value = True Then
                If cmbFormType.SelectedValue = "2" Or cmbFormType.SelectedValue = "3" Or cmbFormType.SelectedValue = "5" Or cmbFormType.SelectedValue = "X" Then
                    tmptabl.FillByFormID(DsClientData.tblF4806X_rpt, row.Cells(F4806XID.Index).Value)
                Else
                    tmptabl.FillCorrByFormID(DsClientData.tblF4806X_rpt, row.Cells(F4806XID.Index).Value)
                End If
                If MyHostType <> ReturnType.IEL Then
                    ' The flag is set on the shared table's row before ImportRow, so the copy in
                    ' dsTemp carries it.
                    DsClientData.tblF4806X_rpt(0).EFiled = True
                End If
                dsTemp.tblF4806X_rpt.ImportRow(DsClientData.tblF4806X_rpt.Rows.Item(0))
                selectctr = selectctr + 1
            End If
        Next
        pb.IncreaseProgress()
        If selectctr > 0 Then
            Dim dvwTemp = New DataView(dsTemp.Tables("tblF4806X_rpt"))

            Dim daSortSettings As New OleDbDataAdapter("SELECT * FROM tblSortSettings WHERE TableName=? ORDER BY SortOrder", Connection)
            daSortSettings.SelectCommand.Parameters.AddWithValue("@TableName", Strings.Left(cmbFormType.Text, 6))
            Dim strSortExpression As String = ""
            DsClientData.tblSortSettings.Clear()
            daSortSettings.Fill(DsClientData.tblSortSettings)
            pb.IncreaseProgress()
            If DsClientData.tblSortSettings.Rows.Count > 0 Then
                Dim srtrow As dsClientData.tblSortSettingsRow
                For Each srtrow In DsClientData.tblSortSettings.Rows
                    strSortExpression = strSortExpression & srtrow.FieldName & ", "
                Next
                strSortExpression = strSortExpression.Substring(0, strSortExpression.Length - 2)
                dvwTemp.Sort = strSortExpression
            Else
                strSortExpression = "SocialSecurityNo"
                dvwTemp.Sort = strSortExpression
            End If

            Try
                Dim sortedTable As DataTable = dvwTemp.ToTable
                sortedTable.WriteXml(ApplicationDataPath & "\tmpxml.xml")
                dsTemp.Tables("tblF4806X_rpt").Clear()
                Try
                    dsTemp.Tables("tblF4806X_rpt").ReadXml(ApplicationDataPath & "\tmpxml.xml")
                Catch
                    dsTemp.Tables("tblF4806X_rpt").Clear()
                    For Each sortedRow As DataRow In sortedTable.Rows
                        dsTemp.Tables("tblF4806X_rpt").ImportRow(sortedRow)
                    Next
                End Try
            Catch
            End Try
            Try
                File.Delete(ApplicationDataPath & "\tmpxml.xml")
            Catch
            End Try

            Dim ta1ben As New dsClientDataTableAdapters.tblBasicInfoTableAdapter
            ta1ben.Connection = Connection
            ta1ben.Fill(dsTemp.tblBasicInfo, EntityID)
            Report.PrintHaciendaCopy(dsTemp, cmbFormType.SelectedValue)
            pb.IncreaseProgress()
            pb.Close()
        Else
            pb.Close()
            MsgBox(GetTextLanguage("Please select at least one form to print", "Seleccione al menos una forma a imprimir"), MsgBoxStyle.Critical, My.Settings.MsgBoxTitle)
        End If
        Catch
            pb.Close()
            Throw
        End Try

    End Sub

    Private Sub NavigationControl_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' An IEL host that opens with an empty grid gets one blank payee row to start from.
        If MyHostType = ReturnType.IEL Then
            If FormsDataGridView.RowCount = 0 Then
                AddBlankPayee()
            End If
        End If
    End Sub

    Private Function ValidSSN(ByVal SSN As String) As Boolean
        ' Rejects the number when Utilities reports its full length as a repeated digit or a
        ' consecutive run; anything else is accepted.
        If Utilities.IsRepetitiveNumber(SSN, SSN.Length) Or Utilities.IsConsecutiveNumber(SSN, SSN.Length) Then
            Return False
        End If
        Return True
    End Function

    Private Function ValidZipCode(ByVal Zip As String) As Boolean
        Dim i, intLen As Integer

        intLen = Zip.Length
        ' Mid is 1-based, so i runs from 1 to the length; one character that is not a digit
        ' rejects the ZIP.
        For i = 1 To intLen
            If IsNumeric(Mid(Zip, i, 1)) = False Then
                Return False
            End If
        Next
        Select Case Zip
            ' Numeric values that pass the digit check but are in this list are still rejected.
            Case "11111", "22222", "33333", "44444", "55555", "66666", "77777", "88888", "99999", "00000", "12345", "111111111", "222222222", "333333333", "444444444", "555555555", "666666666", "777777777", "888888888", "999999999", "000000000", "123456789", "012345678"
                Return False  'Repetitive Numbers and/or not real Zip Codes
        End Select
        ' Parsed as (Length = 5) = False And (Length = 9) = False, so only 5 or 9 digits pass.
        ' "00901" passes, "0090" fails, and an empty string fails here with length 0.
        If Zip.Trim.Length = 5 = False And Zip.Trim.Length = 9 = False Then
            Return False
        End If

        Return True
    End Function

    Private Function ValidState(ByVal State As String) As Boolean
        ' The code must be exactly two characters after trimming, and no character may be a digit;
        ' "PR" passes, "P1" fails.
        If State.Trim.Length <> 2 Then
            Return False
        End If
        Dim Letra As Char
        For Each Letra In State
            If IsNumeric(Letra) = True Then
                Return False
            End If
        Next
        Return True
    End Function
    Private Function ValidCity(ByVal City As String) As Boolean
        ' A city needs at least four characters after trimming and no digits; "Ponce" passes,
        ' "Rio" fails on length.
        If City.Trim.Length < 4 Then
            Return False
        End If
        Dim Letra As Char
        For Each Letra In City
            If IsNumeric(Letra) = True Then
                Return False
            End If
        Next
        Return True
    End Function


    Private Function ValidAmount4806D(ByVal Amount As Decimal) As Boolean

        ' Only amounts strictly between 0 and 1 fail: 0.50 is rejected, while 0, 1.00 and negative
        ' amounts pass.
        If Amount > 0 And Amount < 1 Then
            Return False
        End If
        Return True
    End Function

    Private Function ValidCheckLine8(ByVal check As Boolean, ByVal LineAmount As Decimal)

        ' And binds tighter than Or, so the pair fails when the box is clear with an amount above
        ' 0, or ticked with an amount of exactly 0. Ticked with 25 passes, clear with 25 fails,
        ' ticked with a negative amount passes.
        If check = False And LineAmount > 0 Or check = True And LineAmount = 0 Then
            Return False
        End If
        Return True
    End Function

    Private Function ValidCheckLine9(ByVal check As Boolean, ByVal LineAmount As Decimal)

        ' Same rule as ValidCheckLine8: the checkbox and the line amount must agree.
        If check = False And LineAmount > 0 Or check = True And LineAmount = 0 Then
            Return False
        End If
        Return True
    End Function

End Class
