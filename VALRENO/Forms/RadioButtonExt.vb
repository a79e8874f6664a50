' Adds a string property, visible in the designer, to the standard radio button. The string is
' stored and returned unchanged, with no link to the checked state.
Imports System.ComponentModel

Namespace Forms
Public Class RadioButtonExt
    Inherits System.Windows.Forms.RadioButton

    ''' <summary>
    ''' Stays Nothing until Value is set.
    ''' </summary>
    Private myValue As String
    <Browsable(True), Category("Value"), Description("Gets/Sets the value to return when checked.")> _
    Public Property Value() As String
        Get
            Return myValue
        End Get
        Set(ByVal value As String)
            myValue = value
        End Set
    End Property

End Class
End Namespace
