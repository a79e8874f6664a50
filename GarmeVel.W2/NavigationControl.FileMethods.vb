' Creates import layouts, exports data and picks files for the navigation control. Both schema
' builders write a schema.ini that describes a fixed-width record layout, so the Jet text driver
' can read a file in that folder by column. ExportToExcel copies a template workbook from the
' application folder, found with GetApplicationPath, to the chosen path. It then inserts every row
' of an IDataReader into that workbook's sheet through Jet OLE DB. SaveDialogFile asks the user
' for a target path and returns an empty string when the dialog is cancelled.
Imports ETUtilities
Imports ETUtilities.Enums
Imports ETUtilities.Global
Imports ETUtilities.Reports
Imports ETUtilities.IOHelper.FileSystem
Imports System.Data.Common
Imports System.Data.OleDb
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.IO
Imports PluginInterfacePAY
Imports MSAccessManager

Partial Public Class NavigationControl
  Inherits System.Windows.Forms.UserControl

#Region "File Methods"

  ''' <summary>
  ''' Writes a 31-column fixed-width layout for FileName into Path\schema.ini, replacing any
  ''' existing file there. The function has no As clause, so it returns a boxed Boolean: True on
  ''' success and False when any step throws.
  ''' </summary>
  Public Function CreateSchemaFileIEL(ByVal ColHeader As Boolean, ByVal Path As String, ByVal FileName As String)
    Try
      Dim SchemaFile As Integer

      ' FreeFile returns the next unused file number, and OpenMode.Output truncates an existing
      ' schema.ini before writing.
      SchemaFile = FreeFile()
      FileOpen(SchemaFile, Path + "\schema.ini", OpenMode.Output, OpenAccess.Write)
      ' Print writes no line ending, so each entry is followed by its own vbCrLf print to put
      ' every key on a separate line.
      Print(SchemaFile, New Object() {("[" + FileName + "]")})
      Print(SchemaFile, "" + vbCrLf)
      ' With ColNameHeader = True the driver treats the first line of the data file as column
      ' names rather than as a record.
      Print(SchemaFile, New Object() {("ColNameHeader = " & IIf(ColHeader, "True", "False"))})
      Print(SchemaFile, "" + vbCrLf)
      Print(SchemaFile, New Object() {("CharacterSet = ANSI")})
      Print(SchemaFile, "" + vbCrLf)
      ' In FixedLength format each field is cut from the line by the widths below, in column
      ' order. The widths add up to 30+1+50+50+9+50+50+22+2+9+10 = 283 for columns 1 to 11, plus
      ' 20 × 11 = 220 for columns 12 to 31, giving 503 characters per record.
      Print(SchemaFile, New Object() {("Format = FixedLength")})
      Print(SchemaFile, "" + vbCrLf)
      Print(SchemaFile, New Object() {("Col1=FirstName Char Width 30")})
      Print(SchemaFile, "" + vbCrLf)
      Print(SchemaFile, New Object() {("Col2=MiddleName Char Width 1")})
      Print(SchemaFile, "" + vbCrLf)
      Print(SchemaFile, New Object() {("Col3=LastFather Char Width 50")})
      Print(SchemaFile, "" + vbCrLf)
      Print(SchemaFile, New Object() {("Col4=LastMother Char Width 50")})
      Print(SchemaFile, "" + vbCrLf)
      Print(SchemaFile, New Object() {("Col5=SocialSecurityNo Char Width 9")})
      Print(SchemaFile, "" + vbCrLf)
      Print(SchemaFile, New Object() {("Col6=Address1 Char Width 50")})
      Print(SchemaFile, "" + vbCrLf)
      Print(SchemaFile, New Object() {("Col7=Address2 Char Width 50")})
      Print(SchemaFile, "" + vbCrLf)
      Print(SchemaFile, New Object() {("Col8=City Char Width 22")})
      Print(SchemaFile, "" + vbCrLf)
      Print(SchemaFile, New Object() {("Col9=State Char Width 2")})
      Print(SchemaFile, "" + vbCrLf)
      Print(SchemaFile, New Object() {("Col10=ZipCode Char Width 9")})
      Print(SchemaFile, "" + vbCrLf)
      ' Declared as Char, so the driver returns the 10 characters as text with no date conversion.
      Print(SchemaFile, New Object() {("Col11=DatePenStart Char Width 10")})
      Print(SchemaFile, "" + vbCrLf)
      ' All amount columns from here on are 11-character Char fields, so callers receive them as
      ' strings and must convert them themselves.
      Print(SchemaFile, New Object() {("Col12=CostPensionAnnuity Char Width 11")})
      Print(SchemaFile, "" + vbCrLf)
      Print(SchemaFile, New Object() {("Col13=Wages Char Width 11")})
      Print(SchemaFile, "" + vbCrLf)
      Print(SchemaFile, New Object() {("Col14=Commissions Char Width 11")})
      Print(SchemaFile, "" + vbCrLf)
      Print(SchemaFile, New Object() {("Col15=Allowances Char Width 11")})
      Print(SchemaFile, "" + vbCrLf)
      Print(SchemaFile, New Object() {("Col16=Tips Char Width 11")})
      Print(SchemaFile, "" + vbCrLf)
      Print(SchemaFile, New Object() {("Col17=ReimbursedExpenses Char Width 11")})
      Print(SchemaFile, "" + vbCrLf)
      Print(SchemaFile, New Object() {("Col18=TaxWithheld Char Width 11")})
      Print(SchemaFile, "" + vbCrLf)
      Print(SchemaFile, New Object() {("Col19=RetirementFund Char Width 11")})
      Print(SchemaFile, "" + vbCrLf)
      Print(SchemaFile, New Object() {("Col20=ContCODAPlans Char Width 11")})
      Print(SchemaFile, "" + vbCrLf)
      Print(SchemaFile, New Object() {("Col21=SalActNo324 Char Width 11")})
      Print(SchemaFile, "" + vbCrLf)
      Print(SchemaFile, New Object() {("Col22=SocSecWages Char Width 11")})
      Print(SchemaFile, "" + vbCrLf)
      Print(SchemaFile, New Object() {("Col23=SocSecTaxWithheld Char Width 11")})
      Print(SchemaFile, "" + vbCrLf)
      Print(SchemaFile, New Object() {("Col24=MedWagesTips Char Width 11")})
      Print(SchemaFile, "" + vbCrLf)
      Print(SchemaFile, New Object() {("Col25=MedTaxWithheld Char Width 11")})
      Print(SchemaFile, "" + vbCrLf)
      Print(SchemaFile, New Object() {("Col26=SocSecTips Char Width 11")})
      Print(SchemaFile, "" + vbCrLf)
      Print(SchemaFile, New Object() {("Col27=UncSocSecTaxTips Char Width 11")})
      Print(SchemaFile, "" + vbCrLf)
      Print(SchemaFile, New Object() {("Col28=UncMedTaxTips Char Width 11")})
      Print(SchemaFile, "" + vbCrLf)
      Print(SchemaFile, New Object() {("Col29=HealthCoverage Char Width 11")})
      Print(SchemaFile, "" + vbCrLf)
      Print(SchemaFile, New Object() {("Col30=Contributions Char Width 11")})
      Print(SchemaFile, "" + vbCrLf)
      Print(SchemaFile, New Object() {("Col31=SaveDuplicate Char Width 11")})
      Print(SchemaFile, "" + vbCrLf)

      FileClose(SchemaFile)

    Catch
      ' Any exception from opening or writing ends here, so the caller only sees False and gets no
      ' error detail.
      Return False
    End Try
    Return True
  End Function

  ''' <summary>
  ''' Uses the same layout as CreateSchemaFileIEL plus a 50-wide GroupCode column, which makes 553
  ''' characters per record. Both methods write the same schema.ini name, so calling one overwrites
  ''' the other's layout in that folder.
  ''' </summary>
  Public Function CreateSchemaFile(ByVal ColHeader As Boolean, ByVal Path As String, ByVal FileName As String)
    Try
      Dim SchemaFile As Integer
      SchemaFile = FreeFile()
      FileOpen(SchemaFile, Path + "\schema.ini", OpenMode.Output, OpenAccess.Write)
      Print(SchemaFile, New Object() {("[" + FileName + "]")})
      Print(SchemaFile, "" + vbCrLf)
      Print(SchemaFile, New Object() {("ColNameHeader = " & IIf(ColHeader, "True", "False"))})
      Print(SchemaFile, "" + vbCrLf)
      Print(SchemaFile, New Object() {("CharacterSet = ANSI")})
      Print(SchemaFile, "" + vbCrLf)
      Print(SchemaFile, New Object() {("Format = FixedLength")})
      Print(SchemaFile, "" + vbCrLf)
      Print(SchemaFile, New Object() {("Col1=FirstName Char Width 30")})
      Print(SchemaFile, "" + vbCrLf)
      Print(SchemaFile, New Object() {("Col2=MiddleName Char Width 1")})
      Print(SchemaFile, "" + vbCrLf)
      Print(SchemaFile, New Object() {("Col3=LastFather Char Width 50")})
      Print(SchemaFile, "" + vbCrLf)
      Print(SchemaFile, New Object() {("Col4=LastMother Char Width 50")})
      Print(SchemaFile, "" + vbCrLf)
      Print(SchemaFile, New Object() {("Col5=SocialSecurityNo Char Width 9")})
      Print(SchemaFile, "" + vbCrLf)
      Print(SchemaFile, New Object() {("Col6=Address1 Char Width 50")})
      Print(SchemaFile, "" + vbCrLf)
      Print(SchemaFile, New Object() {("Col7=Address2 Char Width 50")})
      Print(SchemaFile, "" + vbCrLf)
      Print(SchemaFile, New Object() {("Col8=City Char Width 22")})
      Print(SchemaFile, "" + vbCrLf)
      Print(SchemaFile, New Object() {("Col9=State Char Width 2")})
      Print(SchemaFile, "" + vbCrLf)
      Print(SchemaFile, New Object() {("Col10=ZipCode Char Width 9")})
      Print(SchemaFile, "" + vbCrLf)
      Print(SchemaFile, New Object() {("Col11=DatePenStart Char Width 10")})
      Print(SchemaFile, "" + vbCrLf)
      Print(SchemaFile, New Object() {("Col12=CostPensionAnnuity Char Width 11")})
      Print(SchemaFile, "" + vbCrLf)
      Print(SchemaFile, New Object() {("Col13=Wages Char Width 11")})
      Print(SchemaFile, "" + vbCrLf)
      Print(SchemaFile, New Object() {("Col14=Commissions Char Width 11")})
      Print(SchemaFile, "" + vbCrLf)
      Print(SchemaFile, New Object() {("Col15=Allowances Char Width 11")})
      Print(SchemaFile, "" + vbCrLf)
      Print(SchemaFile, New Object() {("Col16=Tips Char Width 11")})
      Print(SchemaFile, "" + vbCrLf)
      Print(SchemaFile, New Object() {("Col17=ReimbursedExpenses Char Width 11")})
      Print(SchemaFile, "" + vbCrLf)
      Print(SchemaFile, New Object() {("Col18=TaxWithheld Char Width 11")})
      Print(SchemaFile, "" + vbCrLf)
      Print(SchemaFile, New Object() {("Col19=RetirementFund Char Width 11")})
      Print(SchemaFile, "" + vbCrLf)
      Print(SchemaFile, New Object() {("Col20=ContCODAPlans Char Width 11")})
      Print(SchemaFile, "" + vbCrLf)
      Print(SchemaFile, New Object() {("Col21=SalActNo324 Char Width 11")})
      Print(SchemaFile, "" + vbCrLf)
      Print(SchemaFile, New Object() {("Col22=SocSecWages Char Width 11")})
      Print(SchemaFile, "" + vbCrLf)
      Print(SchemaFile, New Object() {("Col23=SocSecTaxWithheld Char Width 11")})
      Print(SchemaFile, "" + vbCrLf)
      Print(SchemaFile, New Object() {("Col24=MedWagesTips Char Width 11")})
      Print(SchemaFile, "" + vbCrLf)
      Print(SchemaFile, New Object() {("Col25=MedTaxWithheld Char Width 11")})
      Print(SchemaFile, "" + vbCrLf)
      Print(SchemaFile, New Object() {("Col26=SocSecTips Char Width 11")})
      Print(SchemaFile, "" + vbCrLf)
      Print(SchemaFile, New Object() {("Col27=UncSocSecTaxTips Char Width 11")})
      Print(SchemaFile, "" + vbCrLf)
      Print(SchemaFile, New Object() {("Col28=UncMedTaxTips Char Width 11")})
      Print(SchemaFile, "" + vbCrLf)
      Print(SchemaFile, New Object() {("Col29=HealthCoverage Char Width 11")})
      Print(SchemaFile, "" + vbCrLf)
      Print(SchemaFile, New Object() {("Col30=Contributions Char Width 11")})
      Print(SchemaFile, "" + vbCrLf)
      Print(SchemaFile, New Object() {("Col31=SaveDuplicate Char Width 11")})
      Print(SchemaFile, "" + vbCrLf)
      ' The extra final column. A data file without these trailing 50 characters would not match
      ' this layout.
      Print(SchemaFile, New Object() {("Col32=GroupCode Char Width 50")})
      Print(SchemaFile, "" + vbCrLf)
      FileClose(SchemaFile)
    Catch
      Return False
    End Try
    Return True
  End Function
  ''' <summary>
  ''' Returns False only when the template copy fails. Otherwise it returns True, even when
  ''' individual rows fail to insert. The reader is closed on every path.
  ''' </summary>
  Public Function ExportToExcel(ByVal dr As IDataReader, ByVal SaveTo As String) As Boolean
    Dim FileNameMain As String = "ExportF499R2w2.xls"
    Dim SheetNameMain As String = "ExportF499R2w2"
    Try
      ' Copies the template workbook next to the executable over SaveTo, overwriting an existing
      ' file. On failure it shows the message, closes the reader and stops.
      System.IO.File.Copy(GetApplicationPath() + "\" + FileNameMain, SaveTo, True)
    Catch ex As Exception
      MsgBox(ex.Message)
      dr.Close()
      Return False
    End Try
    Dim cnMain As New OleDbConnection
    Dim ExcelVersion As String = "Excel 8.0"
    ' Jet 4.0 with Excel 8.0 targets the .xls format. HDR=YES makes the first sheet row supply the
    ' column names, which must match the reader's column names used in the INSERT.
    Dim myConnectionMain As String = "Provider=Microsoft.Jet.OLEDB.4.0;" _
     & "Data Source= " & SaveTo _
     & "; Extended Properties=""" & ExcelVersion & ";HDR=YES"""
    cnMain.ConnectionString = myConnectionMain
    Try
    cnMain.Open()

    ' Builds the statement from the reader's schema. For columns Name and Wages it becomes INSERT
    ' INTO [ExportF499R2w2$] (Name,Wages) VALUES (@Name,@Wages), and each Strings.Left call
    ' removes the trailing comma.
    Dim strsqlMain As String = "INSERT INTO [" + SheetNameMain + "$] ("
    Dim schemaTableMain As DataTable = dr.GetSchemaTable()
    For Each myField As DataRow In schemaTableMain.Rows
      strsqlMain &= myField.Item("ColumnName")
      strsqlMain += ","
    Next
    strsqlMain = Strings.Left(strsqlMain, strsqlMain.Length - 1) + ") VALUES ("
    For Each myField As DataRow In schemaTableMain.Rows
      strsqlMain += "@"
      strsqlMain &= myField.Item("ColumnName")
      strsqlMain += ","
    Next
    strsqlMain = Strings.Left(strsqlMain.ToString, strsqlMain.Length - 1) + ")"

    ' A new command is built for each row. Parameters are added by walking the schema table in the
    ' same order as the column list, which keeps each value aligned with its placeholder position.
    While dr.Read
      Dim cm As New OleDbCommand(strsqlMain, cnMain)
      For Each myField As DataRow In schemaTableMain.Rows
        Dim myParam As New OleDb.OleDbParameter
        Dim myValue As Object = dr(CStr(myField.Item("ColumnName")))
        myParam.ParameterName = "@" + CStr(myField.Item("ColumnName"))
        ' Decimal values are sent as Currency. Every other type, including integers and dates, is
        ' sent as VarChar text.
        If TypeOf myValue Is Decimal Then
          myParam.OleDbType = OleDbType.Currency
        Else
          myParam.OleDbType = OleDbType.VarChar
        End If
        myParam.Value = myValue
        cm.Parameters.Add(myParam)
      Next
      ' A failed row only shows a message box, and the loop moves on to the next record.
      Try
        cm.ExecuteNonQuery()
      Catch ex As Exception
        MsgBox(ex.Message)
      End Try
      cm.Dispose()
    End While
    Finally
    ' The Finally block releases the reader and connection even if Open or the loop throws. Having
    ' no Catch here, such exceptions still reach the caller after cleanup.
    dr.Close()
    cnMain.Close()
    dr.Dispose()
    cnMain.Dispose()
    End Try
    Return True
  End Function
  ''' <summary>
  ''' Shows a save dialog that starts in My Documents. OptionalFilters must use the
  ''' "Description|*.ext" filter syntax. The function returns the chosen full path, or "" when the
  ''' user cancels.
  ''' </summary>
  Public Function SaveDialogFile(ByVal TitleBaras As String, ByVal FileExt As String, ByVal OptionalFilters As String)
    Dim DocFile As New SaveFileDialog
    DocFile.DefaultExt = FileExt
    DocFile.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
    DocFile.Filter = OptionalFilters
    DocFile.Title = TitleBaras
    If DocFile.ShowDialog = Windows.Forms.DialogResult.OK Then
      Return DocFile.FileName
    Else
      Return ""
    End If

  End Function

  ''' <summary>
  ''' Gets the path of the execution application
  ''' </summary>
  ''' <value>The path of the execution application</value>
  ''' <returns>A string containing the path of the execution application</returns>
  Public Function GetApplicationPath() As String
    ' ExportToExcel uses this folder to locate its template workbook.
    Return MyApplicationPath.ToString
  End Function

#End Region


End Class
  'NavigationControl
