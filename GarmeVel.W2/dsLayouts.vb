''' <summary>
''' The export layouts' dataset; the W-2 export layouts themselves are tables of dsClientData.
''' </summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code")> _
Partial Public Class dsLayouts
    Inherits Global.System.Data.DataSet

    Public Sub New()
        MyBase.New()
        Me.DataSetName = "dsLayouts"
    End Sub
End Class
