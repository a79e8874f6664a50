' Writes a schema.ini file that tells a text-file driver how to split fixed-width records into
' named columns. It also opens the export and print-settings dialogs from menu items. Both schema
' writers take a folder, a data file name and whether the file's first line holds column names.
' Each one overwrites schema.ini in that folder and reports success as True or failure as False
' instead of throwing. They differ only in the payee part of the layout, so the writer used must
' match how the data file's records were padded.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource

Partial Public Class NavigationControl
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Has no declared return type, so it returns a boxed Boolean. The result is True once every
    ''' entry is written and the file closed, and False on any exception. Data records must be
    ''' exactly 424 characters long for these widths to line up.
    ''' </summary>
    Public Function CreateSchemaFileIEL(ByVal ColHeader As Boolean, ByVal Path As String, ByVal FileName As String)
        Try

            ' FreeFile hands out a file number that is not currently open, so this number does not
            ' collide with other files opened through the same numbered-file calls.
            Dim i As Integer = FreeFile()

            ' Output mode creates schema.ini or truncates an existing one, so a schema written
            ' earlier for another data file in the same folder is replaced, not merged.
            FileOpen(i, Path & "\schema.ini", OpenMode.Output, OpenAccess.Write)

            ' The section name must equal the data file's name so the driver applies these
            ' settings to it. Print adds no line break, which is why a separate vbCrLf follows
            ' each entry.
            Print(i, "[" & FileName & "]")
            Print(i, vbCrLf)
            ' True makes the driver read the data file's first line as column names rather than as
            ' a record.
            Print(i, "ColNameHeader = " & IIf(ColHeader = True, "True", "False"))
            Print(i, vbCrLf)
            Print(i, "CharacterSet = ANSI")
            Print(i, vbCrLf)
            ' FixedLength means fields are cut by the Width values below, not by delimiters.
            Print(i, "Format = FixedLength")
            Print(i, vbCrLf)
            ' Columns are read by position, each starting where the previous width ends, so
            ' changing one width shifts every later column. The record is 424 characters: 158 for
            ' the payee fields, 22 amounts of 12 (264), and 2 one-character flags. The numbers run
            ' from Col1 without a gap, as the driver looks for each in turn.
            Print(i, "Col1=TypeOfWithholding Char Width 1")
            Print(i, vbCrLf)
            Print(i, "Col2=TypeOfBusiness Char Width 1")
            Print(i, vbCrLf)
            Print(i, "Col3=SocialSecurityNo Char Width 12")
            Print(i, vbCrLf)
            Print(i, "Col4=Name Char Width 30")
            Print(i, vbCrLf)
            Print(i, "Col5=PayeeAddress1 Char Width 35")
            Print(i, vbCrLf)
            Print(i, "Col6=PayeeAddress2 Char Width 35")
            Print(i, vbCrLf)
            Print(i, "Col7=PayeeCity Char Width 13")
            Print(i, vbCrLf)
            Print(i, "Col8=PayeeState Char Width 2")
            Print(i, vbCrLf)
            Print(i, "Col9=PayeeZipCode Char Width 9")
            Print(i, vbCrLf)
            Print(i, "Col10=BankAccountNumber Char Width 20")
            Print(i, vbCrLf)
            ' The paid amounts start at character 159. Because each is 12 wide, Paid02 begins at
            ' 171 and With01 at 159 + 11 × 12 = 291.
            Print(i, "Col11=F4806Paid01 Char Width 12")
            Print(i, vbCrLf)
            Print(i, "Col12=F4806Paid02 Char Width 12")
            Print(i, vbCrLf)
            Print(i, "Col13=F4806Paid03 Char Width 12")
            Print(i, vbCrLf)
            Print(i, "Col14=F4806Paid04 Char Width 12")
            Print(i, vbCrLf)
            Print(i, "Col15=F4806Paid05 Char Width 12")
            Print(i, vbCrLf)
            Print(i, "Col16=F4806Paid06 Char Width 12")
            Print(i, vbCrLf)
            Print(i, "Col17=F4806Paid07 Char Width 12")
            Print(i, vbCrLf)
            Print(i, "Col18=F4806Paid08 Char Width 12")
            Print(i, vbCrLf)
            Print(i, "Col19=F4806Paid09 Char Width 12")
            Print(i, vbCrLf)
            Print(i, "Col20=F4806Paid10 Char Width 12")
            Print(i, vbCrLf)
            Print(i, "Col21=F4806Paid11 Char Width 12")
            Print(i, vbCrLf)
            Print(i, "Col22=F4806With01 Char Width 12")
            Print(i, vbCrLf)
            Print(i, "Col23=F4806With02 Char Width 12")
            Print(i, vbCrLf)
            Print(i, "Col24=F4806With03 Char Width 12")
            Print(i, vbCrLf)
            Print(i, "Col25=F4806With04 Char Width 12")
            Print(i, vbCrLf)
            Print(i, "Col26=F4806With05 Char Width 12")
            Print(i, vbCrLf)
            Print(i, "Col27=F4806With06 Char Width 12")
            Print(i, vbCrLf)
            Print(i, "Col28=F4806With07 Char Width 12")
            Print(i, vbCrLf)
            Print(i, "Col29=F4806With08 Char Width 12")
            Print(i, vbCrLf)
            Print(i, "Col30=F4806With09 Char Width 12")
            Print(i, vbCrLf)
            Print(i, "Col31=F4806With10 Char Width 12")
            Print(i, vbCrLf)
            Print(i, "Col32=F4806With11 Char Width 12")
            Print(i, vbCrLf)
            ' Line8 sits at character 423 (158 + 264 + 1) and Line9 at 424, the last position of
            ' the record.
            Print(i, "Col33=F4806Line8 Char Width 1")
            Print(i, vbCrLf)
            Print(i, "Col34=F4806Line9 Char Width 1")
            Print(i, vbCrLf)

            ' Closing the file flushes the buffered lines to disk, and only then does the method
            ' go on to return True.
            FileClose(i)

        Catch excpt As Exception

            ' Any failure, such as a missing folder or no write permission, is reported only
            ' through this False result, and the exception detail is discarded.
            Return False

        End Try

        Return True

    End Function

    ''' <summary>
    ''' Same style as CreateSchemaFileIEL, but it adds a 30-character PayeeCode after
    ''' SocialSecurityNo and widens name, both address lines and city to 50, 50, 50 and 30. The
    ''' payee fields then total 255 characters, so each record is 255 + 264 + 2 = 521 characters,
    ''' and every later column number is one higher.
    ''' </summary>
    Public Function CreateSchemaFile(ByVal ColHeader As Boolean, ByVal Path As String, ByVal FileName As String)
        Try

            Dim i As Integer = FreeFile()

            FileOpen(i, Path & "\schema.ini", OpenMode.Output, OpenAccess.Write)

            Print(i, "[" & FileName & "]")
            Print(i, vbCrLf)
            Print(i, "ColNameHeader = " & IIf(ColHeader = True, "True", "False"))
            Print(i, vbCrLf)
            Print(i, "CharacterSet = ANSI")
            Print(i, vbCrLf)
            Print(i, "Format = FixedLength")
            Print(i, vbCrLf)
            Print(i, "Col1=TypeOfWithholding Char Width 1")
            Print(i, vbCrLf)
            Print(i, "Col2=TypeOfBusiness Char Width 1")
            Print(i, vbCrLf)
            Print(i, "Col3=SocialSecurityNo Char Width 12")
            Print(i, vbCrLf)
            ' This extra column shifts every following start position by 30. For example, Name
            ' begins at character 45 here (1 + 1 + 12 + 30 before it) but at 15 in the other
            ' layout.
            Print(i, "Col4=PayeeCode Char Width 30")
            Print(i, vbCrLf)
            Print(i, "Col5=Name Char Width 50")
            Print(i, vbCrLf)
            Print(i, "Col6=PayeeAddress1 Char Width 50")
            Print(i, vbCrLf)
            Print(i, "Col7=PayeeAddress2 Char Width 50")
            Print(i, vbCrLf)
            Print(i, "Col8=PayeeCity Char Width 30")
            Print(i, vbCrLf)
            Print(i, "Col9=PayeeState Char Width 2")
            Print(i, vbCrLf)
            Print(i, "Col10=PayeeZipCode Char Width 9")
            Print(i, vbCrLf)
            Print(i, "Col11=BankAccountNumber Char Width 20")
            Print(i, vbCrLf)
            ' With the payee block at 255, the eleven paid amounts occupy characters 256 to 387,
            ' and the withheld amounts follow at 388.
            Print(i, "Col12=F4806Paid01 Char Width 12")
            Print(i, vbCrLf)
            Print(i, "Col13=F4806Paid02 Char Width 12")
            Print(i, vbCrLf)
            Print(i, "Col14=F4806Paid03 Char Width 12")
            Print(i, vbCrLf)
            Print(i, "Col15=F4806Paid04 Char Width 12")
            Print(i, vbCrLf)
            Print(i, "Col16=F4806Paid05 Char Width 12")
            Print(i, vbCrLf)
            Print(i, "Col17=F4806Paid06 Char Width 12")
            Print(i, vbCrLf)
            Print(i, "Col18=F4806Paid07 Char Width 12")
            Print(i, vbCrLf)
            Print(i, "Col19=F4806Paid08 Char Width 12")
            Print(i, vbCrLf)
            Print(i, "Col20=F4806Paid09 Char Width 12")
            Print(i, vbCrLf)
            Print(i, "Col21=F4806Paid10 Char Width 12")
            Print(i, vbCrLf)
            Print(i, "Col22=F4806Paid11 Char Width 12")
            Print(i, vbCrLf)
            Print(i, "Col23=F4806With01 Char Width 12")
            Print(i, vbCrLf)
            Print(i, "Col24=F4806With02 Char Width 12")
            Print(i, vbCrLf)
            Print(i, "Col25=F4806With03 Char Width 12")
            Print(i, vbCrLf)
            Print(i, "Col26=F4806With04 Char Width 12")
            Print(i, vbCrLf)
            Print(i, "Col27=F4806With05 Char Width 12")
            Print(i, vbCrLf)
            Print(i, "Col28=F4806With06 Char Width 12")
            Print(i, vbCrLf)
            Print(i, "Col29=F4806With07 Char Width 12")
            Print(i, vbCrLf)
            Print(i, "Col30=F4806With08 Char Width 12")
            Print(i, vbCrLf)
            Print(i, "Col31=F4806With09 Char Width 12")
            Print(i, vbCrLf)
            Print(i, "Col32=F4806With10 Char Width 12")
            Print(i, vbCrLf)
            Print(i, "Col33=F4806With11 Char Width 12")
            Print(i, vbCrLf)
            ' The two one-character flags close the record at characters 520 and 521.
            Print(i, "Col34=F4806Line8 Char Width 1")
            Print(i, vbCrLf)
            Print(i, "Col35=F4806Line9 Char Width 1")
            Print(i, vbCrLf)

            FileClose(i)

        Catch excpt As Exception

            Return False

        End Try

        Return True

    End Function

    ''' <summary>
    ''' Opens the export dialog modally for the current TaxReturn, so this handler returns only
    ''' after the dialog closes.
    ''' </summary>
    Private Sub ExportToExcelToolStripMenuItem1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ExportToExcelToolStripMenuItem1.Click
        Dim frm As New frmExport(TaxReturn)
        frm.ShowDialog()
    End Sub

    Private Sub PrintSettingsToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrintSettingsToolStripMenuItem.Click
        ' Besides TaxReturn, the settings dialog receives the value currently selected in
        ' cmbFormType, converted with CStr.
        Dim frm As New frmSettings(TaxReturn, CStr(cmbFormType.SelectedValue))
        frm.ShowDialog()
    End Sub

End Class
