' Lets the user pick 480-series payee records of one form type that have no correction yet, then
' inserts an amended copy of each picked record. The constructor takes the file connection and
' entity from the host's return object, then loads the uncorrected rows into tblF4806X_NoCorr. The
' search box filters the grid through its binding source, and the select-all button ticks rows in
' that table. The add button copies each ticked row through the correction table adapter.
' GetTextLanguage picks the English or Spanish text for every message box and the progress window.
Imports VALRENO.Utilities

Public Class frmPayeeSelectCorr

    Private TaxReturn As Object
    Private Connection As OleDb.OleDbConnection
    Private EntityID As Integer
    ''' <summary>
    ''' Stays True for annual and parent hosts; the constructor sets it only for IEL hosts.
    ''' </summary>
    Private ENGLanguage As Boolean = True
    ''' <summary>
    ''' Flipped on each select-all click, so it does not follow boxes the user ticks by hand.
    ''' </summary>
    Private selectAllRecords As Boolean = False
    Private viewDetails As Boolean = False
    ''' <summary>
    ''' Kept so the details link knows which amount columns apply to this form type.
    ''' </summary>
    Private theFormType As String

    Public Sub New(ByVal theTaxReturn As Object, ByVal FormType As String)

        InitializeComponent()

        theFormType = FormType

        Me.TaxReturn = theTaxReturn

        ' Each host type stores its connection and entity on a different return class, so the
        ' object is cast to match MyHostType.
        If MyHostType = ReturnType.ANNUAL Then

            Dim AnnualTaxReturn As AnnualTaxReturn = theTaxReturn
            Connection = AnnualTaxReturn.FileConnection
            EntityID = AnnualTaxReturn.EntityID

        ElseIf MyHostType = ReturnType.PARENT Then

            Dim InformativeTaxReturn As InformativeTaxReturn = theTaxReturn
            Connection = InformativeTaxReturn.FileConnection
            EntityID = InformativeTaxReturn.EntityID

        Else

            Dim IELTaxReturn As IELTaxReturn = theTaxReturn
            Connection = IELTaxReturn.FileConnection
            EntityID = IELTaxReturn.EntityID
            ' A UI culture of the English language counts as English, so a specific culture such
            ' as "en-US" selects English too. Other host types never reach this line and always stay
            ' English.
            ENGLanguage = IIf(System.Globalization.CultureInfo.CurrentUICulture.TwoLetterISOLanguageName = "en", True, False)

        End If

        ' Fills the designer title with a letter for the form type, e.g. "3" gives "B". Any other
        ' type leaves the title as designed.
        Select Case FormType
            Case "2"

                Me.Text = String.Format(Me.Text, "A")

            Case "3"

                Me.Text = String.Format(Me.Text, "B")

            Case "5"

                Me.Text = String.Format(Me.Text, "C")

            Case "X"

                Me.Text = String.Format(Me.Text, "D")

        End Select

        Try


            ' Both adapters get the file's connection here, because the insert adapter is used
            ' later by btnAdd_Click. If Fill fails, the error is reported and the form still opens
            ' with an empty grid.
            Me.TblF4806XCTableAdapter.Connection = Me.Connection
            Me.TblF4806X_NoCorrTableAdapter.Connection = Me.Connection
            Me.TblF4806X_NoCorrTableAdapter.Fill(DsClientData.tblF4806X_NoCorr, Me.EntityID, FormType)


        Catch ex As Exception

            modUtilities.ErrorHandler(ex)

        End Try

        ' Only IEL hosts can be non-English, so only they get the Spanish prompt.
        If MyHostType = ReturnType.IEL AndAlso Not ENGLanguage Then

            EmployeeSearchTextBox.PromptedText = "Buscar"

        End If

    End Sub

    Private Sub EmployeeSearchTextBox_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles EmployeeSearchTextBox.KeyUp

        ' This table is only used to read column names for the filter; it holds no rows.
        Dim thePayeeDataTable As New dsClientData.tblF4806X_NoCorrDataTable
        Dim theSearch As String = Nothing

        ' Digit-only text matches social security numbers by prefix. For example, "123" gives
        ' "SocialSecurityNo LIKE '123*'". Other text matches names anywhere, so "Ana" gives "Name
        ' LIKE '*Ana*'". Empty text leaves theSearch as Nothing, which clears the filter.
        If EmployeeSearchTextBox.TextLength > 0 Then
            Dim SSN As Integer
            If Integer.TryParse(EmployeeSearchTextBox.Text, SSN) Then

                theSearch = thePayeeDataTable.SocialSecurityNoColumn.ColumnName & " LIKE '" & EmployeeSearchTextBox.Text & "*'"

            Else

                theSearch = thePayeeDataTable.NameColumn.ColumnName & " LIKE '*" & VALRENO.Utilities.Functions.EscapeLikeValue(EmployeeSearchTextBox.Text) & "*'"

            End If
        End If

        TblF4806X_NoCorrBindingSource.Filter = theSearch

    End Sub

    Private Sub btnCancel_Click( _
        ByVal sender As Object, _
        ByVal e As System.EventArgs) _
        Handles btnCancel.Click

        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()

    End Sub

    Private Sub btnSelectAll_Click( _
        ByVal sender As Object, _
        ByVal e As System.EventArgs) _
        Handles btnSelectAll.Click

        selectAllRecords = Not selectAllRecords

        ' Goes through every loaded row, including rows the search filter hides.
        For Each theRow As dsClientData.tblF4806X_NoCorrRow In DsClientData.tblF4806X_NoCorr

            theRow.Selected = selectAllRecords

        Next

    End Sub


    Private Sub btnAdd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAdd.Click

        ' Mono leaves the last ticked box in the grid's edit: commit it to the row first.
        Me.TblPayeesDataGridView.EndEdit() : Me.TblF4806X_NoCorrBindingSource.EndEdit()

        ' Reads the ticked rows from the table itself, so ticked rows hidden by the filter are
        ' included too.
        Dim theSelectedRows As dsClientData.tblF4806X_NoCorrRow() = Me.DsClientData.tblF4806X_NoCorr.Select("Selected=True")

        If theSelectedRows.Length = 0 Then

            MsgBox(GetTextLanguage("You have no 480s selected for correction.", "Debe seleccionar una 480 a enmendar."), MsgBoxStyle.Information, My.Settings.MsgBoxTitle)

        Else

            If MsgBox(GetTextLanguage("Do you wish to create a amended form for the selected 480's?", "¿Esta seguro que quiere crear una enmendada para las informativas seleccionadas?"), MsgBoxStyle.Question Or MsgBoxStyle.YesNo, My.Settings.MsgBoxTitle) = MsgBoxResult.Yes Then

                ' The bar runs from 0 to the number of rows in steps of 1. It advances before each
                ' insert, so it shows full as the last row is being written.
                Dim progress As New ProgressBar("Create 480 Corrections", 0, theSelectedRows.Length, 1)
                progress.progressDesc = GetTextLanguage("Creating corrections...Please Wait", "Creando correcciones. Espere...")
                progress.Show()

                For Each theRow As dsClientData.tblF4806X_NoCorrRow In theSelectedRows

                    progress.IncreaseProgress()

                    Try
                        With theRow
                            ' Copies the row's fields into a new correction record, with the
                            ' current short date as the last value.
                            Me.TblF4806XCTableAdapter.Insert4806Xc(.F4806XID, .F4806XType, .PayeeID, .Name, .SocialSecurityNo, .PayeeAddress1, .PayeeAddress2, .PayeeCity, .PayeeState, .PayeeZip, .AcctNumber, .F4806Paid01, .F4806Paid02, .F4806Paid03, .F4806Paid04, .F4806Paid05, .F4806Paid06, .F4806Paid07, .F4806Paid08, .F4806Paid09, .F4806Paid10, .F4806With01, .F4806With02, .F4806With03, .F4806With04, .F4806With05, .F4806With06, .F4806With07, .F4806With08, .F4806With09, .F4806With10, .ControlNumber, .TypeOfBusiness, .F4806DLine9D, .F4806DLine9C, .F4806DLine9B, .F4806DLine9A, .F4806DLine8D, .F4806DLine8C, .F4806DLine8B, .F4806DLine8A, .F4806Paid11, .F4806With11, Date.Now.ToShortDateString)
                        End With
                    Catch ex As Exception
                        ' Stops at the first failing row and leaves the dialog open. Rows inserted
                        ' before that row stay inserted.
                        modUtilities.ErrorHandler(ex)
                        progress.Close()
                        Exit Sub

                    End Try

                Next

                progress.Close()
                ' OK is returned only after every selected row was inserted.
                Me.DialogResult = Windows.Forms.DialogResult.OK
                Me.Close()

            End If

        End If

    End Sub
    Private Sub lnkViewDetails_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkViewDetails.LinkClicked
        ' The link text is set from the old flag value, before the flag is flipped.
        If Not viewDetails Then
            Me.lnkViewDetails.Text = "Hide Details"
        Else
            Me.lnkViewDetails.Text = "View Details"
        End If
        viewDetails = Not viewDetails
        PayeeAddress1DataGridViewTextBoxColumn.Visible = viewDetails
        PayeeAddress2DataGridViewTextBoxColumn.Visible = viewDetails
        PayeeCityDataGridViewTextBoxColumn.Visible = viewDetails
        PayeeStateDataGridViewTextBoxColumn.Visible = viewDetails
        PayeeZipDataGridViewTextBoxColumn.Visible = viewDetails
        BanckAccountIDDataGridViewTextBoxColumn.Visible = viewDetails
        F4806Paid01DataGridViewTextBoxColumn.Visible = viewDetails
        F4806Paid02DataGridViewTextBoxColumn.Visible = viewDetails
        F4806Paid03DataGridViewTextBoxColumn.Visible = viewDetails
        F4806Paid04DataGridViewTextBoxColumn.Visible = viewDetails
        F4806Paid05DataGridViewTextBoxColumn.Visible = viewDetails
        ' Columns shown per form type: "X" gets address, account and Paid01–05. "2" adds
        ' Paid06–09. "3" adds Paid06–09 and With01–09. "5" adds Paid10 and With10 on top of that.
        ' Paid11 and With11 are not toggled here.
        If theFormType <> "X" Then
            F4806Paid06DataGridViewTextBoxColumn.Visible = viewDetails
            F4806Paid07DataGridViewTextBoxColumn.Visible = viewDetails
            F4806Paid08DataGridViewTextBoxColumn.Visible = viewDetails
            F4806Paid09DataGridViewTextBoxColumn.Visible = viewDetails
            If theFormType <> "2" Then
                If theFormType = "5" Then
                    F4806Paid10DataGridViewTextBoxColumn.Visible = viewDetails
                End If
                F4806With01DataGridViewTextBoxColumn.Visible = viewDetails
                F4806With02DataGridViewTextBoxColumn.Visible = viewDetails
                F4806With03DataGridViewTextBoxColumn.Visible = viewDetails
                F4806With04DataGridViewTextBoxColumn.Visible = viewDetails
                F4806With05DataGridViewTextBoxColumn.Visible = viewDetails
                F4806With06DataGridViewTextBoxColumn.Visible = viewDetails
                F4806With07DataGridViewTextBoxColumn.Visible = viewDetails
                F4806With08DataGridViewTextBoxColumn.Visible = viewDetails
                F4806With09DataGridViewTextBoxColumn.Visible = viewDetails

                If theFormType = "5" Then
                    F4806With10DataGridViewTextBoxColumn.Visible = viewDetails
                End If
            End If

        End If
    End Sub

    ''' <summary>
    ''' Returns the English text unless the constructor found an IEL host running under a
    ''' non-English UI culture.
    ''' </summary>
    Private Function GetTextLanguage(ByVal parEnglishText As String, ByVal parSpanishText As String) As String

        If ENGLanguage Then

            Return parEnglishText

        Else

            Return parSpanishText

        End If

    End Function

End Class
