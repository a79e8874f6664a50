<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMainMenu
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMainMenu))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.ArchivoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Archivo_InfoCompania = New System.Windows.Forms.ToolStripMenuItem
        Me.Archivo_AddFile = New System.Windows.Forms.ToolStripMenuItem
        Me.Archivo_UpdCompanyName = New System.Windows.Forms.ToolStripMenuItem
        Me.Archivo_Cerrar = New System.Windows.Forms.ToolStripMenuItem
        Me.UtilidadesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ManualDelUsuarioToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CalculadoraToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ImprimirHojaDeConfirmaciónToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.lblProductTitle = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.lblVersion = New System.Windows.Forms.Label
        Me.Panel_Main = New System.Windows.Forms.Panel
        Me.Panel_EF = New System.Windows.Forms.Panel
        Me.Panel_EF480 = New System.Windows.Forms.Panel
        Me.btnEF480 = New System.Windows.Forms.Button
        Me.Label34 = New System.Windows.Forms.Label
        Me.Panel_EFW2 = New System.Windows.Forms.Panel
        Me.Label32 = New System.Windows.Forms.Label
        Me.btnEFW2cDisc = New System.Windows.Forms.Button
        Me.btnEFW2Internet = New System.Windows.Forms.Button
        Me.btnEFW2cInternet = New System.Windows.Forms.Button
        Me.btnEFW2Disc = New System.Windows.Forms.Button
        Me.Label33 = New System.Windows.Forms.Label
        Me.btnEFSSA = New System.Windows.Forms.Button
        Me.Panel_EFHeader = New System.Windows.Forms.Panel
        Me.Label31 = New System.Windows.Forms.Label
        Me.btnClose = New System.Windows.Forms.Button
        Me.Label35 = New System.Windows.Forms.Label
        Me.Panel_Forms = New System.Windows.Forms.Panel
        Me.Panel_480 = New System.Windows.Forms.Panel
        Me.lbl4807DEF = New System.Windows.Forms.Label
        Me.lbl4807DTotal = New System.Windows.Forms.Label
        Me.btn4807D = New System.Windows.Forms.Button
        Me.cmb4806XCorr = New System.Windows.Forms.ComboBox
        Me.lbl4807CEF = New System.Windows.Forms.Label
        Me.lbl4807CTotal = New System.Windows.Forms.Label
        Me.lbl4806DEF = New System.Windows.Forms.Label
        Me.lbl4806DTotal = New System.Windows.Forms.Label
        Me.lbl4806CEF = New System.Windows.Forms.Label
        Me.lbl4806CTotal = New System.Windows.Forms.Label
        Me.lbl4806BEF = New System.Windows.Forms.Label
        Me.lbl4806BTotal = New System.Windows.Forms.Label
        Me.lbl4806AEF = New System.Windows.Forms.Label
        Me.lbl4806ATotal = New System.Windows.Forms.Label
        Me.btn48030 = New System.Windows.Forms.Button
        Me.btn4806B1 = New System.Windows.Forms.Button
        Me.btn4805 = New System.Windows.Forms.Button
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.btn4806cCreate = New System.Windows.Forms.Button
        Me.btn4807C = New System.Windows.Forms.Button
        Me.btn4806D = New System.Windows.Forms.Button
        Me.btn4806C = New System.Windows.Forms.Button
        Me.btn4806B = New System.Windows.Forms.Button
        Me.btn4806A = New System.Windows.Forms.Button
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Panel_W2 = New System.Windows.Forms.Panel
        Me.btnR3 = New System.Windows.Forms.Button
        Me.Label15 = New System.Windows.Forms.Label
        Me.lblW2CTotal = New System.Windows.Forms.Label
        Me.lblW2CNotEF = New System.Windows.Forms.Label
        Me.lblW2CEF = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.btnW2cCreate = New System.Windows.Forms.Button
        Me.lblW2NotEF = New System.Windows.Forms.Label
        Me.lblW2EF = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.lblW2Total = New System.Windows.Forms.Label
        Me.btnW2 = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Panel_Forms_Header = New System.Windows.Forms.Panel
        Me.Label3 = New System.Windows.Forms.Label
        Me.MenuStrip1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel_Main.SuspendLayout()
        Me.Panel_EF.SuspendLayout()
        Me.Panel_EF480.SuspendLayout()
        Me.Panel_EFW2.SuspendLayout()
        Me.Panel_EFHeader.SuspendLayout()
        Me.Panel_Forms.SuspendLayout()
        Me.Panel_480.SuspendLayout()
        Me.Panel_W2.SuspendLayout()
        Me.Panel_Forms_Header.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ArchivoToolStripMenuItem, Me.UtilidadesToolStripMenuItem})
        resources.ApplyResources(Me.MenuStrip1, "MenuStrip1")
        Me.MenuStrip1.Name = "MenuStrip1"
        '
        'ArchivoToolStripMenuItem
        '
        Me.ArchivoToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Archivo_InfoCompania, Me.Archivo_AddFile, Me.Archivo_UpdCompanyName, Me.Archivo_Cerrar})
        Me.ArchivoToolStripMenuItem.Name = "ArchivoToolStripMenuItem"
        resources.ApplyResources(Me.ArchivoToolStripMenuItem, "ArchivoToolStripMenuItem")
        '
        'Archivo_InfoCompania
        '
        Me.Archivo_InfoCompania.Name = "Archivo_InfoCompania"
        resources.ApplyResources(Me.Archivo_InfoCompania, "Archivo_InfoCompania")
        '
        'Archivo_AddFile
        '
        Me.Archivo_AddFile.Name = "Archivo_AddFile"
        resources.ApplyResources(Me.Archivo_AddFile, "Archivo_AddFile")
        '
        'Archivo_UpdCompanyName
        '
        Me.Archivo_UpdCompanyName.Name = "Archivo_UpdCompanyName"
        resources.ApplyResources(Me.Archivo_UpdCompanyName, "Archivo_UpdCompanyName")
        '
        'Archivo_Cerrar
        '
        resources.ApplyResources(Me.Archivo_Cerrar, "Archivo_Cerrar")
        Me.Archivo_Cerrar.Name = "Archivo_Cerrar"
        '
        'UtilidadesToolStripMenuItem
        '
        Me.UtilidadesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ManualDelUsuarioToolStripMenuItem, Me.CalculadoraToolStripMenuItem, Me.ImprimirHojaDeConfirmaciónToolStripMenuItem})
        Me.UtilidadesToolStripMenuItem.Name = "UtilidadesToolStripMenuItem"
        resources.ApplyResources(Me.UtilidadesToolStripMenuItem, "UtilidadesToolStripMenuItem")
        '
        'ManualDelUsuarioToolStripMenuItem
        '
        Me.ManualDelUsuarioToolStripMenuItem.Name = "ManualDelUsuarioToolStripMenuItem"
        resources.ApplyResources(Me.ManualDelUsuarioToolStripMenuItem, "ManualDelUsuarioToolStripMenuItem")
        '
        'CalculadoraToolStripMenuItem
        '
        Me.CalculadoraToolStripMenuItem.Name = "CalculadoraToolStripMenuItem"
        resources.ApplyResources(Me.CalculadoraToolStripMenuItem, "CalculadoraToolStripMenuItem")
        '
        'ImprimirHojaDeConfirmaciónToolStripMenuItem
        '
        Me.ImprimirHojaDeConfirmaciónToolStripMenuItem.Name = "ImprimirHojaDeConfirmaciónToolStripMenuItem"
        resources.ApplyResources(Me.ImprimirHojaDeConfirmaciónToolStripMenuItem, "ImprimirHojaDeConfirmaciónToolStripMenuItem")
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Black
        Me.Panel1.Controls.Add(Me.lblProductTitle)
        resources.ApplyResources(Me.Panel1, "Panel1")
        Me.Panel1.Name = "Panel1"
        '
        'lblProductTitle
        '
        resources.ApplyResources(Me.lblProductTitle, "lblProductTitle")
        Me.lblProductTitle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(105, Byte), Integer))
        Me.lblProductTitle.Name = "lblProductTitle"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Black
        Me.Panel2.Controls.Add(Me.lblVersion)
        resources.ApplyResources(Me.Panel2, "Panel2")
        Me.Panel2.Name = "Panel2"
        '
        'lblVersion
        '
        resources.ApplyResources(Me.lblVersion, "lblVersion")
        Me.lblVersion.BackColor = System.Drawing.Color.Transparent
        Me.lblVersion.ForeColor = System.Drawing.Color.White
        Me.lblVersion.Name = "lblVersion"
        '
        'Panel_Main
        '
        Me.Panel_Main.BackColor = System.Drawing.Color.FromArgb(CType(CType(206, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.Panel_Main.Controls.Add(Me.Panel_EF)
        Me.Panel_Main.Controls.Add(Me.Panel_Forms)
        resources.ApplyResources(Me.Panel_Main, "Panel_Main")
        Me.Panel_Main.Name = "Panel_Main"
        '
        'Panel_EF
        '
        Me.Panel_EF.Controls.Add(Me.Panel_EF480)
        Me.Panel_EF.Controls.Add(Me.Panel_EFW2)
        Me.Panel_EF.Controls.Add(Me.Panel_EFHeader)
        Me.Panel_EF.Controls.Add(Me.btnClose)
        Me.Panel_EF.Controls.Add(Me.Label35)
        resources.ApplyResources(Me.Panel_EF, "Panel_EF")
        Me.Panel_EF.Name = "Panel_EF"
        '
        'Panel_EF480
        '
        Me.Panel_EF480.Controls.Add(Me.btnEF480)
        Me.Panel_EF480.Controls.Add(Me.Label34)
        resources.ApplyResources(Me.Panel_EF480, "Panel_EF480")
        Me.Panel_EF480.Name = "Panel_EF480"
        '
        'btnEF480
        '
        resources.ApplyResources(Me.btnEF480, "btnEF480")
        Me.btnEF480.Name = "btnEF480"
        Me.btnEF480.UseVisualStyleBackColor = True
        '
        'Label34
        '
        resources.ApplyResources(Me.Label34, "Label34")
        Me.Label34.Name = "Label34"
        '
        'Panel_EFW2
        '
        Me.Panel_EFW2.Controls.Add(Me.Label32)
        Me.Panel_EFW2.Controls.Add(Me.btnEFW2cDisc)
        Me.Panel_EFW2.Controls.Add(Me.btnEFW2Internet)
        Me.Panel_EFW2.Controls.Add(Me.btnEFW2cInternet)
        Me.Panel_EFW2.Controls.Add(Me.btnEFW2Disc)
        Me.Panel_EFW2.Controls.Add(Me.Label33)
        Me.Panel_EFW2.Controls.Add(Me.btnEFSSA)
        resources.ApplyResources(Me.Panel_EFW2, "Panel_EFW2")
        Me.Panel_EFW2.Name = "Panel_EFW2"
        '
        'Label32
        '
        resources.ApplyResources(Me.Label32, "Label32")
        Me.Label32.Name = "Label32"
        '
        'btnEFW2cDisc
        '
        resources.ApplyResources(Me.btnEFW2cDisc, "btnEFW2cDisc")
        Me.btnEFW2cDisc.Name = "btnEFW2cDisc"
        Me.btnEFW2cDisc.UseVisualStyleBackColor = True
        '
        'btnEFW2Internet
        '
        resources.ApplyResources(Me.btnEFW2Internet, "btnEFW2Internet")
        Me.btnEFW2Internet.Name = "btnEFW2Internet"
        Me.btnEFW2Internet.UseVisualStyleBackColor = True
        '
        'btnEFW2cInternet
        '
        resources.ApplyResources(Me.btnEFW2cInternet, "btnEFW2cInternet")
        Me.btnEFW2cInternet.Name = "btnEFW2cInternet"
        Me.btnEFW2cInternet.UseVisualStyleBackColor = True
        '
        'btnEFW2Disc
        '
        resources.ApplyResources(Me.btnEFW2Disc, "btnEFW2Disc")
        Me.btnEFW2Disc.Name = "btnEFW2Disc"
        Me.btnEFW2Disc.UseVisualStyleBackColor = True
        '
        'Label33
        '
        resources.ApplyResources(Me.Label33, "Label33")
        Me.Label33.Name = "Label33"
        '
        'btnEFSSA
        '
        resources.ApplyResources(Me.btnEFSSA, "btnEFSSA")
        Me.btnEFSSA.Name = "btnEFSSA"
        Me.btnEFSSA.UseVisualStyleBackColor = True
        '
        'Panel_EFHeader
        '
        Me.Panel_EFHeader.Controls.Add(Me.Label31)
        resources.ApplyResources(Me.Panel_EFHeader, "Panel_EFHeader")
        Me.Panel_EFHeader.Name = "Panel_EFHeader"
        '
        'Label31
        '
        resources.ApplyResources(Me.Label31, "Label31")
        Me.Label31.Name = "Label31"
        '
        'btnClose
        '
        Me.btnClose.BackColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(105, Byte), Integer))
        resources.ApplyResources(Me.btnClose, "btnClose")
        Me.btnClose.Name = "btnClose"
        Me.btnClose.UseVisualStyleBackColor = False
        '
        'Label35
        '
        resources.ApplyResources(Me.Label35, "Label35")
        Me.Label35.Name = "Label35"
        '
        'Panel_Forms
        '
        resources.ApplyResources(Me.Panel_Forms, "Panel_Forms")
        Me.Panel_Forms.Controls.Add(Me.Panel_480)
        Me.Panel_Forms.Controls.Add(Me.Panel_W2)
        Me.Panel_Forms.Controls.Add(Me.Panel_Forms_Header)
        Me.Panel_Forms.Name = "Panel_Forms"
        '
        'Panel_480
        '
        resources.ApplyResources(Me.Panel_480, "Panel_480")
        Me.Panel_480.Controls.Add(Me.lbl4807DEF)
        Me.Panel_480.Controls.Add(Me.lbl4807DTotal)
        Me.Panel_480.Controls.Add(Me.btn4807D)
        Me.Panel_480.Controls.Add(Me.cmb4806XCorr)
        Me.Panel_480.Controls.Add(Me.lbl4807CEF)
        Me.Panel_480.Controls.Add(Me.lbl4807CTotal)
        Me.Panel_480.Controls.Add(Me.lbl4806DEF)
        Me.Panel_480.Controls.Add(Me.lbl4806DTotal)
        Me.Panel_480.Controls.Add(Me.lbl4806CEF)
        Me.Panel_480.Controls.Add(Me.lbl4806CTotal)
        Me.Panel_480.Controls.Add(Me.lbl4806BEF)
        Me.Panel_480.Controls.Add(Me.lbl4806BTotal)
        Me.Panel_480.Controls.Add(Me.lbl4806AEF)
        Me.Panel_480.Controls.Add(Me.lbl4806ATotal)
        Me.Panel_480.Controls.Add(Me.btn48030)
        Me.Panel_480.Controls.Add(Me.btn4806B1)
        Me.Panel_480.Controls.Add(Me.btn4805)
        Me.Panel_480.Controls.Add(Me.Label20)
        Me.Panel_480.Controls.Add(Me.Label19)
        Me.Panel_480.Controls.Add(Me.btn4806cCreate)
        Me.Panel_480.Controls.Add(Me.btn4807C)
        Me.Panel_480.Controls.Add(Me.btn4806D)
        Me.Panel_480.Controls.Add(Me.btn4806C)
        Me.Panel_480.Controls.Add(Me.btn4806B)
        Me.Panel_480.Controls.Add(Me.btn4806A)
        Me.Panel_480.Controls.Add(Me.Label18)
        Me.Panel_480.Controls.Add(Me.Label17)
        Me.Panel_480.Controls.Add(Me.Label16)
        Me.Panel_480.Name = "Panel_480"
        '
        'lbl4807DEF
        '
        resources.ApplyResources(Me.lbl4807DEF, "lbl4807DEF")
        Me.lbl4807DEF.Name = "lbl4807DEF"
        '
        'lbl4807DTotal
        '
        resources.ApplyResources(Me.lbl4807DTotal, "lbl4807DTotal")
        Me.lbl4807DTotal.Name = "lbl4807DTotal"
        '
        'btn4807D
        '
        resources.ApplyResources(Me.btn4807D, "btn4807D")
        Me.btn4807D.Name = "btn4807D"
        Me.btn4807D.UseVisualStyleBackColor = True
        '
        'cmb4806XCorr
        '
        Me.cmb4806XCorr.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.cmb4806XCorr, "cmb4806XCorr")
        Me.cmb4806XCorr.FormattingEnabled = True
        Me.cmb4806XCorr.Items.AddRange(New Object() {resources.GetString("cmb4806XCorr.Items"), resources.GetString("cmb4806XCorr.Items1"), resources.GetString("cmb4806XCorr.Items2"), resources.GetString("cmb4806XCorr.Items3"), resources.GetString("cmb4806XCorr.Items4"), resources.GetString("cmb4806XCorr.Items5")})
        Me.cmb4806XCorr.Name = "cmb4806XCorr"
        '
        'lbl4807CEF
        '
        resources.ApplyResources(Me.lbl4807CEF, "lbl4807CEF")
        Me.lbl4807CEF.Name = "lbl4807CEF"
        '
        'lbl4807CTotal
        '
        resources.ApplyResources(Me.lbl4807CTotal, "lbl4807CTotal")
        Me.lbl4807CTotal.Name = "lbl4807CTotal"
        '
        'lbl4806DEF
        '
        resources.ApplyResources(Me.lbl4806DEF, "lbl4806DEF")
        Me.lbl4806DEF.Name = "lbl4806DEF"
        '
        'lbl4806DTotal
        '
        resources.ApplyResources(Me.lbl4806DTotal, "lbl4806DTotal")
        Me.lbl4806DTotal.Name = "lbl4806DTotal"
        '
        'lbl4806CEF
        '
        resources.ApplyResources(Me.lbl4806CEF, "lbl4806CEF")
        Me.lbl4806CEF.Name = "lbl4806CEF"
        '
        'lbl4806CTotal
        '
        resources.ApplyResources(Me.lbl4806CTotal, "lbl4806CTotal")
        Me.lbl4806CTotal.Name = "lbl4806CTotal"
        '
        'lbl4806BEF
        '
        resources.ApplyResources(Me.lbl4806BEF, "lbl4806BEF")
        Me.lbl4806BEF.Name = "lbl4806BEF"
        '
        'lbl4806BTotal
        '
        resources.ApplyResources(Me.lbl4806BTotal, "lbl4806BTotal")
        Me.lbl4806BTotal.Name = "lbl4806BTotal"
        '
        'lbl4806AEF
        '
        resources.ApplyResources(Me.lbl4806AEF, "lbl4806AEF")
        Me.lbl4806AEF.Name = "lbl4806AEF"
        '
        'lbl4806ATotal
        '
        resources.ApplyResources(Me.lbl4806ATotal, "lbl4806ATotal")
        Me.lbl4806ATotal.Name = "lbl4806ATotal"
        '
        'btn48030
        '
        resources.ApplyResources(Me.btn48030, "btn48030")
        Me.btn48030.Name = "btn48030"
        Me.btn48030.UseVisualStyleBackColor = True
        '
        'btn4806B1
        '
        resources.ApplyResources(Me.btn4806B1, "btn4806B1")
        Me.btn4806B1.Name = "btn4806B1"
        Me.btn4806B1.UseVisualStyleBackColor = True
        '
        'btn4805
        '
        resources.ApplyResources(Me.btn4805, "btn4805")
        Me.btn4805.Name = "btn4805"
        Me.btn4805.UseVisualStyleBackColor = True
        '
        'Label20
        '
        resources.ApplyResources(Me.Label20, "Label20")
        Me.Label20.Name = "Label20"
        '
        'Label19
        '
        resources.ApplyResources(Me.Label19, "Label19")
        Me.Label19.Name = "Label19"
        '
        'btn4806cCreate
        '
        resources.ApplyResources(Me.btn4806cCreate, "btn4806cCreate")
        Me.btn4806cCreate.Name = "btn4806cCreate"
        Me.btn4806cCreate.UseVisualStyleBackColor = True
        '
        'btn4807C
        '
        resources.ApplyResources(Me.btn4807C, "btn4807C")
        Me.btn4807C.Name = "btn4807C"
        Me.btn4807C.UseVisualStyleBackColor = True
        '
        'btn4806D
        '
        resources.ApplyResources(Me.btn4806D, "btn4806D")
        Me.btn4806D.Name = "btn4806D"
        Me.btn4806D.UseVisualStyleBackColor = True
        '
        'btn4806C
        '
        resources.ApplyResources(Me.btn4806C, "btn4806C")
        Me.btn4806C.Name = "btn4806C"
        Me.btn4806C.UseVisualStyleBackColor = True
        '
        'btn4806B
        '
        resources.ApplyResources(Me.btn4806B, "btn4806B")
        Me.btn4806B.Name = "btn4806B"
        Me.btn4806B.UseVisualStyleBackColor = True
        '
        'btn4806A
        '
        resources.ApplyResources(Me.btn4806A, "btn4806A")
        Me.btn4806A.Name = "btn4806A"
        Me.btn4806A.UseVisualStyleBackColor = True
        '
        'Label18
        '
        resources.ApplyResources(Me.Label18, "Label18")
        Me.Label18.Name = "Label18"
        '
        'Label17
        '
        resources.ApplyResources(Me.Label17, "Label17")
        Me.Label17.Name = "Label17"
        '
        'Label16
        '
        resources.ApplyResources(Me.Label16, "Label16")
        Me.Label16.Name = "Label16"
        '
        'Panel_W2
        '
        Me.Panel_W2.Controls.Add(Me.btnR3)
        Me.Panel_W2.Controls.Add(Me.Label15)
        Me.Panel_W2.Controls.Add(Me.lblW2CTotal)
        Me.Panel_W2.Controls.Add(Me.lblW2CNotEF)
        Me.Panel_W2.Controls.Add(Me.lblW2CEF)
        Me.Panel_W2.Controls.Add(Me.Label10)
        Me.Panel_W2.Controls.Add(Me.Label11)
        Me.Panel_W2.Controls.Add(Me.btnW2cCreate)
        Me.Panel_W2.Controls.Add(Me.lblW2NotEF)
        Me.Panel_W2.Controls.Add(Me.lblW2EF)
        Me.Panel_W2.Controls.Add(Me.Label7)
        Me.Panel_W2.Controls.Add(Me.Label6)
        Me.Panel_W2.Controls.Add(Me.Label5)
        Me.Panel_W2.Controls.Add(Me.lblW2Total)
        Me.Panel_W2.Controls.Add(Me.btnW2)
        Me.Panel_W2.Controls.Add(Me.Label2)
        Me.Panel_W2.Controls.Add(Me.Label1)
        resources.ApplyResources(Me.Panel_W2, "Panel_W2")
        Me.Panel_W2.Name = "Panel_W2"
        '
        'btnR3
        '
        resources.ApplyResources(Me.btnR3, "btnR3")
        Me.btnR3.Name = "btnR3"
        Me.btnR3.UseVisualStyleBackColor = True
        '
        'Label15
        '
        resources.ApplyResources(Me.Label15, "Label15")
        Me.Label15.Name = "Label15"
        '
        'lblW2CTotal
        '
        resources.ApplyResources(Me.lblW2CTotal, "lblW2CTotal")
        Me.lblW2CTotal.Name = "lblW2CTotal"
        '
        'lblW2CNotEF
        '
        resources.ApplyResources(Me.lblW2CNotEF, "lblW2CNotEF")
        Me.lblW2CNotEF.Name = "lblW2CNotEF"
        '
        'lblW2CEF
        '
        resources.ApplyResources(Me.lblW2CEF, "lblW2CEF")
        Me.lblW2CEF.Name = "lblW2CEF"
        '
        'Label10
        '
        resources.ApplyResources(Me.Label10, "Label10")
        Me.Label10.Name = "Label10"
        '
        'Label11
        '
        resources.ApplyResources(Me.Label11, "Label11")
        Me.Label11.Name = "Label11"
        '
        'btnW2cCreate
        '
        resources.ApplyResources(Me.btnW2cCreate, "btnW2cCreate")
        Me.btnW2cCreate.Name = "btnW2cCreate"
        Me.btnW2cCreate.UseVisualStyleBackColor = True
        '
        'lblW2NotEF
        '
        resources.ApplyResources(Me.lblW2NotEF, "lblW2NotEF")
        Me.lblW2NotEF.Name = "lblW2NotEF"
        '
        'lblW2EF
        '
        resources.ApplyResources(Me.lblW2EF, "lblW2EF")
        Me.lblW2EF.Name = "lblW2EF"
        '
        'Label7
        '
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.Name = "Label7"
        '
        'Label6
        '
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.Name = "Label6"
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.Name = "Label5"
        '
        'lblW2Total
        '
        resources.ApplyResources(Me.lblW2Total, "lblW2Total")
        Me.lblW2Total.Name = "lblW2Total"
        '
        'btnW2
        '
        resources.ApplyResources(Me.btnW2, "btnW2")
        Me.btnW2.Name = "btnW2"
        Me.btnW2.UseVisualStyleBackColor = True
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
        'Panel_Forms_Header
        '
        Me.Panel_Forms_Header.Controls.Add(Me.Label3)
        resources.ApplyResources(Me.Panel_Forms_Header, "Panel_Forms_Header")
        Me.Panel_Forms_Header.Name = "Panel_Forms_Header"
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        '
        'frmMainMenu
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        resources.ApplyResources(Me, "$this")
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel_Main)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmMainMenu"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel_Main.ResumeLayout(False)
        Me.Panel_Main.PerformLayout()
        Me.Panel_EF.ResumeLayout(False)
        Me.Panel_EF480.ResumeLayout(False)
        Me.Panel_EF480.PerformLayout()
        Me.Panel_EFW2.ResumeLayout(False)
        Me.Panel_EFW2.PerformLayout()
        Me.Panel_EFHeader.ResumeLayout(False)
        Me.Panel_EFHeader.PerformLayout()
        Me.Panel_Forms.ResumeLayout(False)
        Me.Panel_Forms.PerformLayout()
        Me.Panel_480.ResumeLayout(False)
        Me.Panel_480.PerformLayout()
        Me.Panel_W2.ResumeLayout(False)
        Me.Panel_W2.PerformLayout()
        Me.Panel_Forms_Header.ResumeLayout(False)
        Me.Panel_Forms_Header.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ArchivoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Archivo_InfoCompania As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Archivo_AddFile As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Archivo_UpdCompanyName As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Archivo_Cerrar As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UtilidadesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ManualDelUsuarioToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CalculadoraToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImprimirHojaDeConfirmaciónToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel_Main As System.Windows.Forms.Panel
    Friend WithEvents lblProductTitle As System.Windows.Forms.Label
    Friend WithEvents Panel_Forms As System.Windows.Forms.Panel
    Friend WithEvents Panel_EFHeader As System.Windows.Forms.Panel
    Friend WithEvents Panel_480 As System.Windows.Forms.Panel
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Panel_W2 As System.Windows.Forms.Panel
    Friend WithEvents btnR3 As System.Windows.Forms.Button
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents lblW2CTotal As System.Windows.Forms.Label
    Friend WithEvents lblW2CNotEF As System.Windows.Forms.Label
    Friend WithEvents lblW2CEF As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents btnW2cCreate As System.Windows.Forms.Button
    Friend WithEvents lblW2NotEF As System.Windows.Forms.Label
    Friend WithEvents lblW2EF As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lblW2Total As System.Windows.Forms.Label
    Friend WithEvents btnW2 As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel_Forms_Header As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents btn4807C As System.Windows.Forms.Button
    Friend WithEvents btn4806D As System.Windows.Forms.Button
    Friend WithEvents btn4806C As System.Windows.Forms.Button
    Friend WithEvents btn4806B As System.Windows.Forms.Button
    Friend WithEvents btn4806A As System.Windows.Forms.Button
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents lbl4807CEF As System.Windows.Forms.Label
    Friend WithEvents lbl4807CTotal As System.Windows.Forms.Label
    Friend WithEvents lbl4806DEF As System.Windows.Forms.Label
    Friend WithEvents lbl4806DTotal As System.Windows.Forms.Label
    Friend WithEvents lbl4806CEF As System.Windows.Forms.Label
    Friend WithEvents lbl4806CTotal As System.Windows.Forms.Label
    Friend WithEvents lbl4806BEF As System.Windows.Forms.Label
    Friend WithEvents lbl4806BTotal As System.Windows.Forms.Label
    Friend WithEvents lbl4806AEF As System.Windows.Forms.Label
    Friend WithEvents lbl4806ATotal As System.Windows.Forms.Label
    Friend WithEvents btn48030 As System.Windows.Forms.Button
    Friend WithEvents btn4806B1 As System.Windows.Forms.Button
    Friend WithEvents btn4805 As System.Windows.Forms.Button
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents btn4806cCreate As System.Windows.Forms.Button
    Friend WithEvents Panel_EFW2 As System.Windows.Forms.Panel
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents btnEFW2cDisc As System.Windows.Forms.Button
    Friend WithEvents btnEFW2Internet As System.Windows.Forms.Button
    Friend WithEvents btnEFW2cInternet As System.Windows.Forms.Button
    Friend WithEvents btnEFW2Disc As System.Windows.Forms.Button
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents btnEFSSA As System.Windows.Forms.Button
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Panel_EF480 As System.Windows.Forms.Panel
    Friend WithEvents btnEF480 As System.Windows.Forms.Button
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents lblVersion As System.Windows.Forms.Label
    Friend WithEvents Panel_EF As System.Windows.Forms.Panel
    Friend WithEvents cmb4806XCorr As System.Windows.Forms.ComboBox
    Friend WithEvents lbl4807DEF As System.Windows.Forms.Label
    Friend WithEvents lbl4807DTotal As System.Windows.Forms.Label
    Friend WithEvents btn4807D As System.Windows.Forms.Button

End Class
