Option Strict Off
Option Explicit On

''' <summary>The preparer's data set; Printpdf reads the preparer from ETSettingsType.PreparerFile.</summary>
<Global.System.ComponentModel.DesignerCategory("code")> _
Public Class dsPreparerFile
    Inherits Global.System.Data.DataSet

    Public Sub New()
        MyBase.New()
        Me.DataSetName = "dsPreparerFile"
    End Sub
End Class
