' Declares the designer-managed part of a navigation user control: its menu items for PDF output
' and printing, and its grid columns for row selection, social security link, name, control number
' and employee number. It also holds a typed dataset with two table adapters, along with the
' control's cleanup. Dispose frees the designer's component container only on explicit disposal,
' then hands off to the base control. The class also keeps per-instance state: a late-bound tax
' return, an OLE DB connection, an entity identifier and a fixed record limit.
Imports VALRENO
Imports System.Data.OleDb
Imports VALRENO.FunctionsIEL
Imports VALRENO.Utilities.Functions
Imports System.Windows.Forms
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class NavigationControl
    Inherits System.Windows.Forms.UserControl

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' disposing is False on finalizer calls, when managed objects must not be touched, and
            ' components stays Nothing if the designer created none.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Running this in Finally lets the base control release its own resources even if
            ' disposing the container throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents W2IndividualPDFToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintBAndCCopyWithEmpNumToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents W2IndividualEmployerNumAsFilenamePDFToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CompleteNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents F499R2W2ControlNumberDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DsClientData As GarmeVel.dsClientData
    Friend WithEvents TblF499R2W2GridViewTableAdapter As GarmeVel.dsClientDataTableAdapters.tblF499R2W2GridViewTableAdapter
    Friend WithEvents optSelected As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents SocialSecurityNo As System.Windows.Forms.DataGridViewLinkColumn
    Friend WithEvents CompleteName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents F499R2W2ControlNumber As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EmployeeNumber As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TblF499R2W2TableAdapter As GarmeVel.dsClientDataTableAdapters.tblF499R2W2TableAdapter
    Friend WithEvents PrintToolstrip As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents Print_BC As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Print_D As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Print_Original As System.Windows.Forms.ToolStripMenuItem

    ''' <summary>
    ''' Because it is typed Object, any member access on it is late-bound and resolved at run time.
    ''' </summary>
    Dim TaxReturn As Object
    Dim Connection As OleDbConnection
    Dim EntityID As Integer
    ''' <summary>
    ''' A Const is fixed at compile time and shared by every instance.
    ''' </summary>
    Const MAX_RECORDS As Integer = 249

End Class
