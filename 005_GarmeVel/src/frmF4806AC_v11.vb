''' <summary>
''' The 480.6A correction editor. A correction row of tblF4806XC has the same fields for every
''' form type, so it is the 480.6B correction editor under the A name the list opens.
''' </summary>
Public Class frmF4806AC_v11
    Inherits frmF4806Bc_v11

    Public Sub New(ByVal theTaxReturn As Object, ByVal F4806XID As Integer)
        MyBase.New(theTaxReturn, F4806XID)
    End Sub
End Class
