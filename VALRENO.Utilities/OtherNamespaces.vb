Namespace Global.ETUtilities
    ''' <summary>
    ''' The maker's older helper class, reached bare through Imports ETUtilities.cls; it hands on to
    ''' Functions.
    ''' </summary>
    Public Class cls
        Public Shared Function IsNull(ByVal Value As Object, ByVal ReturnValue As Object) As Object
            Return VALRENO.Utilities.Functions.IsNull(Value, ReturnValue)
        End Function

        Public Shared Function Round(ByVal RoundBehavior As String, ByVal Number As Double, ByVal Digits As Integer) As Double
            Return CDbl(VALRENO.Utilities.Functions.Round(RoundBehavior, CDec(Number), Digits))
        End Function
    End Class
End Namespace

Namespace Global.DataLayer
    ''' <summary>
    ''' Form type codes as stored in tblForms (the TypeOf480 codes).
    ''' </summary>
    Public Enum FormType
        F4806A = 1
        F4806B = 2
        F4806C = 3
        F4806D = 4
        F4807C = 8
        F4807D = 9
    End Enum
End Namespace
