Option Explicit On
Imports System.IO
Imports PluginInterfaceIEL.FormType


Module modFileStructure
    Public Function CreateNewCompany(ByVal strSSN As String, ByVal strCheckedForm As String) As Boolean

        Dim strConnectionString As String
        ' strFilePath is built in two steps: the folder first, then strSSN plus the extension. It
        ' is used for the existence check, the Delete call and GetConnectionString. CreateNewFile
        ' never receives it and builds its own path from the folder and strSSN. For example, with
        ' AppInfo.DataPath C:\Data, strSSN A100 and an extension setting of .dat, strFilePath
        ' becomes C:\Data\A100.dat.
        Dim strFilePath As String

        ' When the configured folder is missing, AppInfo.DataPath itself is replaced with
        ' DefaultDataPath. The file path, CreateNewFile and every later use then point at that
        ' same folder.
        If Not Directory.Exists(AppInfo.DataPath) Then
            AppInfo.DataPath = DefaultDataPath
        End If
        ' The folder is read only after the fallback, so the path always uses whichever folder
        ' survived the check. DefaultDataPath gets no existence check of its own. From here on the
        ' code takes the folder it holds as usable.
        strFilePath = AppInfo.DataPath
        ' The file name is strSSN plus the extension from settings, so each strSSN maps to exactly
        ' one data file in the data folder.
        strFilePath = strFilePath + "\" + strSSN + My.Settings.FileExtensionIEL
        ' The connection string is built from the path before the file exists. It is used only
        ' after CreateNewFile has run.
        strConnectionString = GetConnectionString(strFilePath)
        ' An existing file is never overwritten. The method returns False and leaves AppInfo as it
        ' was.
        If File.Exists(strFilePath) Then
            ' GetTextLanguage receives the English text first and the Spanish text second, for
            ' both the body and the caption. The other user messages here follow the same order,
            ' except the English-only File Creation Error box. This box has a single OK button, so
            ' nothing the user clicks continues the creation. Only a call with a different strSSN
            ' can go further.
            MsgBox(GetTextLanguage("This file already exists!!!", "¡Este archivo ya existe!"), MsgBoxStyle.Information + MsgBoxStyle.OkOnly, GetTextLanguage("Warning", "Aviso al Usuario"))
            ' This return comes before CreateNewFile, InitializeConnection and WriteDLLInfo. A
            ' duplicate strSSN therefore changes nothing on disk and leaves AppInfo.LastOpen and
            ' FormType alone. The one exception is the folder fallback above, which has already
            ' run and may have replaced AppInfo.DataPath.
            Return (False)
        End If

        Try
            ' File.Exists has just returned False for this path, and File.Delete raises no error
            ' for a file that is not there. Any exception it does raise is discarded by the empty
            ' Catch. Execution then always continues to the creation step.
            File.Delete(strFilePath)
        Catch ex As Exception
        End Try


        ''''''''''''''''''''''''
        ' Create File Structure
        Try
            ' CreateNewFile gets the folder and strSSN rather than the full path, so it has to
            ' produce the same name as strFilePath for the connection to find the file.
            If CreateNewFile(AppInfo.DataPath, strSSN) = False Then Return False
        Catch ex As SystemException
            ' Only SystemException is caught here. On this path AppInfo.LastOpen and FormType have
            ' not been touched yet.
            MsgBox(ex.Message, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "File Creation Error")
            ' The message shows the exception's own text with an English-only caption. Because
            ' this Catch returns, AppInfo.LastOpen, AppInfo.FormType, InitializeConnection and
            ' WriteDLLInfo are skipped after a failed creation. An exception that does not derive
            ' from SystemException is not caught here and goes straight to the caller.
            Return False
        End Try

        ''''''''''''''''''''''''
        ' Populate new AppInfo

        AppInfo.LastOpen = strSSN
        ' CInt throws on a non-numeric strCheckedForm. By this point the file has already been
        ' created on disk.
        AppInfo.FormType = CInt(strCheckedForm)

        ''''''''''''''''''''''''
        ' Open connection

        InitializeConnection(strConnectionString)

        ''''''''''''''''''''''''
        ' Write to XML

        WriteDLLInfo()

        ' True means the file was created, AppInfo was filled, the connection was set and
        ' WriteDLLInfo ran, in that order.
        Return (True)
    End Function

    ''' <summary>
    ''' Creates the company file of the confirmed wizard row and stores that row in its tblBasicInfo
    ''' (the postal address taken from the company address, as frmBasicInfoEdit does).
    ''' </summary>
    Public Function SaveNewCompany(ByVal BasicInfo As dsEntityInfo.tblBasicInfoDataTable) As Boolean
        ' The typed indexer reads Rows(0), so an empty BasicInfo throws IndexOutOfRangeException
        ' before any file is created. Only theRow supplies the company number, form type and
        ' address values. Rows after the first are never read for values, but the Update at the
        ' end still sends them.
        Dim theRow As dsEntityInfo.tblBasicInfoRow = BasicInfo(0)
        ' CompanyIDNumber becomes strSSN, and so the file's name. FormType is turned into text so
        ' that CreateNewCompany can run it through CInt: a FormType of 3 travels as "3" and ends
        ' up as AppInfo.FormType 3. On False none of theRow's columns has been touched yet, so the
        ' wizard row can be submitted again unchanged.
        If CreateNewCompany(theRow.CompanyIDNumber, CStr(theRow.FormType)) = False Then Return False
        ' The Postal columns are filled only after the file exists. Address1, City, State and Zip
        ' are read directly. Address2 and the phone below are copied only when their source holds
        ' a value, so a missing optional source leaves the target column as it was instead of
        ' writing DBNull over it.
        theRow.PostalAddress1 = theRow.CompanyPostalAddress1
        If theRow.IsCompanyPostalAddress2Null = False Then theRow.PostalAddress2 = theRow.CompanyPostalAddress2
        theRow.PostalCity = theRow.CompanyPostalCity
        theRow.PostalState = theRow.CompanyPostalState
        ' The source column is CompanyPostalZip and the target is PostalZipCode. Their names do
        ' not follow the same pattern, so renaming either column means editing this line by hand;
        ' no name-based mapping would catch it.
        theRow.PostalZipCode = theRow.CompanyPostalZip
        ' The form's phone box is bound to PhoneNumber; the returns read CompanyPhone.
        If theRow.IsPhoneNumberNull = False Then theRow.CompanyPhone = theRow.PhoneNumber
        ' TaxYear and CompanyTaxYear both take the current value of PayYear at save time. Anything
        ' the wizard placed in either column is overwritten, so the two always agree for a newly
        ' created company.
        theRow.TaxYear = PayYear
        theRow.CompanyTaxYear = PayYear
        ' Now is the local date and time, read once. CreatedDateTime therefore records when the
        ' row was saved, which comes after CreateNewCompany has already built the file and written
        ' WriteDLLInfo.
        theRow.CreatedDateTime = Now
        ' A fresh adapter is created on every save. Its Connection is replaced before Update so
        ' that the row goes through the shared Conn and not through a connection of the adapter's
        ' own. This save depends on Conn being usable once CreateNewCompany has returned True.
        Dim daBasicInfo As New dsEntityInfoTableAdapters.tblBasicInfoTableAdapter
        daBasicInfo.Connection = Conn
        ' Update writes every Added, Modified or Deleted row in BasicInfo, not only theRow. An
        ' exception from Update is not caught here and reaches the caller, and by then the file
        ' and AppInfo are already set up. True is returned only when Update comes back normally.
        daBasicInfo.Update(BasicInfo)
        Return True
    End Function

    ''' <summary>
    ''' Control passes four gates in order: an internet check, a Yes/No prompt, CheckFormsCreated
    ''' and MarkFilesCreated. Each gate that fails exits without writing to the file. Only after all
    ''' four pass does the method save the new form type on row 0 and then insert each
    ''' control-number range it received. Every gate that ends the method shows its own message,
    ''' apart from the No answer.
    ''' </summary>
    Public Sub AddFormToFile(ByVal FormType As Integer)
        ' CN is filled by MarkFilesCreated and read once by the loop below. Each element supplies
        ' ControlFrom, ControlTo and ControlForm for one Insert. dataUserCN is only the loop
        ' variable over those elements.
        Dim CN() As UserControlNumbers
        Dim dtEntityInfo As dsEntityInfo.tblBasicInfoDataTable
        Dim daEntityInfoTA As dsEntityInfoTableAdapters.tblBasicInfoTableAdapter
        Dim dataCNTableAdapter As dsEntityInfoTableAdapters.tblControlNumbersTableAdapter
        Dim dataUserCN As UserControlNumbers

        ' The connection is checked before anything else. When offline, the method leaves the file
        ' untouched and asks nothing more.
        If CheckInternetConnection() = False Then
            ' The check comes before the prompt and before any database read, so an offline user
            ' is never asked to confirm and the file is never opened. The value this MsgBox
            ' returns is ignored, and the Sub ends whatever the user clicks.
            MsgBox(GetTextLanguage("Please verify your internet connection and try again.", "Favor de verificar la conexión al Internet y tratar nuevamente."), MsgBoxStyle.OkOnly, GetTextLanguage("Warning", "Aviso al Usuario"))
            Exit Sub
        End If

        ' A FormType of 2 is named "480" in the prompt, and any other value is named "W2".
        ' Answering No leaves the file unchanged.
        If MsgBox(GetTextLanguage("Are you sure you want to add the form " & IIf(FormType = FormTypeEnum.F480, "480", "W2") & " to " & "this file?",
                                  "¿Está seguro que desea añadir el formulario " & IIf(FormType = FormTypeEnum.F480, "480", "W2") & " a este archivo?"),
                  MsgBoxStyle.YesNo, GetTextLanguage("Warning", "Aviso al Usuario")) = MsgBoxResult.No Then
            ' A YesNo box can only return Yes or No, so an explicit No is the one way out here.
            ' Yes is the only path forward. Nothing has been read from the file yet when the user
            ' declines.
            Exit Sub
        End If

        ' The table and its adapter are both created anew for each call. No rows from an earlier
        ' call can remain in dtEntityInfo, and the row 0 used below always comes from the current
        ' Fill.
        dtEntityInfo = New dsEntityInfo.tblBasicInfoDataTable
        daEntityInfoTA = New dsEntityInfoTableAdapters.tblBasicInfoTableAdapter

        daEntityInfoTA.Connection = Conn
        ' Fill loads every tblBasicInfo row through Conn and marks each one Unchanged. That is why
        ' the Update further down writes only the edits made to row 0. Fill runs after the prompt,
        ' so the user is asked before the file is read.
        daEntityInfoTA.Fill(dtEntityInfo)

        ' Only the first row of tblBasicInfo is read and written back. The file must already hold
        ' that row, because indexing an empty table throws before any server call is made.
        If CheckFormsCreated(dtEntityInfo(0).CompanyIDNumber, dtEntityInfo(0).AccessCode, FormType) = False Then

            ' CN receives the control number ranges that MarkFilesCreated returns. They are stored
            ' below, after the form type has been saved.
            CN = MarkFilesCreated(dtEntityInfo(0).CompanyIDNumber, dtEntityInfo(0).AccessCode, FormType, dtEntityInfo(0).ContactPerson, dtEntityInfo(0).ContactPhone)
            ' A failed call has shown its message and returns Nothing: the file stays as it was.
            If CN Is Nothing Then Exit Sub
            ' The form type becomes 3 no matter which FormType was added. The row and
            ' AppInfo.FormType are set together so that the open file and the in-memory state
            ' agree.
            dtEntityInfo(0).FormType = 3
            AppInfo.FormType = 3
            ' The form type is saved before any control number is inserted. If an insert throws,
            ' the file already carries form type 3 without all of its ranges.
            daEntityInfoTA.Update(dtEntityInfo)

            ' This adapter reuses the shared Conn, so the inserts go to the same file that was
            ' just updated.
            dataCNTableAdapter = New dsEntityInfoTableAdapters.tblControlNumbersTableAdapter
            dataCNTableAdapter.Connection = Conn

            ' CN must hold an array here, because For Each over a Nothing array throws
            ' NullReferenceException. An empty array inserts nothing but still shows the success
            ' message.
            For Each dataUserCN In CN
                ' The first argument is always 1. The range start is passed again in the fourth
                ' position, so each new range is stored with that field equal to its starting
                ' number.
                dataCNTableAdapter.Insert(1, dataUserCN.ControlFrom, dataUserCN.ControlTo, dataUserCN.ControlFrom, dataUserCN.ControlForm)
            Next

            CN = Nothing

            ' This message is reached only after every Insert has returned. An Insert that throws
            ' leaves the Sub at that point with no message from this method, although row 0 has
            ' already been saved with the new form type.
            MsgBox(GetTextLanguage("File was updated succesfully!!!", "El archivo fue actualizado exitosamente!!!"), MsgBoxStyle.Information, GetTextLanguage("Warning", "Aviso al Usuario"))

        Else
            ' This branch leaves the file and AppInfo unchanged, apart from showing the message.
            MsgBox(GetTextLanguage("Sorry but the type of Form(s) you are trying to create has been already created.",
                                   "Lo sentimos, pero el(los) tipo(s) de Formulario(s) que esta tratanto de crear ya fueron creados anteriormente."),
                   MsgBoxStyle.Critical, GetTextLanguage("Warning", "Aviso al Usuario"))
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Creates a new NewCompany Dataset
    ''' </summary>
    Public Sub CreateNewEntityInfoDS()
        ' EditedFlag 0 and FType 0 set this dataset apart from the editing one, which uses 1 and
        ' the current AppInfo.FormType.
        Dim dr As DataRow
        Dim dc As DataColumn

        ''''''''''''''''''''''''
        ' Create new CompanyDS

        NewCompanyDS = Create_tblEntityInfoDS()
        ' These columns come after the Create_tblEntityInfoDS columns, so code that reads by
        ' position finds them last.
        dc = New DataColumn
        dc.ColumnName = "EditedFlag"
        dc.DefaultValue = 0
        dc.DataType = System.Type.GetType("System.Int32")
        ' Columns.Add attaches this DataColumn to the table. A column can belong to only one
        ' table, and adding it a second time throws ArgumentException. That is why a new
        ' DataColumn is created for FType instead of reusing this one.
        NewCompanyDS.Tables(0).Columns.Add(dc)
        dc = New DataColumn
        dc.ColumnName = "FType"
        dc.DefaultValue = 0
        ' Int16 holds -32768 to 32767. FType uses the same type in both dataset builders, so code
        ' reading it sees the same type whichever builder ran. This builder always starts it at 0.
        dc.DataType = System.Type.GetType("System.Int16")
        NewCompanyDS.Tables(0).Columns.Add(dc)

        ' A single blank row is added so the dataset always has row 0. It picks up the column
        ' defaults, such as EntityID 1, CompanyState "PR" and every flag False.
        dr = NewCompanyDS.Tables(0).NewRow
        ' NewRow only builds a row from the schema, with every default applied. Rows.Add is what
        ' places the row at index 0 with state Added, so code reading Tables(0).Rows(0) finds it.
        ' Because the row is added after EditedFlag and FType exist, it also receives their
        ' defaults of 0.
        NewCompanyDS.Tables(0).Rows.Add(dr)
    End Sub

    ''' <summary>
    ''' Creates a new Editing NewCompany Dataset
    ''' </summary>
    Public Sub CreateEditEntityInfoDS()
        ' EditedFlag is 1 here and 0 in CreateNewEntityInfoDS. That value is what separates an
        ' edited company from a new one.
        Dim dc As DataColumn

        ' Assigning a new DataSet replaces whatever NewCompanyDS held before, including a dataset
        ' built by CreateNewEntityInfoDS. Nothing from the earlier instance is kept. Unlike the
        ' new-company builder, no blank row is added here, so any rows come from what
        ' PopulateDataset returns.
        NewCompanyDS = Create_tblEntityInfoDS()

        ''''''''''''''''''''''''
        ' Add EditFlag 
        dc = New DataColumn
        dc.ColumnName = "EditedFlag"
        ' Default 1 is the only difference between the two builders for this column. Name and type
        ' are the same, so code can read EditedFlag from either dataset and tell them apart by its
        ' value alone.
        dc.DefaultValue = 1
        dc.DataType = System.Type.GetType("System.Int32")
        NewCompanyDS.Tables(0).Columns.Add(dc)
        dc = New DataColumn
        dc.ColumnName = "FType"
        ' FType captures AppInfo.FormType at the moment this runs. Later changes to AppInfo do not
        ' update the column default.
        dc.DefaultValue = AppInfo.FormType
        ' The Int16 type is set after the default, so the AppInfo.FormType value must fit -32768
        ' to 32767 to serve as the column default. Both builders use Int16 for FType, which keeps
        ' the column type identical between them.
        dc.DataType = System.Type.GetType("System.Int16")
        NewCompanyDS.Tables(0).Columns.Add(dc)

        ' Both extra columns are added before PopulateDataset runs, so the dataset it receives
        ' already contains them.
        NewCompanyDS = PopulateDataset(NewCompanyDS, GenerateSQLStatement("tblEntityInfo", Nothing))
    End Sub
    ''' <summary>
    ''' The table holds the company header. Each builder in this module wraps its single table in a
    ''' DataSet named RootName, so every layout shares the same dataset name.
    ''' </summary>
    Public Function Create_tblEntityInfoDS() As DataSet
        ' d_Table, dc and ds are built from scratch on each call. Every call therefore returns a
        ' dataset with no rows and no link to an earlier one, and CreateNewEntityInfoDS and
        ' CreateEditEntityInfoDS can each extend their own copy without affecting the other.
        Dim d_Table As DataTable
        Dim dc As DataColumn
        Dim ds As DataSet

        ''''''''''''''''''''''''
        ' Create new tblEntityInfo DataTable

        d_Table = New DataTable("tblEntityInfo")

        dc = New DataColumn
        ' EntityID is the first column added, so it sits at index 0 for any code that reads this
        ' table by position. The columns added later by the two dataset builders come after all
        ' the columns defined here.
        dc.ColumnName = "EntityID"
        ' EntityID defaults to 1, the same default as in the W-2 and 480 tables, so new rows in
        ' every table refer to entity 1.
        dc.DefaultValue = 1
        dc.DataType = System.Type.GetType("System.Int32")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        ' CompanyName, like the other plain string columns in this table, has no MaxLength and no
        ' default. Any length is accepted, and a new row holds DBNull until a value is assigned.
        ' This differs from the W-2 and 480 tables, whose name columns carry limits.
        dc.ColumnName = "CompanyName"
        dc.DataType = System.Type.GetType("System.String")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        ' CompanyIDNumber is a string, so leading zeros and dashes are kept exactly as typed.
        ' tblBasicInfo has a column with the same name, and SaveNewCompany passes its value to
        ' CreateNewCompany as the file name.
        dc.ColumnName = "CompanyIDNumber"
        dc.DataType = System.Type.GetType("System.String")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        ' The company street lines are CompanyAddress1 and CompanyAddress2 in this table.
        ' SaveNewCompany instead copies CompanyPostalAddress1 and CompanyPostalAddress2 into the
        ' Postal columns of tblBasicInfo, so the two tables do not share these column names.
        dc.ColumnName = "CompanyAddress1"
        dc.DataType = System.Type.GetType("System.String")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "CompanyAddress2"
        dc.DataType = System.Type.GetType("System.String")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "CompanyCity"
        dc.DataType = System.Type.GetType("System.String")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "CompanyState"
        ' CompanyState is the only text column in this table with a default. A new row holds "PR"
        ' until it is overwritten. The default applies only when the row is created, so assigning
        ' DBNull or an empty string later replaces it.
        dc.DefaultValue = "PR"
        dc.DataType = System.Type.GetType("System.String")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        ' CompanyZipCode is text, so a value such as "00901" keeps its leading zeros; as a number
        ' it would shrink to 901. The extension has its own CompanyZipCodeExt column, and neither
        ' column has a length limit here.
        dc.ColumnName = "CompanyZipCode"
        dc.DataType = System.Type.GetType("System.String")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "CompanyZipCodeExt"
        dc.DataType = System.Type.GetType("System.String")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        ' CompanyPhone is free text with no length limit. tblBasicInfo has a column of the same
        ' name, which SaveNewCompany fills from PhoneNumber when that column holds a value.
        dc.ColumnName = "CompanyPhone"
        dc.DataType = System.Type.GetType("System.String")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "CompanyTypeofBusiness"
        ' CompanyTypeofBusiness is Int32 and starts at 0, so a new row always holds a number here,
        ' unlike the string columns around it. Code that reads it needs no DBNull check on a
        ' freshly added row.
        dc.DefaultValue = 0
        dc.DataType = System.Type.GetType("System.Int32")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        ' ContactPerson and ContactPhone have no defaults and no limits. AddFormToFile passes
        ' fields with these same names to MarkFilesCreated, but it reads them from tblBasicInfo,
        ' not from this table.
        dc.ColumnName = "ContactPerson"
        dc.DataType = System.Type.GetType("System.String")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "ContactPhone"
        dc.DataType = System.Type.GetType("System.String")
        d_Table.Columns.Add(dc)

        ' OperClosingDate has no default, so it is DBNull until it is set.
        dc = New DataColumn
        dc.ColumnName = "OperClosingDate"
        dc.DataType = System.Type.GetType("System.DateTime")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        ' EmployerPIN, SpecialistNumber, PINSocSec, EmployerCode and PreparerCode are all
        ' unbounded strings with no default. Each is DBNull on a new row until it is assigned.
        dc.ColumnName = "EmployerPIN"
        dc.DataType = System.Type.GetType("System.String")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "SpecialistNumber"
        dc.DataType = System.Type.GetType("System.String")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "PINSocSec"
        dc.DataType = System.Type.GetType("System.String")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "EmployerCode"
        dc.DataType = System.Type.GetType("System.String")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "ClosingBussInd"
        ' ClosingBussInd is Int16 and starts at 0, so a new row always has a value. The column is
        ' independent of OperClosingDate above: setting one does not fill the other, and the date
        ' stays DBNull until it is set.
        dc.DefaultValue = 0
        dc.DataType = System.Type.GetType("System.Int16")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "PreparerCode"
        dc.DataType = System.Type.GetType("System.String")
        d_Table.Columns.Add(dc)

        ' FormSelected has no default. FType, which the two dataset builders above add, starts at
        ' 0 or at AppInfo.FormType.
        dc = New DataColumn
        dc.ColumnName = "FormSelected"
        dc.DataType = System.Type.GetType("System.Int16")
        d_Table.Columns.Add(dc)

        ' Each Unlocked flag covers one form and starts False. EFInternetOnly and CreatedIn511
        ' also start False.
        dc = New DataColumn
        dc.ColumnName = "UnlockedFlagW2"
        dc.DataType = System.Type.GetType("System.Boolean")
        dc.DefaultValue = False
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "UnlockedFlag4806A"
        dc.DataType = System.Type.GetType("System.Boolean")
        dc.DefaultValue = False
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "UnlockedFlag4806B"
        dc.DataType = System.Type.GetType("System.Boolean")
        dc.DefaultValue = False
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "UnlockedFlag4806C"
        dc.DataType = System.Type.GetType("System.Boolean")
        dc.DefaultValue = False
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "UnlockedFlag4806D"
        dc.DataType = System.Type.GetType("System.Boolean")
        dc.DefaultValue = False
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "UnlockedFlag4807C"
        dc.DataType = System.Type.GetType("System.Boolean")
        dc.DefaultValue = False
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        ' EFInternetOnly and CreatedIn511 are the last columns defined here. In the datasets from
        ' CreateNewEntityInfoDS and CreateEditEntityInfoDS they come just before EditedFlag and
        ' FType, which those builders append.
        dc.ColumnName = "EFInternetOnly"
        dc.DataType = System.Type.GetType("System.Boolean")
        dc.DefaultValue = False
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "CreatedIn511"
        dc.DataType = System.Type.GetType("System.Boolean")
        dc.DefaultValue = False
        d_Table.Columns.Add(dc)

        ' ''''''''''''''''''
        ' Create data set 

        ds = New DataSet(RootName)
        ' A DataTable can belong to only one DataSet, and adding it to another would throw
        ' ArgumentException. A caller that needs this table elsewhere must copy it or call the
        ' builder again, which produces a separate table.
        ds.Tables.Add(d_Table)

        ' Each call returns a new DataSet whose DataSetName is RootName. The name is not a key, so
        ' several such datasets can exist at the same time without conflict.
        Return (ds)

    End Function
    ''' <summary>
    ''' This import layout uses the same table name as Create_tblF499R2W2DS but has no MaxLength on
    ''' its strings. Over-long imported values are accepted here and only fail when copied into the
    ''' limited table.
    ''' </summary>
    Public Function CreateW2ImportFieldsDS() As DataSet
        ' This builder also makes a new table and dataset on every call, so an import always
        ' starts from an empty table with the default values described below.
        Dim d_Table As DataTable
        Dim dc As DataColumn
        Dim ds As DataSet

        ''''''''''''''''''''''''
        ' Create new tblW2 DataTable

        d_Table = New DataTable("tblF499R2W2")

        ' The import names EmpName, EmpMiddle and EmpLastName differ from FirstName, MiddleName
        ' and Surname in the stored layout, so any copy between the two has to map the names one
        ' by one.
        dc = New DataColumn
        dc.ColumnName = "EmpName"
        dc.DataType = System.Type.GetType("System.String")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "EmpMiddle"
        dc.DataType = System.Type.GetType("System.String")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "EmpLastName"
        dc.DataType = System.Type.GetType("System.String")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        ' SocialSecurityNo and every column after it up to PensionDate have the same names as in
        ' the stored W-2 layout: Address1, Address2, City, State, ZipCode and ZipCodeExt. Only the
        ' three name columns differ, so only they need a one-by-one mapping when rows are copied.
        dc.ColumnName = "SocialSecurityNo"
        dc.DataType = System.Type.GetType("System.String")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "Address1"
        dc.DataType = System.Type.GetType("System.String")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "Address2"
        dc.DataType = System.Type.GetType("System.String")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "City"
        ' City has no limit here, while the stored City allows 22 characters. A 23-character city
        ' therefore imports without error and fails only when it is copied into the stored table.
        dc.DataType = System.Type.GetType("System.String")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "State"
        ' State defaults to "PR" only for rows created with NewRow whose State is never assigned.
        ' An import that writes an empty string or DBNull into State replaces the default.
        dc.DefaultValue = "PR"
        dc.DataType = System.Type.GetType("System.String")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "ZipCode"
        dc.DataType = System.Type.GetType("System.String")
        ' ZipCode is text, so "00901" keeps its leading zeros. The stored layout limits ZipCode to
        ' 5 characters and ZipCodeExt to 4, while both are unlimited here.
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "ZipCodeExt"
        dc.DataType = System.Type.GetType("System.String")
        d_Table.Columns.Add(dc)

        ' PensionDate is kept as a string in both W-2 layouts, so no date parsing happens when the
        ' value is assigned.
        dc = New DataColumn
        dc.ColumnName = "PensionDate"
        dc.DataType = System.Type.GetType("System.String")
        d_Table.Columns.Add(dc)

        ' Every amount defaults to 0, so an imported row that leaves an amount out reads as zero
        ' rather than DBNull.
        dc = New DataColumn
        dc.ColumnName = "CostPensionAnnuity"
        dc.DefaultValue = 0
        dc.DataType = System.Type.GetType("System.Decimal")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        ' Wages and the other amount columns are Decimal, which keeps two-place values such as
        ' 1234.56 exact instead of rounding them the way a binary floating-point type would. A
        ' missing amount reads as 0.
        dc.ColumnName = "Wages"
        dc.DefaultValue = 0
        dc.DataType = System.Type.GetType("System.Decimal")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "Commissions"
        dc.DefaultValue = 0
        dc.DataType = System.Type.GetType("System.Decimal")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "Allowances"
        dc.DefaultValue = 0
        dc.DataType = System.Type.GetType("System.Decimal")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "Tips"
        dc.DefaultValue = 0
        dc.DataType = System.Type.GetType("System.Decimal")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "ReimbursedExpenses"
        dc.DefaultValue = 0
        dc.DataType = System.Type.GetType("System.Decimal")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "TaxWithheld"
        dc.DefaultValue = 0
        dc.DataType = System.Type.GetType("System.Decimal")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "RetirementFund"
        dc.DefaultValue = 0
        dc.DataType = System.Type.GetType("System.Decimal")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "ContCODAPlans"
        dc.DefaultValue = 0
        dc.DataType = System.Type.GetType("System.Decimal")
        d_Table.Columns.Add(dc)

        ' Here SalActNo324 sits right after ContCODAPlans. In Create_tblF499R2W2DS it comes after
        ' UncMedTaxTips, so copying columns by position between the two layouts would shift the
        ' amounts.
        dc = New DataColumn
        dc.ColumnName = "SalActNo324"
        dc.DefaultValue = 0
        dc.DataType = System.Type.GetType("System.Decimal")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "SocSecWages"
        dc.DefaultValue = 0
        dc.DataType = System.Type.GetType("System.Decimal")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "SocSecTaxWithheld"
        dc.DefaultValue = 0
        dc.DataType = System.Type.GetType("System.Decimal")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "MedWagesTips"
        dc.DefaultValue = 0
        dc.DataType = System.Type.GetType("System.Decimal")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "MedTaxWithheld"
        dc.DefaultValue = 0
        dc.DataType = System.Type.GetType("System.Decimal")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "SocSecTips"
        dc.DefaultValue = 0
        dc.DataType = System.Type.GetType("System.Decimal")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "UncSocSecTaxTips"
        dc.DefaultValue = 0
        dc.DataType = System.Type.GetType("System.Decimal")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "UncMedTaxTips"
        dc.DefaultValue = 0
        dc.DataType = System.Type.GetType("System.Decimal")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        ' HIREWagesTips is the last column. The import layout has exactly 18 Decimal amount
        ' columns with the same 18 names as the stored layout, and each defaults to 0. Only their
        ' order differs, at SalActNo324.
        dc.ColumnName = "HIREWagesTips"
        dc.DefaultValue = 0
        dc.DataType = System.Type.GetType("System.Decimal")
        d_Table.Columns.Add(dc)

        ' ''''''''''''''''''
        ' Create data set 

        ds = New DataSet(RootName)
        ' The table inside is still named tblF499R2W2. Code that picks a table by that name cannot
        ' tell this import layout from the stored one; the dataset it came from decides which
        ' layout it gets.
        ds.Tables.Add(d_Table)

        Return (ds)
    End Function
    ''' <summary>
    ''' Builds the stored W-2 layout. It holds an ID, EntityID, ControlNumber, the employee's name
    ''' and address, SocialSecurityNo, PensionDate, 18 Decimal amounts, two Answer flags, ImportID
    ''' and the three e-filing columns. String columns carry MaxLength limits, so an over-long value
    ''' throws on assignment instead of being stored. The amounts, flags, ImportID and EntityID all
    ''' have defaults, so a new row's amounts read as 0, not DBNull.
    ''' </summary>
    Public Function Create_tblF499R2W2DS() As DataSet
        Dim d_Table As DataTable
        Dim dc As DataColumn
        Dim ds As DataSet
        Dim PK(1) As DataColumn

        ''''''''''''''''''''''''
        ' Create new tblW2 DataTable

        d_Table = New DataTable("tblF499R2W2")

        dc = New DataColumn
        ' F499R2W2ID has no default and no AutoIncrement, so a new row holds DBNull until the ID
        ' is assigned.
        dc.ColumnName = "F499R2W2ID"
        ' F499R2W2ID is Int32. The correction layout's F499R2W2ID column is also Int32, so an ID
        ' read from a correction row can be compared with this column directly, with no
        ' conversion.
        dc.DataType = System.Type.GetType("System.Int32")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "EntityID"
        dc.DefaultValue = 1
        dc.DataType = System.Type.GetType("System.Int32")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "ControlNumber"
        ' MaxLength is enforced when a value is assigned. A longer string throws ArgumentException
        ' instead of being cut short.
        dc.MaxLength = 9
        dc.DataType = System.Type.GetType("System.String")
        d_Table.Columns.Add(dc)

        ' Name and address limits are FirstName 15, MiddleName 15, Surname 20, Address1, Address2
        ' and City 22 each, State 2, ZipCode 5 and ZipCodeExt 4.
        dc = New DataColumn
        dc.ColumnName = "FirstName"
        ' FirstName allows 15 characters: an 11-character first name fits, and a 16-character one
        ' throws ArgumentException when it is assigned. The value is not cut short to make it fit.
        dc.MaxLength = 15
        dc.DataType = System.Type.GetType("System.String")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "MiddleName"
        dc.MaxLength = 15
        dc.DataType = System.Type.GetType("System.String")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "Surname"
        ' Surname allows 20 characters, five more than FirstName and MiddleName. The error report
        ' and the correction layout use the same 15, 15 and 20 limits, so a name accepted here
        ' also fits the matching columns there.
        dc.MaxLength = 20
        dc.DataType = System.Type.GetType("System.String")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "Address1"
        ' Address1, Address2 and City share the 22-character limit. Address1Corr, Address2Corr and
        ' CityCorr in the correction layout use the same limit, so a corrected address follows the
        ' same rule as the original.
        dc.MaxLength = 22
        dc.DataType = System.Type.GetType("System.String")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "Address2"
        dc.MaxLength = 22
        dc.DataType = System.Type.GetType("System.String")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "City"
        dc.MaxLength = 22
        dc.DataType = System.Type.GetType("System.String")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "State"
        dc.MaxLength = 2
        ' State combines a 2-character limit with the "PR" default, so the default itself fits.
        ' Any three-letter value throws when assigned.
        dc.DefaultValue = "PR"
        dc.DataType = System.Type.GetType("System.String")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "ZipCode"
        ' ZipCode takes 5 characters and ZipCodeExt takes 4, so a nine-digit code must be split:
        ' "009011234" becomes "00901" and "1234". Passing the whole string to ZipCode throws.
        dc.MaxLength = 5
        dc.DataType = System.Type.GetType("System.String")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "ZipCodeExt"
        dc.MaxLength = 4
        dc.DataType = System.Type.GetType("System.String")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        ' A nine-character limit fits nine digits such as "123456789". The dashed form
        ' "123-45-6789" has 11 characters and is rejected.
        dc.ColumnName = "SocialSecurityNo"
        dc.MaxLength = 9
        dc.DataType = System.Type.GetType("System.String")
        d_Table.Columns.Add(dc)
        PK(0) = dc

        dc = New DataColumn
        dc.ColumnName = "PensionDate"
        dc.DataType = System.Type.GetType("System.String")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "CostPensionAnnuity"
        ' CostPensionAnnuity opens the 18 Decimal amounts, and each defaults to 0. A new row reads
        ' 0 in every amount before any is entered, so totals over new rows need no DBNull
        ' handling.
        dc.DefaultValue = 0
        dc.DataType = System.Type.GetType("System.Decimal")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "Wages"
        dc.DefaultValue = 0
        dc.DataType = System.Type.GetType("System.Decimal")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "Commissions"
        dc.DefaultValue = 0
        dc.DataType = System.Type.GetType("System.Decimal")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "Allowances"
        dc.DefaultValue = 0
        dc.DataType = System.Type.GetType("System.Decimal")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "Tips"
        dc.DefaultValue = 0
        dc.DataType = System.Type.GetType("System.Decimal")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "ReimbursedExpenses"
        dc.DefaultValue = 0
        dc.DataType = System.Type.GetType("System.Decimal")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "TaxWithheld"
        dc.DefaultValue = 0
        dc.DataType = System.Type.GetType("System.Decimal")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "RetirementFund"
        dc.DefaultValue = 0
        dc.DataType = System.Type.GetType("System.Decimal")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "ContCODAPlans"
        dc.DefaultValue = 0
        dc.DataType = System.Type.GetType("System.Decimal")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "SocSecWages"
        dc.DefaultValue = 0
        dc.DataType = System.Type.GetType("System.Decimal")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "SocSecTaxWithheld"
        dc.DefaultValue = 0
        dc.DataType = System.Type.GetType("System.Decimal")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "MedWagesTips"
        dc.DefaultValue = 0
        dc.DataType = System.Type.GetType("System.Decimal")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "MedTaxWithheld"
        dc.DefaultValue = 0
        dc.DataType = System.Type.GetType("System.Decimal")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "SocSecTips"
        dc.DefaultValue = 0
        dc.DataType = System.Type.GetType("System.Decimal")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "UncSocSecTaxTips"
        dc.DefaultValue = 0
        dc.DataType = System.Type.GetType("System.Decimal")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "UncMedTaxTips"
        dc.DefaultValue = 0
        dc.DataType = System.Type.GetType("System.Decimal")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        ' SalActNo324 comes after UncMedTaxTips here. The correction layout uses the same order
        ' for its amount groups, so the stored and correction layouts line up amount by amount
        ' even though the import layout does not.
        dc.ColumnName = "SalActNo324"
        dc.DefaultValue = 0
        dc.DataType = System.Type.GetType("System.Decimal")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        ' HIREWagesTips is the last amount. The columns after it are the two Answer flags,
        ' ImportID and the e-filing columns, none of which is a money value.
        dc.ColumnName = "HIREWagesTips"
        dc.DefaultValue = 0
        dc.DataType = System.Type.GetType("System.Decimal")
        d_Table.Columns.Add(dc)

        ' Both Answer flags start False, so a new row never holds DBNull in them.
        dc = New DataColumn
        dc.ColumnName = "TaxWithAnswer"
        dc.DefaultValue = False
        dc.DataType = System.Type.GetType("System.Boolean")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "SocSecTaxWithAnswer"
        dc.DefaultValue = False
        dc.DataType = System.Type.GetType("System.Boolean")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        ' ImportID defaults to 0, so a row that is not given an ImportID keeps 0.
        dc.ColumnName = "ImportID"
        dc.DefaultValue = 0
        dc.DataType = System.Type.GetType("System.Int32")
        d_Table.Columns.Add(dc)

        'e-filing
        dc = New DataColumn
        ' EFiled starts False, and the filing date and time stay DBNull until the row is filed.
        ' The time is kept in its own DateTime column.
        dc.ColumnName = "EFiled"
        dc.DefaultValue = False
        dc.DataType = System.Type.GetType("System.Boolean")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "EFiledDate"
        ' EFiledDate and EFiledTime are both DateTime. Each one stores a date together with a
        ' time, so code decides which part it reads from each. Both stay DBNull on a new row until
        ' filing sets them.
        dc.DataType = System.Type.GetType("System.DateTime")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "EFiledTime"
        dc.DataType = System.Type.GetType("System.DateTime")
        d_Table.Columns.Add(dc)

        ' ''''''''''''''''''
        ' Create data set 

        ds = New DataSet(RootName)
        ' The finished table is added to a new DataSet named RootName. Callers reach it as
        ' Tables(0) or by the name tblF499R2W2.
        ds.Tables.Add(d_Table)

        Return (ds)
    End Function
    ''' <summary>
    ''' The error report shares the table name tblF499R2W2. Each Boolean flag starts False, so a row
    ''' shows only the checks that set it.
    ''' </summary>
    Public Function Create_tblF499R2W2ErrorRpt() As DataSet
        Dim d_Table As DataTable
        Dim dc As DataColumn
        Dim ds As DataSet
        Dim PK(1) As DataColumn

        ''''''''''''''''''''''''
        ' Create new tblW2 DataTable

        d_Table = New DataTable("tblF499R2W2")

        ' The report opens with the three name values, each followed by its flag where one exists.
        ' FirstName and Surname get a flag and MiddleName does not, so a middle-name problem
        ' cannot be marked in this layout.
        dc = New DataColumn
        dc.ColumnName = "FirstName"
        ' The 15-character limit matches the stored layout, so a first name that was accepted
        ' there always fits here. A raw imported name longer than 15 characters cannot be copied
        ' into this column without throwing.
        dc.MaxLength = 15
        dc.DataType = System.Type.GetType("System.String")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "FirstNameFlag"
        dc.DefaultValue = False
        dc.DataType = System.Type.GetType("System.Boolean")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "MiddleName"
        dc.MaxLength = 15
        dc.DataType = System.Type.GetType("System.String")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "Surname"
        dc.MaxLength = 20
        dc.DataType = System.Type.GetType("System.String")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "SurnameFlag"
        dc.DefaultValue = False
        dc.DataType = System.Type.GetType("System.Boolean")
        d_Table.Columns.Add(dc)

        ' Address1, City, State, ZipCode, ZipCodeExt and PensionDate carry only flags. Among the
        ' names and numbers, only FirstName, MiddleName, Surname and SocialSecurityNo keep their
        ' values in the report.
        dc = New DataColumn
        dc.ColumnName = "Address1Flag"
        dc.DefaultValue = False
        dc.DataType = System.Type.GetType("System.Boolean")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "CityFlag"
        dc.DefaultValue = False
        dc.DataType = System.Type.GetType("System.Boolean")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "StateFlag"
        dc.DefaultValue = False
        dc.DataType = System.Type.GetType("System.Boolean")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "ZipCodeFlag"
        dc.DefaultValue = False
        dc.DataType = System.Type.GetType("System.Boolean")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "ZipCodeExtFlag"
        dc.DefaultValue = False
        dc.DataType = System.Type.GetType("System.Boolean")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "SocialSecurityNo"
        ' SocialSecurityNo keeps the same 9-character limit as the stored table, so a number that
        ' fits there fits here unchanged.
        dc.MaxLength = 9
        dc.DataType = System.Type.GetType("System.String")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        ' The number's flag is named SocSecFlag and not SocialSecurityNoFlag. It is the only
        ' per-field flag whose name does not follow its stored column name, so lookups by name
        ' must use it as written.
        dc.ColumnName = "SocSecFlag"
        dc.DefaultValue = False
        dc.DataType = System.Type.GetType("System.Boolean")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "PensionDateFlag"
        dc.DefaultValue = False
        dc.DataType = System.Type.GetType("System.Boolean")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        ' DuplicateSSN is separate from SocSecFlag, so one row can raise either flag or both. Both
        ' start False.
        dc.ColumnName = "DuplicateSSN"
        dc.DefaultValue = False
        dc.DataType = System.Type.GetType("System.Boolean")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        ' AmountsFlag is a single Boolean covering all 18 amounts. The report can show that some
        ' amount was flagged, but not which one.
        dc.ColumnName = "AmountsFlag"
        dc.DefaultValue = False
        dc.DataType = System.Type.GetType("System.Boolean")
        d_Table.Columns.Add(dc)

        ' ''''''''''''''''''
        ' Create data set 

        ds = New DataSet(RootName)
        ' The report dataset is also named RootName and its table is tblF499R2W2. Only the columns
        ' tell it apart from the import and stored layouts.
        ds.Tables.Add(d_Table)

        Return (ds)
    End Function
    ''' <summary>
    ''' Each correction row points at its original W-2 row through F499R2W2ID. That column has no
    ''' default, so it is DBNull until set.
    ''' </summary>
    Public Function Create_tblF499R2W2cDS() As DataSet
        Dim d_Table As DataTable
        Dim dc As DataColumn
        Dim ds As DataSet
        Dim PK(0) As DataColumn

        ''''''''''''''''''''''''
        ' Create new tblW2c DataTable

        d_Table = New DataTable("tblF499R2cW2c")

        dc = New DataColumn
        ' F499R2cW2cID identifies the correction row itself. Like F499R2W2ID below, it has no
        ' default and no AutoIncrement, so it is DBNull until the code adding the row assigns it.
        dc.ColumnName = "F499R2cW2cID"
        dc.DataType = System.Type.GetType("System.Int32")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "EntityID"
        dc.DefaultValue = 1
        dc.DataType = System.Type.GetType("System.Int32")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F499R2W2ID"
        dc.DataType = System.Type.GetType("System.Int32")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        ' Each corrected field has a Corr column beside the original. SocialSecurityNoCorr keeps
        ' the 9-character limit of the stored SocialSecurityNo, so a corrected number follows the
        ' same length rule as the original.
        dc.ColumnName = "SocialSecurityNoCorr"
        dc.MaxLength = 9
        dc.DataType = System.Type.GetType("System.String")
        d_Table.Columns.Add(dc)
        dc = New DataColumn

        dc = New DataColumn
        dc.ColumnName = "FirstNameCorr"
        dc.MaxLength = 15
        dc.DataType = System.Type.GetType("System.String")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "MiddleNameCorr"
        dc.MaxLength = 15
        dc.DataType = System.Type.GetType("System.String")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "SurnameCorr"
        dc.MaxLength = 20
        dc.DataType = System.Type.GetType("System.String")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "Address1Corr"
        dc.MaxLength = 22
        dc.DataType = System.Type.GetType("System.String")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "Address2Corr"
        dc.MaxLength = 22
        dc.DataType = System.Type.GetType("System.String")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "CityCorr"
        dc.MaxLength = 22
        dc.DataType = System.Type.GetType("System.String")
        d_Table.Columns.Add(dc)

        ' StateCorr defaults to "PR", like State in the original W-2 layout.
        dc = New DataColumn
        dc.ColumnName = "StateCorr"
        dc.MaxLength = 2
        dc.DefaultValue = "PR"
        dc.DataType = System.Type.GetType("System.String")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        ' ZipCodeCorr and ZipCodeExtCorr keep the limits of 5 and 4. A corrected nine-digit code
        ' is split the same way as the original, for example "00901" and "1234".
        dc.ColumnName = "ZipCodeCorr"
        dc.MaxLength = 5
        dc.DataType = System.Type.GetType("System.String")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "ZipCodeExtCorr"
        dc.MaxLength = 4
        dc.DataType = System.Type.GetType("System.String")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "SocSecIncorrFlag"
        dc.DefaultValue = False
        dc.DataType = System.Type.GetType("System.Boolean")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        ' SocialSecurityNo here has the same 9-character limit as SocialSecurityNoCorr, so either
        ' value can be copied into the other without a length error.
        dc.ColumnName = "SocialSecurityNo"
        dc.MaxLength = 9
        dc.DataType = System.Type.GetType("System.String")
        d_Table.Columns.Add(dc)

        ' IncorrName and IncorrInitial allow 15 characters each, and the two Incorr last names
        ' allow 20 each, matching FirstName and Surname.
        dc = New DataColumn
        dc.ColumnName = "IncorrName"
        dc.MaxLength = 15
        dc.DataType = System.Type.GetType("System.String")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "IncorrInitial"
        dc.MaxLength = 15
        dc.DataType = System.Type.GetType("System.String")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "IncorrFirstLastName"
        dc.MaxLength = 20
        dc.DataType = System.Type.GetType("System.String")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "IncorrSecondLastName"
        dc.MaxLength = 20
        dc.DataType = System.Type.GetType("System.String")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        ' NameIncorrFlag is the single flag beside the four Incorr name columns. Like every flag
        ' in this layout it starts False, so a new correction row has it False until code sets it.
        dc.ColumnName = "NameIncorrFlag"
        dc.DefaultValue = False
        dc.DataType = System.Type.GetType("System.Boolean")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        ' ControlNumber and ControlNumberCorr both allow 9 characters, the W-2 limit, and not the
        ' 50 used by the 480 tables. A 10-character value throws here.
        dc.ColumnName = "ControlNumber"
        dc.MaxLength = 9
        dc.DataType = System.Type.GetType("System.String")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "ControlNumberCorr"
        dc.MaxLength = 9
        dc.DataType = System.Type.GetType("System.String")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        ' PensionDate, PensionDateFlag and PensionDateCorr form a group like the amounts but have
        ' no Diff column. Both dates are strings, so no date check happens when they are assigned.
        dc.ColumnName = "PensionDate"
        dc.DataType = System.Type.GetType("System.String")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "PensionDateFlag"
        dc.DefaultValue = False
        dc.DataType = System.Type.GetType("System.Boolean")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "PensionDateCorr"
        dc.DataType = System.Type.GetType("System.String")
        d_Table.Columns.Add(dc)

        ' Every amount comes as four columns: the value, a Boolean Flag, the Corr value and the
        ' Diff value. All start at 0 or False, so a new row holds no amounts and no flags.
        dc = New DataColumn
        dc.ColumnName = "CostPensionAnnuity"
        dc.DefaultValue = 0
        dc.DataType = System.Type.GetType("System.Decimal")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "CostPensionAnnuityFlag"
        dc.DefaultValue = False
        dc.DataType = System.Type.GetType("System.Boolean")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "CostPensionAnnuityCorr"
        dc.DefaultValue = 0
        dc.DataType = System.Type.GetType("System.Decimal")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        ' No Expression is set on any Diff column, so the table never computes one. A Diff holds 0
        ' until code stores a value, whatever the value and Corr columns contain. For example,
        ' Wages 1000 and WagesCorr 1200 still leave WagesDiff at 0 until it is written.
        dc.ColumnName = "CostPensionAnnuityDiff"
        dc.DefaultValue = 0
        dc.DataType = System.Type.GetType("System.Decimal")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "Wages"
        dc.DefaultValue = 0
        dc.DataType = System.Type.GetType("System.Decimal")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        ' WagesFlag, like every amount flag, is independent of the amounts. The table accepts a
        ' True flag even when Wages and WagesCorr are equal, and a False flag when they differ.
        dc.ColumnName = "WagesFlag"
        dc.DefaultValue = False
        dc.DataType = System.Type.GetType("System.Boolean")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "WagesCorr"
        dc.DefaultValue = 0
        dc.DataType = System.Type.GetType("System.Decimal")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "WagesDiff"
        dc.DefaultValue = 0
        dc.DataType = System.Type.GetType("System.Decimal")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "Commissions"
        dc.DefaultValue = 0
        dc.DataType = System.Type.GetType("System.Decimal")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "CommissionsFlag"
        dc.DefaultValue = False
        dc.DataType = System.Type.GetType("System.Boolean")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "CommissionsCorr"
        dc.DefaultValue = 0
        dc.DataType = System.Type.GetType("System.Decimal")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "CommissionsDiff"
        dc.DefaultValue = 0
        dc.DataType = System.Type.GetType("System.Decimal")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "Allowances"
        dc.DefaultValue = 0
        dc.DataType = System.Type.GetType("System.Decimal")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "AllowancesFlag"
        dc.DefaultValue = False
        dc.DataType = System.Type.GetType("System.Boolean")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "AllowancesCorr"
        dc.DefaultValue = 0
        dc.DataType = System.Type.GetType("System.Decimal")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "AllowancesDiff"
        dc.DefaultValue = 0
        dc.DataType = System.Type.GetType("System.Decimal")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "Tips"
        dc.DefaultValue = 0
        dc.DataType = System.Type.GetType("System.Decimal")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "TipsFlag"
        dc.DefaultValue = False
        dc.DataType = System.Type.GetType("System.Boolean")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "TipsCorr"
        dc.DefaultValue = 0
        dc.DataType = System.Type.GetType("System.Decimal")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "TipsDiff"
        dc.DefaultValue = 0
        dc.DataType = System.Type.GetType("System.Decimal")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "ReimbursedExpenses"
        dc.DefaultValue = 0
        dc.DataType = System.Type.GetType("System.Decimal")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "ReimbursedExpensesFlag"
        dc.DefaultValue = False
        dc.DataType = System.Type.GetType("System.Boolean")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "ReimbursedExpensesCorr"
        dc.DefaultValue = 0
        dc.DataType = System.Type.GetType("System.Decimal")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "ReimbursedExpensesDiff"
        dc.DefaultValue = 0
        dc.DataType = System.Type.GetType("System.Decimal")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "TaxWithheld"
        dc.DefaultValue = 0
        dc.DataType = System.Type.GetType("System.Decimal")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "TaxWithheldFlag"
        dc.DefaultValue = False
        dc.DataType = System.Type.GetType("System.Boolean")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "TaxWithheldCorr"
        dc.DefaultValue = 0
        dc.DataType = System.Type.GetType("System.Decimal")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "TaxWithheldDiff"
        dc.DefaultValue = 0
        dc.DataType = System.Type.GetType("System.Decimal")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "RetirementFund"
        dc.DefaultValue = 0
        dc.DataType = System.Type.GetType("System.Decimal")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "RetirementFundFlag"
        dc.DefaultValue = False
        dc.DataType = System.Type.GetType("System.Boolean")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "RetirementFundCorr"
        dc.DefaultValue = 0
        dc.DataType = System.Type.GetType("System.Decimal")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "RetirementFundDiff"
        dc.DefaultValue = 0
        dc.DataType = System.Type.GetType("System.Decimal")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "ContCODAPlans"
        dc.DefaultValue = 0
        dc.DataType = System.Type.GetType("System.Decimal")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "ContCODAPlansFlag"
        dc.DefaultValue = False
        dc.DataType = System.Type.GetType("System.Boolean")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "ContCODAPlansCorr"
        dc.DefaultValue = 0
        dc.DataType = System.Type.GetType("System.Decimal")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "ContCODAPlansDiff"
        dc.DefaultValue = 0
        dc.DataType = System.Type.GetType("System.Decimal")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "SocSecWages"
        dc.DefaultValue = 0
        dc.DataType = System.Type.GetType("System.Decimal")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "SocSecWagesFlag"
        dc.DefaultValue = False
        dc.DataType = System.Type.GetType("System.Boolean")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "SocSecWagesCorr"
        dc.DefaultValue = 0
        dc.DataType = System.Type.GetType("System.Decimal")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "SocSecWagesDiff"
        dc.DefaultValue = 0
        dc.DataType = System.Type.GetType("System.Decimal")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "SocSecTaxWithheld"
        dc.DefaultValue = 0
        dc.DataType = System.Type.GetType("System.Decimal")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "SocSecTaxWithheldFlag"
        dc.DefaultValue = False
        dc.DataType = System.Type.GetType("System.Boolean")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "SocSecTaxWithheldCorr"
        dc.DefaultValue = 0
        dc.DataType = System.Type.GetType("System.Decimal")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "SocSecTaxWithheldDiff"
        dc.DefaultValue = 0
        dc.DataType = System.Type.GetType("System.Decimal")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "MedWagesTips"
        dc.DefaultValue = 0
        dc.DataType = System.Type.GetType("System.Decimal")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "MedWagesTipsFlag"
        dc.DefaultValue = False
        dc.DataType = System.Type.GetType("System.Boolean")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "MedWagesTipsCorr"
        dc.DefaultValue = 0
        dc.DataType = System.Type.GetType("System.Decimal")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "MedWagesTipsDiff"
        dc.DefaultValue = 0
        dc.DataType = System.Type.GetType("System.Decimal")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "MedTaxWithheld"
        dc.DefaultValue = 0
        dc.DataType = System.Type.GetType("System.Decimal")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "MedTaxWithheldFlag"
        dc.DefaultValue = False
        dc.DataType = System.Type.GetType("System.Boolean")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "MedTaxWithheldCorr"
        dc.DefaultValue = 0
        dc.DataType = System.Type.GetType("System.Decimal")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "MedTaxWithheldDiff"
        dc.DefaultValue = 0
        dc.DataType = System.Type.GetType("System.Decimal")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "SocSecTips"
        dc.DefaultValue = 0
        dc.DataType = System.Type.GetType("System.Decimal")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "SocSecTipsFlag"
        dc.DefaultValue = False
        dc.DataType = System.Type.GetType("System.Boolean")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "SocSecTipsCorr"
        dc.DefaultValue = 0
        dc.DataType = System.Type.GetType("System.Decimal")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "SocSecTipsDiff"
        dc.DefaultValue = 0
        dc.DataType = System.Type.GetType("System.Decimal")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "UncSocSecTaxTips"
        dc.DefaultValue = 0
        dc.DataType = System.Type.GetType("System.Decimal")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "UncSocSecTaxTipsFlag"
        dc.DefaultValue = False
        dc.DataType = System.Type.GetType("System.Boolean")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "UncSocSecTaxTipsCorr"
        dc.DefaultValue = 0
        dc.DataType = System.Type.GetType("System.Decimal")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "UncSocSecTaxTipsDiff"
        dc.DefaultValue = 0
        dc.DataType = System.Type.GetType("System.Decimal")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "UncMedTaxTips"
        dc.DefaultValue = 0
        dc.DataType = System.Type.GetType("System.Decimal")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "UncMedTaxTipsFlag"
        dc.DefaultValue = False
        dc.DataType = System.Type.GetType("System.Boolean")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "UncMedTaxTipsCorr"
        dc.DefaultValue = 0
        dc.DataType = System.Type.GetType("System.Decimal")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "UncMedTaxTipsDiff"
        dc.DefaultValue = 0
        dc.DataType = System.Type.GetType("System.Decimal")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "SalActNo324"
        dc.DefaultValue = 0
        dc.DataType = System.Type.GetType("System.Decimal")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "SalActNo324Flag"
        dc.DefaultValue = False
        dc.DataType = System.Type.GetType("System.Boolean")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "SalActNo324Corr"
        dc.DefaultValue = 0
        dc.DataType = System.Type.GetType("System.Decimal")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "SalActNo324Diff"
        dc.DefaultValue = 0
        dc.DataType = System.Type.GetType("System.Decimal")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        ' HIREWagesTips closes the amount groups. With 18 amounts in groups of four, the amounts
        ' take 72 columns, 54 Decimal and 18 Boolean, in the same order as the stored W-2 amounts.
        dc.ColumnName = "HIREWagesTips"
        dc.DefaultValue = 0
        dc.DataType = System.Type.GetType("System.Decimal")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "HIREWagesTipsFlag"
        dc.DefaultValue = False
        dc.DataType = System.Type.GetType("System.Boolean")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "HIREWagesTipsCorr"
        dc.DefaultValue = 0
        dc.DataType = System.Type.GetType("System.Decimal")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "HIREWagesTipsDiff"
        dc.DefaultValue = 0
        dc.DataType = System.Type.GetType("System.Decimal")
        d_Table.Columns.Add(dc)

        ' ReasonsChange allows up to 255 characters. PayYearCorr allows exactly four.
        dc = New DataColumn
        dc.ColumnName = "ReasonsChange"
        dc.MaxLength = 255
        dc.DataType = System.Type.GetType("System.String")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "PayYearCorr"
        ' Nothing checks that the text is numeric, so a value such as "ABCD" is accepted. The
        ' limit only stops a fifth character, which throws on assignment.
        dc.MaxLength = 4
        dc.DataType = System.Type.GetType("System.String")
        d_Table.Columns.Add(dc)

        ' OperationCloseDateCorr has no default, so it stays DBNull unless it is set.
        dc = New DataColumn
        dc.ColumnName = "OperationCloseDateCorr"
        dc.DataType = System.Type.GetType("System.DateTime")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "ImportID"
        dc.DefaultValue = 0
        dc.DataType = System.Type.GetType("System.Int32")
        d_Table.Columns.Add(dc)

        'EF
        dc = New DataColumn
        ' The correction layout has its own EFiled, EFiledDate and EFiledTime, so a correction row
        ' keeps its filing state separately from the original row it refers to.
        dc.ColumnName = "EFiled"
        dc.DefaultValue = False
        dc.DataType = System.Type.GetType("System.Boolean")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "EFiledDate"
        dc.DataType = System.Type.GetType("System.DateTime")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "EFiledTime"
        dc.DataType = System.Type.GetType("System.DateTime")
        d_Table.Columns.Add(dc)

        ' ''''''''''''''''''
        ' Create data set 

        ds = New DataSet(RootName)
        ' The correction table is named tblF499R2cW2c, not tblF499R2W2, so it is the one W-2
        ' layout here whose table name is unique.
        ds.Tables.Add(d_Table)

        Return (ds)
    End Function
    ''' <summary>
    ''' Every field in this import layout is an unbounded string, including TypeOfWithholding, which
    ''' is Int32 in tblF4806?. Imported text must convert cleanly before it can be stored there.
    ''' </summary>
    Public Function Create4806XImportFieldsDS() As DataSet
        Dim d_Table As DataTable
        Dim dc As DataColumn
        Dim ds As DataSet

        ''''''''''''''''''''''''
        ' Create new tblF4806X DataTable

        d_Table = New DataTable("tblF4806X")

        dc = New DataColumn
        dc.ColumnName = "TypeOfWithholding"
        dc.DataType = System.Type.GetType("System.String")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        ' PayeeSocialSecurity has no limit here. The stored 4806 tables allow 13 characters, so a
        ' 14-character value imports without error and throws only when copied.
        dc.ColumnName = "PayeeSocialSecurity"
        dc.DataType = System.Type.GetType("System.String")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        ' PayeeName, both address lines and PayeeCity are unlimited here, while the stored 4806
        ' tables allow 30, 35, 35 and 13. A 14-character city is read without error and fails only
        ' when it is moved.
        dc.ColumnName = "PayeeName"
        dc.DataType = System.Type.GetType("System.String")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "PayeeAddress1"
        dc.DataType = System.Type.GetType("System.String")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "PayeeAddress2"
        dc.DataType = System.Type.GetType("System.String")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "PayeeCity"
        dc.DataType = System.Type.GetType("System.String")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "PayeeState"
        dc.DataType = System.Type.GetType("System.String")
        ' PayeeState defaults to "PR" here as in the stored tables. A file that omits the state
        ' still yields "PR" for rows made with NewRow whose state is never assigned.
        dc.DefaultValue = "PR"
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "PayeeZipCode"
        dc.DataType = System.Type.GetType("System.String")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "PayeeZipCodeExt"
        dc.DataType = System.Type.GetType("System.String")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        ' BankAccountNumber is unlimited here and limited to 20 characters in the stored tables.
        ' It is the last text column before the amounts.
        dc.ColumnName = "BankAccountNumber"
        dc.DataType = System.Type.GetType("System.String")
        d_Table.Columns.Add(dc)

        ' Paid01 to Paid10 and With01 to With10 are paired by number. Both default to 0, so a
        ' missing amount imports as zero.
        dc = New DataColumn
        dc.ColumnName = "F4806Paid01"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806Paid02"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806Paid03"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806Paid04"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806Paid05"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806Paid06"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806Paid07"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806Paid08"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806Paid09"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        ' Paid01 to Paid10 and With01 to With10 give 20 Decimal columns. They match the stored
        ' tblF4806? layout name for name, so they can be copied without mapping.
        dc.ColumnName = "F4806Paid10"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806With01"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806With02"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806With03"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806With04"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806With05"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806With06"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806With07"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806With08"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806With09"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806With10"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        ' The seven Line columns, 8A to 8C and 9A to 9D, are strings with no default. A missing
        ' value imports as DBNull, not False.
        dc.ColumnName = "F4806DLine8A"
        dc.DataType = System.Type.GetType("System.String")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806DLine8B"
        dc.DataType = System.Type.GetType("System.String")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806DLine8C"
        dc.DataType = System.Type.GetType("System.String")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806DLine9A"
        dc.DataType = System.Type.GetType("System.String")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806DLine9B"
        dc.DataType = System.Type.GetType("System.String")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806DLine9C"
        dc.DataType = System.Type.GetType("System.String")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806DLine9D"
        dc.DataType = System.Type.GetType("System.String")
        d_Table.Columns.Add(dc)

        '''''''''''''''''''''
        ' Create data set 

        ds = New DataSet(RootName)
        ' The table is named tblF4806X, as is the 4806 error report. They live in separate
        ' DataSets, so each caller sees only the layout it built.
        ds.Tables.Add(d_Table)

        Return (ds)
    End Function
    ''' <summary>
    ''' This layout matches Create4806XImportFieldsDS without the Line8 and Line9 columns, under the
    ''' same table name tblF4806X.
    ''' </summary>
    Public Function Create4806XImportFieldsDS_4806C() As DataSet
        Dim d_Table As DataTable
        Dim dc As DataColumn
        Dim ds As DataSet

        ''''''''''''''''''''''''
        ' Create new tblF4806X DataTable

        d_Table = New DataTable("tblF4806X")

        dc = New DataColumn
        ' The first ten columns, TypeOfWithholding through BankAccountNumber, have the same names,
        ' types and defaults as in Create4806XImportFieldsDS, including the "PR" state default.
        dc.ColumnName = "TypeOfWithholding"
        dc.DataType = System.Type.GetType("System.String")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "PayeeSocialSecurity"
        dc.DataType = System.Type.GetType("System.String")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "PayeeName"
        dc.DataType = System.Type.GetType("System.String")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "PayeeAddress1"
        dc.DataType = System.Type.GetType("System.String")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "PayeeAddress2"
        dc.DataType = System.Type.GetType("System.String")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "PayeeCity"
        dc.DataType = System.Type.GetType("System.String")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "PayeeState"
        dc.DataType = System.Type.GetType("System.String")
        dc.DefaultValue = "PR"
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "PayeeZipCode"
        dc.DataType = System.Type.GetType("System.String")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "PayeeZipCodeExt"
        dc.DataType = System.Type.GetType("System.String")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "BankAccountNumber"
        dc.DataType = System.Type.GetType("System.String")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        ' Twenty Decimal amounts follow, Paid01 to Paid10 and then With01 to With10, each
        ' defaulting to 0 as in the general 4806 import layout.
        dc.ColumnName = "F4806Paid01"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806Paid02"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806Paid03"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806Paid04"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806Paid05"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806Paid06"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806Paid07"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806Paid08"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806Paid09"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806Paid10"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806With01"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806With02"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806With03"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806With04"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806With05"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806With06"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806With07"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806With08"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806With09"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806With10"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        '''''''''''''''''''''
        ' Create data set 

        ds = New DataSet(RootName)
        ' Both 4806 import builders name the table tblF4806X, so the choice of builder alone
        ' decides whether the Line columns exist. Code that reads them must know which builder
        ' made the dataset.
        ds.Tables.Add(d_Table)

        Return (ds)
    End Function

    ''' <summary>
    ''' FormOfDistribution and TypeOfPlan are strings here but Int32 in tblF4807?, so values must
    ''' convert to whole numbers when copied.
    ''' </summary>
    Public Function Create4807CImportFieldsDS() As DataSet
        Dim d_Table As DataTable
        Dim dc As DataColumn
        Dim ds As DataSet

        ''''''''''''''''''''''''
        ' Create new tblF4807X DataTable

        d_Table = New DataTable("tblF4807X")

        dc = New DataColumn
        ' TypeOfWithholding is a string here and Int32 in tblF4807?, the same need for conversion
        ' as FormOfDistribution and TypeOfPlan. Text such as "08" converts to 8.
        dc.ColumnName = "TypeOfWithholding"
        dc.DataType = System.Type.GetType("System.String")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        ' The ten payee and bank columns match the 4806 import layouts, including the "PR" state
        ' default. The table name tblF4807X and the columns from FormOfDistribution onward are
        ' what differ.
        dc.ColumnName = "PayeeSocialSecurity"
        dc.DataType = System.Type.GetType("System.String")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "PayeeName"
        dc.DataType = System.Type.GetType("System.String")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "PayeeAddress1"
        dc.DataType = System.Type.GetType("System.String")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "PayeeAddress2"
        dc.DataType = System.Type.GetType("System.String")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "PayeeCity"
        dc.DataType = System.Type.GetType("System.String")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "PayeeState"
        dc.DataType = System.Type.GetType("System.String")
        dc.DefaultValue = "PR"
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "PayeeZipCode"
        dc.DataType = System.Type.GetType("System.String")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "PayeeZipCodeExt"
        dc.DataType = System.Type.GetType("System.String")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "BankAccountNumber"
        dc.DataType = System.Type.GetType("System.String")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "FormOfDistribution"
        dc.DataType = System.Type.GetType("System.String")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "TypeOfPlan"
        dc.DataType = System.Type.GetType("System.String")
        d_Table.Columns.Add(dc)

        ' The 4807 layout keeps the F4806Paid names. It runs from 01 to 15 with 14A to 14E between
        ' 14 and 15, and has no With columns.
        dc = New DataColumn
        dc.ColumnName = "F4806Paid01"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806Paid02"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806Paid03"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806Paid04"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806Paid05"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806Paid06"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806Paid07"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806Paid08"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806Paid09"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806Paid10"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806Paid11"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806Paid12"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806Paid13"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806Paid14"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        ' Paid14A to Paid14E are five extra Decimal columns between Paid14 and Paid15, so this
        ' layout has 20 amount columns in all, each defaulting to 0.
        dc.ColumnName = "F4806Paid14A"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806Paid14B"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806Paid14C"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806Paid14D"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806Paid14E"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806Paid15"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        '''''''''''''''''''''
        ' Create data set 

        ds = New DataSet(RootName)
        ' The table is named tblF4807X, the same name the 4807 error report uses, each in its own
        ' DataSet.
        ds.Tables.Add(d_Table)

        Return (ds)
    End Function

    ''' <summary>
    ''' The table name is "tblF4806" followed by the letter, for example "tblF4806A" for "A".
    ''' </summary>
    Public Function Create_tblF4806DS(ByVal FormType As Char) As DataSet
        Dim d_Table As DataTable
        Dim dc As DataColumn
        Dim ds As DataSet
        Dim PK(1) As DataColumn

        ''''''''''''''''''''''''
        ' Create new tblF4806 Table

        d_Table = New DataTable("tblF4806" + FormType)

        dc = New DataColumn
        ' F4806ID has no default, so a new row holds DBNull until an ID is assigned. CreateTable
        ' builds a lookup table that also carries an Int32 F4806ID column.
        dc.ColumnName = "F4806ID"
        dc.DataType = System.Type.GetType("System.Int32")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "EntityID"
        dc.DefaultValue = 1
        dc.DataType = System.Type.GetType("System.Int32")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "TypeOfWithholding"
        ' The letters A, B, C and D get default types 2, 3, 5 and 7. Any other letter, including
        ' lowercase, leaves TypeOfWithholding without a default, so new rows hold DBNull.
        Select Case FormType
            Case "A"
                dc.DefaultValue = 2
            Case "B"
                dc.DefaultValue = 3
            Case "C"
                dc.DefaultValue = 5
            Case "D"
                dc.DefaultValue = 7
        End Select
        dc.DataType = System.Type.GetType("System.Int32")
        ' The column is added after its default has been chosen, so rows created later receive
        ' that default. For a letter outside A to D the column still exists, only without a
        ' default.
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "PayeeSocialSecurity"
        dc.DataType = System.Type.GetType("System.String")
        ' The payee number allows 13 characters here and in tblF4806?c. The 4807 tables and both
        ' payee error reports allow 12, so a 13-character value cannot move into those.
        dc.MaxLength = 13
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "PayeeName"
        dc.DataType = System.Type.GetType("System.String")
        ' PayeeName allows 30 characters here, in the 4807 tables, in both correction tables and
        ' in both payee error reports. A name that fits one fits all of them.
        dc.MaxLength = 30
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "PayeeAddress1"
        dc.DataType = System.Type.GetType("System.String")
        ' Both address lines allow 35 characters. The same limits hold in tblF4806?c, tblF4807?
        ' and tblF4807?c.
        dc.MaxLength = 35
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "PayeeAddress2"
        dc.DataType = System.Type.GetType("System.String")
        dc.MaxLength = 35
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "PayeeCity"
        dc.DataType = System.Type.GetType("System.String")
        ' PayeeCity allows only 13 characters. A 13-letter city fits, and a 14-letter one throws
        ' ArgumentException on assignment.
        dc.MaxLength = 13
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "PayeeState"
        dc.DataType = System.Type.GetType("System.String")
        dc.DefaultValue = "PR"
        dc.MaxLength = 2
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "PayeeZipCode"
        dc.DataType = System.Type.GetType("System.String")
        dc.MaxLength = 5
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "PayeeZipCodeExt"
        dc.DataType = System.Type.GetType("System.String")
        dc.MaxLength = 4
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "BankAccountNumber"
        dc.DataType = System.Type.GetType("System.String")
        ' BankAccountNumber allows 20 characters. Whether the number was answered is kept apart,
        ' in BankAccountAnswer at the end of the table.
        dc.MaxLength = 20
        d_Table.Columns.Add(dc)

        ' ControlNumber allows 50 characters in the 480 tables, compared with 9 in the W-2 tables.
        dc = New DataColumn
        dc.ColumnName = "ControlNumber"
        dc.DataType = System.Type.GetType("System.String")
        dc.MaxLength = 50
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        ' Paid01 to Paid10 and With01 to With10 are Decimal with a default of 0, so a new row
        ' carries 20 zero amounts.
        dc.ColumnName = "F4806Paid01"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806Paid02"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806Paid03"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806Paid04"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806Paid05"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806Paid06"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806Paid07"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806Paid08"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806Paid09"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806Paid10"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806With01"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806With02"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806With03"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806With04"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806With05"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806With06"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806With07"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806With08"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806With09"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806With10"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        ' The Line8 and Line9 columns are Boolean and default to False in every 4806 letter, not
        ' only in D. In the import layout the same names are strings and need converting.
        dc = New DataColumn
        dc.ColumnName = "F4806DLine8A"
        dc.DataType = System.Type.GetType("System.Boolean")
        dc.DefaultValue = False
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806DLine8B"
        dc.DataType = System.Type.GetType("System.Boolean")
        dc.DefaultValue = False
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806DLine8C"
        dc.DataType = System.Type.GetType("System.Boolean")
        dc.DefaultValue = False
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806DLine9A"
        dc.DataType = System.Type.GetType("System.Boolean")
        dc.DefaultValue = False
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806DLine9B"
        dc.DataType = System.Type.GetType("System.Boolean")
        dc.DefaultValue = False
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806DLine9C"
        dc.DataType = System.Type.GetType("System.Boolean")
        dc.DefaultValue = False
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806DLine9D"
        dc.DataType = System.Type.GetType("System.Boolean")
        dc.DefaultValue = False
        d_Table.Columns.Add(dc)

        ' AmendedDate and the EFiled date and time have no default, so they stay DBNull until set.
        ' The Boolean Ammended column starts as False.
        dc = New DataColumn
        dc.ColumnName = "AmendedDate"
        dc.DataType = System.Type.GetType("System.DateTime")
        d_Table.Columns.Add(dc)

        'E-Filing
        dc = New DataColumn
        ' EFiled starts False while EFiledDate and EFiledTime stay DBNull, so a new row is unfiled
        ' and has no filing timestamp.
        dc.ColumnName = "EFiled"
        dc.DataType = System.Type.GetType("System.Boolean")
        dc.DefaultValue = False
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "EFiledDate"
        dc.DataType = System.Type.GetType("System.DateTime")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "EFiledTime"
        dc.DataType = System.Type.GetType("System.DateTime")
        d_Table.Columns.Add(dc)

        'Amended
        dc = New DataColumn
        ' The Boolean column is spelled Ammended while the date column is AmendedDate. Code must
        ' use each spelling as written, because lookups by column name do not match a different
        ' spelling.
        dc.ColumnName = "Ammended"
        dc.DataType = System.Type.GetType("System.Boolean")
        dc.DefaultValue = False
        d_Table.Columns.Add(dc)

        ' BankAccountAnswer defaults to False, like the other yes/no columns, so a new row never
        ' carries DBNull here.
        dc = New DataColumn
        dc.ColumnName = "BankAccountAnswer"
        dc.DataType = Type.GetType("System.Boolean")
        dc.DefaultValue = False
        d_Table.Columns.Add(dc)

        ' ''''''''''''''''''
        ' Create data set 

        ds = New DataSet(RootName)
        ' The dataset name is RootName and the table is tblF4806 plus the letter, so datasets
        ' built for different letters differ only in that table name and the TypeOfWithholding
        ' default.
        ds.Tables.Add(d_Table)

        Return (ds)
    End Function
    ''' <summary>
    ''' The table name is "tblF4807" followed by the letter. Only "C" gets a default
    ''' TypeOfWithholding, which is 8, and any other letter leaves it DBNull.
    ''' </summary>
    Public Function Create_tblF4807DS(ByVal FormType As Char) As DataSet
        Dim d_Table As DataTable
        Dim dc As DataColumn
        Dim ds As DataSet
        Dim PK(1) As DataColumn

        ''''''''''''''''''''''''
        ' Create new tblF4807 Table

        d_Table = New DataTable("tblF4807" + FormType)

        dc = New DataColumn
        ' F4807ID has no default, like F4806ID in the 4806 tables, and stays DBNull until an ID is
        ' given.
        dc.ColumnName = "F4807ID"
        dc.DataType = System.Type.GetType("System.Int32")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "EntityID"
        dc.DefaultValue = 1
        dc.DataType = System.Type.GetType("System.Int32")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "TypeOfWithholding"
        Select Case FormType
            Case "C"
                dc.DefaultValue = 8
        End Select
        dc.DataType = System.Type.GetType("System.Int32")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "PayeeSocialSecurity"
        dc.DataType = System.Type.GetType("System.String")
        dc.MaxLength = 12
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "PayeeName"
        dc.DataType = System.Type.GetType("System.String")
        dc.MaxLength = 30
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "PayeeAddress1"
        dc.DataType = System.Type.GetType("System.String")
        dc.MaxLength = 35
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "PayeeAddress2"
        dc.DataType = System.Type.GetType("System.String")
        dc.MaxLength = 35
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "PayeeCity"
        dc.DataType = System.Type.GetType("System.String")
        dc.MaxLength = 13
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "PayeeState"
        dc.DataType = System.Type.GetType("System.String")
        dc.DefaultValue = "PR"
        dc.MaxLength = 2
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "PayeeZipCode"
        dc.DataType = System.Type.GetType("System.String")
        dc.MaxLength = 5
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "PayeeZipCodeExt"
        dc.DataType = System.Type.GetType("System.String")
        dc.MaxLength = 4
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "BankAccountNumber"
        dc.DataType = System.Type.GetType("System.String")
        dc.MaxLength = 20
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "ControlNumber"
        dc.DataType = System.Type.GetType("System.String")
        dc.MaxLength = 50
        d_Table.Columns.Add(dc)

        ' FormOfDistribution and TypeOfPlan default to 0, so a new row always holds a number in
        ' them.
        dc = New DataColumn
        dc.ColumnName = "FormOfDistribution"
        dc.DefaultValue = 0
        dc.DataType = System.Type.GetType("System.Int32")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "TypeOfPlan"
        dc.DefaultValue = 0
        dc.DataType = System.Type.GetType("System.Int32")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        ' The 4807 layout has 20 Decimal amounts, Paid01 to Paid15 with 14A to 14E, and no With
        ' columns. They match the 4807 import layout name for name.
        dc.ColumnName = "F4806Paid01"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806Paid02"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806Paid03"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806Paid04"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806Paid05"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806Paid06"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806Paid07"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806Paid08"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806Paid09"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806Paid10"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806Paid11"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806Paid12"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806Paid13"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806Paid14"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806Paid14A"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806Paid14B"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806Paid14C"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806Paid14D"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806Paid14E"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806Paid15"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        ' DistribCode has no default, so it stays DBNull until it is set.
        dc = New DataColumn
        dc.ColumnName = "DistribCode"
        dc.DataType = System.Type.GetType("System.String")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        ' AmendedDate has no default and stays DBNull. The Ammended flag further down starts
        ' False, so the two can disagree until code sets both.
        dc.ColumnName = "AmendedDate"
        dc.DataType = System.Type.GetType("System.DateTime")
        d_Table.Columns.Add(dc)

        'E-Filing
        dc = New DataColumn
        dc.ColumnName = "EFiled"
        dc.DataType = System.Type.GetType("System.Boolean")
        dc.DefaultValue = False
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "EFiledDate"
        dc.DataType = System.Type.GetType("System.DateTime")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "EFiledTime"
        dc.DataType = System.Type.GetType("System.DateTime")
        d_Table.Columns.Add(dc)

        'Amended
        dc = New DataColumn
        dc.ColumnName = "Ammended"
        dc.DataType = System.Type.GetType("System.Boolean")
        dc.DefaultValue = False
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        ' BankAccountAnswer is the last column and starts False, as in tblF4806?.
        dc.ColumnName = "BankAccountAnswer"
        dc.DataType = Type.GetType("System.Boolean")
        dc.DefaultValue = False
        d_Table.Columns.Add(dc)

        ' ''''''''''''''''''
        ' Create data set 

        ds = New DataSet(RootName)
        ' The table name is tblF4807 plus the letter, for example tblF4807C for "C".
        ds.Tables.Add(d_Table)

        Return (ds)
    End Function

    ''' <summary>
    ''' The table name is "tblF4806", then the letter, then "c", for example "tblF4806Ac". The type
    ''' defaults follow the same letter rules as Create_tblF4806DS.
    ''' </summary>
    Public Function Create_tblF4806cDS(ByVal FormType As Char) As DataSet
        Dim d_Table As DataTable
        Dim dc As DataColumn
        Dim ds As DataSet
        Dim PK(2) As DataColumn

        ''''''''''''''''''''''''
        ' Create new tblF4806 Table

        d_Table = New DataTable("tblF4806" + FormType + "c")

        dc = New DataColumn
        ' F4806IDc is the correction row's own ID and has no default, unlike the F4806ID link
        ' below, which starts at 0.
        dc.ColumnName = "F4806IDc"
        dc.DataType = System.Type.GetType("System.Int32")
        d_Table.Columns.Add(dc)

        ' F4806ID defaults to 0, which links a new correction row to no original row until it is
        ' set. DuplicAmend also starts at 0.
        dc = New DataColumn
        dc.ColumnName = "F4806ID"
        dc.DefaultValue = 0
        dc.DataType = System.Type.GetType("System.Int32")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "EntityID"
        dc.DefaultValue = 1
        dc.DataType = System.Type.GetType("System.Int32")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        ' DuplicAmend is Int32 starting at 0, not Boolean, so it can hold values other than 0 and
        ' 1.
        dc.ColumnName = "DuplicAmend"
        dc.DefaultValue = 0
        dc.DataType = System.Type.GetType("System.Int32")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "TypeOfWithholding"
        Select Case FormType
            Case "A"
                dc.DefaultValue = 2
            Case "B"
                dc.DefaultValue = 3
            Case "C"
                dc.DefaultValue = 5
            Case "D"
                dc.DefaultValue = 7
        End Select
        dc.DataType = System.Type.GetType("System.Int32")
        d_Table.Columns.Add(dc)
        PK(0) = dc

        dc = New DataColumn
        dc.ColumnName = "PayeeSocialSecurity"
        dc.DataType = System.Type.GetType("System.String")
        ' PayeeSocialSecurity keeps the 13-character limit of tblF4806?, so a payee number moves
        ' between the base and correction tables without a length error.
        dc.MaxLength = 13
        d_Table.Columns.Add(dc)
        PK(1) = dc

        dc = New DataColumn
        dc.ColumnName = "PayeeName"
        dc.DataType = System.Type.GetType("System.String")
        dc.MaxLength = 30
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "PayeeAddress1"
        dc.DataType = System.Type.GetType("System.String")
        dc.MaxLength = 35
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "PayeeAddress2"
        dc.DataType = System.Type.GetType("System.String")
        dc.MaxLength = 35
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "PayeeCity"
        dc.DataType = System.Type.GetType("System.String")
        dc.MaxLength = 13
        d_Table.Columns.Add(dc)

        ' Unlike the base table, PayeeState has no "PR" default here, so a new correction row
        ' holds DBNull.
        dc = New DataColumn
        dc.ColumnName = "PayeeState"
        dc.DataType = System.Type.GetType("System.String")
        dc.MaxLength = 2
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "PayeeZipCode"
        dc.DataType = System.Type.GetType("System.String")
        dc.MaxLength = 5
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "PayeeZipCodeExt"
        dc.DataType = System.Type.GetType("System.String")
        dc.MaxLength = 4
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "BankAccountNumber"
        dc.DataType = System.Type.GetType("System.String")
        dc.MaxLength = 20
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "ControlNumber"
        dc.DataType = System.Type.GetType("System.String")
        dc.MaxLength = 50
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806Paid01"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806Paid02"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806Paid03"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806Paid04"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806Paid05"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806Paid06"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806Paid07"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806Paid08"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806Paid09"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806Paid10"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806With01"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806With02"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806With03"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806With04"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806With05"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806With06"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806With07"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806With08"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806With09"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806With10"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806DLine8A"
        dc.DataType = System.Type.GetType("System.Boolean")
        dc.DefaultValue = False
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806DLine8B"
        dc.DataType = System.Type.GetType("System.Boolean")
        dc.DefaultValue = False
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806DLine8C"
        dc.DataType = System.Type.GetType("System.Boolean")
        dc.DefaultValue = False
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806DLine9A"
        dc.DataType = System.Type.GetType("System.Boolean")
        dc.DefaultValue = False
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806DLine9B"
        dc.DataType = System.Type.GetType("System.Boolean")
        dc.DefaultValue = False
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806DLine9C"
        dc.DataType = System.Type.GetType("System.Boolean")
        dc.DefaultValue = False
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806DLine9D"
        dc.DataType = System.Type.GetType("System.Boolean")
        dc.DefaultValue = False
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "AmendedDate"
        dc.DataType = System.Type.GetType("System.DateTime")
        d_Table.Columns.Add(dc)

        'E-Filing
        dc = New DataColumn
        ' EFiled starts False and the date and time stay DBNull, so a correction row has its own
        ' filing state apart from the row it corrects.
        dc.ColumnName = "EFiled"
        dc.DataType = System.Type.GetType("System.Boolean")
        dc.DefaultValue = False
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "EFiledDate"
        dc.DataType = System.Type.GetType("System.DateTime")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "EFiledTime"
        dc.DataType = System.Type.GetType("System.DateTime")
        d_Table.Columns.Add(dc)

        ' This layout has no Ammended column. AmendedDate and BankAccountAnswer are kept.
        dc = New DataColumn
        dc.ColumnName = "BankAccountAnswer"
        dc.DataType = System.Type.GetType("System.Boolean")
        dc.DefaultValue = False
        d_Table.Columns.Add(dc)

        ' ''''''''''''''''''
        ' Create data set 

        ds = New DataSet(RootName)
        ' The table name adds a trailing "c" to the letter, so "A" gives tblF4806Ac and can sit
        ' beside tblF4806A without a name clash.
        ds.Tables.Add(d_Table)

        Return (ds)
    End Function

    ''' <summary>
    ''' The table name is "tblF4807", then the letter, then "c". F4807ID defaults to 0 until it is
    ''' linked to an original row.
    ''' </summary>
    Public Function Create_tblF4807cDS(ByVal FormType As Char) As DataSet
        Dim d_Table As DataTable
        Dim dc As DataColumn
        Dim ds As DataSet
        Dim PK(2) As DataColumn

        ''''''''''''''''''''''''
        ' Create new tblF4807 Table

        d_Table = New DataTable("tblF4807" + FormType + "c")

        dc = New DataColumn
        ' F4807IDc is the correction row's own ID and, unlike F4807ID, has no default.
        dc.ColumnName = "F4807IDc"
        dc.DataType = System.Type.GetType("System.Int32")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4807ID"
        dc.DefaultValue = 0
        dc.DataType = System.Type.GetType("System.Int32")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "EntityID"
        dc.DefaultValue = 1
        dc.DataType = System.Type.GetType("System.Int32")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "DuplicAmend"
        dc.DefaultValue = 0
        dc.DataType = System.Type.GetType("System.Int32")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "TypeOfWithholding"
        Select Case FormType
            ' With "C" the table is tblF4807Cc and new rows get TypeOfWithholding 8. With any
            ' other letter, such as "A", the name is tblF4807Ac and the column has no default.
            Case "C"
                dc.DefaultValue = 8
        End Select
        dc.DataType = System.Type.GetType("System.Int32")
        d_Table.Columns.Add(dc)
        PK(0) = dc

        dc = New DataColumn
        dc.ColumnName = "PayeeSocialSecurity"
        dc.DataType = System.Type.GetType("System.String")
        ' PayeeSocialSecurity allows 12 characters, as in tblF4807?, so base and correction rows
        ' share the same limit.
        dc.MaxLength = 12
        d_Table.Columns.Add(dc)
        PK(1) = dc

        dc = New DataColumn
        dc.ColumnName = "PayeeName"
        dc.DataType = System.Type.GetType("System.String")
        dc.MaxLength = 30
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "PayeeAddress1"
        dc.DataType = System.Type.GetType("System.String")
        dc.MaxLength = 35
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "PayeeAddress2"
        dc.DataType = System.Type.GetType("System.String")
        dc.MaxLength = 35
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "PayeeCity"
        dc.DataType = System.Type.GetType("System.String")
        dc.MaxLength = 13
        d_Table.Columns.Add(dc)

        ' PayeeState has no default here either, unlike tblF4807?.
        dc = New DataColumn
        dc.ColumnName = "PayeeState"
        dc.DataType = System.Type.GetType("System.String")
        dc.MaxLength = 2
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "PayeeZipCode"
        dc.DataType = System.Type.GetType("System.String")
        dc.MaxLength = 5
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "PayeeZipCodeExt"
        dc.DataType = System.Type.GetType("System.String")
        dc.MaxLength = 4
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "BankAccountNumber"
        dc.DataType = System.Type.GetType("System.String")
        dc.MaxLength = 20
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "ControlNumber"
        dc.DataType = System.Type.GetType("System.String")
        dc.MaxLength = 50
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "FormOfDistribution"
        dc.DefaultValue = 0
        dc.DataType = System.Type.GetType("System.Int32")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "TypeOfPlan"
        dc.DefaultValue = 0
        dc.DataType = System.Type.GetType("System.Int32")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806Paid01"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806Paid02"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806Paid03"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806Paid04"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806Paid05"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806Paid06"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806Paid07"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806Paid08"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806Paid09"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806Paid10"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806Paid11"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806Paid12"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806Paid13"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806Paid14"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806Paid14A"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806Paid14B"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806Paid14C"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806Paid14D"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806Paid14E"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806Paid15"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "DistribCode"
        dc.DataType = System.Type.GetType("System.String")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "AmendedDate"
        dc.DataType = System.Type.GetType("System.DateTime")
        d_Table.Columns.Add(dc)

        'E-Filing
        dc = New DataColumn
        dc.ColumnName = "EFiled"
        dc.DataType = System.Type.GetType("System.Boolean")
        dc.DefaultValue = False
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "EFiledDate"
        dc.DataType = System.Type.GetType("System.DateTime")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "EFiledTime"
        dc.DataType = System.Type.GetType("System.DateTime")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        ' BankAccountAnswer is the last column. Like tblF4806?c, this table has no Ammended flag,
        ' only AmendedDate.
        dc.ColumnName = "BankAccountAnswer"
        dc.DataType = System.Type.GetType("System.Boolean")
        dc.DefaultValue = False
        d_Table.Columns.Add(dc)

        ' ''''''''''''''''''
        ' Create data set 

        ds = New DataSet(RootName)
        ' The finished table is returned in its own RootName dataset, separate from any base 4807
        ' dataset.
        ds.Tables.Add(d_Table)

        Return (ds)
    End Function

    ''' <summary>
    ''' This report uses the name tblF4806X, the same as the import layout, in a separate DataSet.
    ''' The two tables do not share rows or columns.
    ''' </summary>
    Public Function Create_tblF4806ErrorRpt() As DataSet
        Dim d_Table As DataTable
        Dim dc As DataColumn
        Dim ds As DataSet
        Dim PK(1) As DataColumn

        ''''''''''''''''''''''''
        ' Create new tblF4806 Table

        d_Table = New DataTable("tblF4806X")

        dc = New DataColumn
        dc.ColumnName = "PayeeSocialSecurity"
        dc.DataType = System.Type.GetType("System.String")
        dc.MaxLength = 12
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        ' PayeeName keeps its value in the report with the stored 30-character limit. The address,
        ' city, state and zip appear only as flags.
        dc.ColumnName = "PayeeName"
        dc.DataType = System.Type.GetType("System.String")
        dc.MaxLength = 30
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "SocSecFlag"
        dc.DefaultValue = False
        dc.DataType = System.Type.GetType("System.Boolean")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        ' Each flag is named after its field, as in PayeeNameFlag and PayeeAddress1Flag. The payee
        ' number's flag is SocSecFlag, the same name the W-2 report uses.
        dc.ColumnName = "PayeeNameFlag"
        dc.DefaultValue = False
        dc.DataType = System.Type.GetType("System.Boolean")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        ' There is a flag for PayeeAddress1 but none for PayeeAddress2, so only the first address
        ' line can be marked.
        dc.ColumnName = "PayeeAddress1Flag"
        dc.DefaultValue = False
        dc.DataType = System.Type.GetType("System.Boolean")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "PayeeCityFlag"
        dc.DefaultValue = False
        dc.DataType = System.Type.GetType("System.Boolean")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "PayeeStateFlag"
        dc.DefaultValue = False
        dc.DataType = System.Type.GetType("System.Boolean")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "PayeeZipCodeFlag"
        dc.DefaultValue = False
        dc.DataType = System.Type.GetType("System.Boolean")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "PayeeZipCodeExtFlag"
        dc.DefaultValue = False
        dc.DataType = System.Type.GetType("System.Boolean")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        ' TypeOfWithFlag and BankAccountNumberFlag cover fields that have no value column in the
        ' report, so the report marks them without showing the value.
        dc.ColumnName = "TypeOfWithFlag"
        dc.DefaultValue = False
        dc.DataType = System.Type.GetType("System.Boolean")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "BankAccountNumberFlag"
        dc.DefaultValue = False
        dc.DataType = System.Type.GetType("System.Boolean")
        d_Table.Columns.Add(dc)

        ' AmountsZero and AmountsError are separate flags, so one row can raise either or both.
        dc = New DataColumn
        dc.ColumnName = "AmountsZero"
        dc.DefaultValue = False
        dc.DataType = System.Type.GetType("System.Boolean")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "AmountsError"
        dc.DefaultValue = False
        dc.DataType = System.Type.GetType("System.Boolean")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        ' DuplicateSSN has the same name as in the W-2 report, so code that reads it by name works
        ' with either report.
        dc.ColumnName = "DuplicateSSN"
        dc.DefaultValue = False
        dc.DataType = System.Type.GetType("System.Boolean")
        d_Table.Columns.Add(dc)

        ' OptionBoxesFlag exists only in the 4806 report. The 4807 report ends at DuplicateSSN.
        dc = New DataColumn
        dc.ColumnName = "OptionBoxesFlag"
        dc.DefaultValue = False
        dc.DataType = System.Type.GetType("System.Boolean")
        d_Table.Columns.Add(dc)

        ' ''''''''''''''''''
        ' Create data set 

        ds = New DataSet(RootName)
        ' The report table is named tblF4806X, the same as both 4806 import layouts, so which
        ' columns are present depends on the builder used.
        ds.Tables.Add(d_Table)

        Return (ds)
    End Function
    ''' <summary>
    ''' This report is the same as the 4806 report without OptionBoxesFlag, under the name
    ''' tblF4807X.
    ''' </summary>
    Public Function Create_tblF4807ErrorRpt() As DataSet
        Dim d_Table As DataTable
        Dim dc As DataColumn
        Dim ds As DataSet
        Dim PK(1) As DataColumn

        ''''''''''''''''''''''''
        ' Create new tblF4807 Table

        d_Table = New DataTable("tblF4807X")

        dc = New DataColumn
        ' Every column from here to DuplicateSSN has the same name, type, limit and default as in
        ' the 4806 report.
        dc.ColumnName = "PayeeSocialSecurity"
        dc.DataType = System.Type.GetType("System.String")
        dc.MaxLength = 12
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "PayeeName"
        dc.DataType = System.Type.GetType("System.String")
        dc.MaxLength = 30
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "SocSecFlag"
        dc.DefaultValue = False
        dc.DataType = System.Type.GetType("System.Boolean")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "PayeeNameFlag"
        dc.DefaultValue = False
        dc.DataType = System.Type.GetType("System.Boolean")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "PayeeAddress1Flag"
        dc.DefaultValue = False
        dc.DataType = System.Type.GetType("System.Boolean")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "PayeeCityFlag"
        dc.DefaultValue = False
        dc.DataType = System.Type.GetType("System.Boolean")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "PayeeStateFlag"
        dc.DefaultValue = False
        dc.DataType = System.Type.GetType("System.Boolean")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "PayeeZipCodeFlag"
        dc.DefaultValue = False
        dc.DataType = System.Type.GetType("System.Boolean")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "PayeeZipCodeExtFlag"
        dc.DefaultValue = False
        dc.DataType = System.Type.GetType("System.Boolean")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "TypeOfWithFlag"
        dc.DefaultValue = False
        dc.DataType = System.Type.GetType("System.Boolean")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "BankAccountNumberFlag"
        dc.DefaultValue = False
        dc.DataType = System.Type.GetType("System.Boolean")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "AmountsZero"
        dc.DefaultValue = False
        dc.DataType = System.Type.GetType("System.Boolean")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "AmountsError"
        dc.DefaultValue = False
        dc.DataType = System.Type.GetType("System.Boolean")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "DuplicateSSN"
        dc.DefaultValue = False
        dc.DataType = System.Type.GetType("System.Boolean")
        d_Table.Columns.Add(dc)

        ' ''''''''''''''''''
        ' Create data set 

        ds = New DataSet(RootName)
        ' The table is named tblF4807X, the same as the 4807 import layout, in its own DataSet.
        ds.Tables.Add(d_Table)

        Return (ds)
    End Function
    ''' <summary>
    ''' ControlFrom, ControlTo and ControlMax are strings. Compared as strings, "1000" sorts before
    ''' "999", so range checks must convert to numbers first.
    ''' </summary>
    Public Function Create_tblControlNumbersDS() As DataSet
        Dim d_Table As DataTable
        Dim dc As DataColumn
        Dim ds As DataSet

        ''''''''''''''''''''''''
        ' Create new tblControlNumbers Table

        d_Table = New DataTable("tblControlNumbers")

        ' ControlFormID has no default, so a new row holds DBNull until it is assigned.
        dc = New DataColumn
        dc.ColumnName = "ControlFormID"
        dc.DataType = System.Type.GetType("System.Int32")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        ' ControlPrefix and the three range columns have no default and no limit, so a new row
        ' holds DBNull in all of them.
        dc.ColumnName = "ControlPrefix"
        dc.DataType = System.Type.GetType("System.String")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        ' Because ControlFrom is text, "000150" and "150" are different values. Any comparison or
        ' increment must convert them to numbers first and then format them back.
        dc.ColumnName = "ControlFrom"
        dc.DataType = System.Type.GetType("System.String")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "ControlTo"
        dc.DataType = System.Type.GetType("System.String")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "ControlMax"
        dc.DataType = System.Type.GetType("System.String")
        d_Table.Columns.Add(dc)

        ' ''''''''''''''''''
        ' Create data set 

        ds = New DataSet(RootName)
        ' The table is named tblControlNumbers, the same name as the table AddFormToFile writes
        ' through its typed adapter.
        ds.Tables.Add(d_Table)

        Return (ds)
    End Function

    ''' <summary>
    ''' Unlike the form tables, EntityID has no default here, so it stays DBNull unless it is set.
    ''' </summary>
    Public Function Create_tblF4806B1DS() As DataSet
        Dim d_Table As DataTable
        Dim dc As DataColumn
        Dim ds As DataSet

        ''''''''''''''''''''''''
        ' Create new tblF4806B1 Table

        d_Table = New DataTable("tblF4806B1")

        dc = New DataColumn
        ' F4806B1ID has no default, so each new row holds DBNull until an ID is given.
        dc.ColumnName = "F4806B1ID"
        dc.DataType = System.Type.GetType("System.Int32")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "EntityID"
        dc.DataType = System.Type.GetType("System.Int32")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        ' WithholdingAgent and the Physical address columns are unbounded strings. Only
        ' PhysicalState has a default, "PR".
        dc.ColumnName = "WithholdingAgent"
        dc.DataType = System.Type.GetType("System.String")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "PhysicalAddress1"
        dc.DataType = System.Type.GetType("System.String")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "PhysicalAddress2"
        dc.DataType = System.Type.GetType("System.String")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "PhysicalMunicipality"
        dc.DataType = System.Type.GetType("System.String")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "PhysicalState"
        dc.DataType = System.Type.GetType("System.String")
        dc.DefaultValue = "PR"
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "PhysicalZipCode"
        dc.DataType = System.Type.GetType("System.String")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "PhysicalZipCodeExt"
        dc.DataType = System.Type.GetType("System.String")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        ' Code, IndustrialCode and TypeOfIndustry are strings, so codes keep any leading zeros.
        dc.ColumnName = "Code"
        dc.DataType = System.Type.GetType("System.String")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "IndustrialCode"
        dc.DataType = System.Type.GetType("System.String")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "TypeOfIndustry"
        dc.DataType = System.Type.GetType("System.String")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "Email"
        dc.DataType = System.Type.GetType("System.String")
        d_Table.Columns.Add(dc)

        ' ChangeOfAddress and AmendedReturn have no default, so they start as DBNull rather than
        ' False or 0.
        dc = New DataColumn
        dc.ColumnName = "ChangeOfAddress"
        dc.DataType = System.Type.GetType("System.Boolean")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "AmendedReturn"
        ' AmendedReturn is Int16, not Boolean, so it can hold more than two values.
        dc.DataType = System.Type.GetType("System.Int16")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        ' C3 runs from L01 to L10 and C5 from L01 to L10, 20 Decimal columns in all, each starting
        ' at 0.
        dc.ColumnName = "F4806B1_C3_L01"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806B1_C3_L02"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806B1_C3_L03"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806B1_C3_L04"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806B1_C3_L05"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806B1_C3_L06"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806B1_C3_L07"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806B1_C3_L08"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806B1_C3_L09"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806B1_C3_L10"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806B1_C5_L01"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806B1_C5_L02"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806B1_C5_L03"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806B1_C5_L04"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806B1_C5_L05"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806B1_C5_L06"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806B1_C5_L07"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806B1_C5_L08"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806B1_C5_L09"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F4806B1_C5_L10"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        ' The TaxPaid, TaxWitheld and TaxDeposit columns come as three per number, from 01 to 12,
        ' and all default to 0.
        dc = New DataColumn
        dc.ColumnName = "TaxPaid01"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "TaxWitheld01"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "TaxDeposit01"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "TaxPaid02"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "TaxWitheld02"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "TaxDeposit02"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "TaxPaid03"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "TaxWitheld03"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "TaxDeposit03"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "TaxPaid04"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "TaxWitheld04"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "TaxDeposit04"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "TaxPaid05"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "TaxWitheld05"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "TaxDeposit05"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "TaxPaid06"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "TaxWitheld06"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "TaxDeposit06"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "TaxPaid07"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "TaxWitheld07"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "TaxDeposit07"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "TaxPaid08"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "TaxWitheld08"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "TaxDeposit08"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "TaxPaid09"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "TaxWitheld09"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "TaxDeposit09"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "TaxPaid10"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "TaxWitheld10"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "TaxDeposit10"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "TaxPaid11"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "TaxWitheld11"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "TaxDeposit11"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "TaxPaid12"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "TaxWitheld12"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        ' TaxDeposit12 closes 12 groups of TaxPaid, TaxWitheld and TaxDeposit, 36 Decimal columns
        ' in all. TaxWitheld is spelled this way in every group, and name lookups must match it.
        dc.ColumnName = "TaxDeposit12"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        ' AmountToPaid and CreditForward also start at 0, so every Decimal column in this table
        ' reads 0 on a new row.
        dc.ColumnName = "AmountToPaid"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "CreditForward"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        'E-Filing
        dc = New DataColumn
        ' The e-filing columns end the table: EFiled starts False, and the date and time stay
        ' DBNull.
        dc.ColumnName = "EFiled"
        dc.DataType = System.Type.GetType("System.Boolean")
        dc.DefaultValue = False
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "EFiledDate"
        dc.DataType = System.Type.GetType("System.DateTime")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "EFiledTime"
        dc.DataType = System.Type.GetType("System.DateTime")
        d_Table.Columns.Add(dc)

        ' ''''''''''''''''''
        ' Create data set 

        ds = New DataSet(RootName)
        ' The table name is tblF4806B1 in a RootName dataset.
        ds.Tables.Add(d_Table)

        Return (ds)
    End Function
    ''' <summary>
    ''' There is no EntityID column here. OriginalAmended defaults to 0, and OperStartingDate
    ''' explicitly starts as DBNull.
    ''' </summary>
    Public Function Create_tblF499R3DS() As DataSet
        Dim d_Table As DataTable
        Dim dc As DataColumn
        Dim ds As DataSet

        ''''''''''''''''''''''''
        ' Create new tblF499R3 Table

        d_Table = New DataTable("tblF499R3")

        dc = New DataColumn
        ' F499R3ID has no default. The table has no EntityID, so it ties no row to an entity
        ' number.
        dc.ColumnName = "F499R3ID"
        dc.DataType = System.Type.GetType("System.Int32")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        ' The Business address columns are unbounded strings. BusinessState alone has a default.
        dc.ColumnName = "BusinessAddress1"
        dc.DataType = System.Type.GetType("System.String")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "BusinessAddress2"
        dc.DataType = System.Type.GetType("System.String")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "BusinessMunicipality"
        dc.DataType = System.Type.GetType("System.String")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "BusinessState"
        dc.DataType = System.Type.GetType("System.String")
        dc.DefaultValue = "PR"
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "BusinessZipCode"
        dc.DataType = System.Type.GetType("System.String")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "BusinessZipCodeExt"
        dc.DataType = System.Type.GetType("System.String")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "OperStartingDate"
        dc.DataType = System.Type.GetType("System.DateTime")
        ' Setting DefaultValue to DBNull.Value gives the same result as leaving it unset.
        dc.DefaultValue = System.DBNull.Value
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "OriginalAmended"
        ' OriginalAmended is Int16 and starts at 0. A value outside -32768 to 32767 throws when
        ' assigned.
        dc.DataType = Type.GetType("System.Int16")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        ' ''''''''''''''''''
        ' Create data set 

        ds = New DataSet(RootName)
        ' The table name is tblF499R3 in a RootName dataset.
        ds.Tables.Add(d_Table)

        Return (ds)
    End Function
    ''' <summary>
    ''' This table matches tblF4806B1 except that C3 and C5 run from 01 to 16 instead of 01 to 10.
    ''' </summary>
    Public Function Create_tblF48030DS() As DataSet
        Dim d_Table As DataTable
        Dim dc As DataColumn
        Dim ds As DataSet

        ''''''''''''''''''''''''
        ' Create new tblF48030 DataTable

        d_Table = New DataTable("tblF48030")

        dc = New DataColumn
        ' F48030ID has no default, like F4806B1ID.
        dc.ColumnName = "F48030ID"
        dc.DataType = System.Type.GetType("System.Int32")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        ' EntityID has no default here either, unlike the form tables, which start it at 1.
        dc.ColumnName = "EntityID"
        dc.DataType = System.Type.GetType("System.Int32")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "WithholdingAgent"
        dc.DataType = System.Type.GetType("System.String")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "PhysicalAddress1"
        dc.DataType = System.Type.GetType("System.String")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "PhysicalAddress2"
        dc.DataType = System.Type.GetType("System.String")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "PhysicalMunicipality"
        dc.DataType = System.Type.GetType("System.String")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "PhysicalState"
        dc.DataType = System.Type.GetType("System.String")
        dc.DefaultValue = "PR"
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "PhysicalZipCode"
        dc.DataType = System.Type.GetType("System.String")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "PhysicalZipCodeExt"
        dc.DataType = System.Type.GetType("System.String")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "Code"
        dc.DataType = System.Type.GetType("System.String")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "IndustrialCode"
        dc.DataType = System.Type.GetType("System.String")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "TypeOfIndustry"
        dc.DataType = System.Type.GetType("System.String")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "Email"
        dc.DataType = System.Type.GetType("System.String")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "ChangeOfAddress"
        dc.DataType = System.Type.GetType("System.Boolean")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "AmendedReturn"
        dc.DataType = System.Type.GetType("System.Int16")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        ' C3 runs from L01 to L16 and C5 from L01 to L16, 32 Decimal columns in all, each starting
        ' at 0. Code written for the ten-line B1 layout finds six extra lines in each group.
        dc.ColumnName = "F48030_C3_L01"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F48030_C3_L02"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F48030_C3_L03"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F48030_C3_L04"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F48030_C3_L05"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F48030_C3_L06"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F48030_C3_L07"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F48030_C3_L08"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F48030_C3_L09"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F48030_C3_L10"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F48030_C3_L11"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F48030_C3_L12"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F48030_C3_L13"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F48030_C3_L14"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F48030_C3_L15"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F48030_C3_L16"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F48030_C5_L01"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F48030_C5_L02"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F48030_C5_L03"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F48030_C5_L04"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F48030_C5_L05"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F48030_C5_L06"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F48030_C5_L07"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F48030_C5_L08"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F48030_C5_L09"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F48030_C5_L10"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F48030_C5_L11"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F48030_C5_L12"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F48030_C5_L13"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F48030_C5_L14"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F48030_C5_L15"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "F48030_C5_L16"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        ' The 12 groups of TaxPaid, TaxWitheld and TaxDeposit repeat the B1 layout, 36 Decimal
        ' columns starting at 0.
        dc.ColumnName = "TaxPaid01"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "TaxWitheld01"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "TaxDeposit01"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "TaxPaid02"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "TaxWitheld02"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "TaxDeposit02"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "TaxPaid03"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "TaxWitheld03"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "TaxDeposit03"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "TaxPaid04"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "TaxWitheld04"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "TaxDeposit04"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "TaxPaid05"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "TaxWitheld05"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "TaxDeposit05"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "TaxPaid06"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "TaxWitheld06"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "TaxDeposit06"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "TaxPaid07"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "TaxWitheld07"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "TaxDeposit07"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "TaxPaid08"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "TaxWitheld08"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "TaxDeposit08"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "TaxPaid09"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "TaxWitheld09"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "TaxDeposit09"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "TaxPaid10"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "TaxWitheld10"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "TaxDeposit10"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "TaxPaid11"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "TaxWitheld11"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "TaxDeposit11"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "TaxPaid12"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "TaxWitheld12"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "TaxDeposit12"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "AmountToPaid"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "CreditForward"
        dc.DataType = System.Type.GetType("System.Decimal")
        dc.DefaultValue = 0
        d_Table.Columns.Add(dc)

        'E-Filing
        dc = New DataColumn
        ' EFiled starts False, and the filing date and time stay DBNull, as in every other table
        ' here that tracks filing.
        dc.ColumnName = "EFiled"
        dc.DataType = System.Type.GetType("System.Boolean")
        dc.DefaultValue = False
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "EFiledDate"
        dc.DataType = System.Type.GetType("System.DateTime")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "EFiledTime"
        dc.DataType = System.Type.GetType("System.DateTime")
        d_Table.Columns.Add(dc)

        ' ''''''''''''''''''
        ' Create data set 

        ds = New DataSet(RootName)
        ' The table name is tblF48030 in a RootName dataset.
        ds.Tables.Add(d_Table)

        Return (ds)
    End Function
    ''' <summary>
    ''' None of these columns has a default, so every field of a new confirmation row is DBNull
    ''' until filled.
    ''' </summary>
    Public Function Create_tblEFConfirmationDS() As DataSet
        Dim d_Table As DataTable
        Dim dc As DataColumn
        Dim ds As DataSet

        ''''''''''''''''''''''''
        ' Create new tblEFConfirmation DataTable

        d_Table = New DataTable("tblEFConfirmation")

        dc = New DataColumn
        ' ConfirmationID has no default and no AutoIncrement, so the code that adds rows must
        ' assign IDs.
        dc.ColumnName = "ConfirmationID"
        dc.DataType = System.Type.GetType("System.Int32")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "ConfirmationNumber"
        dc.DataType = System.Type.GetType("System.String")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        ' FormType is a string here, while AppInfo.FormType is set through CInt. Matching the two
        ' needs a conversion, for example from 3 to "3".
        dc.ColumnName = "FormType"
        dc.DataType = System.Type.GetType("System.String")
        d_Table.Columns.Add(dc)

        ' TotalRecords and AmendedForms are Int16. Any count above 32767 throws when assigned.
        dc = New DataColumn
        dc.ColumnName = "TotalRecords"
        dc.DataType = System.Type.GetType("System.Int16")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "AmendedForms"
        dc.DataType = System.Type.GetType("System.Int16")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        ' ConfirmationStatus is free text with no default. ConfirmationDate is a full DateTime
        ' that stays DBNull until set.
        dc.ColumnName = "ConfirmationStatus"
        dc.DataType = System.Type.GetType("System.String")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "ConfirmationDate"
        dc.DataType = System.Type.GetType("System.DateTime")
        d_Table.Columns.Add(dc)

        ' ''''''''''''''''''
        ' Create data set 

        ds = New DataSet(RootName)
        ' The table name is tblEFConfirmation in a RootName dataset.
        ds.Tables.Add(d_Table)

        Return (ds)
    End Function
    ''' <summary>
    ''' ConfirmationNumber is Int32 here but a string in tblEFConfirmation, so matching rows between
    ''' the two needs a conversion.
    ''' </summary>
    Public Function Create_tblElectronicFilingDetailDS() As DataSet
        Dim d_Table As DataTable
        Dim dc As DataColumn
        Dim ds As DataSet

        ''''''''''''''''''''''''
        ' Create new ElectronicFilingDetail DataTable

        d_Table = New DataTable("ElectronicFilingDetail")

        dc = New DataColumn
        ' Converting a string confirmation number such as "000123" to this Int32 column gives 123,
        ' so the leading zeros are lost.
        dc.ColumnName = "ConfirmationNumber"
        dc.DataType = System.Type.GetType("System.Int32")
        d_Table.Columns.Add(dc)

        ' SequenceNumber is a string, so sorting on it puts "10" before "2".
        dc = New DataColumn
        dc.ColumnName = "SequenceNumber"
        dc.DataType = System.Type.GetType("System.String")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        ' ElectronicFilingRecord and ElectronicFilingData are unbounded strings, so a record of
        ' any length can be stored.
        dc.ColumnName = "ElectronicFilingRecord"
        dc.DataType = System.Type.GetType("System.String")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "ElectronicFilingData"
        dc.DataType = System.Type.GetType("System.String")
        d_Table.Columns.Add(dc)

        ' ''''''''''''''''''
        ' Create data set 

        ds = New DataSet(RootName)
        ' Unlike the other tables, ElectronicFilingDetail has no tbl prefix. Lookups must use this
        ' name as written.
        ds.Tables.Add(d_Table)

        Return (ds)
    End Function


    ''' <summary>
    ''' The table has no name and holds just payee number, payee name and F4806ID. CreateTableW2 is
    ''' the same without F4806ID.
    ''' </summary>
    Public Function CreateTable() As DataTable
        Dim dc As DataColumn
        Dim dt As DataTable

        ' The table has an empty TableName and no primary key, so it accepts duplicate rows for
        ' the same payee.
        dt = New DataTable
        dc = New DataColumn
        dc.ColumnName = "PayeeSocialSecurity"
        dc.DataType = System.Type.GetType("System.String")
        dt.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "PayeeName"
        dc.DataType = System.Type.GetType("System.String")
        dt.Columns.Add(dc)

        dc = New DataColumn
        ' F4806ID is Int32 with no default, the same type as F4806ID in tblF4806?, so IDs copied
        ' from there need no conversion.
        dc.ColumnName = "F4806ID"
        dc.DataType = System.Type.GetType("System.Int32")
        dt.Columns.Add(dc)
        Return (dt)
    End Function
    Public Function CreateTableW2() As DataTable
        Dim dc As DataColumn
        Dim dt As DataTable

        ' CreateTableW2 keeps the payee column names instead of the W-2 names SocialSecurityNo and
        ' Surname. Code filling it maps the W-2 fields onto PayeeSocialSecurity and PayeeName.
        dt = New DataTable
        dc = New DataColumn
        dc.ColumnName = "PayeeSocialSecurity"
        dc.DataType = System.Type.GetType("System.String")
        dt.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "PayeeName"
        dc.DataType = System.Type.GetType("System.String")
        dt.Columns.Add(dc)
        Return (dt)
    End Function
    ''' <summary>
    ''' No columns are defined here. ReadXml takes the tables and columns from MunicipalCodes.xml
    ''' and infers them when the file has no schema, so the shape depends on that file.
    ''' </summary>
    Public Function GetMunicipalityCodesDS() As DataSet
        Dim ds As DataSet

        '''''''''''''''''''''''''''''''''''''
        ' Get Municipal Codes from XML file

        ds = New DataSet(RootName)
        ' The XML file is read from the application folder, not from AppInfo.DataPath. If the file
        ' is missing, ReadXml throws.
        ds.ReadXml(GetApplicationPath() + "\MunicipalCodes.xml")
        ' The returned DataSet is named RootName, but its tables are whatever the XML file holds.
        Return (ds)
    End Function
    ''' <summary>
    ''' Each child table needs its own DataColumn, because a column can belong to only one table.
    ''' That is why a second instance is created for the Spanish table.
    ''' </summary>
    Public Function GetIndustrialCodesDS() As DataSet
        Dim ds As DataSet
        Dim dc As DataColumn

        '''''''''''''''''''''''''''''''''''''''''
        ' Get Type of Industry Codes from XML file

        ds = New DataSet(RootName)
        ds.ReadXml(GetApplicationPath() + "\IndustrialCodes.xml")

        dc = New DataColumn
        dc.ColumnName = "IndDescCode"
        ' The computed column joins description and code, so "Retail" and "44" give "Retail - 44".
        ' When either part is null, the result is null.
        dc.Expression = "IndDesc + ' - ' + IndCode"
        ' Tables() returns Nothing for a missing table name, so IndustrialCodes.xml must contain
        ' both tblIndustrialCodesChild_ENG and _SPA, each with IndDesc and IndCode.
        ds.Tables("tblIndustrialCodesChild_ENG").Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "IndDescCode"
        dc.Expression = "IndDesc + ' - ' + IndCode"
        ' Expression columns are read-only and recalculate when IndDesc or IndCode changes, so
        ' callers can bind IndDescCode without filling it.
        ds.Tables("tblIndustrialCodesChild_SPA").Columns.Add(dc)
        ' Both child tables now carry IndDescCode, so a list can show the same combined text in
        ' English or Spanish.
        Return (ds)
    End Function

    ''' <summary>
    ''' Builds the proxy settings table: four text fields and the ProxyActive flag, none with a
    ''' default.
    ''' </summary>
    Public Function Create_tblProxySettingsDS() As DataSet
        Dim d_Table As DataTable
        Dim dc As DataColumn
        Dim ds As DataSet

        ''''''''''''''''''''''''
        ' Create new tblProxySettings Table

        d_Table = New DataTable("tblProxySettings")

        dc = New DataColumn
        ' ProxyServer, ProxyUser, ProxyPass and ProxyDomain are unbounded strings, DBNull on a new
        ' row.
        dc.ColumnName = "ProxyServer"
        dc.DataType = System.Type.GetType("System.String")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "ProxyUser"
        dc.DataType = System.Type.GetType("System.String")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "ProxyPass"
        dc.DataType = System.Type.GetType("System.String")
        d_Table.Columns.Add(dc)

        dc = New DataColumn
        dc.ColumnName = "ProxyDomain"
        dc.DataType = System.Type.GetType("System.String")
        d_Table.Columns.Add(dc)

        ' ProxyActive has no default, so it reads as DBNull, not False, until it is set.
        dc = New DataColumn
        dc.ColumnName = "ProxyActive"
        dc.DataType = System.Type.GetType("System.Boolean")
        d_Table.Columns.Add(dc)

        ' ''''''''''''''''''
        ' Create data set 

        ds = New DataSet(RootName)
        ' The table name is tblProxySettings in a RootName dataset.
        ds.Tables.Add(d_Table)

        Return (ds)
    End Function
End Module
