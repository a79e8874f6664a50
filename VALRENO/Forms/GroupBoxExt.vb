Imports System.ComponentModel

Namespace Forms
''' <summary>
''' A GroupBox of RadioButtonExt options whose SelectedValue is the Value of the checked one.
''' </summary>
Public Class GroupBoxExt
    Inherits System.Windows.Forms.GroupBox

    ''' <summary>
    ''' Raised when another option gets checked, with its Value.
    ''' </summary>
    Public Event OnSelectedValueChanged(ByVal value As Object)
    ''' <summary>
    ''' The property-changed event a binding on SelectedValue listens to.
    ''' </summary>
    Public Event SelectedValueChanged As EventHandler

    ''' <summary>
    ''' Gets the Value of the checked RadioButtonExt (Nothing when none is checked); setting it
    ''' checks the option with that Value, or clears them all when none has it.
    ''' </summary>
    <Browsable(True), Category("Value"), Description("Gets/Sets the value of the checked option."), Bindable(True)> _
    Public Property SelectedValue() As Object
        Get
            For Each ctl As Control In Me.Controls
                If TypeOf ctl Is RadioButtonExt AndAlso CType(ctl, RadioButtonExt).Checked Then
                    Return CType(ctl, RadioButtonExt).Value
                End If
            Next
            Return Nothing
        End Get
        Set(ByVal value As Object)
            Dim wanted As String = IIf(value Is Nothing OrElse IsDBNull(value), Nothing, Convert.ToString(value))
            For Each ctl As Control In Me.Controls
                If TypeOf ctl Is RadioButtonExt Then
                    CType(ctl, RadioButtonExt).Checked = wanted IsNot Nothing AndAlso wanted = CType(ctl, RadioButtonExt).Value
                End If
            Next
        End Set
    End Property

    Protected Overrides Sub OnControlAdded(ByVal e As System.Windows.Forms.ControlEventArgs)
        MyBase.OnControlAdded(e)
        If TypeOf e.Control Is RadioButtonExt Then
            AddHandler CType(e.Control, RadioButtonExt).CheckedChanged, AddressOf Option_CheckedChanged
        End If
    End Sub

    Protected Overrides Sub OnControlRemoved(ByVal e As System.Windows.Forms.ControlEventArgs)
        If TypeOf e.Control Is RadioButtonExt Then
            RemoveHandler CType(e.Control, RadioButtonExt).CheckedChanged, AddressOf Option_CheckedChanged
        End If
        MyBase.OnControlRemoved(e)
    End Sub

    Private Sub Option_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs)
        ' Unchecking the old option also raises CheckedChanged: only the newly checked one counts.
        If Not CType(sender, RadioButtonExt).Checked Then Exit Sub
        RaiseEvent SelectedValueChanged(Me, EventArgs.Empty)
        RaiseEvent OnSelectedValueChanged(CType(sender, RadioButtonExt).Value)
    End Sub

End Class
End Namespace
