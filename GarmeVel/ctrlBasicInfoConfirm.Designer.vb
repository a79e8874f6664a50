<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ctrlBasicInfoConfirm
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ctrlBasicInfoConfirm))
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.optChooseForm = New System.Windows.Forms.GroupBox()
        Me.rbBoth = New System.Windows.Forms.RadioButton()
        Me.rb480s = New System.Windows.Forms.RadioButton()
        Me.rbW2 = New System.Windows.Forms.RadioButton()
        Me.VALRENOError = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PINSocSec = New System.Windows.Forms.TextBox()
        Me.TblBasicInfoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsEntityInfo = New GarmeVel.dsEntityInfo()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.SpecialistNumber = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.txtCompanyType = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.PreparerCodeTMP = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.EmployerCodeTMP = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtContactPhoneTMP = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.ContactPerson = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtOperClosingDateTMP = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtCompanyPhoneTMP = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtCompanyZipCodeTMP = New System.Windows.Forms.TextBox()
        Me.CompanyState = New System.Windows.Forms.TextBox()
        Me.CompanyAddress2 = New System.Windows.Forms.TextBox()
        Me.CompanyAddress1 = New System.Windows.Forms.TextBox()
        Me.CompanyIDNumber = New System.Windows.Forms.TextBox()
        Me.CompanyName = New System.Windows.Forms.TextBox()
        Me.CompanyCity = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TblBasicInfoTableAdapter = New GarmeVel.dsEntityInfoTableAdapters.tblBasicInfoTableAdapter()
        Me.optChooseForm.SuspendLayout()
        CType(Me.VALRENOError, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.TblBasicInfoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsEntityInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label18
        '
        Me.Label18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label18, "Label18")
        Me.Label18.Name = "Label18"
        '
        'Label17
        '
        resources.ApplyResources(Me.Label17, "Label17")
        Me.Label17.Name = "Label17"
        '
        'optChooseForm
        '
        Me.optChooseForm.Controls.Add(Me.rbBoth)
        Me.optChooseForm.Controls.Add(Me.rb480s)
        Me.optChooseForm.Controls.Add(Me.rbW2)
        resources.ApplyResources(Me.optChooseForm, "optChooseForm")
        Me.optChooseForm.Name = "optChooseForm"
        Me.optChooseForm.TabStop = False
        Me.optChooseForm.Tag = "2"
        '
        'rbBoth
        '
        resources.ApplyResources(Me.rbBoth, "rbBoth")
        Me.rbBoth.Name = "rbBoth"
        Me.rbBoth.UseVisualStyleBackColor = True
        '
        'rb480s
        '
        resources.ApplyResources(Me.rb480s, "rb480s")
        Me.rb480s.Name = "rb480s"
        Me.rb480s.UseVisualStyleBackColor = True
        '
        'rbW2
        '
        resources.ApplyResources(Me.rbW2, "rbW2")
        Me.rbW2.Name = "rbW2"
        Me.rbW2.UseVisualStyleBackColor = True
        '
        'VALRENOError
        '
        Me.VALRENOError.BlinkStyle = System.Windows.Forms.ErrorBlinkStyle.NeverBlink
        Me.VALRENOError.ContainerControl = Me
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.PINSocSec)
        Me.Panel1.Controls.Add(Me.Label16)
        Me.Panel1.Controls.Add(Me.SpecialistNumber)
        Me.Panel1.Controls.Add(Me.Label15)
        Me.Panel1.Controls.Add(Me.txtCompanyType)
        Me.Panel1.Controls.Add(Me.Label14)
        Me.Panel1.Controls.Add(Me.PreparerCodeTMP)
        Me.Panel1.Controls.Add(Me.Label13)
        Me.Panel1.Controls.Add(Me.EmployerCodeTMP)
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Controls.Add(Me.txtContactPhoneTMP)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.ContactPerson)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.txtOperClosingDateTMP)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.txtCompanyPhoneTMP)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.txtCompanyZipCodeTMP)
        Me.Panel1.Controls.Add(Me.CompanyState)
        Me.Panel1.Controls.Add(Me.CompanyAddress2)
        Me.Panel1.Controls.Add(Me.CompanyAddress1)
        Me.Panel1.Controls.Add(Me.CompanyIDNumber)
        Me.Panel1.Controls.Add(Me.CompanyName)
        Me.Panel1.Controls.Add(Me.CompanyCity)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label2)
        resources.ApplyResources(Me.Panel1, "Panel1")
        Me.Panel1.Name = "Panel1"
        '
        'PINSocSec
        '
        Me.PINSocSec.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.PINSocSec.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblBasicInfoBindingSource, "PINSocSec", True))
        resources.ApplyResources(Me.PINSocSec, "PINSocSec")
        Me.PINSocSec.Name = "PINSocSec"
        Me.PINSocSec.Tag = "Confirm"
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
        'Label16
        '
        resources.ApplyResources(Me.Label16, "Label16")
        Me.Label16.Name = "Label16"
        '
        'SpecialistNumber
        '
        Me.SpecialistNumber.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.SpecialistNumber.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblBasicInfoBindingSource, "SpecialistNumber", True))
        resources.ApplyResources(Me.SpecialistNumber, "SpecialistNumber")
        Me.SpecialistNumber.Name = "SpecialistNumber"
        Me.SpecialistNumber.Tag = "Confirm"
        '
        'Label15
        '
        resources.ApplyResources(Me.Label15, "Label15")
        Me.Label15.Name = "Label15"
        '
        'txtCompanyType
        '
        Me.txtCompanyType.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.txtCompanyType, "txtCompanyType")
        Me.txtCompanyType.Name = "txtCompanyType"
        Me.txtCompanyType.Tag = ""
        '
        'Label14
        '
        resources.ApplyResources(Me.Label14, "Label14")
        Me.Label14.Name = "Label14"
        '
        'PreparerCodeTMP
        '
        Me.PreparerCodeTMP.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.PreparerCodeTMP, "PreparerCodeTMP")
        Me.PreparerCodeTMP.Name = "PreparerCodeTMP"
        Me.PreparerCodeTMP.Tag = ""
        '
        'Label13
        '
        resources.ApplyResources(Me.Label13, "Label13")
        Me.Label13.Name = "Label13"
        '
        'EmployerCodeTMP
        '
        Me.EmployerCodeTMP.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.EmployerCodeTMP, "EmployerCodeTMP")
        Me.EmployerCodeTMP.Name = "EmployerCodeTMP"
        Me.EmployerCodeTMP.Tag = ""
        '
        'Label12
        '
        resources.ApplyResources(Me.Label12, "Label12")
        Me.Label12.Name = "Label12"
        '
        'txtContactPhoneTMP
        '
        Me.txtContactPhoneTMP.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.txtContactPhoneTMP, "txtContactPhoneTMP")
        Me.txtContactPhoneTMP.Name = "txtContactPhoneTMP"
        Me.txtContactPhoneTMP.Tag = ""
        '
        'Label11
        '
        resources.ApplyResources(Me.Label11, "Label11")
        Me.Label11.Name = "Label11"
        '
        'ContactPerson
        '
        Me.ContactPerson.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ContactPerson.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblBasicInfoBindingSource, "ContactPerson", True))
        resources.ApplyResources(Me.ContactPerson, "ContactPerson")
        Me.ContactPerson.Name = "ContactPerson"
        Me.ContactPerson.Tag = "Confirm"
        '
        'Label10
        '
        resources.ApplyResources(Me.Label10, "Label10")
        Me.Label10.Name = "Label10"
        '
        'txtOperClosingDateTMP
        '
        Me.txtOperClosingDateTMP.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtOperClosingDateTMP.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblBasicInfoBindingSource, "OperClosingDate", True))
        resources.ApplyResources(Me.txtOperClosingDateTMP, "txtOperClosingDateTMP")
        Me.txtOperClosingDateTMP.Name = "txtOperClosingDateTMP"
        Me.txtOperClosingDateTMP.Tag = ""
        '
        'Label9
        '
        resources.ApplyResources(Me.Label9, "Label9")
        Me.Label9.Name = "Label9"
        '
        'txtCompanyPhoneTMP
        '
        Me.txtCompanyPhoneTMP.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.txtCompanyPhoneTMP, "txtCompanyPhoneTMP")
        Me.txtCompanyPhoneTMP.Name = "txtCompanyPhoneTMP"
        Me.txtCompanyPhoneTMP.Tag = ""
        '
        'Label8
        '
        resources.ApplyResources(Me.Label8, "Label8")
        Me.Label8.Name = "Label8"
        '
        'txtCompanyZipCodeTMP
        '
        Me.txtCompanyZipCodeTMP.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtCompanyZipCodeTMP.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblBasicInfoBindingSource, "CompanyPostalZip", True))
        resources.ApplyResources(Me.txtCompanyZipCodeTMP, "txtCompanyZipCodeTMP")
        Me.txtCompanyZipCodeTMP.Name = "txtCompanyZipCodeTMP"
        Me.txtCompanyZipCodeTMP.Tag = ""
        '
        'CompanyState
        '
        Me.CompanyState.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CompanyState.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblBasicInfoBindingSource, "CompanyPostalState", True))
        resources.ApplyResources(Me.CompanyState, "CompanyState")
        Me.CompanyState.Name = "CompanyState"
        Me.CompanyState.Tag = "Confirm"
        '
        'CompanyAddress2
        '
        Me.CompanyAddress2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CompanyAddress2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblBasicInfoBindingSource, "CompanyPostalAddress2", True))
        resources.ApplyResources(Me.CompanyAddress2, "CompanyAddress2")
        Me.CompanyAddress2.Name = "CompanyAddress2"
        Me.CompanyAddress2.Tag = "Confirm"
        '
        'CompanyAddress1
        '
        Me.CompanyAddress1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CompanyAddress1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblBasicInfoBindingSource, "CompanyPostalAddress1", True))
        resources.ApplyResources(Me.CompanyAddress1, "CompanyAddress1")
        Me.CompanyAddress1.Name = "CompanyAddress1"
        Me.CompanyAddress1.Tag = "Confirm"
        '
        'CompanyIDNumber
        '
        Me.CompanyIDNumber.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CompanyIDNumber.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblBasicInfoBindingSource, "CompanyIDNumber", True))
        resources.ApplyResources(Me.CompanyIDNumber, "CompanyIDNumber")
        Me.CompanyIDNumber.Name = "CompanyIDNumber"
        Me.CompanyIDNumber.Tag = "Confirm"
        '
        'CompanyName
        '
        Me.CompanyName.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CompanyName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblBasicInfoBindingSource, "CompanyName", True))
        resources.ApplyResources(Me.CompanyName, "CompanyName")
        Me.CompanyName.Name = "CompanyName"
        Me.CompanyName.Tag = "Confirm"
        '
        'CompanyCity
        '
        Me.CompanyCity.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CompanyCity.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblBasicInfoBindingSource, "CompanyPostalCity", True))
        resources.ApplyResources(Me.CompanyCity, "CompanyCity")
        Me.CompanyCity.Name = "CompanyCity"
        Me.CompanyCity.Tag = "Confirm"
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.Name = "Label5"
        '
        'Label6
        '
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.Name = "Label6"
        '
        'Label7
        '
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.Name = "Label7"
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.Name = "Label4"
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
        'TblBasicInfoTableAdapter
        '
        Me.TblBasicInfoTableAdapter.ClearBeforeFill = True
        '
        'ctrlBasicInfoConfirm
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.optChooseForm)
        Me.Controls.Add(Me.Label1)
        Me.Name = "ctrlBasicInfoConfirm"
        resources.ApplyResources(Me, "$this")
        Me.optChooseForm.ResumeLayout(False)
        Me.optChooseForm.PerformLayout()
        CType(Me.VALRENOError, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.TblBasicInfoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsEntityInfo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents optChooseForm As System.Windows.Forms.GroupBox
    Friend WithEvents rbBoth As System.Windows.Forms.RadioButton
    Friend WithEvents rb480s As System.Windows.Forms.RadioButton
    Friend WithEvents rbW2 As System.Windows.Forms.RadioButton
    Friend WithEvents VALRENOError As System.Windows.Forms.ErrorProvider
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents PINSocSec As System.Windows.Forms.TextBox
    Friend WithEvents TblBasicInfoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsEntityInfo As GarmeVel.dsEntityInfo
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents SpecialistNumber As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents txtCompanyType As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents PreparerCodeTMP As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents EmployerCodeTMP As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtContactPhoneTMP As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents ContactPerson As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtOperClosingDateTMP As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtCompanyPhoneTMP As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtCompanyZipCodeTMP As System.Windows.Forms.TextBox
    Friend WithEvents CompanyState As System.Windows.Forms.TextBox
    Friend WithEvents CompanyAddress2 As System.Windows.Forms.TextBox
    Friend WithEvents CompanyAddress1 As System.Windows.Forms.TextBox
    Friend WithEvents CompanyIDNumber As System.Windows.Forms.TextBox
    Friend WithEvents CompanyName As System.Windows.Forms.TextBox
    Friend WithEvents CompanyCity As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TblBasicInfoTableAdapter As GarmeVel.dsEntityInfoTableAdapters.tblBasicInfoTableAdapter

End Class
