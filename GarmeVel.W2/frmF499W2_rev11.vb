' Edits one employee's wage and withholding statement (a tblF499R2W2 row) together with its
' employee row, inside a tax-return container for one of three return kinds. One constructor loads
' an existing statement by ID through LoadData; the other adds a blank employee row and a blank
' statement row to the dataset. Saving runs ValidateData, writes the employee row first and then
' the statement row, and the RowChanged handlers pick up each new AutoNumber key so the statement
' can be linked to its new employee. Save, delete, cancel and an accepted close unhook the host's
' entity-change event and remove the form from its container by name. Bilingual text is picked
' through GetTextLanguage, and IEL returns get the Spanish side.
Imports VALRENO.Utilities
Imports MSAccessManager.Utilities
Imports System.Data.OleDb
Imports GarmeVel.dsClientDataTableAdapters
Imports VALRENO.Forms

''' <summary>
''' State lives in the typed dataset DsClientData; the binding sources' Current rows are the
''' statement and employee being edited, and most methods read them from there.
''' </summary>
Public Class frmF499W2_rev11

    ''' <summary>
    ''' Cast in the constructors according to MyHostType, and passed to MyTaxReturnContainer when
    ''' the form removes itself.
    ''' </summary>
    Private TaxReturn As Object 'AnnualTaxReturn or PayrollTaxReturn or IEL
    ''' <summary>
    ''' File connection of the return; each table adapter here is pointed at it before use.
    ''' </summary>
    Private Connection As OleDbConnection
    ''' <summary>
    ''' Entity whose basic info is filled and whose ID is stamped on new rows.
    ''' </summary>
    Private EntityID As Integer
    ''' <summary>
    ''' False by default, so IEL returns, which never set it, get Spanish text; ANNUAL and PARENT
    ''' set it True before any message is built.
    ''' </summary>
    Private ENGLanguage As Boolean = False
    ''' <summary>
    ''' Caption used instead of My.Settings.MsgBoxTitle for some IEL-only message boxes.
    ''' </summary>
    Private MSGBoxIEL As String = "W2 & INFO 2011"
    ''' <summary>
    ''' True for a statement created blank until its first save; the loading constructor sets
    ''' it False.
    ''' </summary>
    Dim NewW2 As Boolean = True
    ''' <summary>
    ''' Holds the SSN text as last loaded, or as read when Delete is pressed.
    ''' </summary>
    Dim SSN As String = ""
    Private Utilities As New Functions
    Public Event OnSaveData()
    Public Event OnDeleted()
    ''' <summary>
    ''' Key of the statement row; 0 means the row has not been inserted yet, and
    ''' tblF499R2W2RowChange replaces it with the new AutoNumber on the first save.
    ''' </summary>
    Public theF499R2W2ID As Integer
    Public theEmployeeID As Integer
    ''' <summary>
    ''' Mirrors the statement's Efiled flag from the last LoadData; LoadData only reapplies the
    ''' read-only state when the loaded flag differs from this value.
    ''' </summary>
    Private Efiled As Boolean = False
    ''' <summary>
    ''' Set after a successful delete so the Validating handler does not offer to save a statement
    ''' that no longer exists.
    ''' </summary>
    Dim FormDeleted As Boolean = False

    ''' <summary>
    ''' Loading constructor: NewW2 is cleared and the ID stored before LoadData runs, because
    ''' LoadData fills the statement by theF499R2W2ID.
    ''' </summary>
    Public Sub New(ByVal theTaxReturn As Object, ByVal F499W2ID As Integer)

        ' This call is required by the Windows Form Designer.
        NewW2 = False
        InitializeComponent()
        theF499R2W2ID = F499W2ID
        ' Add any initialization after the InitializeComponent() call.
        TaxReturn = theTaxReturn
        ' ANNUAL and PARENT hosts use English and reload this form whenever the host's selected
        ' entity changes; DetachEntityHandler must remove that handler before the form goes away.
        If MyHostType = ReturnType.ANNUAL Then
            ENGLanguage = True
            With CType(theTaxReturn, AnnualTaxReturn)
                Connection = .FileConnection
                EntityID = .EntityID
            End With
            AddHandler MyHost1.OnEntitySelectedChanged, AddressOf LoadData
        ElseIf MyHostType = ReturnType.PARENT Then
            ENGLanguage = True
            With CType(theTaxReturn, PayrollTaxReturn)
                Connection = .FileConnection
                EntityID = .EntityID
            End With
            AddHandler MyHost2.OnEntitySelectedChanged, AddressOf LoadData
        Else
            ' IEL host: ENGLanguage stays False, so ChangeLanguage switches the panel headings and
            ' labels to Spanish.
            With CType(theTaxReturn, IELTaxReturn)
                Connection = .FileConnection
                EntityID = .EntityID
            End With
            ChangeLanguage()
        End If

        ' Fills the statement and its employee; it sets the adapter connections itself, so it can
        ' run before the style settings.
        LoadData()

        Me.Font = My.Settings.DefaultFont
        Me.ForeColor = My.Settings.DefaultForeColor
        Me.BackColor = My.Settings.DefaultBackgroundColor
        ' IEL hides CustomPanel3 and sets only the heading font; other hosts also take the heading
        ' colours from settings.
        If MyHostType = ReturnType.IEL Then
            Me.CustomPanel3.Visible = False
            Me.CollapsablePanel1.HeadingFont = My.Settings.DefaultHeaderFont
            Me.CollapsablePanel2.HeadingFont = My.Settings.DefaultHeaderFont
        Else
            Me.CollapsablePanel1.HeadingBackColor = My.Settings.DefaultHeaderBackgroundColor
            Me.CollapsablePanel1.HeadingFont = My.Settings.DefaultHeaderFont
            Me.CollapsablePanel1.HeadingForeColor = My.Settings.DefaultHeaderForeColor
            Me.CollapsablePanel2.HeadingBackColor = My.Settings.DefaultHeaderBackgroundColor
            Me.CollapsablePanel2.HeadingFont = My.Settings.DefaultHeaderFont
            Me.CollapsablePanel2.HeadingForeColor = My.Settings.DefaultHeaderForeColor
        End If

        Me.TblBasicInfoTableAdapter.Connection = Me.Connection
        Try
            ' ValidateData reads the Social Security limits from the first row filled here, so it
            ' expects at least one tblBasicInfo row for the entity.
            Me.TblBasicInfoTableAdapter.Fill(Me.DsClientData.tblBasicInfo, Me.EntityID)
        Catch ex As Exception
            MyErrorHandler(ex)
        End Try

        ' Handlers go on last; they only act on a Commit, which happens when a table adapter
        ' Update accepts an inserted row whose key is still 0.
        AddHandler DsClientData.tblEmployees.RowChanged, AddressOf tblEmployeesRowChange
        AddHandler DsClientData.tblF499R2W2.RowChanged, AddressOf tblF499R2W2RowChange
    End Sub

    ''' <summary>
    ''' Blank constructor: NewW2 keeps its True default and theF499R2W2ID stays 0, which SaveData
    ''' uses to link the new statement to the new employee.
    ''' </summary>
    Public Sub New(ByVal theTaxReturn As Object)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        TaxReturn = theTaxReturn
        If MyHostType = ReturnType.ANNUAL Then
            ENGLanguage = True
            With CType(theTaxReturn, AnnualTaxReturn)
                Connection = .FileConnection
                EntityID = .EntityID
            End With
            AddHandler MyHost1.OnEntitySelectedChanged, AddressOf LoadData
        ElseIf MyHostType = ReturnType.PARENT Then
            ENGLanguage = True
            With CType(theTaxReturn, PayrollTaxReturn)
                Connection = .FileConnection
                EntityID = .EntityID
            End With
            AddHandler MyHost2.OnEntitySelectedChanged, AddressOf LoadData
        Else
            With CType(theTaxReturn, IELTaxReturn)
                Connection = .FileConnection
                EntityID = .EntityID
            End With
            ChangeLanguage()
        End If

        Me.Font = My.Settings.DefaultFont
        Me.ForeColor = My.Settings.DefaultForeColor
        Me.BackColor = My.Settings.DefaultBackgroundColor
        If MyHostType = ReturnType.IEL Then
            Me.CustomPanel3.Visible = False
            Me.CollapsablePanel1.HeadingFont = My.Settings.DefaultHeaderFont
            Me.CollapsablePanel2.HeadingFont = My.Settings.DefaultHeaderFont
        Else
            Me.CollapsablePanel1.HeadingBackColor = My.Settings.DefaultHeaderBackgroundColor
            Me.CollapsablePanel1.HeadingFont = My.Settings.DefaultHeaderFont
            Me.CollapsablePanel1.HeadingForeColor = My.Settings.DefaultHeaderForeColor
            Me.CollapsablePanel2.HeadingBackColor = My.Settings.DefaultHeaderBackgroundColor
            Me.CollapsablePanel2.HeadingFont = My.Settings.DefaultHeaderFont
            Me.CollapsablePanel2.HeadingForeColor = My.Settings.DefaultHeaderForeColor
        End If

        Me.TblEmployeesTableAdapter.Connection = Me.Connection
        Me.TblF499R2W2TableAdapter.Connection = Me.Connection

        ' New employee row for this entity, marked active with payroll group 0; it reaches the
        ' database only when SaveData runs.
        Dim newEmployeeRow As dsClientData.tblEmployeesRow = Me.DsClientData.tblEmployees.NewtblEmployeesRow
        newEmployeeRow.EntityID = Me.EntityID
        newEmployeeRow.IsActive = True
        newEmployeeRow.PayrollGroupID = 0
        Me.DsClientData.tblEmployees.AddtblEmployeesRow(newEmployeeRow)

        ' Blank statement row; its F499R2W2EmployeeID is filled in SaveData once the employee's
        ' AutoNumber is known.
        Dim newF499R2W2Row As dsClientData.tblF499R2W2Row = Me.DsClientData.tblF499R2W2.NewtblF499R2W2Row
        newF499R2W2Row.EntityID = Me.EntityID
        Me.DsClientData.tblF499R2W2.AddtblF499R2W2Row(newF499R2W2Row)

        Me.TblBasicInfoTableAdapter.Connection = Me.Connection
        Try
            Me.TblBasicInfoTableAdapter.Fill(Me.DsClientData.tblBasicInfo, Me.EntityID)
        Catch ex As Exception
            MyErrorHandler(ex)
        End Try
        ' Attached after both blank rows were added; their Add actions would not pass the Commit
        ' test anyway.
        AddHandler DsClientData.tblEmployees.RowChanged, AddressOf tblEmployeesRowChange
        AddHandler DsClientData.tblF499R2W2.RowChanged, AddressOf tblF499R2W2RowChange
    End Sub

    ''' <summary>
    ''' Unless the statement was deleted, leaving the form goes through CloseForm, and a cancelled
    ''' or failed save cancels the Validating event.
    ''' </summary>
    Private Sub frmF499W2_rev11_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Validating
        If Not FormDeleted Then
            If Not CloseForm() Then
                e.Cancel = True
            End If
        End If
    End Sub

    '-------------------------------------------------------------------
    '  Procedure: btnDelete_Click()
    '  Purpose:   Delete W2 Record
    '-------------------------------------------------------------------		
    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        ' Captures the SSN text before any prompt.
        SSN = (Me.SocialSecurityNoMaskedTextBox.Text)
        ' Existing statements need two confirmations and are not deleted once e-filed; a new
        ' unsaved statement is just removed from the container without prompting.
        If Not NewW2 Then
            If Not Efiled Then
                ' The name part joins the four name boxes with spaces and adds 's; when the first
                ' name is blank it becomes "this " in English and nothing in Spanish.
                If MsgBox(String.Format(GetTextLanguage("Are you sure you want to delete {0} Return?", "Esta seguro que desea eliminar la planilla de {0}?"), IIf(String.IsNullOrEmpty(FirstNameTextBox.Text), GetTextLanguage("this ", ""), FirstNameTextBox.Text & " " & MiddleNameTextBox.Text & " " & LastFatherTextBox.Text & " " & LastMotherTextBox.Text & "'s")), MsgBoxStyle.Question + MsgBoxStyle.YesNo, My.Settings.MsgBoxTitle) = MsgBoxResult.Yes Then
                    If MsgBox(GetTextLanguage("Once you delete this Return all information will be lost. Do you want to continue?", "Una vez eliminada, no podrá accesar estos datos. Desea continuar?"), MsgBoxStyle.Critical + MsgBoxStyle.OkCancel + MsgBoxStyle.Question, My.Settings.MsgBoxTitle) = MsgBoxResult.Ok Then

                        Dim formEmployeeID As Integer

                        Try
                            Me.TblF499R2W2TableAdapter.Connection = Me.Connection
                            ' The employee ID is read before DeleteForm, since the statement row
                            ' is what links to it.
                            formEmployeeID = Me.TblF499R2W2TableAdapter.GetEmployeeIDbyW2ID(Me.theF499R2W2ID)
                            Me.TblF499R2W2TableAdapter.DeleteForm(Me.theF499R2W2ID)

                            ' ANNUAL and IEL returns also delete the employee row; PARENT returns
                            ' keep it.
                            If MyHostType = ReturnType.ANNUAL Then
                                Dim tblEmployeesTA As New dsClientDataTableAdapters.tblEmployeesTableAdapter
                                tblEmployeesTA.Connection = Connection
                                tblEmployeesTA.DeleteByEmployeeID(formEmployeeID)
                            End If

                            ' Reached only when the database deletes did not throw; after a
                            ' failure it stays False.
                            FormDeleted = True

                            ' IEL returns remove the statement's own employee row, by the ID read
                            ' above.
                            If MyHostType = ReturnType.IEL Then
                                Dim tblEmployeesTA As New dsClientDataTableAdapters.tblEmployeesTableAdapter
                                tblEmployeesTA.Connection = Connection
                                tblEmployeesTA.DeleteByEmployeeID(formEmployeeID)
                            End If

                            RaiseEvent OnDeleted()
                        Catch ex As Exception
                            MyErrorHandler(ex)
                        End Try
                        ' Runs even when the delete failed and the error was reported, so the form
                        ' closes either way.
                        DetachEntityHandler()
                        MyTaxReturnContainer(TaxReturn).Controls.RemoveByKey(Me.Name)
                    End If
                End If
            End If
        Else
            ' Unsaved statement: only the blank in-memory rows are discarded.
            DetachEntityHandler()
            MyTaxReturnContainer(TaxReturn).Controls.RemoveByKey(Me.Name)
        End If
    End Sub


    '-------------------------------------------------------------------
    '  Procedure: btnSave_Click()
    '  Purpose:   Save W2 and EMPLOYESS tables
    '-------------------------------------------------------------------
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ' SaveData shows its own messages on failure; only a successful save closes the form.
        If SaveData() Then
            ' Non-IEL hosts always get the English text; IEL goes through the language helper and
            ' uses its own caption.
            If MyHostType <> ReturnType.IEL Then
                MsgBox("Changes saved succesfully!", MsgBoxStyle.Information, My.Settings.MsgBoxTitle)
            Else
                MsgBox(GetTextLanguage("Changes saved succesfully.", "Almacenado o Guardado exitosamente."), MsgBoxStyle.Information, MSGBoxIEL)
            End If
            ' Raised before the handler is detached and the form removed.
            RaiseEvent OnSaveData()
            DetachEntityHandler()
            MyTaxReturnContainer(TaxReturn).Controls.RemoveByKey(Me.Name)
        End If
    End Sub


    '-------------------------------------------------------------------
    '  Procedure: btnPrint_Click()
    '  Purpose:   Prints Form 499R2W2
    '-------------------------------------------------------------------
    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Dim PrintFC As New Printpdf
        ' Printing saves first, so a statement that fails validation is not printed, and a new one
        ' has its ID before the report query runs.
        If SaveData() Then
            Dim qTblRptF499R2W2 As New dsClientDataTableAdapters.tblRptF499R2W2TableAdapter
            qTblRptF499R2W2.Connection = Me.Connection
            ' Report rows are selected by the statement ID, which after a first save is the
            ' AutoNumber set by tblF499R2W2RowChange.
            qTblRptF499R2W2.FillbyForm(Me.DsClientData.tblRptF499R2W2, Me.theF499R2W2ID)

            PrintFC.Print(Me.DsClientData, Me.TaxReturn)
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Same closing path as Save, but CloseForm decides whether unsaved changes are saved,
        ' discarded or the close is aborted.
        If CloseForm() Then
            DetachEntityHandler()
            MyTaxReturnContainer(TaxReturn).Controls.RemoveByKey(Me.Name)
        End If
    End Sub

    Private Sub F499R2W2DatePenStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles F499R2W2DatePenStart.Click
        ' The calendar is built for the year after MyCurrentTaxYear; the chosen date comes back as
        ' text into the masked box, which ValidateData checks with ValidDate.
        Dim theCalendar As New VALRENO.Utilities.Calendar(MyCurrentTaxYear + 1)
        F499R2W2DatePenStartMaskedTextBox.Text = theCalendar.OpenCalendar(F499R2W2DatePenStartMaskedTextBox.Text, Nothing)
    End Sub

#Region "Validations"

    Private Sub When_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Each key pressed on the form is turned into a SendKeys string by Utilities.KeyEvent and
        ' sent again as keystrokes.
        SendKeys.Send(Utilities.KeyEvent(e.KeyCode))
    End Sub

    Private Sub VerifyLetter_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles FirstNameTextBox.KeyPress, MiddleNameTextBox.KeyPress, LastFatherTextBox.KeyPress, LastMotherTextBox.KeyPress, CityTextBox.KeyPress
        ' char_code is an upper-cased copy used only for the test; e.KeyChar is not changed, so
        ' lower-case letters are typed as entered.
        Dim char_code As Char = e.KeyChar
        If Char.IsLetter(e.KeyChar) Then
            ' The user typed a letter. Make it upper case.
            char_code = Char.ToUpper(char_code)
        End If

        ' Backspace, plain A-Z in either case and space pass; digits, punctuation and letters
        ' outside A-Z, such as an accented vowel, are swallowed by setting Handled.
        If e.KeyChar = ChrW(Keys.Back) Then
            e.Handled = False
        ElseIf ((char_code = "A") Or (char_code = "B") Or (char_code = "C") Or (char_code = "D") Or (char_code = "E") _
            Or (char_code = "F") Or (char_code = "G") Or (char_code = "H") Or (char_code = "I") Or (char_code = "J") _
            Or (char_code = "K") Or (char_code = "L") Or (char_code = "M") Or (char_code = "N") Or (char_code = "O") _
            Or (char_code = "P") Or (char_code = "Q") Or (char_code = "R") Or (char_code = "S") Or (char_code = "T") _
            Or (char_code = "U") Or (char_code = "V") Or (char_code = "W") Or (char_code = "X") Or (char_code = "Y") _
            Or (char_code = "Z") Or (char_code = " ")) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

#End Region

#Region "Handle Table events"

    ''' <summary>
    ''' Fires for every change to an employee row; only a Commit on a live row whose EmployeeID is
    ''' still 0 means the adapter has just inserted it.
    ''' </summary>
    Private Sub tblEmployeesRowChange(ByVal sender As Object, ByVal e As System.Data.DataRowChangeEventArgs)
        If Not e.Row.RowState = DataRowState.Deleted And Not e.Row.RowState = DataRowState.Detached Then
            If e.Action = DataRowAction.Commit And (e.Row(Me.DsClientData.tblEmployees.EmployeeIDColumn.ColumnName) = 0) Then
                '' Get newly created AutoNumber Key, set control to avoid further execution.
                Dim cmd As New OleDbCommand("SELECT @@IDENTITY", TblEmployeesTableAdapter.Connection)
                ' @@IDENTITY on the adapter's connection returns the last AutoNumber created
                ' there, here the employee just inserted; SaveData then copies theEmployeeID into
                ' the statement row.
                Dim id As Long = CLng(cmd.ExecuteScalar())
                ' Writing the key raises RowChanged again with a Change action, which the Commit
                ' test ignores.
                e.Row(Me.DsClientData.tblEmployees.EmployeeIDColumn.ColumnName) = id
                'set binding data field
                theEmployeeID = id
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same pattern for the statement row; the new key becomes theF499R2W2ID, which Print and later
    ''' LoadData calls use.
    ''' </summary>
    Private Sub tblF499R2W2RowChange(ByVal sender As Object, ByVal e As System.Data.DataRowChangeEventArgs)
        If Not e.Row.RowState = DataRowState.Deleted And Not e.Row.RowState = DataRowState.Detached Then
            If e.Action = DataRowAction.Commit And (e.Row(Me.DsClientData.tblF499R2W2.F499R2W2IDColumn.ColumnName) = 0) Then
                '' Get newly created AutoNumber Key, set control to avoid further execution.
                Dim cmd As New OleDbCommand("SELECT @@IDENTITY", TblF499R2W2TableAdapter.Connection)
                Dim id As Long = CLng(cmd.ExecuteScalar())
                e.Row(Me.DsClientData.tblF499R2W2.F499R2W2IDColumn.ColumnName) = id
                'set binding data field
                theF499R2W2ID = id
            End If
        End If
    End Sub

#End Region

#Region "Load and Save Methods"

    ''' <summary>
    ''' Mirror of the AddHandler calls in both constructors; IEL forms never subscribed, so nothing
    ''' is removed for them. Without it a removed form would still reload on entity changes.
    ''' </summary>
    Private Sub DetachEntityHandler()
        If MyHostType = ReturnType.ANNUAL Then
            RemoveHandler MyHost1.OnEntitySelectedChanged, AddressOf LoadData
        ElseIf MyHostType = ReturnType.PARENT Then
            RemoveHandler MyHost2.OnEntitySelectedChanged, AddressOf LoadData
        End If
    End Sub

    ''' <summary>
    ''' Public entry to show another statement in this form: the ID is replaced before LoadData
    ''' fills by it.
    ''' </summary>
    Public Sub ReloadData(ByVal FormID As Integer)
        theF499R2W2ID = FormID
        LoadData()
    End Sub

    ''' <summary>
    ''' Clears the messages of these eleven controls only; messages on the address, city, state,
    ''' zip, SSN label and pension date controls stay until ValidateData runs again.
    ''' </summary>
    Private Sub ClearErrors()
        Me.CEGerror.SetError(Me.SocialSecurityNoMaskedTextBox, "")
        Me.CEGerror.SetError(Me.FirstNameTextBox, "")
        Me.CEGerror.SetError(Me.LastFatherTextBox, "")
        Me.CEGerror.SetError(Me.TotalWages, "")
        Me.CEGerror.SetError(Me.F499R2W2TaxWithheldNumericTextBox, "")
        Me.CEGerror.SetError(Me.F499R2W2RetirementFundNumericTextBox, "")

        Me.CEGerror.SetError(Me.F499R2W2SocSecWagesNumericTextBox, "")
        Me.CEGerror.SetError(Me.F499R2W2SocSecTaxWithheldNumericTextBox, "")
        Me.CEGerror.SetError(Me.F499R2W2ContCODAPlansNumericTextBox, "")
        Me.CEGerror.SetError(Me.F499R2W2MedTaxWithheldNumericTextBox, "")
        Me.CEGerror.SetError(Me.F499R2W2MedWagesTipsNumericTextBox, "")

    End Sub

    ''' <summary>
    ''' Loads the statement by theF499R2W2ID, then the employee it points to, recomputes total wages
    ''' and applies the e-filed lock; it is also the handler for host entity changes. Any exception
    ''' goes to MyErrorHandler and leaves the form as filled so far.
    ''' </summary>
    Private Sub LoadData()
        Try
            ClearErrors()
            Me.TblEmployeesTableAdapter.Connection = Me.Connection
            Me.TblF499R2W2TableAdapter.Connection = Me.Connection
            Me.TblF499R2W2TableAdapter.FillByFormID(Me.DsClientData.tblF499R2W2, Me.theF499R2W2ID)
            ' If the fill returns no row, Current is Nothing and reading its Row throws, which the
            ' Catch reports.
            Dim rowView As DataRowView = CType(TblF499R2W2BindingSource.Current, System.Data.DataRowView)
            Dim thedsClientDataRow As dsClientData.tblF499R2W2Row = CType(rowView.Row, dsClientData.tblF499R2W2Row)
            Me.theEmployeeID = thedsClientDataRow.F499R2W2EmployeeID
            Me.TblEmployeesTableAdapter.FillBy(Me.DsClientData.tblEmployees, Me.theEmployeeID)

            ComputeForm()
            ' Only a change of the e-filed flag reapplies the lock, so the first load of a
            ' statement that is not e-filed leaves the controls in their designer state.
            If Not Efiled = thedsClientDataRow.Efiled Then
                Efiled = thedsClientDataRow.Efiled
                ' E-filed: Delete and the date picker are disabled and every employee and amount
                ' box is read-only.
                If thedsClientDataRow.Efiled Then
                    btnDelete.Enabled = False
                    Me.SocialSecurityNoMaskedTextBox.ReadOnly = True
                    Me.MiddleNameTextBox.ReadOnly = True
                    Me.LastMotherTextBox.ReadOnly = True
                    Me.FirstNameTextBox.ReadOnly = True
                    Me.LastFatherTextBox.ReadOnly = True
                    Me.Address1TextBox.ReadOnly = True
                    Me.Address2TextBox.ReadOnly = True
                    Me.ZipCodeMaskedTextBox.ReadOnly = True
                    Me.StateTextBox.ReadOnly = True
                    Me.CityTextBox.ReadOnly = True

                    Me.F499R2W2UncMedTaxTipsNumericTextBox.ReadOnly = True
                    Me.F499R2W2WagesNumericTextBox.ReadOnly = True
                    Me.F499R2W2CommissionsNumericTextBox.ReadOnly = True
                    Me.F499R2W2AllowancesNumericTextBox.ReadOnly = True
                    Me.F499R2W2TipsNumericTextBox.ReadOnly = True
                    Me.F499R2W2CostPensionAnnuityNumericTextBox.ReadOnly = True
                    Me.F499R2W2ReimbursedExpensesNumericTextBox.ReadOnly = True
                    Me.F499R2W2TaxWithheldNumericTextBox.ReadOnly = True
                    Me.F499R2W2RetirementFundNumericTextBox.ReadOnly = True
                    Me.F499R2W2ContCODAPlansNumericTextBox.ReadOnly = True

                    Me.F499R2W2SalActNO324NumericTextBox.ReadOnly = True
                    Me.F499R2W2SocSecWagesNumericTextBox.ReadOnly = True
                    Me.F499R2W2SocSecTaxWithheldNumericTextBox.ReadOnly = True
                    Me.F499R2W2MedWagesTipsNumericTextBox.ReadOnly = True
                    Me.F499R2W2MedTaxWithheldNumericTextBox.ReadOnly = True
                    Me.F499R2W2SocSecTipsNumericTextBox1.ReadOnly = True
                    Me.F499R2W2UncSocSecTaxTipsNumericTextBox.ReadOnly = True

                    Me.F499R2W2DatePenStartMaskedTextBox.ReadOnly = True
                    Me.F499R2W2DatePenStart.Enabled = False

                    Me.F499R2W2HealthCoverageNumericTextBox.ReadOnly = True
                    Me.F499R2W2ContributionsNumericTextBox.ReadOnly = True
                    Me.F499R2W2SaveDuplicateNumericTextBox.ReadOnly = True
                Else
                    ' Not e-filed: the same boxes become editable again, except health coverage,
                    ' contributions and duplicate, which are read-only in both branches.
                    btnDelete.Enabled = True
                    Me.F499R2W2DatePenStart.Enabled = True
                    Me.SocialSecurityNoMaskedTextBox.ReadOnly = False
                    Me.MiddleNameTextBox.ReadOnly = False
                    Me.LastMotherTextBox.ReadOnly = False
                    Me.FirstNameTextBox.ReadOnly = False
                    Me.LastFatherTextBox.ReadOnly = False
                    Me.Address1TextBox.ReadOnly = False
                    Me.Address2TextBox.ReadOnly = False
                    Me.ZipCodeMaskedTextBox.ReadOnly = False
                    Me.StateTextBox.ReadOnly = False
                    Me.CityTextBox.ReadOnly = False

                    Me.F499R2W2UncMedTaxTipsNumericTextBox.ReadOnly = False
                    Me.F499R2W2WagesNumericTextBox.ReadOnly = False
                    Me.F499R2W2CommissionsNumericTextBox.ReadOnly = False
                    Me.F499R2W2AllowancesNumericTextBox.ReadOnly = False
                    Me.F499R2W2TipsNumericTextBox.ReadOnly = False
                    Me.F499R2W2CostPensionAnnuityNumericTextBox.ReadOnly = False
                    Me.F499R2W2ReimbursedExpensesNumericTextBox.ReadOnly = False
                    Me.F499R2W2TaxWithheldNumericTextBox.ReadOnly = False
                    Me.F499R2W2RetirementFundNumericTextBox.ReadOnly = False
                    Me.F499R2W2ContCODAPlansNumericTextBox.ReadOnly = False

                    Me.F499R2W2SalActNO324NumericTextBox.ReadOnly = False
                    Me.F499R2W2SocSecWagesNumericTextBox.ReadOnly = False
                    Me.F499R2W2SocSecTaxWithheldNumericTextBox.ReadOnly = False
                    Me.F499R2W2MedWagesTipsNumericTextBox.ReadOnly = False
                    Me.F499R2W2MedTaxWithheldNumericTextBox.ReadOnly = False
                    Me.F499R2W2SocSecTipsNumericTextBox1.ReadOnly = False
                    Me.F499R2W2UncSocSecTaxTipsNumericTextBox.ReadOnly = False

                    Me.F499R2W2DatePenStartMaskedTextBox.ReadOnly = False

                    Me.F499R2W2HealthCoverageNumericTextBox.ReadOnly = True
                    Me.F499R2W2ContributionsNumericTextBox.ReadOnly = True
                    Me.F499R2W2SaveDuplicateNumericTextBox.ReadOnly = True
                End If
            End If

            ' SSN is refreshed to the loaded value.
            SSN = (Me.SocialSecurityNoMaskedTextBox.Text)

        Catch ex As Exception
            MyErrorHandler(ex)
        End Try

    End Sub

    ''' <summary>
    ''' Returns True only when validation passes and both Updates succeed; an exception is reported
    ''' and leaves the function result at its default False.
    ''' </summary>
    Private Function SaveData() As Boolean
        If ValidateData() Then
            Try
                ' The employee row goes first: its insert fires tblEmployeesRowChange, which sets
                ' theEmployeeID before the statement needs it.
                Me.TblEmployeesBindingSource.EndEdit()
                TblEmployeesTableAdapter.Update(Me.DsClientData.tblEmployees)
                '' if new record,  update key fld with just created empl ID
                If Me.theF499R2W2ID = 0 Then
                    ' For a new statement, e.g. an employee insert returning AutoNumber 57, the
                    ' statement row gets F499R2W2EmployeeID 57 before its own Update; its insert
                    ' then sets theF499R2W2ID through tblF499R2W2RowChange.
                    Dim rowView As DataRowView = CType(TblF499R2W2BindingSource.Current, System.Data.DataRowView)
                    Dim thedsClientDataRow As dsClientData.tblF499R2W2Row = CType(rowView.Row, dsClientData.tblF499R2W2Row)
                    thedsClientDataRow.F499R2W2EmployeeID = Me.theEmployeeID
                End If

                Me.TblF499R2W2BindingSource.EndEdit()

                ' Statement write; for a new row this is where theF499R2W2ID stops being 0.
                TblF499R2W2TableAdapter.Update(Me.DsClientData.tblF499R2W2)
                Me.TblF499R2W2BindingSource.EndEdit()
                Dim rowView1 As DataRowView = CType(TblF499R2W2BindingSource.Current, System.Data.DataRowView)
                Dim thedsClientDataRow1 As dsClientData.tblF499R2W2Row = CType(rowView1.Row, dsClientData.tblF499R2W2Row)
                ' theEmployeeID is read back from the saved statement row so it matches the stored
                ' link.
                Me.theEmployeeID = thedsClientDataRow1.F499R2W2EmployeeID
                SaveData = True
                ' After the first successful save the form counts as existing, so Delete asks for
                ' confirmation and the tax-withheld prompt follows the checkbox alone.
                NewW2 = False
            Catch ex As Exception
                MyErrorHandler(ex)
            End Try
        Else
            ' Validation failures get one general prompt; the specific messages sit on the flagged
            ' controls.
            MsgBox(GetTextLanguage("Please review all exclamation points", "Verifique los signos de exclamación."), MsgBoxStyle.OkOnly, My.Settings.MsgBoxTitle)
            Return False
        End If
        Return SaveData
    End Function

#End Region

#Region "Validations"

    ''' <summary>
    ''' Checks each field, sets or clears that control's error message, and counts problems in
    ''' ErrorFound; any non-zero count fails. The two retirement-fund cases instead show a box,
    ''' reset amounts and return False at once, skipping the later checks.
    ''' </summary>
    Private Function ValidateData() As Boolean
        Dim ErrorFound As Integer = 0
        Dim ErrorMessage As String = ""

        Dim dtDsTblBasicInfo As dsClientData.tblBasicInfoRow
        ' Social Security limits come from the entity's first tblBasicInfo row, filled in the
        ' constructor.
        dtDsTblBasicInfo = CType(Me.DsClientData.tblBasicInfo.Rows(0), dsClientData.tblBasicInfoRow)

        ' SSN: empty, or not exactly 9 characters after trimming.
        If String.IsNullOrEmpty(Me.SocialSecurityNoMaskedTextBox.Text) Then
            ErrorFound += 1
            ErrorMessage = GetTextLanguage("Employee's SocialSecurity Number Missing.", "Debe incluir el número de seguro social.")
        ElseIf Trim(Me.SocialSecurityNoMaskedTextBox.Text).Length <> 9 Then
            ErrorFound += 1
            ErrorMessage = GetTextLanguage("Employee's SocialSecurity Number must be 9 digits.", "El número de seguro social debe tener 9 dígitos.")
        End If
        Me.CEGerror.SetError(Me.SocialSecurityNoMaskedTextBox, ErrorMessage)

        ErrorMessage = ""
        ' The repetition and sequence test runs only on an untrimmed length of exactly 9, and its
        ' message goes on the SSN label rather than the box, so both errors can show at once.
        If Me.SocialSecurityNoMaskedTextBox.Text.Length = 9 Then
            If Not ValidSSN(Me.SocialSecurityNoMaskedTextBox.Text) Then
                ErrorFound += 1
                ErrorMessage = GetTextLanguage("Please enter a valid Social Security Number.", "Debe entrar un número de Seguro Social válido..")
            End If
        End If
        Me.CEGerror.SetError(Me.lblLine3SSN, ErrorMessage)

        ErrorMessage = ""
        ' Name and father's surname need at least 2 trimmed characters; address and city further
        ' down need 4.
        If String.IsNullOrEmpty(Me.FirstNameTextBox.Text) Then
            ErrorFound += 1
            ErrorMessage = GetTextLanguage("Employee's name missing.", "Debe incluir el nombre del empleado")
        ElseIf Trim(Me.FirstNameTextBox.Text).Length < 2 Then
            ErrorFound += 1
            ErrorMessage = GetTextLanguage("Please include a minimum of 2 characters for the name.", "Favor de incluir como mínimo 2 carateres en el nombre.")
        End If
        Me.CEGerror.SetError(Me.FirstNameTextBox, ErrorMessage)

        ErrorMessage = ""
        If String.IsNullOrEmpty(Me.LastFatherTextBox.Text) Then
            ErrorFound += 1
            ErrorMessage = GetTextLanguage("Employee's Father's Last Name Missing.", "Debe incluir el apellido.")
        ElseIf Trim(Me.LastFatherTextBox.Text).Length < 2 Then
            ErrorFound += 1
            ErrorMessage = GetTextLanguage("Please include a minimum of 2 characters for the surname.", "Favor de incluir como minimo 2 letras en el apellido.")
        End If
        Me.CEGerror.SetError(Me.LastFatherTextBox, ErrorMessage)

        ErrorMessage = ""
        If String.IsNullOrEmpty(Me.Address1TextBox.Text) Then
            ErrorFound += 1
            ErrorMessage = GetTextLanguage("Please include the postal address.", "Favor de incluir la dirección postal.")
        ElseIf Trim(Me.Address1TextBox.Text).Length < 4 Then
            ErrorFound += 1
            ErrorMessage = GetTextLanguage("Please include a minimum of 4 characters for the postal address.", "Favor de incluir como mínimo 4 letras en la dirección postal.")
        End If
        Me.CEGerror.SetError(Me.Address1TextBox, ErrorMessage)

        ErrorMessage = ""
        If String.IsNullOrEmpty(Me.CityTextBox.Text) Then
            ErrorFound += 1
            ErrorMessage = GetTextLanguage("Please include the municipality.", "Favor de incluir el municipio.")
        ElseIf Trim(Me.CityTextBox.Text).Length < 4 Then
            ErrorFound += 1
            ErrorMessage = GetTextLanguage("Please include a minimum of 4 characters for the municipality.", "Favor de incluir como mínimo 4 letras en la municipio.")
        End If
        Me.CEGerror.SetError(Me.CityTextBox, ErrorMessage)

        ErrorMessage = ""
        ' State: fewer than 2 characters fails; exactly 2 must pass ValidState; longer values are
        ' not checked further.
        If String.IsNullOrEmpty(Me.StateTextBox.Text) Then
            ErrorFound += 1
            ErrorMessage = GetTextLanguage("Please include the state.", "Favor de incluir el pais.")
        ElseIf Trim(Me.StateTextBox.Text).Length < 2 Then
            ErrorFound += 1
            ErrorMessage = GetTextLanguage("Please include the 2 characters for the state.", "Favor de incluir 2 letras en el pais.")
        ElseIf Trim(Me.StateTextBox.Text).Length = 2 Then
            If Not ValidState(Me.StateTextBox.Text) Then
                ErrorFound += 1
                ErrorMessage = GetTextLanguage("Please enter a valid state", "Favor de incluir solo letras en el pais.")
            End If
        End If
        Me.CEGerror.SetError(Me.StateTextBox, ErrorMessage)

        ErrorMessage = ""
        ' Zip: at least 5 characters, then ValidZipCode rejects non-digits and the listed
        ' patterns.
        If String.IsNullOrEmpty(Me.ZipCodeMaskedTextBox.Text) Then
            ErrorFound += 1
            ErrorMessage = GetTextLanguage("Please include the zip code.", "Favor de incluir el código postal.")
        ElseIf Trim(Me.ZipCodeMaskedTextBox.Text).Length < 5 Then
            ErrorFound += 1
            ErrorMessage = GetTextLanguage("Please include a minimum of 5 digits for the zip code.", "Favor de incluir como minimo 5 digitos en el código postal.")
        ElseIf Not ValidZipCode(Me.ZipCodeMaskedTextBox.Text) Then
            ErrorFound += 1
            ErrorMessage = GetTextLanguage("Please include a valid zip code.", "Favor de incluir un código postal válido.")
        End If
        Me.CEGerror.SetError(Me.ZipCodeMaskedTextBox, ErrorMessage)

        ErrorMessage = ""
        ' Pension date and cost go together: a date needs a cost above 0, a cost above 0 needs a
        ' date, and a date must pass ValidDate. E.g. a valid date with cost 0 fails, and cost 1500
        ' with a blank date fails; the message sits on the calendar button.
        If Trim(Me.F499R2W2DatePenStartMaskedTextBox.Text).Length > 0 Then
            If ValidDate(Me.F499R2W2DatePenStartMaskedTextBox.Text) Then
                If Me.F499R2W2CostPensionAnnuityNumericTextBox.Value <= 0 Then
                    ErrorFound += 1
                    ErrorMessage = GetTextLanguage("You may only enter a date if you have a amount in Cost of Pension or Anuity.", "Solo puede entrar una fecha si tiene cantidad en Costo de Pension o Anualidad.")
                End If
            Else
                ErrorFound += 1
                ErrorMessage = GetTextLanguage("Please use a valid date. (MONTH/DAY/YEAR)", "Favor de escribir una fecha válida. (MES/DIA/AÑO)")
            End If
        ElseIf (Me.F499R2W2CostPensionAnnuityNumericTextBox.Value > 0) Then
            ErrorFound += 1
            ErrorMessage = GetTextLanguage("Please enter a valid date (MONTH/DAY/YEAR) for the Cost of Pension or Anuity.", "Favor de escribir una fecha válida (MES/DIA/AÑO) para el Costo de Pension o Anualidad.")
        End If
        Me.CEGerror.SetError(Me.F499R2W2DatePenStart, ErrorMessage)

        ErrorMessage = ""
        ' Fails only when total wages and Social Security wages are both 0 or less; IEL also shows
        ' it in a box.
        If Me.TotalWages.Value <= 0 And Me.F499R2W2SocSecWagesNumericTextBox.Value <= 0 Then
            ErrorFound += 1
            ErrorMessage = GetTextLanguage("Please include the wages information.", "Favor de incluir la información del sueldo.")
            If MyHostType = ReturnType.IEL Then
                MsgBox(GetTextLanguage("Please include the wages information.", "Favor de incluir la información del sueldo."), MsgBoxStyle.Exclamation, MSGBoxIEL)
            End If
        End If
        Me.CEGerror.SetError(Me.TotalWages, ErrorMessage)

        ErrorMessage = ""
        ' Any retirement fund amount gets an advisory message that is not counted as an error; the
        ' check further down may replace it.
        If Me.F499R2W2RetirementFundNumericTextBox.Value > 0 Then
            ErrorMessage = GetTextLanguage("Exclusive use of the Puerto Rico Government Pension.", "Uso exclusivo para Pensiones Gubernamentales de Puerto Rico.")
        End If
        Me.CEGerror.SetError(Me.F499R2W2RetirementFundNumericTextBox, ErrorMessage)

        ErrorMessage = ""
        ' Asks only when the no-tax-withheld box is unchecked or the statement is new, and only
        ' for wages above 0 with withheld 0; answering Yes ticks the box so the next check lets it
        ' through.
        If Not Me.NoTaxWithheldCheckBox.Checked Or (NewW2 = True) Then
            If Me.F499R2W2WagesNumericTextBox.Value > 0 And Me.F499R2W2TaxWithheldNumericTextBox.Value = 0 Then
                If MsgBox(GetTextLanguage("Are you sure you DON'T want to include the Tax Withheld?", "Esta seguro que NO desea incluir la Cantidad Retenida?"), MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.Critical, GetTextLanguage("Warning", "Aviso al Usuario")) = MsgBoxResult.Yes Then
                    NoTaxWithheldCheckBox.Checked = True
                End If
            End If
        End If
        ' With the box still unchecked, wages without withholding is an error.
        If Not Me.NoTaxWithheldCheckBox.Checked Then
            If Me.F499R2W2WagesNumericTextBox.Value > 0 And Me.F499R2W2TaxWithheldNumericTextBox.Value = 0 Then
                ErrorFound += 1
                ErrorMessage = GetTextLanguage("Your must include the Income Tax Withheld.", "Debe incluir la Contribución Retenida.")
            End If
        End If
        ' IEL only: withheld and reimbursed expenses must each be below total wages; e.g. total
        ' wages 20000 with withheld 20000 fails, because the test is greater-or-equal.
        If MyHostType = ReturnType.IEL Then
            If Me.F499R2W2TaxWithheldNumericTextBox.Value >= Me.TotalWages.Value Then
                ErrorFound += 1
                ErrorMessage = GetTextLanguage("Your Income Tax Withheld can not be greater than Total Wages!", "La Contribucion Retenida no puede ser mayor o igual que el Total de Sueldo.")
            End If
            Me.CEGerror.SetError(Me.F499R2W2TaxWithheldNumericTextBox, ErrorMessage)

            ErrorMessage = ""
            If Me.F499R2W2ReimbursedExpensesNumericTextBox.Value >= Me.TotalWages.Value Then
                ErrorFound += 1
                ErrorMessage = GetTextLanguage("The Reimbursed expenses can not be greater than Total wages.", "Los gastos reembolsados no pueden ser mayor al Total de sueldo.")
            End If
            Me.CEGerror.SetError(Me.F499R2W2ReimbursedExpensesNumericTextBox, ErrorMessage)

            ErrorMessage = ""
        Else
            ' Other hosts show only the withholding-required message here.
            Me.CEGerror.SetError(Me.F499R2W2TaxWithheldNumericTextBox, ErrorMessage)
            ErrorMessage = ""
        End If
        ' A retirement fund above total wages is counted; an equal amount passes this test.
        If Me.F499R2W2RetirementFundNumericTextBox.Value > Me.TotalWages.Value Then
            ErrorFound += 1
            ErrorMessage = GetTextLanguage("Your Retirement Fund can not be greater or equal than Total Wages!", "El fondo de retiro no puede ser mayor o igual al Total de sueldo.")
        End If
        Me.CEGerror.SetError(Me.F499R2W2RetirementFundNumericTextBox, ErrorMessage)

        ErrorMessage = ""

        ' When both retirement fund and CODA contributions are present, both boxes are zeroed and
        ' written to the bound row, and validation stops with False so the user sees the cleared
        ' values.
        If Me.F499R2W2RetirementFundNumericTextBox.Value > 0 And Me.F499R2W2ContCODAPlansNumericTextBox.Value > 0 Then
            ErrorFound += 1
            MsgBox(GetTextLanguage("If you include an amount on Cont CODA Plans you can NOT have Retirement Fund.", "Si usted entró cantidad en Aportaciones a Planes Cualific. NO puede incluir Fondo de Retiro."), MsgBoxStyle.Exclamation, GetTextLanguage("Warning", "Aviso al Usuario"))
            Me.F499R2W2RetirementFundNumericTextBox.Text = 0
            Me.F499R2W2ContCODAPlansNumericTextBox.Text = 0
            ' The zeros are written to the row: under Mono EndEdit takes nothing set in code.
            Me.F499R2W2RetirementFundNumericTextBox.DataBindings("Text").WriteValue()
            Me.F499R2W2ContCODAPlansNumericTextBox.DataBindings("Text").WriteValue()
            Return False
        ElseIf Me.F499R2W2RetirementFundNumericTextBox.Value > Me.TotalWages.Value Then
            MsgBox(GetTextLanguage("Your Retirement Fund can not be greater or equal than Total Wages, Commissions, Allowances and Tips!", "El Fondo de Retiro no puede ser mayor o igual que el Total de Sueldos, Comisiones, Concesiones y Propinas!"), MsgBoxStyle.Exclamation, GetTextLanguage("Warning", "Aviso al Usuario"))
            Me.F499R2W2RetirementFundNumericTextBox.Text = 0
            Me.F499R2W2ContCODAPlansNumericTextBox.Text = 0
            Me.F499R2W2RetirementFundNumericTextBox.DataBindings("Text").WriteValue()
            Me.F499R2W2ContCODAPlansNumericTextBox.DataBindings("Text").WriteValue()
            Return False

        End If

        ' CODA contributions are capped at 11000.
        If Me.F499R2W2ContCODAPlansNumericTextBox.Value > 11000 Then
            ErrorFound += 1
            ErrorMessage = GetTextLanguage("The amount in CODA Plans can NOT be greater than $11,000!", "La cantidad de Planes Cualific. no puede ser mayor a $11,000!")
        End If
        Me.CEGerror.SetError(Me.F499R2W2ContCODAPlansNumericTextBox, ErrorMessage)

        ErrorMessage = ""
        ' Social Security wages may not exceed MaxSocialSecurity; when that passes, wages are
        ' required once more across total and Social Security wages.
        If Me.F499R2W2SocSecWagesNumericTextBox.Value > dtDsTblBasicInfo.MaxSocialSecurity Then
            ErrorFound += 1
            ErrorMessage = String.Format(GetTextLanguage("The amount in Social Security Wages is higher than the {0:C} allowed.", "La cantidad en sueldo se seguro social es mayor de los {0:C} permitidos."), dtDsTblBasicInfo.MaxSocialSecurity)
        ElseIf Me.TotalWages.Value + Me.F499R2W2SocSecWagesNumericTextBox.Value <= 0 Then
            ErrorFound += 1
            ErrorMessage = GetTextLanguage("Please include the wages information.", "Favor de incluir la información de sueldo.")
        End If
        Me.CEGerror.SetError(Me.F499R2W2SocSecWagesNumericTextBox, ErrorMessage)

        ErrorMessage = ""
        ' Social Security tax withheld is limited by MaxSocSecTaxWith from the same row.
        If Me.F499R2W2SocSecTaxWithheldNumericTextBox.Value > dtDsTblBasicInfo.MaxSocSecTaxWith Then
            ErrorFound += 1
            ErrorMessage = String.Format(GetTextLanguage("The amount in Social Security Tax Withheld is higher than the {0:C} allowed.", "La cantidad de seguro social retenido es mayor de los {0:C} permitidos."), dtDsTblBasicInfo.MaxSocSecTaxWith)
        End If
        Me.CEGerror.SetError(Me.F499R2W2SocSecTaxWithheldNumericTextBox, ErrorMessage)

        ErrorMessage = ""
        ' Medicare tax withheld is compared with MaxSocialSecurity.
        If Me.F499R2W2MedTaxWithheldNumericTextBox.Value > dtDsTblBasicInfo.MaxSocialSecurity Then
            ErrorFound += 1
            ErrorMessage = String.Format(GetTextLanguage("The amount in Social Security Tips is higher than the {0:C} allowed.", "La cantidad de propinas de seguro social es mayor de los {0:C} permitidos."), dtDsTblBasicInfo.MaxSocialSecurity)
        End If
        Me.CEGerror.SetError(Me.F499R2W2MedTaxWithheldNumericTextBox, ErrorMessage)

        ErrorMessage = ""
        ' E.g. Social Security wages 30000 plus tips 2000 gives 32000, so Medicare wages and tips
        ' must be at least 32000.
        Dim SocialSecurity As Decimal = Me.F499R2W2SocSecWagesNumericTextBox.Value + Me.F499R2W2SocSecTipsNumericTextBox1.Value
        If Me.F499R2W2MedWagesTipsNumericTextBox.Value < SocialSecurity Then
            ErrorFound += 1
            ErrorMessage = String.Format(GetTextLanguage("The amount in Medicare Wages and Tips must be equal or greater than to the sum of the amount in Social Security Wages and the amount in Social Security Tips ({0:C}).", "La cantidad de sueldo y propinas de Medicare debe ser mayor o igual a la suma de ueldos y propinas de Seguro Social."), SocialSecurity)
        End If
        Me.CEGerror.SetError(Me.F499R2W2MedWagesTipsNumericTextBox, ErrorMessage)

        ErrorMessage = ""
        ' The sum is also limited by MaxSocialSecurity; its message is set on the Social Security
        ' wages box again and replaces whatever the wage-limit check put there.
        If Me.F499R2W2SocSecWagesNumericTextBox.Value + Me.F499R2W2SocSecTipsNumericTextBox1.Value > dtDsTblBasicInfo.MaxSocialSecurity Then
            ErrorFound += 1
            ErrorMessage = String.Format(GetTextLanguage("The sum of Social Security Wages and Social Security Tips must not exceed the {0:C} allowed.", "La suma de sueldo y propinas del Seguro Social no debe exeder los {0:C} permitidos."), dtDsTblBasicInfo.MaxSocialSecurity)
        End If
        Me.CEGerror.SetError(Me.F499R2W2SocSecWagesNumericTextBox, ErrorMessage)

        ErrorMessage = ""
        ' ErrorFound is an Integer; any non-zero count converts to True and fails validation.
        If ErrorFound Then
            Return False
        Else
            Return True
        End If

    End Function

    ''' <summary>
    ''' Decides whether the form may close. It asks to save only when Utilities.DataRowChanged
    ''' reports a bound row changed and a row is still new or in edit. Yes saves and raises
    ''' OnSaveData, No cancels pending edits on both binding sources, and Cancel or a failed save
    ''' returns False.
    ''' </summary>
    Public Function CloseForm() As Boolean
        Dim rowView As DataRowView = CType(TblF499R2W2BindingSource.Current, System.Data.DataRowView)
        Dim rowView1 As DataRowView
        Dim saveChanges As Boolean = False

        rowView1 = CType(TblEmployeesBindingSource.Current, System.Data.DataRowView)
        If (Utilities.DataRowChanged(rowView.Row) Or Utilities.DataRowChanged(rowView1.Row)) And _
            (rowView.IsNew Or rowView.IsEdit Or rowView1.IsNew Or rowView1.IsEdit) Then

            '' Do we need to save?
            Select Case MsgBox(GetTextLanguage("Do you wish to save changes made?", "¿Desea guardar los cambios?"), MsgBoxStyle.Question + MsgBoxStyle.YesNoCancel, My.Settings.MsgBoxTitle)
                Case MsgBoxResult.Yes
                    If Not SaveData() Then
                        Return False
                    Else
                        RaiseEvent OnSaveData()
                    End If
                Case MsgBoxResult.No
                    Me.TblF499R2W2BindingSource.CancelEdit()
                    Me.TblEmployeesBindingSource.CancelEdit()
                Case MsgBoxResult.Cancel
                    Return False
            End Select

        End If

        Return True
    End Function

#End Region

#Region "Calculations"

    ''' <summary>
    ''' Recomputes total wages after any of the four components, or the total itself, is validated.
    ''' </summary>
    Private Sub ComputeForm_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles F499R2W2WagesNumericTextBox.Validated, F499R2W2CommissionsNumericTextBox.Validated, F499R2W2AllowancesNumericTextBox.Validated, F499R2W2TipsNumericTextBox.Validated, TotalWages.Validated
        ComputeForm()

    End Sub

    ''' <summary>
    ''' Total wages is the sum of wages, tips, allowances and commissions read from the bound
    ''' statement row, not from the boxes; e.g. 20000 + 500 + 1000 + 2500 = 24000. The wage checks
    ''' in ValidateData compare against this control.
    ''' </summary>
    Private Sub ComputeForm()
        Dim rowView As DataRowView = CType(Me.TblF499R2W2BindingSource.Current, System.Data.DataRowView)
        Dim thedsClientDataRow As dsClientData.tblF499R2W2Row = CType(rowView.Row, dsClientData.tblF499R2W2Row)

        With thedsClientDataRow
            '' TOTAL WAGES
            Me.TotalWages.Value = .F499R2W2Wages + .F499R2W2Tips + .F499R2W2Allowances + .F499R2W2Commissions

        End With
    End Sub

#End Region

#Region "Handle language ENG / SPA"

    ''' <summary>
    ''' Only Spanish headings are set here; the English ones are the designer's.
    ''' </summary>
    Private Sub ChangeLanguage()
        If Not ENGLanguage Then
            Me.CollapsablePanel1.HeaderText = "Información Basica del Empleado"
            Me.CollapsablePanel2.HeaderText = "Información de Comprobante de Retención"
            Me.lblHAC.Text = "INFORMACION PARA EL DEPARTAMENTO DE HACIENDA"
            Me.lblSSA.Text = "INFORMACION PARA EL SEGURO SOCIAL"
        End If
    End Sub

    ''' <summary>
    ''' Each bilingual message goes through this choice based on ENGLanguage.
    ''' </summary>
    Private Function GetTextLanguage(ByVal parEnglishText As String, ByVal parSpanishText As String) As String
        If ENGLanguage Then
            Return parEnglishText
        Else
            Return parSpanishText
        End If
    End Function


#End Region

#Region "Local Validations"

    ''' <summary>
    ''' Accepts any text IsDate can parse, up to 12/31/2011, with no lower bound; the result is a
    ''' Boolean returned as Object, which callers test in If.
    ''' </summary>
    Private Function ValidDate(ByVal theDate As String)
        Dim MaxDate As Date = #12/31/2011#

        If IsDate(theDate) Then
            Dim FormDate As Date = CDate(theDate)
            If FormDate > MaxDate Then
                Return False
            Else
                Return True
            End If
        Else
            Return False
        End If

    End Function


    ''' <summary>
    ''' True unless either Utilities test flags the value; the caller checks the length.
    ''' </summary>
    Private Function ValidSSN(ByVal SSN As String) As Boolean

        ' Test for nine repetitive or consecutive numbers
        If Utilities.IsRepetitiveNumber(SSN, 9) Or Utilities.IsConsecutiveNumber(SSN, 9) Then
            Return False
        End If
        Return True
    End Function

    Private Function ValidZipCode(ByVal Zip As String) As Boolean
        Dim numChar As Integer = Zip.Length
        ' Mid is 1-based, so the loop visits each character and any non-digit fails; an empty
        ' string skips the loop and passes.
        For counter As Integer = 1 To numChar
            If Not IsNumeric(Mid(Zip, counter, 1)) Then
                Return False
            End If
        Next
        ' Digit-only values that repeat one digit or run in simple sequence, in 5- or 9-digit
        ' form, are rejected.
        Select Case Zip
            Case "11111", "22222", "33333", "44444", "55555", "66666", "77777", "88888", "99999", "00000", "12345", _
                 "111111111", "222222222", "333333333", "444444444", "555555555", "666666666", "777777777", "888888888", "999999999", "000000000", "123456789", "012345678"

                Return False
            Case Else
                Return True
        End Select
    End Function

    Private Function ValidState(ByVal State As String) As Boolean
        ' A digit in either of the first two positions fails; Mid past the end returns an empty
        ' string, which IsNumeric treats as not numeric.
        If IsNumeric(Mid(State, 1, 1)) Or IsNumeric(Mid(State, 2, 1)) Then
            Return False
        Else
            Return True
        End If
    End Function

#End Region

End Class
