' Declares the designer-generated part of a Windows Forms user control: its disposal logic, the
' toolbar buttons, drop-down menu items, separators and grid columns it exposes, and a small set
' of per-instance private state. All of the UI fields are WithEvents, so handlers declared with
' Handles clauses attach as soon as each field is assigned. The private state is an OLE DB
' connection, an integer identifier, a late-bound object and a fixed record constant.
Imports VALRENO
Imports GarmeVel.Utilities
Imports System.Data.OleDb
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class NavigationControl
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally guarantees the base class releases the control even if disposing the
        ' component container throws.
        Try
            ' Components are released only on an explicit Dispose call, when disposing is True,
            ' and only if the designer created a container.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The base call frees the window handle and child controls, so it must run on every
            ' path.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend access lets designer code elsewhere in the assembly assign these fields, and
    ''' WithEvents rewires Handles-based handlers whenever a field is reassigned.
    ''' </summary>
    Friend WithEvents ControlNumbersToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ResetControlNumbersToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ElectronicTransferToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExportToExcelToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PrintBlankToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintPayerCopyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SettingsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddCorrToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents optSelected As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Amended As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' As a link column, a click on this column's text raises CellContentClick rather than opening
    ''' the cell for editing.
    ''' </summary>
    Friend WithEvents SocialSecurityNo As System.Windows.Forms.DataGridViewLinkColumn
    Friend WithEvents F4806XID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NameCOl As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PayeeCode As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ControlNumberDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EFiled As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents btnDeleteCorr As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolsCorr As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents PrintPayersCopyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ImportLayoutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SetControlNumbersToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintSettingsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' The numbered duplicates are separate objects, and any handler must name the exact field it
    ''' handles.
    ''' </summary>
    Friend WithEvents ExportToExcelToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PrintHaciendasCopyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintHaciendasCopyToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintToolStrip As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents PrintEmployersCopyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintHaciendasCopyToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NavigateBarCaption1 As VALRENO.NavigationBar.NavigateBarCaption
    Friend WithEvents PrintPayeesCopyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

#Region "Private Declarations"

    ''' <summary>
    ''' A compile-time constant shared by every instance, so it cannot be changed at run time.
    ''' </summary>
    Private Const MAX_RECORDS As Integer = 249
    ''' <summary>
    ''' Typed as Object, so member calls on it are late-bound and fail only at run time.
    ''' </summary>
    Private TaxReturn As Object
    Private Connection As OleDb.OleDbConnection
    ''' <summary>
    ''' Defaults to zero until assigned.
    ''' </summary>
    Private EntityID As Integer

#End Region

End Class
