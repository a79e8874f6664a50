' Lists one entity's 480.7D records in a grid and runs every action on them: adding, opening,
' deleting, importing, exporting, validating and printing. The grid table holds both original rows
' (OrigAmend 1) and correction rows (OrigAmend 2). The value of cmbFormType, "Z" or "Zc", picks
' which set the binding filter shows and which adapter queries, editors and buttons the actions
' use. The constructor takes the connection and entity ID from the host's tax-return object,
' subscribes LoadData to the host's entity-change event and fills the grid. Most actions end by
' calling LoadData so the grid matches the database again. IEL hosts get a reduced toolbar, an
' English/Spanish text switch and a limit on new original records.
Option Strict Off
Imports System
Imports System.IO
Imports System.Data
Imports System.Data.OleDb
Imports System.Globalization
Imports System.Windows.Forms
Imports System.Drawing.Printing


Partial Public Class NavigationControl
    ''' <summary>
    ''' Kept as Object because the class depends on the host. It is cast to AnnualTaxReturn,
    ''' InformativeTaxReturn or IELTaxReturn according to MyHostType, and is otherwise passed
    ''' unchanged to the editors, dialogs and filing helpers opened from here.
    ''' </summary>
    Private TaxReturn                   As Object
    ''' <summary>
    ''' Copied from the tax return in the constructor. Every table adapter and OleDb adapter in this
    ''' control is pointed at this connection before it runs.
    ''' </summary>
    Private Connection                  As OleDbConnection
    ''' <summary>
    ''' Passed to each Fill and reset call so that only this entity's rows are loaded or changed.
    ''' </summary>
    Private EntityID                    As Integer
    ''' <summary>
    ''' Toggle state for btnSelectAll. It starts False, so the first click checks every row and the
    ''' next click clears them.
    ''' </summary>
    Private selectAllRecords            As Boolean = False
    Private cls                         As New VALRENO.Utilities.Functions
    ''' <summary>
    ''' Set only in the constructor's IEL branch. GetTextLanguage and the Load handler read it to
    ''' choose between the English and Spanish texts.
    ''' </summary>
    Private ENGLanguage                 As Boolean = False
    ''' <summary>
    ''' Limit on original (OrigAmend 1) rows that AddNewPayee enforces for IEL hosts. The refusal
    ''' message spells out the same figure, so the two must change together.
    ''' </summary>
    Const MAX_RECORDS                   As Integer = 249

    ''' <summary>
    ''' Passed to ProcessImportData so it can tell Excel imports from fixed-width text imports.
    ''' </summary>
    Private Enum ImportSourceEnum
        Excel
        Other   'otro
    End Enum

#Region "Constructor"
    ''' <summary>
    ''' Connection and EntityID must be set before the final LoadData call, because that fill uses
    ''' both. The FormTypes rows must also exist before the combo is compared with "Z" or "Zc".
    ''' </summary>
    Public Sub New(ByVal theTaxReturn As Object)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        TaxReturn = theTaxReturn
        ' Each branch casts the argument to the class that matches MyHostType, so a return of any
        ' other class raises InvalidCastException here. Only annual hosts hide the "from existing
        ' payee" menu item.
        If MyHostType = modUtilities.ReturnType.ANNUAL Then
            With DirectCast(theTaxReturn, AnnualTaxReturn)
                Me.Connection = .FileConnection
                Me.EntityID = .EntityID
            End With
            ' LoadData runs again each time this host raises OnEntitySelectedChanged. The grid is
            ' refilled with the Connection and EntityID fields as they stand at that moment.
            AddHandler MyHost1.OnEntitySelectedChanged, AddressOf LoadData
            FromExistingPayeeToolStripMenuItem.Visible = False
        ElseIf MyHostType = modUtilities.ReturnType.PARENT Then
            With DirectCast(theTaxReturn, InformativeTaxReturn)
                Me.Connection = .FileConnection
                Me.EntityID = .EntityID
            End With
            AddHandler MyHost2.OnEntitySelectedChanged, AddressOf LoadData
            FromExistingPayeeToolStripMenuItem.Visible = True
        Else
            With DirectCast(theTaxReturn, IELTaxReturn)
                Me.Connection = .FileConnection
                Me.EntityID = .EntityID
            End With
            AddHandler MyHost3.OnEntitySelectedChanged, AddressOf LoadData
            FromExistingPayeeToolStripMenuItem.Visible = True

            Dim auxLanguage As String = CultureInfo.CurrentUICulture.TwoLetterISOLanguageName
            ' The language test compares the culture's language with "en", so "en-US" selects
            ' English as the neutral English culture does. Annual and parent hosts
            ' never set this flag, so GetTextLanguage returns Spanish for them.
            ENGLanguage = IIf(auxLanguage = "en", True, False)
        End If
        Me.Dock = DockStyle.Fill

        ' Rows are seeded only when the table is empty, so building the control again on the same
        ' dataset adds no duplicate codes. "Z" and "Zc" are the two values that
        ' cmbFormType.SelectedValue is compared with throughout this control.
        If DsClientData.FormTypes.Rows.Count = 0 Then
            'added on 11/20/2106 to allow forms Z and Zc on tblF4807D
            Dim new_row As dsClientData.FormTypesRow

            new_row = DsClientData.FormTypes.NewRow
            new_row.FormType = "Z"
            new_row.Description = "480.7D"
            DsClientData.FormTypes.AddFormTypesRow(new_row)

            new_row = DsClientData.FormTypes.NewRow
            new_row.FormType = "Zc"
            new_row.Description = "480.7Dc"
            DsClientData.FormTypes.AddFormTypesRow(new_row)
        End If


        ' Fills the grid before the control is first shown. The Load handler later depends on this
        ' when it checks FormsDataGridView.RowCount.
        LoadData() 'Load the datagrid up

    End Sub
#End Region

#Region "Methods/Functions"

    ''' <summary>
    ''' Returns the first argument only when ENGLanguage is True. Otherwise, including for every
    ''' annual and parent host, it returns the Spanish text.
    ''' </summary>
    Private Function GetTextLanguage(ByVal parEnglishText As String, ByVal parSpanishText As String) As String
        If ENGLanguage = True Then
            Return parEnglishText
        Else
            Return parSpanishText
        End If
    End Function


    ''' <summary>
    ''' Reloads both record sets into one table. Fill clears the table and loads the originals;
    ''' FillCorr appends the corrections into the same table. The binding source filter then shows
    ''' only one set. This method is called by nearly every action and is also attached as a handler
    ''' to host and editor events, so it must keep working when called repeatedly.
    ''' </summary>
    Private Sub LoadData()
        Try
            ' For IEL hosts an F4807DC return selects the Zc (corrections) view before the grid
            ' is filled. An error in this block is reported, and the fill below still runs.
            If MyHostType = ReturnType.IEL Then
                Select Case CType(TaxReturn, IELTaxReturn).SelectedFormType
                    Case IELTaxReturn.SelectedFormTypeEnum.F4807DC
                        cmbFormType.SelectedValue = "Zc"
                End Select
                tblF4807DGridViewTableAdapter.Connection = Connection
                tblF4807DGridViewTableAdapter.Fill(DsClientData.tblF4807DGridView, EntityID)
                tblF4807DGridViewTableAdapter.ClearBeforeFill = False
                tblF4807DGridViewTableAdapter.FillCorr(DsClientData.tblF4807DGridView, EntityID)
                tblF4807DGridViewTableAdapter.ClearBeforeFill = True
            End If
        Catch ex As Exception
            MyErrorHandler(ex)
        End Try

        'Load the values to the grid
        tblF4807DGridViewTableAdapter.Connection = Connection
        tblF4807DGridViewTableAdapter.Fill(DsClientData.tblF4807DGridView, EntityID)
        ' With ClearBeforeFill set to False, FillCorr adds to the originals instead of wiping
        ' them. Setting it back to True makes the next Fill start from an empty table rather than
        ' append duplicates.
        tblF4807DGridViewTableAdapter.ClearBeforeFill = False
        tblF4807DGridViewTableAdapter.FillCorr(DsClientData.tblF4807DGridView, EntityID)
        tblF4807DGridViewTableAdapter.ClearBeforeFill = True

        ' With Option Strict Off this compares the selected value as a string. "Z" gives the
        ' filter "OrigAmend=1". Any other value, including "Zc" or no selection yet, gives
        ' "OrigAmend=2".
        If cmbFormType.SelectedValue = "Z" Then
            tblF4807DGridViewBindingSource.Filter = DsClientData.tblF4807DGridView.OrigAmendColumn.ColumnName & "=1"
        Else
            tblF4807DGridViewBindingSource.Filter = DsClientData.tblF4807DGridView.OrigAmendColumn.ColumnName & "=2"
        End If

        ' IEL hosts work on one form at a time, so the batch, transfer, settings, caption and
        ' Haciendas-copy items are hidden each time the grid reloads.
        If MyHostType = ReturnType.IEL Then
            BasicSearchPanel.BackgroundImage = Nothing
            CustomPanel1.BackgroundImage = Nothing

            BlanFormToolStripMenuItem.Visible = False
            FromExistingPayeeToolStripMenuItem.Visible = False
            TransferToolStripMenuItem.Visible = False

            ToolStripSeparator2.Visible = False

            BatchToolStripMenuItem.Visible = False

            SettingsMenuToolStripButton.Visible = False

            NavigateBarCaption1.Visible = False
            HaciendasCopyToolStripMenuItem.Visible = False
            ' Mono leaves an item that moves out of the overflow at its overflow place (Print then
            ' lay over Add and could not be clicked), so the strip is laid out again.
            FormToolStrip.PerformLayout()
        End If
    End Sub

    ''' <summary>
    ''' Builds a new placeholder item on each read. It has a bold caption and an italic hint in a
    ''' subitem.
    ''' </summary>
    Private ReadOnly Property NoQuarter() As ListViewItem
        'Description: If no Quarter has been added, no forms created...
        'Inputs:      None
        'Returns:     ListViewItem.

        Get
            Dim LVI As New ListViewItem
            Dim SubLVI As ListViewItem.ListViewSubItem

            LVI.Name = "NONE"
            LVI.Text = "No Forms Created"
            ' Setting this to False lets the subitem keep its own italic font instead of
            ' inheriting the item's bold one.
            LVI.UseItemStyleForSubItems = False
            LVI.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Bold)

            SubLVI = New ListViewItem.ListViewSubItem
            SubLVI.Text = "Double Click or Press Add to Create Form"
            SubLVI.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Italic)
            LVI.SubItems.Add(SubLVI)

            Return LVI

        End Get
    End Property

    ''' <summary>
    ''' Runs only after the user confirms. It refreshes the grid, closes any open editor and then
    ''' shows a new frmF4807D built from the employee ID. Any exception goes to the shared error
    ''' handler, and the form may not be shown.
    ''' </summary>
    Private Sub CreateForm(ByVal EmployeeID As Integer)
        'Description: Creates a 4807D form
        'Inputs:      int/EmployeeID
        'Returns:     Nothing.

        If MsgBox(String.Format("Do you wish to create new F480.7D Form?"), MsgBoxStyle.Question + MsgBoxStyle.YesNo, My.Settings.MsgBoxTitle) = MsgBoxResult.Yes Then
            Try
                'Fill the table
                tblF4807DTableAdapter.Connection = Connection
                LoadData()

                'Close all opened forms...
                CloseAllOpenedForms(TaxReturn)
                Dim frm As New frmF4807D(EmployeeID)
                frm.Show()
            Catch ex As Exception
                modUtilities.MyErrorHandler(ex)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Adds a blank original record by opening a new frmF4807D inside the tax-return container. For
    ''' IEL hosts it first checks the limit: with 249 originals already loaded the user is refused;
    ''' with 248 the form opens.
    ''' </summary>
    Private Sub AddNewPayee()

        'Close all opened forms...
        CloseAllOpenedForms(TaxReturn)

        ' Counts from the DataTable, not the binding source, so the search text and the combo
        ' filter do not change the result. Correction rows (OrigAmend 2) are not counted.
        Dim recordCount As Integer = DsClientData.tblF4807DGridView.Where(Function(item) item.OrigAmend = 1).Count
        If MyHostType = ReturnType.IEL Then
            If recordCount >= MAX_RECORDS Then
                MsgBox("Usted ha llegado al máximo de 249 records permitidos.", vbCritical, "Aviso al Usuario")
                Exit Sub
            End If
        End If

        'Create new 0480.7D Form
        Dim my4807D As New frmF4807D(TaxReturn)
        OpenaForm(TaxReturn, my4807D)
        ' Saving or deleting in the editor raises these events, and each one refreshes this grid.
        AddHandler my4807D.OnSaveData, AddressOf LoadData
        AddHandler my4807D.OnDeleted, AddressOf LoadData
    End Sub

    ''' <summary>
    ''' The payee picker is modal, and the grid reloads only when it closes with OK.
    ''' </summary>
    Private Sub AddExistingPayee()

        'Close all opened forms...
        CloseAllOpenedForms(TaxReturn)

        Dim payeeSelect As New frmPayeeSelect(TaxReturn)
        If payeeSelect.ShowDialog = DialogResult.OK Then
            LoadData()
        End If
    End Sub

    ''' <summary>
    ''' Writes the entity's tblElectronicFiling rows into a copy of the layout workbook at SaveTo.
    ''' It returns True without creating any file when there are no rows, and the caller still shows
    ''' its success message. It returns False only when the layout copy fails. Row insert errors are
    ''' shown but do not change the result.
    ''' </summary>
    Public Function ExportToExcel(ByVal SaveTo As String) As Boolean

        Dim str4807DExcelLayout As String = "ExportF4807D.xls"
        Dim ds As New dsClientData
        Dim xls As New VALRENO.Utilities.Functions
        'Fill the table 
        Dim electronicfiling As New dsClientDataTableAdapters.tblElectronicFilingTableAdapter
        electronicfiling.Connection = Connection
        electronicfiling.Fill(ds.tblElectronicFiling, EntityID)
        If ds.tblElectronicFiling.Rows.Count = 0 Then Return True


        'export to excel
        Dim destTableName As String = "F4807D"
        Dim dr As IDataReader
        dr = ds.tblElectronicFiling.CreateDataReader

        Try
            ' Overwrites SaveTo with the blank layout workbook kept in the application folder. The
            ' insert statements below depend on the sheet and headers that this workbook provides.
            File.Copy(GetApplicationPath() & "\" & str4807DExcelLayout, SaveTo, True)
        Catch ex As Exception
            MsgBox(ex.Message)
            dr.Close()
            Return False
        End Try

        Dim cn As OleDbConnection = New OleDbConnection()
        Dim exelver As String = "Excel 8.0"
        ' Opens the workbook through the Jet OLE DB provider as an Excel 8.0 file. HDR=YES makes
        ' the first sheet row the column names that the INSERT statement refers to.
        Dim ConnectionString As String = _
         "Provider=Microsoft.Jet.OLEDB.4.0;Data Source= " + _
         SaveTo + "; Extended Properties=""" + exelver + _
         ";HDR=YES"""
        cn.ConnectionString = ConnectionString
        cn.Open()

        ' Builds the statement from the reader's schema, one schema row per column. With columns A
        ' and B the result is "INSERT INTO [F4807D$] (A,B) VALUES (@A,@B)", where the $ suffix
        ' addresses the worksheet named F4807D.
        Dim sSql As String = "INSERT INTO [" & destTableName & "$] ("
        Dim dt As DataTable = dr.GetSchemaTable
        Dim tablerow As DataRow
        For Each tablerow In dt.Rows
            sSql = sSql & tablerow("ColumnName")
            sSql = sSql & ","
        Next
        ' Strings.Left drops the trailing comma left by the loop before the VALUES list is opened.
        sSql = Strings.Left(sSql, sSql.Length - 1) & ") VALUES ("
        'Add SQL Values
        For Each tablerow In dt.Rows
            sSql = sSql & "@"
            sSql = sSql & tablerow("ColumnName")
            sSql = sSql & ","
        Next

        'this removes the last "," and add the ")"
        sSql = Strings.Left(sSql.ToString, sSql.Length - 1) & ")"

        ' A new command is built for each data row. Parameters are added in the same schema order
        ' as the column list, and this order matters because the OleDb provider binds parameters
        ' by position, not by name.
        While dr.Read
            Dim mySqlCommand As OleDbCommand = New OleDbCommand(sSql, cn)
            For Each tablerow In dt.Rows
                Dim oParam As OleDbParameter = New OleDbParameter()
                Dim oValue As Object = dr.Item(CStr(tablerow("ColumnName")))
                oParam.ParameterName = "@" & CStr(tablerow("ColumnName"))

                ' Decimal values go in as Currency. Every other type, including dates and
                ' integers, is sent as VarChar.
                If TypeOf (oValue) Is Decimal Then
                    oParam.OleDbType = OleDbType.Currency
                Else
                    oParam.OleDbType = OleDbType.VarChar
                End If
                oParam.Value = oValue
                mySqlCommand.Parameters.Add(oParam)
            Next

            ' A failed insert shows its message, and the loop goes on with the next row.
            Try
                mySqlCommand.ExecuteNonQuery()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
            mySqlCommand.Dispose()
        End While
        dr.Close()
        cn.Close()

        dr.Dispose()
        cn.Dispose()
        Return True

    End Function

    ''' <summary>
    ''' Returns the chosen path, or an empty string when the dialog is cancelled. No return type is
    ''' declared, so the result is an Object, and callers test its Length.
    ''' </summary>
    Public Function SaveDialogFile(ByVal TitleBar As String, ByVal FileExt As String, ByVal OptionalFilters As String)
        Dim SDF As New SaveFileDialog

        SDF.DefaultExt = FileExt
        SDF.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
        SDF.Filter = OptionalFilters
        SDF.Title = TitleBar

        If SDF.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Return SDF.FileName
        Else
            Return ""
        End If

    End Function

    ''' <summary>
    ''' Other code in this control uses this path to locate the layout workbook.
    ''' </summary>
    Public Function GetApplicationPath() As String
        Return MyApplicationPath.ToString
    End Function

    ''' <summary>
    ''' Writes schema.ini into the folder of the text file. The Jet text driver reads that file to
    ''' split each record into fixed-width columns. The section name is the file name, so the
    ''' settings apply only to that file. OpenMode.Output replaces any schema.ini already in the
    ''' folder. The result is True on success and False on any error.
    ''' </summary>
    Public Function CreateSchemaFile(ByVal ColHeader As Boolean, ByVal Path As String, ByVal FileName As String)
        Try
            Dim fileNumber As Integer = FreeFile()
            FileOpen(fileNumber, Path & "\schema.ini", OpenMode.Output, OpenAccess.Write)
            Print(fileNumber, "[" & FileName & "]")
            ' Print writes no line break of its own, so each setting is followed by an explicit
            ' vbCrLf to put it on its own line.
            Print(fileNumber, vbCrLf)
            ' The argument is False when called from the text import, so the first line of the
            ' text file is read as data, not as column names.
            Print(fileNumber, "ColNameHeader = " & IIf(ColHeader = True, "True", "False"))
            Print(fileNumber, vbCrLf)
            Print(fileNumber, "CharacterSet = ANSI")
            Print(fileNumber, vbCrLf)
            Print(fileNumber, "Format = FixedLength")
            Print(fileNumber, vbCrLf)
            ' Columns are laid out in the order listed, each starting where the previous one
            ' ended. Col1 is character 1, Col2 is character 2 and Col3 covers characters 3 to 14.
            ' The full record is 678 characters wide: 238 for the eleven leading columns plus ten
            ' lines of 20+12+12.
            Print(fileNumber, "Col1=TypeOfWithholding Char Width 1")
            Print(fileNumber, vbCrLf)
            Print(fileNumber, "Col2=TBusiness Char Width 1")
            Print(fileNumber, vbCrLf)
            Print(fileNumber, "Col3=SocialSecurityNo Char Width 12")
            Print(fileNumber, vbCrLf)
            Print(fileNumber, "Col4=PayeeCode Char Width 30")
            Print(fileNumber, vbCrLf)
            Print(fileNumber, "Col5=Name Char Width 50")
            Print(fileNumber, vbCrLf)
            Print(fileNumber, "Col6=PayeeAddress1 Char Width 50")
            Print(fileNumber, vbCrLf)
            Print(fileNumber, "Col7=PayeeAddress2 Char Width 50")
            Print(fileNumber, vbCrLf)
            Print(fileNumber, "Col8=PayeeCity Char Width 13")
            Print(fileNumber, vbCrLf)
            Print(fileNumber, "Col9=PayeeState Char Width 2")
            Print(fileNumber, vbCrLf)
            Print(fileNumber, "Col10=PayeeZipCode Char Width 9")
            Print(fileNumber, vbCrLf)
            Print(fileNumber, "Col11=CustomerNo Char Width 20")
            Print(fileNumber, vbCrLf)
            Print(fileNumber, "Col12=Line01Acc Char Width 20")
            Print(fileNumber, vbCrLf)
            Print(fileNumber, "Col13=Line01Tot Char Width 12")
            Print(fileNumber, vbCrLf)
            Print(fileNumber, "Col14=Line01Int Char Width 12")
            Print(fileNumber, vbCrLf)
            Print(fileNumber, "Col15=Line02Acc Char Width 20")
            Print(fileNumber, vbCrLf)
            Print(fileNumber, "Col16=Line02Tot Char Width 12")
            Print(fileNumber, vbCrLf)
            Print(fileNumber, "Col17=Line02Int Char Width 12")
            Print(fileNumber, vbCrLf)
            Print(fileNumber, "Col18=Line03Acc Char Width 20")
            Print(fileNumber, vbCrLf)
            Print(fileNumber, "Col19=Line03Tot Char Width 12")
            Print(fileNumber, vbCrLf)
            Print(fileNumber, "Col20=Line03Int Char Width 12")
            Print(fileNumber, vbCrLf)
            Print(fileNumber, "Col21=Line04Acc Char Width 20")
            Print(fileNumber, vbCrLf)
            Print(fileNumber, "Col22=Line04Tot Char Width 12")
            Print(fileNumber, vbCrLf)
            Print(fileNumber, "Col23=Line04Int Char Width 12")
            Print(fileNumber, vbCrLf)
            Print(fileNumber, "Col24=Line05Acc Char Width 20")
            Print(fileNumber, vbCrLf)
            Print(fileNumber, "Col25=Line05Tot Char Width 12")
            Print(fileNumber, vbCrLf)
            Print(fileNumber, "Col26=Line05Int Char Width 12")
            Print(fileNumber, vbCrLf)
            Print(fileNumber, "Col27=Line06Acc Char Width 20")
            Print(fileNumber, vbCrLf)
            Print(fileNumber, "Col28=Line06Tot Char Width 12")
            Print(fileNumber, vbCrLf)
            Print(fileNumber, "Col29=Line06Int Char Width 12")
            Print(fileNumber, vbCrLf)
            Print(fileNumber, "Col30=Line07Acc Char Width 20")
            Print(fileNumber, vbCrLf)
            Print(fileNumber, "Col31=Line07Tot Char Width 12")
            Print(fileNumber, vbCrLf)
            Print(fileNumber, "Col32=Line07Int Char Width 12")
            Print(fileNumber, vbCrLf)
            Print(fileNumber, "Col33=Line08Acc Char Width 20")
            Print(fileNumber, vbCrLf)
            Print(fileNumber, "Col34=Line08Tot Char Width 12")
            Print(fileNumber, vbCrLf)
            Print(fileNumber, "Col35=Line08Int Char Width 12")
            Print(fileNumber, vbCrLf)
            Print(fileNumber, "Col36=Line09Acc Char Width 20")
            Print(fileNumber, vbCrLf)
            Print(fileNumber, "Col37=Line09Tot Char Width 12")
            Print(fileNumber, vbCrLf)
            Print(fileNumber, "Col38=Line09Int Char Width 12")
            Print(fileNumber, vbCrLf)
            Print(fileNumber, "Col39=Line10Acc Char Width 20")
            Print(fileNumber, vbCrLf)
            Print(fileNumber, "Col40=Line10Tot Char Width 12")
            Print(fileNumber, vbCrLf)
            Print(fileNumber, "Col41=Line10Int Char Width 12")
            FileClose(fileNumber)
        Catch
            Return False
        End Try

        Return True
    End Function
#End Region

#Region "Controls' Events"

#Region "Haciendas Buttons"
    ''' <summary>
    ''' Hidden for annual hosts and, after LoadData runs, for IEL hosts too.
    ''' </summary>
    Private Sub FromExistingPayeeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FromExistingPayeeToolStripMenuItem.Click
        AddExistingPayee()
    End Sub

    ''' <summary>
    ''' The split button's main part and the blank-form menu item both lead to the same add path,
    ''' including the IEL limit check.
    ''' </summary>
    Private Sub AddButton_ButtonClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddButton.ButtonClick
        AddNewPayee()
    End Sub
    Private Sub BlanFormToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BlanFormToolStripMenuItem.Click
        AddNewPayee()
    End Sub

    ''' <summary>
    ''' Closes open editors, then lets the import helper read the workbook data. When the data lacks
    ''' any column of F4807DImportLayout, the missing names are listed and nothing is imported.
    ''' Valid data is loaded into the layout table and passed on as an Excel import. A failed import
    ''' shows an error only when HasErrors is set; otherwise nothing is reported.
    ''' </summary>
    Private Sub ExcelToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExcelToolStripMenuItem.Click
        CloseAllOpenedForms(TaxReturn)
        Dim _error As String = Nothing
        Dim toImport As VALRENO.Utilities.ImportFromExcel = New VALRENO.Utilities.ImportFromExcel(_error, VALRENO.Utilities.HDR.Yes)
        Dim myLayout As dsImport.F4807DImportLayoutDataTable = New dsImport.F4807DImportLayoutDataTable()

        toImport.ImportData()

        If toImport.Imported = True Then
            If toImport.IsValidLayout(myLayout) = False Then
                MsgBox("Please verify the import layout you are using. Missing columns: " & toImport.MissingColumns, MsgBoxStyle.Critical, "Invalid Import Layout")
            Else
                Try
                    ' Load takes the helper's data through a reader, so only the workbook's
                    ' columns that the layout table defines receive values.
                    myLayout.Load(toImport.theData.CreateDataReader())
                    toImport = Nothing
                    ProcessImportData(myLayout, ImportSourceEnum.Excel)
                Catch ex As Exception
                    MyErrorHandler(ex)
                End Try
            End If
        Else

            If toImport.HasErrors = True Then
                MyErrorHandler(toImport.returnedException)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Imports a fixed-width text file through the Jet text driver. The connection's Data Source is
    ''' the file's folder, and the file name serves as the table name in the SELECT.
    ''' </summary>
    Private Sub TexttxtToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TexttxtToolStripMenuItem.Click
        Dim ofd As OpenFileDialog = New OpenFileDialog
        With ofd
            .CheckFileExists = True
            .CheckPathExists = True
            .DefaultExt = ".txt"
            .Filter = "Text File (*.txt)|*.txt"
            .Multiselect = False
            .Title = "Import from Text"
            .ValidateNames = True
        End With


        If ofd.ShowDialog = Windows.Forms.DialogResult.OK Then
            Dim importLayout As dsImport = New dsImport()
            Dim cont As Integer

            Dim textConnection As OleDbConnection = New OleDbConnection()
            textConnection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & _
                  System.IO.Path.GetDirectoryName(ofd.FileName) & _
                  ";Extended Properties=""text;HDR=Yes;"";"

            textConnection.Open()

            ' schema.ini must exist in that folder before the SELECT below reads the file, since
            ' it supplies the column names and widths.
            CreateSchemaFile(False, System.IO.Path.GetDirectoryName(ofd.FileName), System.IO.Path.GetFileName(ofd.FileName))

            Dim thiscommand As New OleDbCommand("Select * From [" & System.IO.Path.GetFileName(ofd.FileName) & "]", textConnection)

            Dim newDataAdapter As OleDbDataAdapter = New OleDbDataAdapter()
            newDataAdapter.SelectCommand = thiscommand
            ' The rows are loaded into the layout table, and its row count decides whether
            ' anything is processed.
            newDataAdapter.Fill(importLayout.F4807DImportLayout)
            'Importar los datos del archivo - Fin

            cont = importLayout.F4807DImportLayout.Rows.Count
            ' An empty file does not reach ProcessImportData; the user gets a warning in the
            ' chosen language instead.
            If cont > 0 Then
                'Importar los datos de la tabla importLayout
                ProcessImportData(importLayout.F4807DImportLayout, ImportSourceEnum.Other)
            Else
                MsgBox(GetTextLanguage("There is no information for import.", "No existe información para importar."), MsgBoxStyle.Exclamation, "Warning")
            End If
        End If
    End Sub

    ''' <summary>
    ''' The grid reloads after the batch dialog closes, whatever result the dialog returned.
    ''' </summary>
    Private Sub BatchToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BatchToolStripMenuItem.Click

        Dim frm As New frmImportBatch(TaxReturn)
        frm.ShowDialog()

        LoadData()
    End Sub

#End Region
    Private Sub SettingsToolStripButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SettingsToolStripButton.Click
        'Create new Settings Form
        Dim frm As New frmSettings(TaxReturn)
        frm.ShowDialog()
    End Sub


    Private Sub ControlNumbersToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ControlNumbersToolStripMenuItem.Click
        ' The dialog is opened for the 480.7D form type.
        Dim frm As New frmControlNumbers(TaxReturn, "480.7D")
        frm.ShowDialog()
    End Sub

    ''' <summary>
    ''' PictureBox1 acts as a refresh button.
    ''' </summary>
    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        LoadData()
    End Sub

    Private Sub EFileToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles EFileToolStripMenuItem.Click
        Dim filing As New ElectronicFiling(TaxReturn)
        ' A False result from CreateDisk is the only failure reported here.
        If filing.CreateDisk() = False Then MsgBox("Error creating Electronic Filing", MsgBoxStyle.Critical, My.Settings.MsgBoxTitle)
    End Sub

    ''' <summary>
    ''' Any existing file at the chosen path is deleted first, and a failed delete, such as for a
    ''' missing file, is ignored. ExportToExcel then overwrites the path with the layout copy
    ''' anyway. The success message appears only when the export returns True.
    ''' </summary>
    Private Sub ExportToExcelToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ExportToExcelToolStripMenuItem.Click
        Dim TitleBar As String = "F480.7D Export"
        Dim FileExtension As String = ".xls"
        Dim FileFilter As String = "Microsoft Excel Worksheet (*.xls)|*.xls"
        Dim FileName As String = SaveDialogFile(TitleBar, FileExtension, FileFilter)

        If FileName.Length > 0 Then
            Try
                File.Delete(FileName)
            Catch ex As Exception
            End Try
            Dim success As Boolean
            success = ExportToExcel(FileName)
            If success = True Then MsgBox("Finished Exporting Report to " & FileName & ".", MsgBoxStyle.Information, My.Settings.MsgBoxTitle)
        End If

    End Sub

    ''' <summary>
    ''' Previews the blank PDF template. One empty row in a table with no columns makes the template
    ''' fill once with no values. Exceptions are checked after AddDocument and again after Preview,
    ''' and the preview runs even if the first check reported one.
    ''' </summary>
    Private Sub PrintBlankReturnToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrintBlankReturnToolStripMenuItem.Click
        Dim templateFolder As String = MyApplicationPath & "\Templates"
        Dim objectData As VALRENO.Utilities.PDFClass.PrintDocumentInfo = New VALRENO.Utilities.PDFClass.PrintDocumentInfo()
        objectData.data = New DataTable
        objectData.data.Rows.Add(objectData.data.NewRow)
        objectData.template = templateFolder & "\F4807D_rev07_CopyBC.pdf"

        Dim pdf As New VALRENO.Utilities.PDFClass.PDFManager

        pdf.AddDocument(objectData)

        If Not pdf.returnedException Is Nothing Then
            MyErrorHandler(pdf.returnedException)
        End If

        pdf.Preview()

        If Not pdf.returnedException Is Nothing Then
            MyErrorHandler(pdf.returnedException)
        End If
    End Sub

    ''' <summary>
    ''' Deletes the checked original records. EndEdit commits a checkbox edit that is still pending,
    ''' so a box the user just clicked is counted. The progress maximum is two setup steps plus one
    ''' per grid row; with 10 rows it is 12. LoadData runs at the end whether or not the user
    ''' confirmed.
    ''' </summary>
    Private Sub DeleteSelectedFormsToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DeleteSelectedFormsToolStripMenuItem.Click, DeleteToolStripDropDownButton.ButtonClick
        FormsDataGridView.EndEdit()

        If MsgBox(GetTextLanguage("Are you sure you want to delete the selected F480.7D Returns?", "¿Esta seguro que desea eliminar los formularios seleccionados?"), MsgBoxStyle.Question + MsgBoxStyle.YesNo, My.Settings.MsgBoxTitle) = MsgBoxResult.Yes Then
            If MsgBox(GetTextLanguage("Once you delete this Return all information will be lost. Do you want to continue?", "¿Esta seguro que desea eliminarlos?"), MsgBoxStyle.OkCancel + MsgBoxStyle.Critical, My.Settings.MsgBoxTitle) = MsgBoxResult.Ok Then
                'Update the Progress Bar
                Dim ProgDialog As New VALRENO.Utilities.ProgressBar("Deleting Selected Returns", 0, 100, 1)

                Try

                    ProgDialog.progressMax = 2 + Me.FormsDataGridView.RowCount
                    ProgDialog.Show()
                    ProgDialog.IncreaseProgress()


                    tblF4807DTableAdapter.Connection = Connection

                    ProgDialog.IncreaseProgress()

                    For Each rowa As DataGridViewRow In FormsDataGridView.Rows
                        ProgDialog.IncreaseProgress()
                        ' Only rows whose optSelected cell is True are deleted, by their F4807DID.
                        ' If an exception stops the loop, the rows already deleted stay deleted.
                        If CBool(FormsDataGridView.Item(optSelected.Index, rowa.Index).Value) Then tblF4807DTableAdapter.DeleteForm(rowa.Cells(F4807DID.Index).Value)
                    Next
                    ProgDialog.Close()

                Catch ex As Exception
                    ProgDialog.Close()
                    MyErrorHandler(ex)
                End Try
            End If
        End If

        LoadData() 'Refresh the grid

    End Sub

    ''' <summary>
    ''' Deletes every blank record of the entity, not only the checked ones. FillBlanks loads those
    ''' rows into tblF4807D, and each one is deleted by its ID. The second confirmation is always
    ''' shown in English.
    ''' </summary>
    Private Sub DeleteBlankToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DeleteBlankToolStripMenuItem.Click

        If MsgBox(GetTextLanguage("Are you sure you want to delete All Blanks F480.7D Returns?", "¿Seguro que quiere eliminar las formas en blanco?"), MsgBoxStyle.Question + MsgBoxStyle.YesNo, My.Settings.MsgBoxTitle) = MsgBoxResult.Yes Then
            If MsgBox("Once you delete this Return all information will be lost. Do you want to continue?", MsgBoxStyle.OkCancel + MsgBoxStyle.Critical + MsgBoxStyle.Question, My.Settings.MsgBoxTitle) = MsgBoxResult.Ok Then
                'Update the Progress Bar
                tblF4807DTableAdapter.Connection = Connection
                Dim ProgDialog As New VALRENO.Utilities.ProgressBar("Deleting Blanks Returns", 0, 100, 1)

                Try

                    tblF4807DTableAdapter.FillBlanks(Me.DsClientData.tblF4807D, EntityID)
                    ProgDialog.progressMax = 2 + Me.DsClientData.tblF4807D.Rows.Count
                    ProgDialog.Show()
                    ProgDialog.IncreaseProgress()

                    ' Each blank form (all amounts zero) is passed to DeleteForm. Its progress
                    ' maximum is that row count plus two.
                    For Each rowa As dsClientData.tblF4807DRow In Me.DsClientData.tblF4807D.Rows
                        ProgDialog.IncreaseProgress()
                        tblF4807DTableAdapter.DeleteForm(rowa.F4807DID)
                    Next
                    ProgDialog.Close()

                Catch ex As Exception
                    ProgDialog.Close()
                    MyErrorHandler(ex)
                End Try

            End If
        End If
        LoadData() 'Refresh the grid

    End Sub

#Region "Settings Button"
    ''' <summary>
    ''' Only success is reported here; a failed validation is left to ValidF4807D to report.
    ''' </summary>
    Private Sub Validate4807DToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Validate4807DToolStripMenuItem.Click
        'Validate all created Z forms...
        Dim filing As New ElectronicFiling(TaxReturn)
        If filing.ValidF4807D Then MsgBox("The 480.7D forms were successfully validated.", MsgBoxStyle.Information, My.Settings.MsgBoxTitle)

    End Sub

    ''' <summary>
    ''' Resets in two steps: first the entity's forms through ResetCNonForm, then the
    ''' tblControlNumbers entries for form type 480.7D. If the second step throws, the first stays
    ''' done and the error handler reports the exception.
    ''' </summary>
    Private Sub ResetControlNumbersToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ResetControlNumbersToolStripMenuItem.Click
        If MsgBox("Are you sure you want to Reset Control Numbers  for all Returns?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, My.Settings.MsgBoxTitle) = MsgBoxResult.Yes Then
            Try
                Dim adp As New dsClientDataTableAdapters.tblF4807DTableAdapter
                adp.Connection = Connection
                adp.ResetCNonForm(EntityID)
                Dim adp2 As New dsClientDataTableAdapters.tblControlNumbersTableAdapter
                adp2.Connection = Connection
                Const _formType As String = "480.7D"
                adp2.ResetControlNumbers(_formType)
                MsgBox("Control Numbers were successfuly reseted.", MsgBoxStyle.Information, My.Settings.MsgBoxTitle)

            Catch ex As Exception
                MyErrorHandler(ex)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Prints the employer's copy of every checked record through PrintDup, and two menu items
    ''' share this handler. The progress maximum is five fixed steps plus one per grid row. The
    ''' Finally block closes the progress dialog on every exit, including the early Exit Sub paths.
    ''' </summary>
    Private Sub PrintEmployersCopyToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrintEmployersCopyToolStripMenuItem.Click, PagadorToolStripMenuItem.Click
        Const _formType As String = "480.7D"
        FormsDataGridView.EndEdit()

        'Update the Progress Bar
        Dim ProgDialog As New VALRENO.Utilities.ProgressBar("Preparing for Print", 0, 100, 1)
        ProgDialog.progressMax = 5 + Me.FormsDataGridView.Rows.Count
        ProgDialog.Show()
        Try

        Dim PrintDoc As New Printpdf
        Dim printDs As New dsClientData
        ' With constraints off, rows copied from other fills can be added to printDs without
        ' meeting the dataset's keys or relations.
        printDs.EnforceConstraints = False

        Dim FormCount As Integer = 0

        ProgDialog.IncreaseProgress()

        Dim adp As New dsClientDataTableAdapters.tblRptF4807DTableAdapter
        adp.Connection = Connection
        ProgDialog.IncreaseProgress()

        'Fill with the selected Forms
        For Each myrow As DataGridViewRow In Me.FormsDataGridView.Rows
            ProgDialog.IncreaseProgress()
            ' For each checked row, the original or correction query loads that record into
            ' DsClientData.tblRptF4807D, and Rows(0) is copied into printDs. This depends on each
            ' fill leaving the record just fetched as the first row. An ID that returns no row
            ' makes Rows(0) throw, which ends the method after Finally runs.
            If CBool(myrow.Cells(optSelected.Index).Value) Then
                If cmbFormType.SelectedValue = "Z" Then
                    adp.FillByID(DsClientData.tblRptF4807D, myrow.Cells(F4807DID.Index).Value)
                Else
                    adp.FillByIDCorr(DsClientData.tblRptF4807D, myrow.Cells(F4807DID.Index).Value)
                End If
                printDs.tblRptF4807D.ImportRow(DsClientData.tblRptF4807D.Rows(0))
                FormCount = FormCount + 1
            End If
        Next
        ProgDialog.IncreaseProgress()

        If FormCount > 0 Then

            'SORT BY SPECIFIED SORT ORDER
            Dim dv As DataView = New DataView(printDs.tblRptF4807D)
            ' The sort fields for form type 480.7D come back in SortOrder. tblSortSettings is
            ' cleared first so that rows from an earlier print are not mixed in.
            Dim oleDbadp As OleDbDataAdapter = New OleDbDataAdapter("SELECT * FROM tblSortSettings WHERE TableName='" & _formType & "' ORDER BY SortOrder", Connection)

            Dim sorter As String = ""
            DsClientData.tblSortSettings.Clear()
            oleDbadp.Fill(DsClientData.tblSortSettings)
            ProgDialog.IncreaseProgress()

            ' The field names are joined with ", ". Rows Name and PayeeCode give the sort "Name,
            ' PayeeCode". When no settings exist, the sort is by SocialSecurityNo only.
            If DsClientData.tblSortSettings.Rows.Count > 0 Then

                For Each row As dsClientData.tblSortSettingsRow In DsClientData.tblSortSettings.Rows
                    sorter = sorter + row.FieldName + ", "
                Next
                sorter = sorter.Substring(0, sorter.Length - 2)
                dv.Sort = sorter

            Else

                sorter = "SocialSecurityNo"
                dv.Sort = sorter

            End If

            ' The sorted copy is written to XML and read back into the cleared table, so the
            ' printed rows come out in the sort order. A write or read failure is reported and
            ' printing stops; a failed delete is ignored.
            Dim temporalFileName As String = MyApplicationDataPath & "\tmpxml.xml"
            Try
                dv.ToTable().WriteXml(temporalFileName)
            Catch ex As Exception
                MyErrorHandler(ex)
                Exit Sub
            End Try

            printDs.tblRptF4807D.Clear()
            Try
                printDs.tblRptF4807D.ReadXml(temporalFileName)
            Catch ex As Exception
                MyErrorHandler(ex)
                Exit Sub
            End Try
            Try
                File.Delete(temporalFileName)
            Catch ex As Exception
            End Try

            ' The entity's basic information goes into the same dataset so the printed copy can
            ' show the filer's details next to each record.
            Dim adp2 As New dsClientDataTableAdapters.tblBasicInfoTableAdapter
            adp2.Connection = Connection
            adp2.Fill(printDs.tblBasicInfo, EntityID)
            PrintDoc.PrintDup(printDs, False)
            ProgDialog.IncreaseProgress()
        Else
            ProgDialog.Close()
            MsgBox(GetTextLanguage("Please select at least one form to print", "Seleccione al menos una forma para impresión."), MsgBoxStyle.Exclamation, My.Settings.MsgBoxTitle)
        End If
        Finally
            ProgDialog.Close()
        End Try
    End Sub

#End Region

    ''' <summary>
    ''' PictureBox2 also refreshes the grid. The Load handler hides it for IEL hosts.
    ''' </summary>
    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        LoadData()
    End Sub

    ''' <summary>
    ''' The correction picker is modal, and the grid reloads only when it returns OK.
    ''' </summary>
    Private Sub AddCorrButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddCorrButton.Click
        'Close all opened forms...
        CloseAllOpenedForms(TaxReturn)

        Dim frm As New frmPayeeSelectCorr(TaxReturn)
        If frm.ShowDialog = DialogResult.OK Then
            'The Payee was added, refresh the grid
            LoadData()
        End If

    End Sub

    ''' <summary>
    ''' Works like the delete of originals but removes checked correction rows through the
    ''' corrections adapter's Delete. All of its texts are in English only.
    ''' </summary>
    Private Sub DeleteCorr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteCorr.Click
        FormsDataGridView.EndEdit()

        If MsgBox("Are you sure you want to delete the selected F480.7D Corrections Returns?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, My.Settings.MsgBoxTitle) = MsgBoxResult.Yes Then
            If MsgBox("Once you delete this Return all information will be lost. Do you want to continue?", MsgBoxStyle.OkCancel + MsgBoxStyle.Critical, My.Settings.MsgBoxTitle) = MsgBoxResult.Ok Then
                'Update the Progress Bar
                Dim ProgDialog As New VALRENO.Utilities.ProgressBar("Deleting Selected Returns", 0, 100, 1)

                Try

                    ProgDialog.progressMax = 2 + Me.FormsDataGridView.RowCount
                    ProgDialog.Show()
                    ProgDialog.IncreaseProgress()


                    tblF4807DcTableAdapter1.Connection = Connection

                    ProgDialog.IncreaseProgress()

                    For Each rowa As DataGridViewRow In FormsDataGridView.Rows
                        ProgDialog.IncreaseProgress()
                        If CBool(FormsDataGridView.Item(optSelected.Index, rowa.Index).Value) Then tblF4807DcTableAdapter1.Delete(rowa.Cells(F4807DID.Index).Value)
                    Next
                    ProgDialog.Close()

                Catch ex As Exception
                    ProgDialog.Close()
                    MyErrorHandler(ex)
                End Try
            End If
        End If

        LoadData() 'Refresh the grid
    End Sub

    ''' <summary>
    ''' Saves the embedded import template as raw bytes. Passing False for append replaces any file
    ''' already at the chosen path.
    ''' </summary>
    Private Sub ImportLayoutToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImportLayoutToolStripMenuItem1.Click
        Dim fileContent As String = ""
        Dim sDialog As SaveFileDialog = New SaveFileDialog()
        sDialog.DefaultExt = ".xls"
        sDialog.Filter = ""
        sDialog.CheckPathExists = True
        sDialog.Filter = "Excel File (*.xls)|*.xls"
        sDialog.Title = "Generate Excel Template"
        If sDialog.ShowDialog() = DialogResult.OK Then
            My.Computer.FileSystem.WriteAllBytes(sDialog.FileName, My.Resources.Import_4807D_rev_2011, False)
        End If

    End Sub

    ''' <summary>
    ''' Assigns control numbers only after the forms pass validation. A False result from
    ''' AssignControlNumbers ends the method with no message and no grid reload.
    ''' </summary>
    Private Sub AssignControlNumbersToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AssignControlNumbersToolStripMenuItem.Click
        Dim filing As New ElectronicFiling(TaxReturn)
        Dim myControlNumbers As New ControlNumbers(TaxReturn)
        If filing.ValidF4807D Then
            If myControlNumbers.AssignControlNumbers = False Then Exit Sub
            MsgBox("Control Numbers Assigned Successfully", MsgBoxStyle.Information, My.Settings.MsgBoxTitle)
            LoadData()
        End If
    End Sub

    ''' <summary>
    ''' Opens the selected record when its SocialSecurityNo link is clicked. RowIndex -1 is the
    ''' header row, so header clicks are ignored. The action uses the single selected row, not
    ''' necessarily the clicked one. Count tallies the editors of the matching type that are already
    ''' open in the return's container.
    ''' </summary>
    Private Sub FormsDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles FormsDataGridView.CellContentClick

        'On SocialNumberhyperlink...
        If e.ColumnIndex = SocialSecurityNo.Index And e.RowIndex <> -1 Then
            If Me.FormsDataGridView.SelectedRows.Count = 1 Then
                ' This local shadows the column field, so Me.F4807DID refers to the grid column
                ' and the bare name refers to the ID read from it.
                Dim F4807DID As Integer = Me.FormsDataGridView.SelectedRows(0).Cells(Me.F4807DID.Name).Value
                Dim Count As Integer = 0
                Select Case cmbFormType.SelectedValue
                    Case "Z"
                        'Check if the current open tab is the one being selected
                        Dim theForm As frmF4807D = Nothing
                        For Each objDisplayers As UserControl In modUtilities.MyTaxReturnContainer(TaxReturn).Controls
                            If TypeOf (objDisplayers) Is frmF4807D Then
                                Count = Count + 1
                                theForm = objDisplayers
                            End If
                        Next
                        ' With exactly one editor open, the same ID leaves it as it is. A
                        ' different ID reuses that editor when CloseForm returns True. With no
                        ' editor or several, all are closed and a new one is opened and wired to
                        ' LoadData.
                        If Count = 1 Then
                            If theForm.theF4807DID = F4807DID Then Exit Sub
                            'Ask to close
                            If theForm.CloseForm = True Then theForm.ReloadData(F4807DID)
                        Else
                            'Close all opened forms...
                            CloseAllOpenedForms(TaxReturn)
                            Dim my4807D As New frmF4807D(TaxReturn, F4807DID)
                            OpenaForm(TaxReturn, my4807D)
                            AddHandler my4807D.OnSaveData, AddressOf LoadData
                            AddHandler my4807D.OnDeleted, AddressOf LoadData
                        End If

                    ' Same steps as the "Z" case, but with the corrections editor frmF4807Dc.
                    Case "Zc"
                        'Check if the current open tab is the one being selected
                        Dim theForm As frmF4807Dc = Nothing
                        For Each objDisplayers As UserControl In modUtilities.MyTaxReturnContainer(TaxReturn).Controls
                            If TypeOf (objDisplayers) Is frmF4807Dc Then
                                Count = Count + 1
                                theForm = objDisplayers
                            End If
                        Next
                        If Count = 1 Then
                            If theForm.theF4807DID = F4807DID Then Exit Sub
                            'Ask to close
                            If theForm.CloseForm = True Then theForm.ReloadData(F4807DID)
                        Else
                            'Close all opened forms...
                            CloseAllOpenedForms(TaxReturn)
                            Dim my4807Dc As New frmF4807Dc(TaxReturn, F4807DID)
                            OpenaForm(TaxReturn, my4807Dc)
                            AddHandler my4807Dc.OnSaveData, AddressOf LoadData
                            AddHandler my4807Dc.OnDeleted, AddressOf LoadData
                        End If

                End Select
            End If
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the whole filter on every key release, starting from the OrigAmend condition so the
    ''' current view is kept. Text that parses as an Int32, such as "123", gives "SocialSecurityNo
    ''' LIKE '123*'", which is a prefix match. Text such as "123-45" fails to parse and searches
    ''' names instead. An empty box leaves only the OrigAmend condition.
    ''' </summary>
    Private Sub EmployeeSearchTextBox_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles EmployeeSearchTextBox.KeyUp
        ' This new table is used only to get column names; it is never filled.
        Dim dt As New dsClientData.tblF4807DGridViewDataTable
        Dim filter As String = Nothing
        If cmbFormType.SelectedValue = "Z" Then
            filter = DsClientData.tblF4807DGridView.OrigAmendColumn.ColumnName & "=1"
        Else
            filter = DsClientData.tblF4807DGridView.OrigAmendColumn.ColumnName & "=2"
        End If
        If EmployeeSearchTextBox.TextLength > 0 Then
            filter += " AND "
            Dim myint As Integer
            If Int32.TryParse(EmployeeSearchTextBox.Text, myint) Then
                filter += dt.SocialSecurityNoColumn.ColumnName & " LIKE '" & EmployeeSearchTextBox.Text & "*'"
            Else
                ' Name search matches anywhere in the name, and single quotes are doubled so they
                ' stay inside the filter literal; *, %, [ and ] are bracketed to match as typed. The
                ' numeric branch needs no escaping because parsed text holds no quotes.
                filter += dt.NameColumn.ColumnName & " LIKE '*" & VALRENO.Utilities.Functions.EscapeLikeValue(EmployeeSearchTextBox.Text) & "*'"
            End If

        End If
        tblF4807DGridViewBindingSource.Filter = filter
    End Sub

    ''' <summary>
    ''' Sets every grid row to the toggled value, whatever each row's own checkbox currently shows.
    ''' </summary>
    Private Sub btnSelectAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelectAll.Click

        selectAllRecords = Not selectAllRecords

        For Each row As DataGridViewRow In FormsDataGridView.Rows
            row.Cells(optSelected.Index).Value = selectAllRecords
        Next

    End Sub

    ''' <summary>
    ''' Prints the payee's copy of the checked records through Print. Selection, sort and XML round
    ''' trip work as in the employer's copy. The sort key is "480.7D" for both "Z" and "Zc". Any
    ''' other value leaves it empty, which matches no settings and falls back to SocialSecurityNo.
    ''' </summary>
    Private Sub btnPrint_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPrint.Click, PayeesCopyToolStripMenuItem.Click
        FormsDataGridView.EndEdit()

        'Update the Progress Bar
        Dim ProgDialog As New VALRENO.Utilities.ProgressBar("Preparing for Print", 0, 100, 1)
        ProgDialog.progressMax = 5 + Me.FormsDataGridView.Rows.Count
        ProgDialog.Show()
        Try

        Dim PrintDoc As New Printpdf
        Dim printDs As New dsClientData
        printDs.EnforceConstraints = False

        Dim FormCount As Integer = 0

        ProgDialog.IncreaseProgress()

        Dim adp As New dsClientDataTableAdapters.tblRptF4807DTableAdapter
        adp.Connection = Connection
        ProgDialog.IncreaseProgress()

        'Fill with the selected Forms
        For Each myrow As DataGridViewRow In Me.FormsDataGridView.Rows

            ProgDialog.IncreaseProgress()
            If CBool(myrow.Cells(optSelected.Index).Value) Then
                If cmbFormType.SelectedValue = "Z" Then
                    adp.FillByID(DsClientData.tblRptF4807D, myrow.Cells(F4807DID.Index).Value)
                Else
                    adp.FillByIDCorr(DsClientData.tblRptF4807D, myrow.Cells(F4807DID.Index).Value)
                End If
                printDs.tblRptF4807D.ImportRow(DsClientData.tblRptF4807D.Rows(0))
                FormCount = FormCount + 1
            End If

        Next

        ProgDialog.IncreaseProgress()

        If FormCount > 0 Then
            Dim SortString As String = ""

            Select Case cmbFormType.SelectedValue
                Case "Z", "Zc"
                    SortString = "480.7D"
            End Select

            'SORT BY SPECIFIED SORT ORDER
            Dim dv As DataView = New DataView(printDs.tblRptF4807D)
            Dim oleDbadp As OleDbDataAdapter = New OleDbDataAdapter("SELECT * FROM tblSortSettings WHERE TableName='" & SortString & "' ORDER BY SortOrder", Connection)

            Dim sorter As String = ""
            DsClientData.tblSortSettings.Clear()
            oleDbadp.Fill(DsClientData.tblSortSettings)
            ProgDialog.IncreaseProgress()

            If DsClientData.tblSortSettings.Rows.Count > 0 Then

                For Each row As dsClientData.tblSortSettingsRow In DsClientData.tblSortSettings.Rows
                    sorter = sorter + row.FieldName + ", "
                Next
                sorter = sorter.Substring(0, sorter.Length - 2)
                dv.Sort = sorter

            Else

                sorter = "SocialSecurityNo"
                dv.Sort = sorter

            End If

            Try
                ' The same sort round trip as the employer's copy, but written to a fixed file in
                ' the application data folder.
                dv.ToTable().WriteXml(MyApplicationDataPath & "\tmpxml.xml")
            Catch ex As Exception
                MyErrorHandler(ex)
                Exit Sub
            End Try

            printDs.tblRptF4807D.Clear()
            Try
                printDs.tblRptF4807D.ReadXml(MyApplicationDataPath & "\tmpxml.xml")
            Catch ex As Exception
                MyErrorHandler(ex)
                Exit Sub
            End Try
            Try
                File.Delete(MyApplicationDataPath & "\tmpxml.xml")
            Catch
            End Try

            Dim adp2 As New dsClientDataTableAdapters.tblBasicInfoTableAdapter
            adp2.Connection = Connection
            adp2.Fill(printDs.tblBasicInfo, EntityID)

            ' For IEL hosts the stored business type is translated before printing. A stored 3
            ' prints as 2, both 2 and 6 print as 5, 1 and 4 stay the same, and any other value is
            ' left unchanged. The result is copied into every report row. The change is made only
            ' in printDs, and nothing here writes it back.
            If modUtilities.MyHostType = ReturnType.IEL Then
                Select Case printDs.tblBasicInfo(0).CompanyTypeofBusiness
                    Case 1 'Corporation
                        printDs.tblBasicInfo(0).CompanyTypeofBusiness = 1
                    Case 2 'Public Service Corporation
                        printDs.tblBasicInfo(0).CompanyTypeofBusiness = 5
                    Case 3 'Sociedad
                        printDs.tblBasicInfo(0).CompanyTypeofBusiness = 2
                    Case 4 'Single Member
                        printDs.tblBasicInfo(0).CompanyTypeofBusiness = 4
                    Case 5 'Trust
                        printDs.tblBasicInfo(0).CompanyTypeofBusiness = 6
                    Case 6 'Exempt Organization
                        printDs.tblBasicInfo(0).CompanyTypeofBusiness = 5
                End Select

                For Each rowa As dsClientData.tblRptF4807DRow In printDs.tblRptF4807D.Rows
                    rowa.CompanyTypeofBusiness = printDs.tblBasicInfo(0).CompanyTypeofBusiness
                Next

            End If
            PrintDoc.Print(printDs, False)

            ProgDialog.IncreaseProgress()
        Else
            ProgDialog.Close()
            MsgBox(GetTextLanguage("Please select at least one form to print", "Seleccione al menos una forma para impresión."), MsgBoxStyle.Exclamation, My.Settings.MsgBoxTitle)
        End If
        Finally
            ProgDialog.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Switches between the originals and the corrections. "Z" shows the add, import, settings and
    ''' delete buttons and hides the correction ones; any other value does the reverse. A Nothing
    ''' value, which can occur while the combo is still being bound, changes nothing.
    ''' </summary>
    Private Sub cmbFormType_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbFormType.SelectedIndexChanged

        If cmbFormType.SelectedValue Is Nothing Then Exit Sub
        If cmbFormType.SelectedValue = "Z" Then
            tblF4807DGridViewBindingSource.Filter = DsClientData.tblF4807DGridView.OrigAmendColumn.ColumnName & "=1"
            AddButton.Visible = True
            ImportSplitButton.Visible = True
            SettingsMenuToolStripButton.Visible = True
            DeleteToolStripDropDownButton.Visible = True
            AddCorrButton.Visible = False
            DeleteCorr.Visible = False
        Else
            tblF4807DGridViewBindingSource.Filter = DsClientData.tblF4807DGridView.OrigAmendColumn.ColumnName & "=2"
            AddButton.Visible = False
            ImportSplitButton.Visible = False
            SettingsMenuToolStripButton.Visible = False
            DeleteToolStripDropDownButton.Visible = False
            AddCorrButton.Visible = True
            DeleteCorr.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' For IEL hosts this hides the form-type switch and sets the Spanish search prompt when
    ''' English is not in use.
    ''' </summary>
    Private Sub NavigationControl_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        If MyHostType = ReturnType.IEL Then
            'Hide cmbFormType and PictureBox2 (to hide Z and Zc form types)
            cmbFormType.Visible = False
            PictureBox2.Visible = False
            If ENGLanguage = False Then Me.EmployeeSearchTextBox.PromptedText = "Buscar"

            ' Outside F4807DC, an IEL return with no original forms opens a blank form straight
            ' away. RowCount reflects the current filter.
            If CType(TaxReturn, IELTaxReturn).SelectedFormType <> IELTaxReturn.SelectedFormTypeEnum.F4807DC Then
                ' LoadData has already run in the constructor, so a zero count here means there
                ' are no rows in the current view.
                If FormsDataGridView.RowCount = 0 Then
                    AddNewPayee()
                End If
            Else
                ' The combo takes the corrections view only once the control has its binding
                ' context, so LoadData's choice is made again here.
                cmbFormType.SelectedValue = "Zc"
            End If
        End If
    End Sub

    ''' <summary>
    ''' Prints the Haciendas copy of the checked records through PrintOrig. Selection, sorting and
    ''' the temporary XML round trip work as in the employer's copy. LoadData hides this menu item
    ''' for IEL hosts.
    ''' </summary>
    Private Sub HaciendasCopyToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles HaciendasCopyToolStripMenuItem.Click
        Const _formType As String = "480.7D"
        FormsDataGridView.EndEdit()

        'Update the Progress Bar
        Dim ProgDialog As New VALRENO.Utilities.ProgressBar("Preparing for Print", 0, 100, 1)
        ProgDialog.progressMax = 5 + Me.FormsDataGridView.Rows.Count
        ProgDialog.Show()
        Try

        Dim PrintDoc As New Printpdf
        Dim printDs As New dsClientData
        printDs.EnforceConstraints = False

        Dim FormCount As Integer = 0

        ProgDialog.IncreaseProgress()

        Dim adp As New dsClientDataTableAdapters.tblRptF4807DTableAdapter
        adp.Connection = Connection
        ProgDialog.IncreaseProgress()

        'Fill with the selected Forms
        For Each myrow As DataGridViewRow In Me.FormsDataGridView.Rows
            ProgDialog.IncreaseProgress()
            If CBool(myrow.Cells(optSelected.Index).Value) Then
                If cmbFormType.SelectedValue = "Z" Then
                    adp.FillByID(DsClientData.tblRptF4807D, myrow.Cells(F4807DID.Index).Value)
                Else
                    adp.FillByIDCorr(DsClientData.tblRptF4807D, myrow.Cells(F4807DID.Index).Value)
                End If
                printDs.tblRptF4807D.ImportRow(DsClientData.tblRptF4807D.Rows(0))
                FormCount = FormCount + 1
            End If
        Next
        ProgDialog.IncreaseProgress()

        If FormCount > 0 Then

            'SORT BY SPECIFIED SORT ORDER
            Dim dv As DataView = New DataView(printDs.tblRptF4807D)
            Dim oleDbadp As OleDbDataAdapter = New OleDbDataAdapter("SELECT * FROM tblSortSettings WHERE TableName='" & _formType & "' ORDER BY SortOrder", Connection)

            Dim sorter As String = ""
            DsClientData.tblSortSettings.Clear()
            oleDbadp.Fill(DsClientData.tblSortSettings)
            ProgDialog.IncreaseProgress()

            If DsClientData.tblSortSettings.Rows.Count > 0 Then

                For Each row As dsClientData.tblSortSettingsRow In DsClientData.tblSortSettings.Rows
                    sorter = sorter + row.FieldName + ", "
                Next
                sorter = sorter.Substring(0, sorter.Length - 2)
                dv.Sort = sorter

            Else

                sorter = "SocialSecurityNo"
                dv.Sort = sorter

            End If

            Dim temporalFileName As String = MyApplicationDataPath & "\tmpxml.xml"
            Try
                dv.ToTable().WriteXml(temporalFileName)
            Catch ex As Exception
                MyErrorHandler(ex)
                Exit Sub
            End Try

            printDs.tblRptF4807D.Clear()
            Try
                printDs.tblRptF4807D.ReadXml(temporalFileName)
            Catch ex As Exception
                MyErrorHandler(ex)
                Exit Sub
            End Try
            Try
                File.Delete(temporalFileName)
            Catch ex As Exception
            End Try

            Dim adp2 As New dsClientDataTableAdapters.tblBasicInfoTableAdapter
            adp2.Connection = Connection
            adp2.Fill(printDs.tblBasicInfo, EntityID)
            PrintDoc.PrintOrig(printDs, False)
            ProgDialog.IncreaseProgress()
        Else
            ProgDialog.Close()
            MsgBox(GetTextLanguage("Please select at least one form to print", "Seleccione al menos una forma para impresión."), MsgBoxStyle.Exclamation, My.Settings.MsgBoxTitle)
        End If
        Finally
            ProgDialog.Close()
        End Try

    End Sub
#End Region
 
End Class
