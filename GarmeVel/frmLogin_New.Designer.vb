<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLogin_New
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmLogin_New))
        Me.txtSSN = New System.Windows.Forms.TextBox()
        Me.txtPIN = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.btnExit = New System.Windows.Forms.Button()
        Me.btnEnter = New System.Windows.Forms.Button()
        Me.VALRENOError = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.VALRENOToolTip = New System.Windows.Forms.ToolTip(Me.components)
        CType(Me.VALRENOError, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtSSN
        '
        resources.ApplyResources(Me.txtSSN, "txtSSN")
        Me.VALRENOError.SetError(Me.txtSSN, resources.GetString("txtSSN.Error"))
        Me.VALRENOError.SetIconAlignment(Me.txtSSN, CType(resources.GetObject("txtSSN.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.VALRENOError.SetIconPadding(Me.txtSSN, CType(resources.GetObject("txtSSN.IconPadding"), Integer))
        Me.txtSSN.Name = "txtSSN"
        Me.VALRENOToolTip.SetToolTip(Me.txtSSN, resources.GetString("txtSSN.ToolTip"))
        '
        'txtPIN
        '
        resources.ApplyResources(Me.txtPIN, "txtPIN")
        Me.VALRENOError.SetError(Me.txtPIN, resources.GetString("txtPIN.Error"))
        Me.VALRENOError.SetIconAlignment(Me.txtPIN, CType(resources.GetObject("txtPIN.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.VALRENOError.SetIconPadding(Me.txtPIN, CType(resources.GetObject("txtPIN.IconPadding"), Integer))
        Me.txtPIN.Name = "txtPIN"
        Me.VALRENOToolTip.SetToolTip(Me.txtPIN, resources.GetString("txtPIN.ToolTip"))
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.VALRENOError.SetError(Me.Label1, resources.GetString("Label1.Error"))
        Me.VALRENOError.SetIconAlignment(Me.Label1, CType(resources.GetObject("Label1.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.VALRENOError.SetIconPadding(Me.Label1, CType(resources.GetObject("Label1.IconPadding"), Integer))
        Me.Label1.Name = "Label1"
        Me.VALRENOToolTip.SetToolTip(Me.Label1, resources.GetString("Label1.ToolTip"))
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.VALRENOError.SetError(Me.Label2, resources.GetString("Label2.Error"))
        Me.VALRENOError.SetIconAlignment(Me.Label2, CType(resources.GetObject("Label2.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.VALRENOError.SetIconPadding(Me.Label2, CType(resources.GetObject("Label2.IconPadding"), Integer))
        Me.Label2.Name = "Label2"
        Me.VALRENOToolTip.SetToolTip(Me.Label2, resources.GetString("Label2.ToolTip"))
        '
        'btnExit
        '
        resources.ApplyResources(Me.btnExit, "btnExit")
        Me.btnExit.BackColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(105, Byte), Integer))
        Me.VALRENOError.SetError(Me.btnExit, resources.GetString("btnExit.Error"))
        Me.VALRENOError.SetIconAlignment(Me.btnExit, CType(resources.GetObject("btnExit.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.VALRENOError.SetIconPadding(Me.btnExit, CType(resources.GetObject("btnExit.IconPadding"), Integer))
        Me.btnExit.Name = "btnExit"
        Me.VALRENOToolTip.SetToolTip(Me.btnExit, resources.GetString("btnExit.ToolTip"))
        Me.btnExit.UseVisualStyleBackColor = False
        '
        'btnEnter
        '
        resources.ApplyResources(Me.btnEnter, "btnEnter")
        Me.btnEnter.BackColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(105, Byte), Integer))
        Me.VALRENOError.SetError(Me.btnEnter, resources.GetString("btnEnter.Error"))
        Me.VALRENOError.SetIconAlignment(Me.btnEnter, CType(resources.GetObject("btnEnter.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.VALRENOError.SetIconPadding(Me.btnEnter, CType(resources.GetObject("btnEnter.IconPadding"), Integer))
        Me.btnEnter.Name = "btnEnter"
        Me.VALRENOToolTip.SetToolTip(Me.btnEnter, resources.GetString("btnEnter.ToolTip"))
        Me.btnEnter.UseVisualStyleBackColor = False
        '
        'VALRENOError
        '
        Me.VALRENOError.ContainerControl = Me
        resources.ApplyResources(Me.VALRENOError, "VALRENOError")
        '
        'frmLogin_New
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(206, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.ControlBox = False
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.btnEnter)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtPIN)
        Me.Controls.Add(Me.txtSSN)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmLogin_New"
        Me.ShowInTaskbar = False
        Me.VALRENOToolTip.SetToolTip(Me, resources.GetString("$this.ToolTip"))
        CType(Me.VALRENOError, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtSSN As System.Windows.Forms.TextBox
    Friend WithEvents txtPIN As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents btnEnter As System.Windows.Forms.Button
    Friend WithEvents VALRENOError As System.Windows.Forms.ErrorProvider
    Friend WithEvents VALRENOToolTip As System.Windows.Forms.ToolTip
End Class
