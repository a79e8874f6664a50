<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBasicInfoEdit
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmBasicInfoEdit))
        Me.VALRENOError = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.OperClosingDateTMP = New System.Windows.Forms.TextBox()
        Me.TblBasicInfoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsEntityInfo = New GarmeVel.dsEntityInfo()
        Me.PreparerCodeTMP = New System.Windows.Forms.TextBox()
        Me.EmployerCodeTMP = New System.Windows.Forms.TextBox()
        Me.PINSocSec = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.SpecialistNumber = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.CompanyTypeofBusinessText = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ContactPhone = New System.Windows.Forms.MaskedTextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.ContactPerson = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.CompanyPhone = New System.Windows.Forms.MaskedTextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.CompanyState = New System.Windows.Forms.TextBox()
        Me.CompanyCity = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CompanyAddress1 = New System.Windows.Forms.TextBox()
        Me.lblAddress = New System.Windows.Forms.Label()
        Me.CompanyIDNumber = New System.Windows.Forms.TextBox()
        Me.lblSSN = New System.Windows.Forms.Label()
        Me.CompanyName = New System.Windows.Forms.TextBox()
        Me.lblName = New System.Windows.Forms.Label()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnContinue = New System.Windows.Forms.Button()
        Me.Menu_SPA = New System.Windows.Forms.MenuStrip()
        Me.ArchivoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuClose = New System.Windows.Forms.ToolStripMenuItem()
        Me.UtilidadesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_EditInfo = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Refresh = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.CompanyAddress2 = New System.Windows.Forms.TextBox()
        Me.CompanyZipCode = New System.Windows.Forms.MaskedTextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TblBasicInfoTableAdapter = New GarmeVel.dsEntityInfoTableAdapters.tblBasicInfoTableAdapter()
        CType(Me.VALRENOError, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblBasicInfoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsEntityInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Menu_SPA.SuspendLayout()
        Me.SuspendLayout()
        '
        'VALRENOError
        '
        Me.VALRENOError.BlinkStyle = System.Windows.Forms.ErrorBlinkStyle.NeverBlink
        Me.VALRENOError.ContainerControl = Me
        '
        'OperClosingDateTMP
        '
        Me.OperClosingDateTMP.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblBasicInfoBindingSource, "OperClosingDate", True))
        resources.ApplyResources(Me.OperClosingDateTMP, "OperClosingDateTMP")
        Me.OperClosingDateTMP.Name = "OperClosingDateTMP"
        Me.OperClosingDateTMP.ReadOnly = True
        Me.OperClosingDateTMP.Tag = ""
        '
        'TblBasicInfoBindingSource
        '
        Me.TblBasicInfoBindingSource.DataMember = "tblBasicInfo"
        Me.TblBasicInfoBindingSource.DataSource = Me.DsEntityInfo
        '
        'DsEntityInfo
        '
        Me.DsEntityInfo.DataSetName = "dsEntityInfo"
        Me.DsEntityInfo.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PreparerCodeTMP
        '
        resources.ApplyResources(Me.PreparerCodeTMP, "PreparerCodeTMP")
        Me.PreparerCodeTMP.Name = "PreparerCodeTMP"
        Me.PreparerCodeTMP.ReadOnly = True
        Me.PreparerCodeTMP.Tag = ""
        '
        'EmployerCodeTMP
        '
        resources.ApplyResources(Me.EmployerCodeTMP, "EmployerCodeTMP")
        Me.EmployerCodeTMP.Name = "EmployerCodeTMP"
        Me.EmployerCodeTMP.ReadOnly = True
        Me.EmployerCodeTMP.Tag = ""
        '
        'PINSocSec
        '
        Me.PINSocSec.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblBasicInfoBindingSource, "PINSocSec", True))
        resources.ApplyResources(Me.PINSocSec, "PINSocSec")
        Me.PINSocSec.Name = "PINSocSec"
        Me.PINSocSec.Tag = ""
        '
        'Label11
        '
        resources.ApplyResources(Me.Label11, "Label11")
        Me.Label11.Name = "Label11"
        '
        'SpecialistNumber
        '
        Me.SpecialistNumber.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblBasicInfoBindingSource, "SpecialistNumber", True))
        resources.ApplyResources(Me.SpecialistNumber, "SpecialistNumber")
        Me.SpecialistNumber.Name = "SpecialistNumber"
        Me.SpecialistNumber.Tag = ""
        '
        'Label10
        '
        resources.ApplyResources(Me.Label10, "Label10")
        Me.Label10.Name = "Label10"
        '
        'CompanyTypeofBusinessText
        '
        resources.ApplyResources(Me.CompanyTypeofBusinessText, "CompanyTypeofBusinessText")
        Me.CompanyTypeofBusinessText.Name = "CompanyTypeofBusinessText"
        Me.CompanyTypeofBusinessText.ReadOnly = True
        Me.CompanyTypeofBusinessText.Tag = ""
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.Name = "Label5"
        '
        'ContactPhone
        '
        Me.ContactPhone.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblBasicInfoBindingSource, "ContactPhone", True))
        resources.ApplyResources(Me.ContactPhone, "ContactPhone")
        Me.ContactPhone.Name = "ContactPhone"
        Me.ContactPhone.Tag = ""
        Me.ContactPhone.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        Me.ContactPhone.ValidatingType = GetType(Integer)
        '
        'Label9
        '
        resources.ApplyResources(Me.Label9, "Label9")
        Me.Label9.Name = "Label9"
        '
        'ContactPerson
        '
        Me.ContactPerson.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblBasicInfoBindingSource, "ContactPerson", True))
        resources.ApplyResources(Me.ContactPerson, "ContactPerson")
        Me.ContactPerson.Name = "ContactPerson"
        Me.ContactPerson.Tag = ""
        '
        'Label8
        '
        resources.ApplyResources(Me.Label8, "Label8")
        Me.Label8.Name = "Label8"
        '
        'Label7
        '
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.Name = "Label7"
        '
        'CompanyPhone
        '
        Me.CompanyPhone.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblBasicInfoBindingSource, "PhoneNumber", True))
        resources.ApplyResources(Me.CompanyPhone, "CompanyPhone")
        Me.CompanyPhone.Name = "CompanyPhone"
        Me.CompanyPhone.Tag = ""
        Me.CompanyPhone.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        Me.CompanyPhone.ValidatingType = GetType(Integer)
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.Name = "Label4"
        '
        'CompanyState
        '
        Me.CompanyState.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblBasicInfoBindingSource, "CompanyPostalState", True))
        resources.ApplyResources(Me.CompanyState, "CompanyState")
        Me.CompanyState.Name = "CompanyState"
        Me.CompanyState.Tag = ""
        '
        'CompanyCity
        '
        Me.CompanyCity.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblBasicInfoBindingSource, "CompanyPostalCity", True))
        resources.ApplyResources(Me.CompanyCity, "CompanyCity")
        Me.CompanyCity.Name = "CompanyCity"
        Me.CompanyCity.Tag = ""
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'CompanyAddress1
        '
        Me.CompanyAddress1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblBasicInfoBindingSource, "CompanyPostalAddress1", True))
        resources.ApplyResources(Me.CompanyAddress1, "CompanyAddress1")
        Me.CompanyAddress1.Name = "CompanyAddress1"
        Me.CompanyAddress1.Tag = ""
        '
        'lblAddress
        '
        resources.ApplyResources(Me.lblAddress, "lblAddress")
        Me.lblAddress.Name = "lblAddress"
        '
        'CompanyIDNumber
        '
        Me.CompanyIDNumber.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblBasicInfoBindingSource, "CompanyIDNumber", True))
        resources.ApplyResources(Me.CompanyIDNumber, "CompanyIDNumber")
        Me.CompanyIDNumber.Name = "CompanyIDNumber"
        Me.CompanyIDNumber.ReadOnly = True
        Me.CompanyIDNumber.Tag = ""
        '
        'lblSSN
        '
        resources.ApplyResources(Me.lblSSN, "lblSSN")
        Me.lblSSN.Name = "lblSSN"
        '
        'CompanyName
        '
        Me.CompanyName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblBasicInfoBindingSource, "CompanyName", True))
        resources.ApplyResources(Me.CompanyName, "CompanyName")
        Me.CompanyName.Name = "CompanyName"
        Me.CompanyName.ReadOnly = True
        Me.CompanyName.Tag = ""
        '
        'lblName
        '
        resources.ApplyResources(Me.lblName, "lblName")
        Me.lblName.Name = "lblName"
        '
        'btnCancel
        '
        Me.btnCancel.BackColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(105, Byte), Integer))
        resources.ApplyResources(Me.btnCancel, "btnCancel")
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'btnContinue
        '
        Me.btnContinue.BackColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(105, Byte), Integer))
        resources.ApplyResources(Me.btnContinue, "btnContinue")
        Me.btnContinue.Name = "btnContinue"
        Me.btnContinue.UseVisualStyleBackColor = False
        '
        'Menu_SPA
        '
        Me.Menu_SPA.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ArchivoToolStripMenuItem, Me.UtilidadesToolStripMenuItem})
        resources.ApplyResources(Me.Menu_SPA, "Menu_SPA")
        Me.Menu_SPA.Name = "Menu_SPA"
        '
        'ArchivoToolStripMenuItem
        '
        Me.ArchivoToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuClose})
        Me.ArchivoToolStripMenuItem.Name = "ArchivoToolStripMenuItem"
        resources.ApplyResources(Me.ArchivoToolStripMenuItem, "ArchivoToolStripMenuItem")
        '
        'MenuClose
        '
        Me.MenuClose.Name = "MenuClose"
        resources.ApplyResources(Me.MenuClose, "MenuClose")
        '
        'UtilidadesToolStripMenuItem
        '
        Me.UtilidadesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Menu_EditInfo, Me.Menu_Refresh})
        Me.UtilidadesToolStripMenuItem.Name = "UtilidadesToolStripMenuItem"
        resources.ApplyResources(Me.UtilidadesToolStripMenuItem, "UtilidadesToolStripMenuItem")
        '
        'Menu_EditInfo
        '
        Me.Menu_EditInfo.Name = "Menu_EditInfo"
        resources.ApplyResources(Me.Menu_EditInfo, "Menu_EditInfo")
        '
        'Menu_Refresh
        '
        Me.Menu_Refresh.Name = "Menu_Refresh"
        resources.ApplyResources(Me.Menu_Refresh, "Menu_Refresh")
        '
        'Label6
        '
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.Name = "Label6"
        '
        'CompanyAddress2
        '
        Me.CompanyAddress2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblBasicInfoBindingSource, "CompanyPostalAddress2", True))
        resources.ApplyResources(Me.CompanyAddress2, "CompanyAddress2")
        Me.CompanyAddress2.Name = "CompanyAddress2"
        Me.CompanyAddress2.Tag = ""
        '
        'CompanyZipCode
        '
        Me.CompanyZipCode.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblBasicInfoBindingSource, "CompanyPostalZip", True))
        resources.ApplyResources(Me.CompanyZipCode, "CompanyZipCode")
        Me.CompanyZipCode.Name = "CompanyZipCode"
        Me.CompanyZipCode.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'Label12
        '
        resources.ApplyResources(Me.Label12, "Label12")
        Me.Label12.Name = "Label12"
        '
        'TblBasicInfoTableAdapter
        '
        Me.TblBasicInfoTableAdapter.ClearBeforeFill = True
        '
        'frmBasicInfoEdit
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.CompanyZipCode)
        Me.Controls.Add(Me.CompanyAddress2)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Menu_SPA)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnContinue)
        Me.Controls.Add(Me.OperClosingDateTMP)
        Me.Controls.Add(Me.PreparerCodeTMP)
        Me.Controls.Add(Me.EmployerCodeTMP)
        Me.Controls.Add(Me.PINSocSec)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.SpecialistNumber)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.CompanyTypeofBusinessText)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.ContactPhone)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.ContactPerson)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.CompanyPhone)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.CompanyState)
        Me.Controls.Add(Me.CompanyCity)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.CompanyAddress1)
        Me.Controls.Add(Me.lblAddress)
        Me.Controls.Add(Me.CompanyIDNumber)
        Me.Controls.Add(Me.lblSSN)
        Me.Controls.Add(Me.CompanyName)
        Me.Controls.Add(Me.lblName)
        Me.Name = "frmBasicInfoEdit"
        Me.ShowIcon = False
        CType(Me.VALRENOError, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblBasicInfoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsEntityInfo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Menu_SPA.ResumeLayout(False)
        Me.Menu_SPA.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents VALRENOError As System.Windows.Forms.ErrorProvider
    Friend WithEvents TblBasicInfoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsEntityInfo As GarmeVel.dsEntityInfo
    Friend WithEvents TblBasicInfoTableAdapter As GarmeVel.dsEntityInfoTableAdapters.tblBasicInfoTableAdapter
    Friend WithEvents OperClosingDateTMP As System.Windows.Forms.TextBox
    Friend WithEvents PreparerCodeTMP As System.Windows.Forms.TextBox
    Friend WithEvents EmployerCodeTMP As System.Windows.Forms.TextBox
    Friend WithEvents PINSocSec As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents SpecialistNumber As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents CompanyTypeofBusinessText As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ContactPhone As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents ContactPerson As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents CompanyPhone As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents CompanyState As System.Windows.Forms.TextBox
    Friend WithEvents CompanyCity As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CompanyAddress1 As System.Windows.Forms.TextBox
    Friend WithEvents lblAddress As System.Windows.Forms.Label
    Friend WithEvents CompanyIDNumber As System.Windows.Forms.TextBox
    Friend WithEvents lblSSN As System.Windows.Forms.Label
    Friend WithEvents CompanyName As System.Windows.Forms.TextBox
    Friend WithEvents lblName As System.Windows.Forms.Label
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnContinue As System.Windows.Forms.Button
    Friend WithEvents Menu_SPA As System.Windows.Forms.MenuStrip
    Friend WithEvents ArchivoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuClose As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UtilidadesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_EditInfo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Refresh As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents CompanyAddress2 As System.Windows.Forms.TextBox
    Friend WithEvents CompanyZipCode As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
End Class
