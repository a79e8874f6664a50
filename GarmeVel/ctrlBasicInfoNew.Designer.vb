<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ctrlBasicInfoNew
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ctrlBasicInfoNew))
        Me.rbNo = New System.Windows.Forms.RadioButton
        Me.VALRENOError = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.ContactPhone = New System.Windows.Forms.MaskedTextBox
        Me.TblBasicInfoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsEntityInfo = New GarmeVel.dsEntityInfo
        Me.rbYes = New System.Windows.Forms.RadioButton
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.PreparerCodeTMP = New System.Windows.Forms.ComboBox
        Me.PreparerCodeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label7 = New System.Windows.Forms.Label
        Me.EmployerCodeTMP = New System.Windows.Forms.ComboBox
        Me.EmployerCodeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PINSocSec = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.OperClosingDateTMP = New System.Windows.Forms.DateTimePicker
        Me.SpecialistNumber = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.CompanyTypeBox = New System.Windows.Forms.GroupBox
        Me.rb5Sucesion = New System.Windows.Forms.RadioButton
        Me.rb4Society = New System.Windows.Forms.RadioButton
        Me.rb2Others = New System.Windows.Forms.RadioButton
        Me.rb3Corp = New System.Windows.Forms.RadioButton
        Me.rb1Indiv = New System.Windows.Forms.RadioButton
        Me.rb6Government = New System.Windows.Forms.RadioButton
        Me.ContactPerson = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.lblOperClosingDate = New System.Windows.Forms.Label
        Me.optClosingBussInd = New System.Windows.Forms.GroupBox
        Me.CompanyPhone = New System.Windows.Forms.MaskedTextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.CompanyState = New System.Windows.Forms.TextBox
        Me.CompanyCity = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.CompanyAddress2 = New System.Windows.Forms.TextBox
        Me.CompanyAddress1 = New System.Windows.Forms.TextBox
        Me.lblAddress = New System.Windows.Forms.Label
        Me.CompanyIDNumber = New System.Windows.Forms.TextBox
        Me.lblSSN = New System.Windows.Forms.Label
        Me.CompanyName = New System.Windows.Forms.TextBox
        Me.lblName = New System.Windows.Forms.Label
        Me.CompanyZipCode = New System.Windows.Forms.MaskedTextBox
        Me.TblBasicInfoTableAdapter = New GarmeVel.dsEntityInfoTableAdapters.tblBasicInfoTableAdapter
        CType(Me.VALRENOError, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblBasicInfoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsEntityInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PreparerCodeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmployerCodeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CompanyTypeBox.SuspendLayout()
        Me.optClosingBussInd.SuspendLayout()
        Me.SuspendLayout()
        '
        'rbNo
        '
        resources.ApplyResources(Me.rbNo, "rbNo")
        Me.rbNo.Checked = True
        Me.rbNo.Name = "rbNo"
        Me.rbNo.TabStop = True
        Me.rbNo.UseVisualStyleBackColor = True
        '
        'VALRENOError
        '
        Me.VALRENOError.BlinkStyle = System.Windows.Forms.ErrorBlinkStyle.NeverBlink
        Me.VALRENOError.ContainerControl = Me
        '
        'ContactPhone
        '
        Me.ContactPhone.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblBasicInfoBindingSource, "ContactPhone", True))
        resources.ApplyResources(Me.ContactPhone, "ContactPhone")
        Me.ContactPhone.Name = "ContactPhone"
        Me.ContactPhone.Tag = "Data"
        Me.ContactPhone.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        Me.ContactPhone.ValidatingType = GetType(Integer)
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
        'rbYes
        '
        resources.ApplyResources(Me.rbYes, "rbYes")
        Me.rbYes.Name = "rbYes"
        Me.rbYes.UseVisualStyleBackColor = True
        '
        'Label9
        '
        resources.ApplyResources(Me.Label9, "Label9")
        Me.Label9.Name = "Label9"
        '
        'Label8
        '
        resources.ApplyResources(Me.Label8, "Label8")
        Me.Label8.Name = "Label8"
        '
        'PreparerCodeTMP
        '
        Me.PreparerCodeTMP.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.TblBasicInfoBindingSource, "PreparerCode", True))
        Me.PreparerCodeTMP.DataSource = Me.PreparerCodeBindingSource
        Me.PreparerCodeTMP.DisplayMember = "PreparerCodeDesc"
        Me.PreparerCodeTMP.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PreparerCodeTMP.FormattingEnabled = True
        resources.ApplyResources(Me.PreparerCodeTMP, "PreparerCodeTMP")
        Me.PreparerCodeTMP.Name = "PreparerCodeTMP"
        Me.PreparerCodeTMP.ValueMember = "PreparerCode"
        '
        'PreparerCodeBindingSource
        '
        Me.PreparerCodeBindingSource.DataMember = "PreparerCode"
        Me.PreparerCodeBindingSource.DataSource = Me.DsEntityInfo
        '
        'Label7
        '
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.Name = "Label7"
        '
        'EmployerCodeTMP
        '
        Me.EmployerCodeTMP.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.TblBasicInfoBindingSource, "EmployerCode", True))
        Me.EmployerCodeTMP.DataSource = Me.EmployerCodeBindingSource
        Me.EmployerCodeTMP.DisplayMember = "EmployerCodeDesc"
        Me.EmployerCodeTMP.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.EmployerCodeTMP.FormattingEnabled = True
        resources.ApplyResources(Me.EmployerCodeTMP, "EmployerCodeTMP")
        Me.EmployerCodeTMP.Name = "EmployerCodeTMP"
        Me.EmployerCodeTMP.ValueMember = "EmployerCode"
        '
        'EmployerCodeBindingSource
        '
        Me.EmployerCodeBindingSource.DataMember = "EmployerCode"
        Me.EmployerCodeBindingSource.DataSource = Me.DsEntityInfo
        '
        'PINSocSec
        '
        Me.PINSocSec.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.PINSocSec.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblBasicInfoBindingSource, "PINSocSec", True))
        resources.ApplyResources(Me.PINSocSec, "PINSocSec")
        Me.PINSocSec.Name = "PINSocSec"
        Me.PINSocSec.Tag = "Data"
        '
        'Label11
        '
        resources.ApplyResources(Me.Label11, "Label11")
        Me.Label11.Name = "Label11"
        '
        'OperClosingDateTMP
        '
        Me.OperClosingDateTMP.Checked = False
        Me.OperClosingDateTMP.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblBasicInfoBindingSource, "OperClosingDate", True))
        Me.OperClosingDateTMP.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        resources.ApplyResources(Me.OperClosingDateTMP, "OperClosingDateTMP")
        Me.OperClosingDateTMP.MaxDate = New Date(2011, 12, 31, 0, 0, 0, 0)
        Me.OperClosingDateTMP.MinDate = New Date(2011, 1, 1, 0, 0, 0, 0)
        Me.OperClosingDateTMP.Name = "OperClosingDateTMP"
        Me.OperClosingDateTMP.Value = New Date(2011, 12, 31, 0, 0, 0, 0)
        '
        'SpecialistNumber
        '
        Me.SpecialistNumber.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.SpecialistNumber.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblBasicInfoBindingSource, "SpecialistNumber", True))
        resources.ApplyResources(Me.SpecialistNumber, "SpecialistNumber")
        Me.SpecialistNumber.Name = "SpecialistNumber"
        Me.SpecialistNumber.Tag = "Data"
        '
        'Label10
        '
        resources.ApplyResources(Me.Label10, "Label10")
        Me.Label10.Name = "Label10"
        '
        'CompanyTypeBox
        '
        Me.CompanyTypeBox.Controls.Add(Me.rb5Sucesion)
        Me.CompanyTypeBox.Controls.Add(Me.rb4Society)
        Me.CompanyTypeBox.Controls.Add(Me.rb2Others)
        Me.CompanyTypeBox.Controls.Add(Me.rb3Corp)
        Me.CompanyTypeBox.Controls.Add(Me.rb1Indiv)
        Me.CompanyTypeBox.Controls.Add(Me.rb6Government)
        resources.ApplyResources(Me.CompanyTypeBox, "CompanyTypeBox")
        Me.CompanyTypeBox.Name = "CompanyTypeBox"
        Me.CompanyTypeBox.TabStop = False
        Me.CompanyTypeBox.Tag = "2"
        '
        'rb5Sucesion
        '
        resources.ApplyResources(Me.rb5Sucesion, "rb5Sucesion")
        Me.rb5Sucesion.Name = "rb5Sucesion"
        Me.rb5Sucesion.UseVisualStyleBackColor = True
        '
        'rb4Society
        '
        resources.ApplyResources(Me.rb4Society, "rb4Society")
        Me.rb4Society.Name = "rb4Society"
        Me.rb4Society.UseVisualStyleBackColor = True
        '
        'rb2Others
        '
        resources.ApplyResources(Me.rb2Others, "rb2Others")
        Me.rb2Others.Name = "rb2Others"
        Me.rb2Others.UseVisualStyleBackColor = True
        '
        'rb3Corp
        '
        resources.ApplyResources(Me.rb3Corp, "rb3Corp")
        Me.rb3Corp.Checked = True
        Me.rb3Corp.Name = "rb3Corp"
        Me.rb3Corp.TabStop = True
        Me.rb3Corp.UseVisualStyleBackColor = True
        '
        'rb1Indiv
        '
        resources.ApplyResources(Me.rb1Indiv, "rb1Indiv")
        Me.rb1Indiv.Name = "rb1Indiv"
        Me.rb1Indiv.UseVisualStyleBackColor = True
        '
        'rb6Government
        '
        resources.ApplyResources(Me.rb6Government, "rb6Government")
        Me.rb6Government.Name = "rb6Government"
        Me.rb6Government.UseVisualStyleBackColor = True
        '
        'ContactPerson
        '
        Me.ContactPerson.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ContactPerson.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblBasicInfoBindingSource, "ContactPerson", True))
        resources.ApplyResources(Me.ContactPerson, "ContactPerson")
        Me.ContactPerson.Name = "ContactPerson"
        Me.ContactPerson.Tag = "Data"
        '
        'Label6
        '
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.Name = "Label6"
        '
        'lblOperClosingDate
        '
        resources.ApplyResources(Me.lblOperClosingDate, "lblOperClosingDate")
        Me.lblOperClosingDate.Name = "lblOperClosingDate"
        '
        'optClosingBussInd
        '
        Me.optClosingBussInd.Controls.Add(Me.rbNo)
        Me.optClosingBussInd.Controls.Add(Me.rbYes)
        resources.ApplyResources(Me.optClosingBussInd, "optClosingBussInd")
        Me.optClosingBussInd.Name = "optClosingBussInd"
        Me.optClosingBussInd.TabStop = False
        Me.optClosingBussInd.Tag = "2"
        '
        'CompanyPhone
        '
        Me.CompanyPhone.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblBasicInfoBindingSource, "PhoneNumber", True))
        resources.ApplyResources(Me.CompanyPhone, "CompanyPhone")
        Me.CompanyPhone.Name = "CompanyPhone"
        Me.CompanyPhone.Tag = "Data"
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
        Me.CompanyState.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.CompanyState.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblBasicInfoBindingSource, "CompanyPostalState", True))
        resources.ApplyResources(Me.CompanyState, "CompanyState")
        Me.CompanyState.Name = "CompanyState"
        Me.CompanyState.Tag = "Data"
        '
        'CompanyCity
        '
        Me.CompanyCity.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.CompanyCity.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblBasicInfoBindingSource, "CompanyPostalCity", True))
        resources.ApplyResources(Me.CompanyCity, "CompanyCity")
        Me.CompanyCity.Name = "CompanyCity"
        Me.CompanyCity.Tag = "Data"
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
        'CompanyAddress2
        '
        Me.CompanyAddress2.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.CompanyAddress2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblBasicInfoBindingSource, "CompanyPostalAddress2", True))
        resources.ApplyResources(Me.CompanyAddress2, "CompanyAddress2")
        Me.CompanyAddress2.Name = "CompanyAddress2"
        Me.CompanyAddress2.Tag = "Data"
        '
        'CompanyAddress1
        '
        Me.CompanyAddress1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.CompanyAddress1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblBasicInfoBindingSource, "CompanyPostalAddress1", True))
        resources.ApplyResources(Me.CompanyAddress1, "CompanyAddress1")
        Me.CompanyAddress1.Name = "CompanyAddress1"
        Me.CompanyAddress1.Tag = "Data"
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
        Me.CompanyIDNumber.Tag = "Data"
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
        Me.CompanyName.Tag = "Data"
        '
        'lblName
        '
        resources.ApplyResources(Me.lblName, "lblName")
        Me.lblName.Name = "lblName"
        '
        'CompanyZipCode
        '
        Me.CompanyZipCode.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblBasicInfoBindingSource, "CompanyPostalZip", True))
        resources.ApplyResources(Me.CompanyZipCode, "CompanyZipCode")
        Me.CompanyZipCode.Name = "CompanyZipCode"
        Me.CompanyZipCode.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'TblBasicInfoTableAdapter
        '
        Me.TblBasicInfoTableAdapter.ClearBeforeFill = True
        '
        'ctrlBasicInfoNew
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.Controls.Add(Me.CompanyZipCode)
        Me.Controls.Add(Me.ContactPhone)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.PreparerCodeTMP)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.EmployerCodeTMP)
        Me.Controls.Add(Me.PINSocSec)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.OperClosingDateTMP)
        Me.Controls.Add(Me.SpecialistNumber)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.CompanyTypeBox)
        Me.Controls.Add(Me.ContactPerson)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.lblOperClosingDate)
        Me.Controls.Add(Me.optClosingBussInd)
        Me.Controls.Add(Me.CompanyPhone)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.CompanyState)
        Me.Controls.Add(Me.CompanyCity)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.CompanyAddress2)
        Me.Controls.Add(Me.CompanyAddress1)
        Me.Controls.Add(Me.lblAddress)
        Me.Controls.Add(Me.CompanyIDNumber)
        Me.Controls.Add(Me.lblSSN)
        Me.Controls.Add(Me.CompanyName)
        Me.Controls.Add(Me.lblName)
        Me.Name = "ctrlBasicInfoNew"
        resources.ApplyResources(Me, "$this")
        CType(Me.VALRENOError, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblBasicInfoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsEntityInfo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PreparerCodeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmployerCodeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CompanyTypeBox.ResumeLayout(False)
        Me.CompanyTypeBox.PerformLayout()
        Me.optClosingBussInd.ResumeLayout(False)
        Me.optClosingBussInd.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents rbNo As System.Windows.Forms.RadioButton
    Friend WithEvents VALRENOError As System.Windows.Forms.ErrorProvider
    Friend WithEvents ContactPhone As System.Windows.Forms.MaskedTextBox
    Friend WithEvents TblBasicInfoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsEntityInfo As GarmeVel.dsEntityInfo
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents PreparerCodeTMP As System.Windows.Forms.ComboBox
    Friend WithEvents PreparerCodeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents EmployerCodeTMP As System.Windows.Forms.ComboBox
    Friend WithEvents EmployerCodeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PINSocSec As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents OperClosingDateTMP As System.Windows.Forms.DateTimePicker
    Friend WithEvents SpecialistNumber As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents CompanyTypeBox As System.Windows.Forms.GroupBox
    Friend WithEvents rb5Sucesion As System.Windows.Forms.RadioButton
    Friend WithEvents rb4Society As System.Windows.Forms.RadioButton
    Friend WithEvents rb2Others As System.Windows.Forms.RadioButton
    Friend WithEvents rb3Corp As System.Windows.Forms.RadioButton
    Friend WithEvents rb1Indiv As System.Windows.Forms.RadioButton
    Friend WithEvents rb6Government As System.Windows.Forms.RadioButton
    Friend WithEvents ContactPerson As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents lblOperClosingDate As System.Windows.Forms.Label
    Friend WithEvents optClosingBussInd As System.Windows.Forms.GroupBox
    Friend WithEvents rbYes As System.Windows.Forms.RadioButton
    Friend WithEvents CompanyPhone As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents CompanyState As System.Windows.Forms.TextBox
    Friend WithEvents CompanyCity As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CompanyAddress2 As System.Windows.Forms.TextBox
    Friend WithEvents CompanyAddress1 As System.Windows.Forms.TextBox
    Friend WithEvents lblAddress As System.Windows.Forms.Label
    Friend WithEvents CompanyIDNumber As System.Windows.Forms.TextBox
    Friend WithEvents lblSSN As System.Windows.Forms.Label
    Friend WithEvents CompanyName As System.Windows.Forms.TextBox
    Friend WithEvents lblName As System.Windows.Forms.Label
    Friend WithEvents TblBasicInfoTableAdapter As GarmeVel.dsEntityInfoTableAdapters.tblBasicInfoTableAdapter
    Friend WithEvents CompanyZipCode As System.Windows.Forms.MaskedTextBox

End Class
