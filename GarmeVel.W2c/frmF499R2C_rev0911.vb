' Declares the designer-managed fields of a user control that edits a set of amounts, plus
' control-number, signature and reason fields, a check box named chkAll and a print button. Most
' amounts get four controls: the original value, a flag check box, a corrected value and a
' difference. An untyped return object, an OLE DB connection and two integer IDs hold the state
' that the class's other members share, and two events report saving and deletion to the host.
Imports System.Data.DataTable
Imports System.Data.OleDb
Imports System.ComponentModel
Imports VALRENO.Forms
Imports VALRENO.Utilities
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports GarmeVel.dsClientDataTableAdapters

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmF499R2C_rev0911
    Inherits System.Windows.Forms.UserControl

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Tips has only a flag and a value box, unlike the later amounts, which also carry corrected
    ''' and difference boxes.
    ''' </summary>
    Friend WithEvents TipsFlagCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents TipsNumericTextBox As VALRENO.Forms.NumericTextBox
    Friend WithEvents ReasonsChangeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents UncMedTaxTipsDiffNumericTextBox As VALRENO.Forms.NumericTextBox
    Friend WithEvents UncMedTaxTipsCorrNumericTextBox As VALRENO.Forms.NumericTextBox
    Friend WithEvents UncMedTaxTipsFlagCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents UncMedTaxTipsNumericTextBox As VALRENO.Forms.NumericTextBox
    Friend WithEvents UncSocSecTaxTipsDiffNumericTextBox As VALRENO.Forms.NumericTextBox
    Friend WithEvents UncSocSecTaxTipsCorrNumericTextBox As VALRENO.Forms.NumericTextBox
    Friend WithEvents UncSocSecTaxTipsFlagCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents UncSocSecTaxTipsNumericTextBox As VALRENO.Forms.NumericTextBox
    Friend WithEvents ControlNumberCorrTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ControlNumberTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SignatureDateTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SignatureTitleTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CorrDupCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents chkAll As System.Windows.Forms.CheckBox
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents F499R2W2CharitableCorrNumericTextBox As VALRENO.Forms.NumericTextBox
    Friend WithEvents F499R2W2CharitableDiffNumericTextBox As VALRENO.Forms.NumericTextBox
    Friend WithEvents F499R2W2SavingsDiffNumericTextBox As VALRENO.Forms.NumericTextBox
    Friend WithEvents F499R2W2SavingsCorrNumericTextBox As VALRENO.Forms.NumericTextBox
    Friend WithEvents F499R2W2CharitableFlagCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents F499R2W2CharitableNumericTextBox As VALRENO.Forms.NumericTextBox
    Friend WithEvents F499R2W2SavingsFlagCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents F499R2W2SavingsNumericTextBox As VALRENO.Forms.NumericTextBox
    Friend WithEvents F499R2W2HealthDiffNumericTextBox As VALRENO.Forms.NumericTextBox
    Friend WithEvents F499R2W2HealthCorrNumericTextBox As VALRENO.Forms.NumericTextBox
    Friend WithEvents F499R2W2HealthFlagCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents F499R2W2HealthNumericTextBox As VALRENO.Forms.NumericTextBox
    ''' <summary>
    ''' Declared WithEvents so that handlers written with Handles clauses can attach to this adapter
    ''' manager.
    ''' </summary>
    Friend WithEvents TableAdapterManager As GarmeVel.dsClientDataTableAdapters.TableAdapterManager
    Friend WithEvents btnPrint As System.Windows.Forms.Button

    ''' <summary>
    ''' Typed As Object, so member calls on it bind late and any mismatch fails only at run time.
    ''' </summary>
    Private TaxReturn As Object
    Private Connection As OleDbConnection
    Private EntityID As Integer

    ''' <summary>
    ''' A public field rather than a property, so callers can read and write it directly with no
    ''' validation or change notification.
    ''' </summary>
    Public theF499R2cW2cID As Integer

    ''' <summary>
    ''' RaiseEvent does nothing when no host has subscribed, so raising this event never requires a
    ''' handler.
    ''' </summary>
    Public Event OnSaveData As OnSaveDataEventHandler

    Public Event OnDeleted As OnDeletedEventHandler

End Class
