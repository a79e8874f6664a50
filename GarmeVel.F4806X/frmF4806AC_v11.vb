''' <summary>
''' The 480.6A correction editor. A correction row of tblF4806XC has the same fields for every
''' form type, so it is the 480.6B correction editor with the form code of 480.6A, which picks the
''' 480.6A report when it prints. 480.6A withholds nothing: its withheld boxes are hidden and only
''' the payee's and the bank account's checks count.
''' </summary>
Public Class frmF4806AC_v11
    Inherits frmF4806Bc_v11

    Public Sub New(ByVal theTaxReturn As Object, ByVal F4806XID As Integer)
        MyBase.New(theTaxReturn, F4806XID)
        ThisFormF4806XType = "2"
        For Each box As Control In AllControls(Me).Where(Function(c) c.Name.StartsWith("F4806With"))
            box.Visible = False
        Next
    End Sub

    Protected Overrides Function ValidateData() As Boolean
        MyBase.ValidateData()
        Dim boxes = AllControls(Me).OfType(Of TextBoxBase).Where(Function(c) Not c.Name.StartsWith("F4806With")).ToList()
        Return boxes.All(Function(c) CEGerror.GetError(c) = "")
    End Function

    Private Shared Function AllControls(ByVal parent As Control) As IEnumerable(Of Control)
        Return parent.Controls.Cast(Of Control).SelectMany(Function(c) {c}.Concat(AllControls(c)))
    End Function
End Class
