' Exports the current return's records into a copy of an Excel workbook template, one worksheet
' per record group. The constructor takes a database connection and entity identifier from the
' return object. The export button gets a target path from SaveDialogFile, deletes any file
' already there, then calls ExportToExcel. That method copies the template over the target, then
' for sheets F4806A, F4806B, F4806C and F4806D in turn it fills a table adapter from the stored
' connection, filters the rows through a DataView and inserts each row into the sheet over a Jet
' OLE DB connection to the copied file. The optTypeOfExport selection picks the adapter and fill
' method, and txtLike supplies an optional payee-code filter.
Option Explicit On

Imports System.Data.OleDb
Imports System.IO

Public Class frmExport

    Dim TaxReturn As Object
    ''' <summary>
    ''' Connection to the return's data file, read in New and assigned to both table adapters in
    ''' ExportToExcel, so every fill reads from the same file.
    ''' </summary>
    Dim Connection As OleDbConnection
    ''' <summary>
    ''' Entity identifier of the return, passed to every Fill call to limit rows to that entity; the
    ''' FillAmendedOnly calls do not take it.
    ''' </summary>
    Dim EntityID As Integer

    ''' <summary>
    ''' Expects theTaxReturn to be an instance of the class that matches MyHostType; an incompatible
    ''' object makes the implicit conversion throw InvalidCastException here, before the form can be
    ''' used.
    ''' </summary>
    Public Sub New(ByVal theTaxReturn As Object)

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        TaxReturn = theTaxReturn

        ' The host type decides which class theTaxReturn is cast to: an AnnualTaxReturn, an
        ' IELTaxReturn or, from any other host, an InformativeTaxReturn.
        If MyHostType = ReturnType.ANNUAL Then
            Dim TR As AnnualTaxReturn
            TR = theTaxReturn
            Connection = TR.FileConnection
            EntityID = TR.EntityID
        ElseIf MyHostType = ReturnType.IEL Then
            Dim TR As IELTaxReturn = theTaxReturn
            Connection = TR.FileConnection
            EntityID = TR.EntityID
        Else
            Dim TR As InformativeTaxReturn
            TR = theTaxReturn
            Connection = TR.FileConnection
            EntityID = TR.EntityID
        End If

    End Sub

    Private Sub btnExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExport.Click
        Dim ext As String, filt As String, title As String, fileName As String, igFilters As String
        Dim result As Boolean

        title = "Form 480.6X Export"
        igFilters = ""
        ext = ".xls"
        filt = "Microsoft Excel Worksheet (*.xls)|*.xls"
        ' SaveDialogFile returns an empty string when the dialog is cancelled, so the length check
        ' below skips the whole export in that case.
        fileName = SaveDialogFile(title, ext, filt)

        Try
            If fileName.Length > 0 Then
                Try
                    ' A failure to delete the old file is ignored; ExportToExcel later copies the
                    ' template over this path with overwrite enabled.
                    File.Delete(fileName)
                Catch ex As Exception

                End Try

                ' ExportToExcel returns False only when the template copy fails, and it has
                ' already shown a message then; exceptions such as a failed Open of the workbook
                ' connection propagate to the outer Catch and reach ErrorHandler.
                result = ExportToExcel(fileName)

                If result = True Then

                    MsgBox("Finished Exporting Report to " & fileName & ".", MsgBoxStyle.Information, My.Settings.MsgBoxTitle)

                End If

            End If
        Catch ex As Exception
            ErrorHandler(ex)
        End Try

    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click

        ' Setting DialogResult closes the form when it was opened with ShowDialog, and the caller
        ' sees OK.
        Me.DialogResult = Windows.Forms.DialogResult.OK

    End Sub

    ''' <summary>
    ''' No return type is declared, so the result is an Object holding either the chosen full path
    ''' or an empty string on cancel; the dialog starts in the user's Documents folder.
    ''' </summary>
    Function SaveDialogFile(ByVal TitleBaras As String, ByVal FileExt As String, ByVal OptionalFilters As String)

        Dim DialogSave As New SaveFileDialog()

        ' Default file extension
        DialogSave.DefaultExt = FileExt

        ' Initial directory
        DialogSave.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments

        ' The filter uses the dialog's "description|pattern" pairs, for example "Microsoft Excel
        ' Worksheet (*.xls)|*.xls".
        DialogSave.Filter = OptionalFilters

        ' Dialog title
        DialogSave.Title = TitleBaras

        ' Show dialog
        If DialogSave.ShowDialog = Windows.Forms.DialogResult.OK Then
            Return DialogSave.FileName

        Else
            Return ""

        End If

    End Function

    ''' <summary>
    ''' Writes the four sheets in a fixed order, each with its own fetch, its own workbook
    ''' connection and its own reader. The copied template must already contain each sheet with a
    ''' header row whose names match the fetched column names, because the INSERT statements refer
    ''' to columns by those names. Returns True after the last sheet even if single row inserts
    ''' failed.
    ''' </summary>
    Private Function ExportToExcel(ByVal SaveTo As String) As Boolean

        Dim RowFilter As String = ""

        Dim taColumns As GarmeVel.dsClientDataTableAdapters.tblExportWithAmendedTableAdapter

        Dim dtTemp As DataTable
        Dim drTemp As DataRow

        Dim tempDrv As DataView

        Dim dr As DataTableReader
        Dim connx As OleDbConnection
        Dim sCmd As String

        Dim Connect As String

        Dim sheetName As String
        ' Template workbook name, resolved against the application folder when the template is
        ' copied below.
        Dim templateFiles As String = "ExportF4806X.xls"

        Dim dtE1 As GarmeVel.dsClientDataTableAdapters.tblExportF4806XTableAdapter
        Dim ds As dsClientData

        taColumns = New GarmeVel.dsClientDataTableAdapters.tblExportWithAmendedTableAdapter
        dtE1 = New GarmeVel.dsClientDataTableAdapters.tblExportF4806XTableAdapter

        ' One typed dataset serves all four sheets; each section fills one of its tables again and
        ' then builds a new view over it.
        ds = New dsClientData

        dtE1.Connection = Connection
        taColumns.Connection = Connection

        '''''''''''''''''''''''''''''''''''
        '''''''''''''''''''''''''''''''''''
        '' Sheet F4806A
        '''''''''''''''''''''''''''''''''''
        '''''''''''''''''''''''''''''''''''

        sheetName = "F4806A"
        RowFilter = ""

        ' Selection "2" fills the amended-aware table for this entity, "3" fills it through
        ' FillAmendedOnly with no entity argument, and any other value uses the plain export
        ' adapter. The second fill argument is the per-sheet code ("2" here, then "3", "5" and "X"
        ' for the later sheets).
        If optTypeOfExport.SelectedValue = "2" Then

            taColumns.Fill(ds.tblExportWithAmended, EntityID, "2")
            tempDrv = New DataView(ds.tblExportWithAmended)

        ElseIf optTypeOfExport.SelectedValue = "3" Then

            taColumns.FillAmendedOnly(ds.tblExportWithAmended, "2")
            tempDrv = New DataView(ds.tblExportWithAmended)

        Else

            dtE1.Fill(ds.tblExportF4806X, EntityID, "2")
            tempDrv = New DataView(ds.tblExportF4806X)

        End If

        ' RowFilter is always empty at this point, so the Else branch builds the filter. The
        ' asterisks on both sides make it a contains match: text ABC keeps rows whose PayeeCode
        ' has ABC anywhere in it, after the value has passed through EscapeLikeValue.
        If txtLike.Text.Length > 0 Then

            If RowFilter.Length > 0 Then
                RowFilter = RowFilter & " AND PayeeCode LIKE '*" & VALRENO.Utilities.Functions.EscapeLikeValue(txtLike.Text) & "*'"

            Else

                RowFilter = RowFilter & "PayeeCode LIKE '*" & VALRENO.Utilities.Functions.EscapeLikeValue(txtLike.Text) & "*'"

            End If

        End If

        ' An empty RowFilter leaves the view unfiltered, so every fetched row is exported.
        tempDrv.RowFilter = RowFilter

        ' ToTable copies only the rows that pass the filter; the reader walks that copy, and its
        ' schema later supplies the column list for the INSERT statement.
        dr = tempDrv.ToTable.CreateDataReader

        Try

            If MyHostType = ReturnType.ANNUAL Then
                ' In the annual host the template comes from the folder found by replacing the
                ' last "ANN" in ApplicationPath with "INFO".
                File.Copy(VALRENO.Utilities.Functions.ReplaceLastANN(ApplicationPath, "INFO") & "\" & templateFiles, SaveTo, True)
            Else
                ' Outside the annual host the template is read straight from ApplicationPath.
                File.Copy(ApplicationPath & "\" & templateFiles, SaveTo, True)
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
            dr.Close()
            Return False
        End Try

        connx = New OleDbConnection

        Connect = "Excel 8.0"
        ' For SaveTo C:\out.xls this gives Provider=Microsoft.Jet.OLEDB.4.0;Data Source=
        ' C:\out.xls; Extended Properties="Excel 8.0;HDR=YES". Excel 8.0 selects the .xls format,
        ' and HDR=YES makes the first sheet row act as the column names.
        Connect = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source= " & SaveTo & "; Extended Properties=""" & _
            Connect & ";HDR=YES"""
        connx.ConnectionString = Connect
        connx.Open()

        ' Builds a statement such as INSERT INTO [F4806A$] (PayeeCode,Amount) VALUES
        ' (@PayeeCode,@Amount); the $ suffix addresses the worksheet as a table.
        sCmd = "INSERT INTO [" & sheetName & "$] ("

        dtTemp = dr.GetSchemaTable()

        For Each drTemp In dtTemp.Rows
            sCmd = sCmd & drTemp.Item("ColumnName")
            sCmd = sCmd & ","
        Next

        ' Left drops the trailing comma left by the loop before the list is closed.
        sCmd = Microsoft.VisualBasic.Left(sCmd, sCmd.Length - 1) & ") VALUES ("

        For Each drTemp In dtTemp.Rows

            sCmd = sCmd & "@"
            sCmd = sCmd & drTemp.Item("ColumnName")
            sCmd = sCmd & ","

        Next

        sCmd = Microsoft.VisualBasic.Left(sCmd.ToString, sCmd.Length - 1) & ")"

        ' A new command is built for each row, with one parameter per column in schema order. OLE
        ' DB binds parameters by position, so this loop and the VALUES list must walk dtTemp.Rows
        ' in the same order.
        While dr.Read

            Dim cmd As OleDbCommand

            cmd = New OleDbCommand(sCmd, connx)

            For Each drTemp In dtTemp.Rows

                Dim param As New OleDbParameter

                Dim curfldval As Object

                curfldval = dr(drTemp.Item("ColumnName"))
                param.ParameterName = "@" & drTemp.Item("ColumnName")

                ' Decimal values go out as Currency so the cell receives a number. Every other
                ' value, including integers, dates and DBNull, is sent as VarChar.
                If TypeOf curfldval Is Decimal Then
                    param.OleDbType = OleDbType.Currency

                Else
                    param.OleDbType = OleDbType.VarChar

                End If

                param.Value = curfldval

                cmd.Parameters.Add(param)

            Next

            ' A failed insert shows its message and the loop moves on to the next row, so one bad
            ' row does not stop the sheet.
            Try
                cmd.ExecuteNonQuery()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

            cmd.Dispose()

        End While

        ' The reader and the workbook connection are released before the next sheet opens a fresh
        ' connection to the same file.
        dr.Close()
        connx.Close()
        dr.Dispose()
        connx.Dispose()

        '''''''''''''''''''''''''''''''''''
        '''''''''''''''''''''''''''''''''''
        '' Sheet F4806B
        '''''''''''''''''''''''''''''''''''
        '''''''''''''''''''''''''''''''''''

        sheetName = "F4806B"

        tempDrv = Nothing
        RowFilter = ""

        ' Same fetch choice as for F4806A, with sheet code "3".
        If optTypeOfExport.SelectedValue = "2" Then

            taColumns.Fill(ds.tblExportWithAmended, EntityID, "3")
            tempDrv = New DataView(ds.tblExportWithAmended)

        ElseIf optTypeOfExport.SelectedValue = "3" Then

            taColumns.FillAmendedOnly(ds.tblExportWithAmended, "3")
            tempDrv = New DataView(ds.tblExportWithAmended)

        Else

            dtE1.Fill(ds.tblExportF4806X, EntityID, "3")
            tempDrv = New DataView(ds.tblExportF4806X)

        End If

        ' The payee-code filter is built the same way as for F4806A.
        If txtLike.Text.Length > 0 Then

            If RowFilter.Length > 0 Then
                RowFilter = RowFilter & " AND PayeeCode LIKE '*" & VALRENO.Utilities.Functions.EscapeLikeValue(txtLike.Text) & "*'"

            Else

                RowFilter = RowFilter & "PayeeCode LIKE '*" & VALRENO.Utilities.Functions.EscapeLikeValue(txtLike.Text) & "*'"

            End If

        End If

        tempDrv.RowFilter = RowFilter

        dr = tempDrv.ToTable.CreateDataReader

        Try

        Catch ex As Exception
            MsgBox(ex.Message)
            dr.Close()
            Return False
        End Try

        connx = New OleDbConnection

        Connect = "Excel 8.0"
        Connect = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source= " & SaveTo & "; Extended Properties=""" & _
            Connect & ";HDR=YES"""
        connx.ConnectionString = Connect
        connx.Open()

        ' From here the insert loop matches F4806A, now targeting [F4806B$].
        sCmd = "INSERT INTO [" & sheetName & "$] ("

        dtTemp = dr.GetSchemaTable()

        For Each drTemp In dtTemp.Rows
            sCmd = sCmd & drTemp.Item("ColumnName")
            sCmd = sCmd & ","
        Next

        sCmd = Microsoft.VisualBasic.Left(sCmd, sCmd.Length - 1) & ") VALUES ("

        For Each drTemp In dtTemp.Rows

            sCmd = sCmd & "@"
            sCmd = sCmd & drTemp.Item("ColumnName")
            sCmd = sCmd & ","

        Next

        sCmd = Microsoft.VisualBasic.Left(sCmd.ToString, sCmd.Length - 1) & ")"

        While dr.Read

            Dim cmd As OleDbCommand

            cmd = New OleDbCommand(sCmd, connx)

            For Each drTemp In dtTemp.Rows

                Dim param As New OleDbParameter

                Dim curfldval As Object

                curfldval = dr(drTemp.Item("ColumnName"))
                param.ParameterName = "@" & drTemp.Item("ColumnName")

                If TypeOf curfldval Is Decimal Then
                    param.OleDbType = OleDbType.Currency

                Else
                    param.OleDbType = OleDbType.VarChar

                End If

                param.Value = curfldval

                cmd.Parameters.Add(param)

            Next

            Try
                cmd.ExecuteNonQuery()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

            cmd.Dispose()

        End While

        dr.Close()
        connx.Close()
        dr.Dispose()
        connx.Dispose()

        '''''''''''''''''''''''''''''''''''
        '''''''''''''''''''''''''''''''''''
        '' Sheet F4806C
        '''''''''''''''''''''''''''''''''''
        '''''''''''''''''''''''''''''''''''

        sheetName = "F4806C"

        tempDrv = Nothing
        RowFilter = ""

        ' Same fetch choice with sheet code "5". No payee-code filter is added in this section, so
        ' RowFilter stays empty and every fetched row is written.
        If optTypeOfExport.SelectedValue = "2" Then

            taColumns.Fill(ds.tblExportWithAmended, EntityID, "5")
            tempDrv = New DataView(ds.tblExportWithAmended)

        ElseIf optTypeOfExport.SelectedValue = "3" Then

            taColumns.FillAmendedOnly(ds.tblExportWithAmended, "5")
            tempDrv = New DataView(ds.tblExportWithAmended)

        Else

            dtE1.Fill(ds.tblExportF4806X, EntityID, "5")
            tempDrv = New DataView(ds.tblExportF4806X)

        End If

        tempDrv.RowFilter = RowFilter

        dr = tempDrv.ToTable.CreateDataReader

        Try

        Catch ex As Exception
            MsgBox(ex.Message)
            dr.Close()
            Return False
        End Try

        connx = New OleDbConnection

        Connect = "Excel 8.0"
        Connect = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source= " & SaveTo & "; Extended Properties=""" & _
            Connect & ";HDR=YES"""
        connx.ConnectionString = Connect
        connx.Open()

        ' Column list, parameters and per-row inserts work as in the earlier sheets, now against
        ' [F4806C$].
        sCmd = "INSERT INTO [" & sheetName & "$] ("

        dtTemp = dr.GetSchemaTable()

        For Each drTemp In dtTemp.Rows
            sCmd = sCmd & drTemp.Item("ColumnName")
            sCmd = sCmd & ","
        Next

        sCmd = Microsoft.VisualBasic.Left(sCmd, sCmd.Length - 1) & ") VALUES ("

        For Each drTemp In dtTemp.Rows

            sCmd = sCmd & "@"
            sCmd = sCmd & drTemp.Item("ColumnName")
            sCmd = sCmd & ","

        Next

        sCmd = Microsoft.VisualBasic.Left(sCmd.ToString, sCmd.Length - 1) & ")"

        While dr.Read

            Dim cmd As OleDbCommand

            cmd = New OleDbCommand(sCmd, connx)

            For Each drTemp In dtTemp.Rows

                Dim param As New OleDbParameter

                Dim curfldval As Object

                curfldval = dr(drTemp.Item("ColumnName"))
                param.ParameterName = "@" & drTemp.Item("ColumnName")

                If TypeOf curfldval Is Decimal Then
                    param.OleDbType = OleDbType.Currency

                Else
                    param.OleDbType = OleDbType.VarChar

                End If

                param.Value = curfldval

                cmd.Parameters.Add(param)

            Next

            Try
                cmd.ExecuteNonQuery()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

            cmd.Dispose()

        End While

        dr.Close()
        connx.Close()
        dr.Dispose()
        connx.Dispose()

        '''''''''''''''''''''''''''''''''''
        '''''''''''''''''''''''''''''''''''
        '' Sheet F4806D
        '''''''''''''''''''''''''''''''''''
        '''''''''''''''''''''''''''''''''''

        sheetName = "F4806D"

        tempDrv = Nothing
        RowFilter = ""

        ' Same fetch choice with sheet code "X". RowFilter again stays empty, so every fetched row
        ' is written.
        If optTypeOfExport.SelectedValue = "2" Then

            taColumns.Fill(ds.tblExportWithAmended, EntityID, "X")
            tempDrv = New DataView(ds.tblExportWithAmended)

        ElseIf optTypeOfExport.SelectedValue = "3" Then

            taColumns.FillAmendedOnly(ds.tblExportWithAmended, "X")
            tempDrv = New DataView(ds.tblExportWithAmended)

        Else

            dtE1.Fill(ds.tblExportF4806X, EntityID, "X")
            tempDrv = New DataView(ds.tblExportF4806X)

        End If

        tempDrv.RowFilter = RowFilter

        dr = tempDrv.ToTable.CreateDataReader

        Try

        Catch ex As Exception
            MsgBox(ex.Message)
            dr.Close()
            Return False
        End Try

        connx = New OleDbConnection

        Connect = "Excel 8.0"
        Connect = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source= " & SaveTo & "; Extended Properties=""" & _
            Connect & ";HDR=YES"""
        connx.ConnectionString = Connect
        connx.Open()

        ' The last sheet, [F4806D$], is written with the same insert loop as the earlier sheets.
        sCmd = "INSERT INTO [" & sheetName & "$] ("

        dtTemp = dr.GetSchemaTable()

        For Each drTemp In dtTemp.Rows
            sCmd = sCmd & drTemp.Item("ColumnName")
            sCmd = sCmd & ","
        Next

        sCmd = Microsoft.VisualBasic.Left(sCmd, sCmd.Length - 1) & ") VALUES ("

        For Each drTemp In dtTemp.Rows

            sCmd = sCmd & "@"
            sCmd = sCmd & drTemp.Item("ColumnName")
            sCmd = sCmd & ","

        Next

        sCmd = Microsoft.VisualBasic.Left(sCmd.ToString, sCmd.Length - 1) & ")"

        While dr.Read

            Dim cmd As OleDbCommand

            cmd = New OleDbCommand(sCmd, connx)

            For Each drTemp In dtTemp.Rows

                Dim param As New OleDbParameter

                Dim curfldval As Object

                curfldval = dr(drTemp.Item("ColumnName"))
                param.ParameterName = "@" & drTemp.Item("ColumnName")

                If TypeOf curfldval Is Decimal Then
                    param.OleDbType = OleDbType.Currency

                Else
                    param.OleDbType = OleDbType.VarChar

                End If

                param.Value = curfldval

                cmd.Parameters.Add(param)

            Next

            Try
                cmd.ExecuteNonQuery()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

            cmd.Dispose()

        End While

        dr.Close()
        connx.Close()
        dr.Dispose()
        connx.Dispose()

        ' Reached only after all four sheets are done. Row-level insert errors do not change this
        ' result.
        Return True

    End Function

End Class
