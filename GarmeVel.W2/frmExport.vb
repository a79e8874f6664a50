' Exports one entity's Form 499R-2/W-2 employee rows to an Excel workbook chosen by the user. The
' constructor takes the open connection and entity ID from the tax return object, picking its type
' by the host type. The export click fills the export table, removes the columns the layout table
' lacks, filters by employee number and copies what remains into a fresh table. That table's
' reader then goes to ExportToExcel, which copies an .xls template to the target path and inserts
' each row into its sheet through Jet OLE DB.
Imports ETCustomControls
Imports ETUtilities.Functions
Imports ETUtilities.Constants
Imports ETUtilities.ApplicationDirectory
Imports ETUtilities.StringFunctions
Imports ETUtilities.Header
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports System.IO
Imports System.Math
Imports System
Imports System.Windows.Forms
Imports System.Collections.Generic
Imports System.Runtime.InteropServices
Imports System.Data.SqlClient
Imports System.Data.Odbc
Imports System.Data.OleDb
Imports Microsoft.VisualBasic
Public Class frmExport
    ''' <summary>
    ''' Only Connection and EntityID are read later; the return object is kept as given.
    ''' </summary>
    Private TaxReturn As Object
    Private Connection As System.Data.OleDb.OleDbConnection
    Private EntityID As Integer

    Public Sub New(ByVal theTaxReturn As Object)
        InitializeComponent()
        Me.TaxReturn = theTaxReturn
        ' The host type decides the cast: ANNUAL reads an AnnualTaxReturn, PARENT a
        ' PayrollTaxReturn, and any other host an IELTaxReturn, so a return of another type fails
        ' the cast here.
        If MyHostType = ReturnType.ANNUAL Then
            Dim AnnualReturn As AnnualTaxReturn = theTaxReturn
            Connection = AnnualReturn.FileConnection
            EntityID = AnnualReturn.EntityID
        ElseIf MyHostType = ReturnType.PARENT Then
            Dim PaymentReturn As PayrollTaxReturn = theTaxReturn
            Connection = PaymentReturn.FileConnection
            EntityID = PaymentReturn.EntityID
        Else
            Dim IELReturn As IELTaxReturn = theTaxReturn
            Connection = IELReturn.FileConnection
            EntityID = IELReturn.EntityID
        End If
    End Sub

    ''' <summary>
    ''' The order matters: pick the file, fill the data, trim the columns, filter the rows, copy to
    ''' a new table, then write to Excel.
    ''' </summary>
    Private Sub btnExport_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnExport.Click
        Dim DefaultTitle As String = "Form 499R-2/W-2 Export"
        Dim Filters As String = ".xls"
        Dim OptionalFilters As String = "Microsoft Excel Worksheet (*.xls)|*.xls"
        Dim RowFilter As String = ""
        ' An empty path means the dialog was cancelled, and then nothing is loaded or written.
        Dim ExportFile As String = SaveDialogFile(DefaultTitle, Filters, OptionalFilters)
        Try
            If (ExportFile.Length > 0) Then
                Dim columnstodelete As Queue
                Dim myreader As IDataReader
                Dim dsClientData As New dsClientData
                ' The adapter runs on the return's own connection and fills only the rows for this
                ' EntityID.
                Dim daExportF499R2W2 As New GarmeVel.dsClientDataTableAdapters.tblExportF499R2W2TableAdapter
                daExportF499R2W2.Connection = Connection
                daExportF499R2W2.Fill(dsClientData.tblExportF499R2W2, EntityID)

                Dim dv As DataView = New DataView(dsClientData.tblExportF499R2W2)
                Dim dsLayouts As dsLayouts = New dsLayouts
                Dim dvExportF499R2W2 As DataView = New DataView(dsClientData.tblExportF499R2W2)

                ' The key is cleared first because a column that belongs to the primary key cannot
                ' be removed from the table.
                dv.Table.PrimaryKey = Nothing
                columnstodelete = New Queue
                ' A column is kept only if the layout table has a column of the same name. The
                ' others are queued and removed after the loop, because removing items from
                ' Columns while For Each walks it would break the enumeration.
                For Each dc As DataColumn In dv.Table.Columns
                    If Not dsClientData.ExportF499R2W2Layout.Columns.Contains(dc.ColumnName) Then
                        columnstodelete.Enqueue(dv.Table.Columns(dc.ColumnName.ToString))
                    End If
                Next

                ' With no text typed the filter stays empty and every filled row is exported.
                If (txtLike.Text.Length > 0) Then
                    If (RowFilter.Length > 0) Then
                        ' Doubling single quotes keeps input such as O'Neil inside the literal, and
                        ' bracketing *, %, [ and ] makes them match as typed.
                        ' The * on both sides matches the text anywhere, so 12 matches both 0120
                        ' and 5512.
                        RowFilter &= " AND EmployeeNumber LIKE '*" & VALRENO.Utilities.Functions.EscapeLikeValue(txtLike.Text) & "*'"
                    Else
                        RowFilter &= "EmployeeNumber LIKE '*" & VALRENO.Utilities.Functions.EscapeLikeValue(txtLike.Text) & "*'"
                    End If
                End If

                dv.RowFilter = RowFilter

                ' Each removal has its own Try, so a column that cannot be removed stays in the
                ' export and the rest are still removed.
                While columnstodelete.Count > 0
                    Try
                        dv.Table.Columns.Remove(columnstodelete.Dequeue)
                    Catch
                    End Try
                End While
                ' ToTable copies only the rows that pass RowFilter, with the remaining columns,
                ' and the reader walks that copy.
                Dim newdv As New DataView(dv.ToTable())
                myreader = newdv.Table.CreateDataReader()
                Try
                    ' A failed delete is ignored, because the template copy overwrites the target
                    ' anyway.
                    File.Delete(ExportFile)
                Catch MyException As Exception

                End Try
                ' A False result shows no finish message. The reasons have already been shown by
                ' ExportToExcel.
                Dim wasSuccessful As Boolean = ExportToExcel(myreader, ExportFile)

                If wasSuccessful Then
                    MsgBox("Finished Exporting Report to " & ExportFile & ".", MsgBoxStyle.Information, My.Settings.MsgBoxTitle)
                End If

            End If

        Catch MyException As Exception
            ' Errors from the fill, the column work, or the Excel connection reach this handler.
            MyErrorHandler(MyException)
        End Try
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' Setting DialogResult closes the form when it is shown modally.
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub


    ''' <summary>
    ''' Returns the chosen full path, or an empty string on cancel. The return type is not declared,
    ''' and the caller only checks the result's Length.
    ''' </summary>
    Public Function SaveDialogFile(ByVal TitleBaras As String, ByVal FileExt As String, ByVal OptionalFilters As String)

        Dim filelocation As SaveFileDialog
        filelocation = New SaveFileDialog()
        filelocation.DefaultExt = FileExt
        filelocation.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
        filelocation.Filter = OptionalFilters
        filelocation.Title = TitleBaras

        If filelocation.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Return (filelocation.FileName)
        Else
            Return ("")
        End If

    End Function

    Private Function ExportToExcel(ByVal dr As IDataReader, ByVal SaveTo As String) As Boolean
        Dim dtExcelSchema As DataTable
        Dim strConnection As OleDbConnection
        Dim strConn As String
        Dim ConnectionProvider As String
        Dim sSQL As String
        Dim drCar As DataRow
        Dim SourceTemplate As String = "ExportF499R2W2.xls"
        Dim AllRowsWritten As Boolean = True
        Dim ExcelSheet As String = "ExportF499R2W2"
        Try
            ' The copy overwrites SaveTo. If it fails, the reader is closed and False returns
            ' before any connection is opened.
            If (MyHostType = ReturnType.ANNUAL) Then
                ' The annual host takes the template from the payroll directory. The last "ANN" in
                ' the path becomes "PAY", so C:\Apps\ANN turns into C:\Apps\PAY.
                File.Copy(VALRENO.Utilities.Functions.ReplaceLastANN(MyApplicationPath(), "PAY") & "\" & SourceTemplate, SaveTo, True)
            Else
                File.Copy(MyApplicationPath() & "\" & SourceTemplate, SaveTo, True)
            End If
        Catch MyException As Exception
            MsgBox(MyException.Message)
            dr.Close()
            Return False
        End Try
        strConnection = New OleDbConnection
        ConnectionProvider = "Excel 8.0"
        ' HDR=YES makes Jet treat the sheet's first row as column names, so each reader column
        ' must match a header cell in the template.
        strConn = "Provider=Microsoft.Jet.OLEDB.4.0;" & _
             "Data Source= " & SaveTo & "; Extended Properties=" & """" & ConnectionProvider & ";HDR=YES" & """"
        strConnection.ConnectionString = strConn
        strConnection.Open()
        sSQL = "INSERT INTO [" & ExcelSheet & "$] ("
        dtExcelSchema = dr.GetSchemaTable()
        For Each drCar In dtExcelSchema.Rows
            sSQL &= drCar("ColumnName")
            sSQL &= ","
        Next
        ' Strings.Left drops the trailing comma left by the loop. The same step closes the VALUES
        ' list below.
        sSQL = Strings.Left(sSQL, sSQL.Length - 1) & ") VALUES ("
        For Each drCar In dtExcelSchema.Rows
            sSQL &= "@"
            sSQL &= drCar("ColumnName")
            sSQL &= ","
        Next
        sSQL = Strings.Left(sSQL.ToString, sSQL.Length - 1) & ")"
        Do While dr.Read()
            ' A new command is built for each row. OLE DB binds parameters by position, so they
            ' must be added in the same order as the VALUES list, and both loops walk the same
            ' schema rows to keep that order.
            Dim Command = New OleDbCommand(sSQL, strConnection)
            For Each drCar In dtExcelSchema.Rows
                Dim myParam As OleDbParameter = New OleDbParameter
                Dim tempVal = dr(CStr(drCar("ColumnName")))
                myParam.ParameterName = "@" & CStr(drCar("ColumnName"))
                ' Decimal amounts go in as Currency so they arrive as numbers. Every other value,
                ' including DBNull and dates, goes as VarChar.
                If TypeOf (tempVal) Is Decimal Then
                    myParam.OleDbType = OleDbType.Currency
                Else
                    myParam.OleDbType = OleDbType.VarChar
                End If
                myParam.Value = tempVal
                Command.Parameters.Add(myParam)
            Next
            ' A row that fails shows its message and the loop moves on. The function then returns
            ' False, so the finish message does not appear if some rows were not written.
            Try
                Command.ExecuteNonQuery()
            Catch MyException As Exception
                MsgBox(MyException.Message)
                AllRowsWritten = False
            End Try
            Command.Dispose()
        Loop
        ' The reader and connection are released only after the last row. An exception from Open
        ' escapes to the caller's handler instead.
        dr.Close()
        strConnection.Close()
        dr.Dispose()
        strConnection.Dispose()
        Return AllRowsWritten
    End Function

    ''' <summary>
    ''' Works the same way as ExportToExcel but copies ExportF499R2W2_HAC.xls. It returns False only
    ''' when the template copy fails and returns True even if some rows failed.
    ''' </summary>
    Private Function ExportToExcelHacienda(ByVal dr As IDataReader, ByVal SaveTo As String) As Boolean
        Dim dtExcelSchema As DataTable
        Dim strConnection As OleDbConnection
        Dim strConn As String
        Dim ConnectionProvider As String
        Dim sSQL As String
        Dim drCar As DataRow
        Dim SourceTemplate As String = "ExportF499R2W2_HAC.xls"
        Dim ExcelSheet As String = "ExportF499R2W2"
        Try
            If (MyHostType = ReturnType.ANNUAL) Then
                File.Copy(VALRENO.Utilities.Functions.ReplaceLastANN(MyApplicationPath(), "PAY") & "\" & SourceTemplate, SaveTo, True)
            Else
                File.Copy(MyApplicationPath() & "\" & SourceTemplate, SaveTo, True)
            End If
        Catch MyException As Exception
            MsgBox(MyException.Message)
            dr.Close()
            Return False
        End Try
        strConnection = New OleDbConnection
        ConnectionProvider = "Excel 8.0"
        strConn = "Provider=Microsoft.Jet.OLEDB.4.0;" & _
             "Data Source= " & SaveTo & "; Extended Properties=" & """" & ConnectionProvider & ";HDR=YES" & """"
        strConnection.ConnectionString = strConn
        strConnection.Open()
        sSQL = "INSERT INTO [" & ExcelSheet & "$] ("
        dtExcelSchema = dr.GetSchemaTable()
        For Each drCar In dtExcelSchema.Rows
            sSQL &= drCar("ColumnName")
            sSQL &= ","
        Next
        sSQL = Strings.Left(sSQL, sSQL.Length - 1) & ") VALUES ("
        For Each drCar In dtExcelSchema.Rows
            sSQL &= "@"
            sSQL &= drCar("ColumnName")
            sSQL &= ","
        Next
        sSQL = Strings.Left(sSQL.ToString, sSQL.Length - 1) & ")"
        Do While dr.Read()
            Dim Command = New OleDbCommand(sSQL, strConnection)
            For Each drCar In dtExcelSchema.Rows
                Dim myParam As OleDbParameter = New OleDbParameter
                Dim tempVal = dr(CStr(drCar("ColumnName")))
                myParam.ParameterName = "@" & CStr(drCar("ColumnName"))
                If TypeOf (tempVal) Is Decimal Then
                    myParam.OleDbType = OleDbType.Currency
                Else
                    myParam.OleDbType = OleDbType.VarChar
                End If
                myParam.Value = tempVal
                Command.Parameters.Add(myParam)
            Next
            ' A failed row shows its message and the loop goes on, with no effect on the result.
            Try
                Command.ExecuteNonQuery()
            Catch MyException As Exception
                MsgBox(MyException.Message)
            End Try
            Command.Dispose()
        Loop
        dr.Close()
        strConnection.Close()
        dr.Dispose()
        strConnection.Dispose()
        Return True
    End Function
End Class
