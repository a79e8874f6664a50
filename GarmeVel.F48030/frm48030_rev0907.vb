#Region " Imports "
Imports VALRENO
Imports GarmeVel.VALRENO.Utilities
Imports VALRENO.Forms
Imports System.Data.OleDb
#End Region


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frm48030_rev0907
    Inherits System.Windows.Forms.UserControl

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents CompanyIndustrialCodeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents lblIndustrialCode As System.Windows.Forms.Label
    Friend WithEvents CompanyMuninIDComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents TblMunicipalCodesBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' Shows an error icon beside a control once SetError gives it a non-empty message, and an
    ''' empty message clears the icon.
    ''' </summary>
    Friend WithEvents CEGerror As System.Windows.Forms.ErrorProvider

#Region " Declarations "

  ' Form level variables
  ''' <summary>
  ''' Typed as Object, so the compiler cannot check members against the tax form's type. A call
  ''' through it compiles only with late binding allowed, and a missing member fails only when that
  ''' line runs.
  ''' </summary>
  Dim TaxReturn As Object                                 'Class variable to hold current active tax form (SupportsIProPFUserControls interface)
  ''' <summary>
  ''' Holds Nothing until assigned, so any use before then raises a NullReferenceException.
  ''' </summary>
  Dim Connection As OleDbConnection                        'Class variable for this instance of Connection (datamodule)
  ''' <summary>
  ''' A class-level Dim is Private in Visual Basic, and an Integer holds 0 until it is assigned.
  ''' </summary>
  Dim EntityID As Integer                          'Class variable for the EntityID of the selected tax form

#End Region

End Class
