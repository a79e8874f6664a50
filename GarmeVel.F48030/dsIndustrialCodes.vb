Option Strict Off
Option Explicit On

''' <summary>
''' The industrial codes the picker lists: parent groups and their codes, in English and Spanish,
''' read from the IndustrialCodes XML resource.
''' </summary>
<Global.System.ComponentModel.DesignerCategory("code")> _
Public Class dsIndustrialCodes
    Inherits Global.System.Data.DataSet

    Public Sub New()
        MyBase.New()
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
    End Sub
End Class
