<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ctrlUtilities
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ctrlUtilities))
        Me.lblDatapath = New System.Windows.Forms.Label
        Me.txtDefaultDatapath = New System.Windows.Forms.TextBox
        Me.btnBrowse = New System.Windows.Forms.Button
        Me.lblProxy = New System.Windows.Forms.Label
        Me.ProxyActive = New System.Windows.Forms.CheckBox
        Me.lblPServer = New System.Windows.Forms.Label
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.ProxyServer = New System.Windows.Forms.TextBox
        Me.ProxyPort = New System.Windows.Forms.TextBox
        Me.ProxyUser = New System.Windows.Forms.TextBox
        Me.ProxyPass = New System.Windows.Forms.TextBox
        Me.btnSaveProxy = New System.Windows.Forms.Button
        Me.VALRENOToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.VALRENOError = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.VALRENOError, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblDatapath
        '
        resources.ApplyResources(Me.lblDatapath, "lblDatapath")
        Me.lblDatapath.BackColor = System.Drawing.Color.Gray
        Me.VALRENOError.SetError(Me.lblDatapath, resources.GetString("lblDatapath.Error"))
        Me.lblDatapath.ForeColor = System.Drawing.Color.White
        Me.VALRENOError.SetIconAlignment(Me.lblDatapath, CType(resources.GetObject("lblDatapath.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.VALRENOError.SetIconPadding(Me.lblDatapath, CType(resources.GetObject("lblDatapath.IconPadding"), Integer))
        Me.lblDatapath.Name = "lblDatapath"
        Me.VALRENOToolTip.SetToolTip(Me.lblDatapath, resources.GetString("lblDatapath.ToolTip"))
        '
        'txtDefaultDatapath
        '
        resources.ApplyResources(Me.txtDefaultDatapath, "txtDefaultDatapath")
        Me.VALRENOError.SetError(Me.txtDefaultDatapath, resources.GetString("txtDefaultDatapath.Error"))
        Me.VALRENOError.SetIconAlignment(Me.txtDefaultDatapath, CType(resources.GetObject("txtDefaultDatapath.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.VALRENOError.SetIconPadding(Me.txtDefaultDatapath, CType(resources.GetObject("txtDefaultDatapath.IconPadding"), Integer))
        Me.txtDefaultDatapath.Name = "txtDefaultDatapath"
        Me.VALRENOToolTip.SetToolTip(Me.txtDefaultDatapath, resources.GetString("txtDefaultDatapath.ToolTip"))
        '
        'btnBrowse
        '
        resources.ApplyResources(Me.btnBrowse, "btnBrowse")
        Me.VALRENOError.SetError(Me.btnBrowse, resources.GetString("btnBrowse.Error"))
        Me.VALRENOError.SetIconAlignment(Me.btnBrowse, CType(resources.GetObject("btnBrowse.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.VALRENOError.SetIconPadding(Me.btnBrowse, CType(resources.GetObject("btnBrowse.IconPadding"), Integer))
        Me.btnBrowse.Name = "btnBrowse"
        Me.VALRENOToolTip.SetToolTip(Me.btnBrowse, resources.GetString("btnBrowse.ToolTip"))
        Me.btnBrowse.UseVisualStyleBackColor = True
        '
        'lblProxy
        '
        resources.ApplyResources(Me.lblProxy, "lblProxy")
        Me.lblProxy.BackColor = System.Drawing.Color.Gray
        Me.VALRENOError.SetError(Me.lblProxy, resources.GetString("lblProxy.Error"))
        Me.lblProxy.ForeColor = System.Drawing.Color.White
        Me.VALRENOError.SetIconAlignment(Me.lblProxy, CType(resources.GetObject("lblProxy.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.VALRENOError.SetIconPadding(Me.lblProxy, CType(resources.GetObject("lblProxy.IconPadding"), Integer))
        Me.lblProxy.Name = "lblProxy"
        Me.VALRENOToolTip.SetToolTip(Me.lblProxy, resources.GetString("lblProxy.ToolTip"))
        '
        'ProxyActive
        '
        resources.ApplyResources(Me.ProxyActive, "ProxyActive")
        Me.VALRENOError.SetError(Me.ProxyActive, resources.GetString("ProxyActive.Error"))
        Me.VALRENOError.SetIconAlignment(Me.ProxyActive, CType(resources.GetObject("ProxyActive.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.VALRENOError.SetIconPadding(Me.ProxyActive, CType(resources.GetObject("ProxyActive.IconPadding"), Integer))
        Me.ProxyActive.Name = "ProxyActive"
        Me.VALRENOToolTip.SetToolTip(Me.ProxyActive, resources.GetString("ProxyActive.ToolTip"))
        Me.ProxyActive.UseVisualStyleBackColor = True
        '
        'lblPServer
        '
        resources.ApplyResources(Me.lblPServer, "lblPServer")
        Me.VALRENOError.SetError(Me.lblPServer, resources.GetString("lblPServer.Error"))
        Me.VALRENOError.SetIconAlignment(Me.lblPServer, CType(resources.GetObject("lblPServer.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.VALRENOError.SetIconPadding(Me.lblPServer, CType(resources.GetObject("lblPServer.IconPadding"), Integer))
        Me.lblPServer.Name = "lblPServer"
        Me.VALRENOToolTip.SetToolTip(Me.lblPServer, resources.GetString("lblPServer.ToolTip"))
        '
        'TableLayoutPanel1
        '
        resources.ApplyResources(Me.TableLayoutPanel1, "TableLayoutPanel1")
        Me.TableLayoutPanel1.Controls.Add(Me.Label3, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label2, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblPServer, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label1, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.ProxyServer, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.ProxyPort, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.ProxyUser, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.ProxyPass, 3, 1)
        Me.VALRENOError.SetError(Me.TableLayoutPanel1, resources.GetString("TableLayoutPanel1.Error"))
        Me.VALRENOError.SetIconAlignment(Me.TableLayoutPanel1, CType(resources.GetObject("TableLayoutPanel1.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.VALRENOError.SetIconPadding(Me.TableLayoutPanel1, CType(resources.GetObject("TableLayoutPanel1.IconPadding"), Integer))
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.VALRENOToolTip.SetToolTip(Me.TableLayoutPanel1, resources.GetString("TableLayoutPanel1.ToolTip"))
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.VALRENOError.SetError(Me.Label3, resources.GetString("Label3.Error"))
        Me.VALRENOError.SetIconAlignment(Me.Label3, CType(resources.GetObject("Label3.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.VALRENOError.SetIconPadding(Me.Label3, CType(resources.GetObject("Label3.IconPadding"), Integer))
        Me.Label3.Name = "Label3"
        Me.VALRENOToolTip.SetToolTip(Me.Label3, resources.GetString("Label3.ToolTip"))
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
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.VALRENOError.SetError(Me.Label1, resources.GetString("Label1.Error"))
        Me.VALRENOError.SetIconAlignment(Me.Label1, CType(resources.GetObject("Label1.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.VALRENOError.SetIconPadding(Me.Label1, CType(resources.GetObject("Label1.IconPadding"), Integer))
        Me.Label1.Name = "Label1"
        Me.VALRENOToolTip.SetToolTip(Me.Label1, resources.GetString("Label1.ToolTip"))
        '
        'ProxyServer
        '
        resources.ApplyResources(Me.ProxyServer, "ProxyServer")
        Me.VALRENOError.SetError(Me.ProxyServer, resources.GetString("ProxyServer.Error"))
        Me.VALRENOError.SetIconAlignment(Me.ProxyServer, CType(resources.GetObject("ProxyServer.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.VALRENOError.SetIconPadding(Me.ProxyServer, CType(resources.GetObject("ProxyServer.IconPadding"), Integer))
        Me.ProxyServer.Name = "ProxyServer"
        Me.VALRENOToolTip.SetToolTip(Me.ProxyServer, resources.GetString("ProxyServer.ToolTip"))
        '
        'ProxyPort
        '
        resources.ApplyResources(Me.ProxyPort, "ProxyPort")
        Me.VALRENOError.SetError(Me.ProxyPort, resources.GetString("ProxyPort.Error"))
        Me.VALRENOError.SetIconAlignment(Me.ProxyPort, CType(resources.GetObject("ProxyPort.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.VALRENOError.SetIconPadding(Me.ProxyPort, CType(resources.GetObject("ProxyPort.IconPadding"), Integer))
        Me.ProxyPort.Name = "ProxyPort"
        Me.VALRENOToolTip.SetToolTip(Me.ProxyPort, resources.GetString("ProxyPort.ToolTip"))
        '
        'ProxyUser
        '
        resources.ApplyResources(Me.ProxyUser, "ProxyUser")
        Me.VALRENOError.SetError(Me.ProxyUser, resources.GetString("ProxyUser.Error"))
        Me.VALRENOError.SetIconAlignment(Me.ProxyUser, CType(resources.GetObject("ProxyUser.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.VALRENOError.SetIconPadding(Me.ProxyUser, CType(resources.GetObject("ProxyUser.IconPadding"), Integer))
        Me.ProxyUser.Name = "ProxyUser"
        Me.VALRENOToolTip.SetToolTip(Me.ProxyUser, resources.GetString("ProxyUser.ToolTip"))
        '
        'ProxyPass
        '
        resources.ApplyResources(Me.ProxyPass, "ProxyPass")
        Me.VALRENOError.SetError(Me.ProxyPass, resources.GetString("ProxyPass.Error"))
        Me.VALRENOError.SetIconAlignment(Me.ProxyPass, CType(resources.GetObject("ProxyPass.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.VALRENOError.SetIconPadding(Me.ProxyPass, CType(resources.GetObject("ProxyPass.IconPadding"), Integer))
        Me.ProxyPass.Name = "ProxyPass"
        Me.VALRENOToolTip.SetToolTip(Me.ProxyPass, resources.GetString("ProxyPass.ToolTip"))
        '
        'btnSaveProxy
        '
        resources.ApplyResources(Me.btnSaveProxy, "btnSaveProxy")
        Me.VALRENOError.SetError(Me.btnSaveProxy, resources.GetString("btnSaveProxy.Error"))
        Me.VALRENOError.SetIconAlignment(Me.btnSaveProxy, CType(resources.GetObject("btnSaveProxy.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.VALRENOError.SetIconPadding(Me.btnSaveProxy, CType(resources.GetObject("btnSaveProxy.IconPadding"), Integer))
        Me.btnSaveProxy.Name = "btnSaveProxy"
        Me.VALRENOToolTip.SetToolTip(Me.btnSaveProxy, resources.GetString("btnSaveProxy.ToolTip"))
        Me.btnSaveProxy.UseVisualStyleBackColor = True
        '
        'VALRENOToolTip
        '
        Me.VALRENOToolTip.AutoPopDelay = 10000
        Me.VALRENOToolTip.InitialDelay = 100
        Me.VALRENOToolTip.ReshowDelay = 50
        Me.VALRENOToolTip.ShowAlways = True
        '
        'VALRENOError
        '
        Me.VALRENOError.BlinkRate = 500
        Me.VALRENOError.BlinkStyle = System.Windows.Forms.ErrorBlinkStyle.NeverBlink
        Me.VALRENOError.ContainerControl = Me
        resources.ApplyResources(Me.VALRENOError, "VALRENOError")
        '
        'ctrlUtilities
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.btnSaveProxy)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.ProxyActive)
        Me.Controls.Add(Me.lblProxy)
        Me.Controls.Add(Me.btnBrowse)
        Me.Controls.Add(Me.txtDefaultDatapath)
        Me.Controls.Add(Me.lblDatapath)
        Me.VALRENOError.SetError(Me, resources.GetString("$this.Error"))
        Me.VALRENOError.SetIconAlignment(Me, CType(resources.GetObject("$this.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.VALRENOError.SetIconPadding(Me, CType(resources.GetObject("$this.IconPadding"), Integer))
        Me.Name = "ctrlUtilities"
        Me.VALRENOToolTip.SetToolTip(Me, resources.GetString("$this.ToolTip"))
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        CType(Me.VALRENOError, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblDatapath As System.Windows.Forms.Label
    Friend WithEvents txtDefaultDatapath As System.Windows.Forms.TextBox
    Friend WithEvents btnBrowse As System.Windows.Forms.Button
    Friend WithEvents lblProxy As System.Windows.Forms.Label
    Friend WithEvents ProxyActive As System.Windows.Forms.CheckBox
    Friend WithEvents lblPServer As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ProxyServer As System.Windows.Forms.TextBox
    Friend WithEvents ProxyPort As System.Windows.Forms.TextBox
    Friend WithEvents ProxyUser As System.Windows.Forms.TextBox
    Friend WithEvents ProxyPass As System.Windows.Forms.TextBox
    Friend WithEvents btnSaveProxy As System.Windows.Forms.Button
    Friend WithEvents VALRENOError As System.Windows.Forms.ErrorProvider
    Friend WithEvents VALRENOToolTip As System.Windows.Forms.ToolTip

End Class
