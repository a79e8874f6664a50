Imports GarmeVel.PluginInterfaceIEL
Imports System.Math


Partial Public Class frmF499R2C_rev0911
    Inherits System.Windows.Forms.UserControl

    Dim MSGBoxIEL As String = "W2 & INFO 2011"

    Private ENGLanguage As Boolean = False

    Private Utilities As New VALRENO.Utilities.Functions
    Private PaySettings As New dsClientDataTableAdapters.tblPayrollSettingsTableAdapter
    Dim FormDeleted As Boolean = False

    Public Sub New(ByVal theTaxReturn As Object, ByVal F499R2cW2cID As Integer)
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

        'Save a copy of the TaxReturn object and the connection for easy access later
        theF499R2cW2cID = F499R2cW2cID
        TaxReturn = theTaxReturn
        ' MyHostType decides which return type TaxReturn is cast to. Passing a different type
        ' throws here. Connection and EntityID must be set in every branch because LoadData and
        ' the settings fill below use them.
        If MyHostType = ReturnType.ANNUAL Then
            Dim StatesTaxReturn As AnnualTaxReturn = CType(TaxReturn, AnnualTaxReturn)
            Connection = StatesTaxReturn.FileConnection
            EntityID = StatesTaxReturn.EntityID
            AddHandler MyHost1.OnEntitySelectedChanged, AddressOf HandleEntityChanges_Annual1
        ElseIf MyHostType = ReturnType.PARENT Then
            Dim PayrollReturn As PayrollTaxReturn = CType(TaxReturn, PayrollTaxReturn)
            Connection = PayrollReturn.FileConnection
            EntityID = PayrollReturn.EntityID
            AddHandler MyHost2.OnEntitySelectedChanged, AddressOf HandleEntityChanges

        Else

            Dim IelReturn As IELTaxReturn = CType(TaxReturn, IELTaxReturn)
            Connection = IelReturn.FileConnection
            EntityID = IelReturn.EntityID
            AddHandler MyHost3.OnEntitySelectedChanged, AddressOf HandleEntityChanges3
            ' ENGLanguage is set only for the IEL host; the other hosts keep False but never use
            ' it. The culture's language is compared, so "en-US" gets the English headers too.
            ENGLanguage = IIf(System.Globalization.CultureInfo.CurrentUICulture.TwoLetterISOLanguageName = "en", True, False)
        End If


        'Set the table adapter's connection so we go against the right file
        PaySettings.Connection = Connection

        'Load data into form (via form SQL functions or bindings)
        LoadData()

        'FILL DATA FROM PAYROLL SETTINGS (TIN, DEIN, STATE,....)
        PaySettings.Fill(DsClientData.tblPayrollSettings, EntityID)


        'Set the fonts and colors they've chosen
        Me.Font = My.Settings.DefaultFont
        Me.ForeColor = My.Settings.DefaultForeColor
        Me.BackColor = My.Settings.DefaultBackgroundColor

        'Set these specifically as the collapsable panel does not inherit these colors
        If MyHostType = ReturnType.IEL Then
            ' The IEL host sets only the heading font, not the heading colors, and hides the
            ' signature fields and the duplicate-correction option.
            CollapsablePanel1.HeadingFont = My.Settings.DefaultHeaderFont
            CollapsablePanel2.HeadingFont = My.Settings.DefaultHeaderFont
            CustomPanel3.Visible = False
            Label27.Visible = False
            Label28.Visible = False
            SignatureTitleTextBox.Visible = False
            SignatureDateTextBox.Visible = False
            btnSignatureDate.Visible = False
            OperationCloseDateCorrTextBox.ReadOnly = True
            ' In the IEL host the corrected pay year is filled in here rather than entered by the
            ' user.
            PayYearCorrTextBox.Text = "2011"
            Label42.Visible = False
            CorrDupCheckBox.Visible = False
            If ENGLanguage = False Then
                CollapsablePanel1.HeaderText = "Información Básica"
                CollapsablePanel2.HeaderText = "Comprobante de Retención"

            End If

        Else
            CollapsablePanel1.HeadingBackColor = My.Settings.DefaultHeaderBackgroundColor
            CollapsablePanel1.HeadingFont = My.Settings.DefaultHeaderFont
            CollapsablePanel1.HeadingForeColor = My.Settings.DefaultHeaderForeColor
            CollapsablePanel2.HeadingBackColor = My.Settings.DefaultHeaderBackgroundColor
            CollapsablePanel2.HeadingFont = My.Settings.DefaultHeaderFont
            CollapsablePanel2.HeadingForeColor = My.Settings.DefaultHeaderForeColor
            CollapsablePanel3.HeadingBackColor = My.Settings.DefaultHeaderBackgroundColor
            CollapsablePanel3.HeadingFont = My.Settings.DefaultHeaderFont
            CollapsablePanel3.HeadingForeColor = My.Settings.DefaultHeaderForeColor
        End If

    End Sub


    Private Sub frmF499R2C_rev0911_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Validating
        ' A deleted form skips the close prompt, so removing it doesn't ask to save a record that
        ' no longer exists.
        If FormDeleted Then Exit Sub

        If Not CloseForm() Then
            ' Cancelling Validating keeps focus on this control until CloseForm agrees to close.
            e.Cancel = True
        End If


    End Sub

    Public Sub ReloadData(ByVal FormID As Integer)
        'Called from the MDI form to reload this tax form when selected from the Form Library
        theF499R2cW2cID = FormID
        ' Only the form ID changes here; the connection and entity stay the ones chosen in the
        ' constructor.
        LoadData()
    End Sub

    Private Sub LoadData()
        'Loads (or reloads) all the data from the screen (called at load and after a save changes)
        Try

            ' The connection is set again on every load so a later ReloadData call still reads
            ' from this return's file.
            tblF499R2cW2cTableAdapter.Connection = Connection
            tblF499R2cW2cTableAdapter.Fill(DsClientData.tblF499R2cW2c, theF499R2cW2cID)

            ' If the ID matches no row, Current is Nothing and this cast throws. MyErrorHandler
            ' then takes it, btnDelete keeps its previous state and ComputeForm is skipped.
            Dim TheRow As dsClientData.tblF499R2cW2cRow = CType(CType(tblF499R2cW2cBindingSource.Current, DataRowView).Row, dsClientData.tblF499R2cW2cRow)
            ' This runs on every load, so switching to another form through ReloadData resets the
            ' delete button for that form.
            If TheRow.EFiled Then
                'Can't delete electronically filed forms
                btnDelete.Enabled = False
            Else
                btnDelete.Enabled = True
            End If

            'Recompute the form
            ComputeForm()


        Catch ex As Exception
            MyErrorHandler(ex)
        End Try

    End Sub
End Class
