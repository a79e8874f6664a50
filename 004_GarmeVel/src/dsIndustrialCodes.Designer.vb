Option Strict Off
Option Explicit On

''' <summary>
''' The industrial codes the picker lists: sectors (Parent: ParentID, ParentDesc) and their codes
''' (Child: ParentID, IndCode, IndDesc), in English (_ENG) and Spanish (_SPA), read from
''' My.Resources.IndustrialCodes.
''' </summary>
<Global.System.Serializable(), Global.System.ComponentModel.DesignerCategoryAttribute("code"), Global.System.ComponentModel.ToolboxItem(True)> _
Partial Public Class dsIndustrialCodes
    Inherits Global.System.Data.DataSet

    Public Sub New()
        MyBase.New()
        Me.BeginInit()
        Me.DataSetName = "dsIndustrialCodes"
        For Each lang As String In New String() {"ENG", "SPA"}
            Dim parent As New Global.System.Data.DataTable("tblIndustrialCodesParent_" & lang)
            parent.Columns.Add("ParentID", GetType(Integer))
            parent.Columns.Add("ParentDesc", GetType(String))
            Me.Tables.Add(parent)
            Dim child As New Global.System.Data.DataTable("tblIndustrialCodesChild_" & lang)
            child.Columns.Add("ParentID", GetType(Integer))
            child.Columns.Add("IndCode", GetType(String))
            child.Columns.Add("IndDesc", GetType(String))
            Me.Tables.Add(child)
        Next
        Me.EndInit()
    End Sub
End Class
