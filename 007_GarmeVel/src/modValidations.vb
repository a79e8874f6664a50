''' <summary>
''' The payee field rules the 480.7D validation (ElectronicFiling.ValidF4807D) calls unqualified;
''' ValidSocialSecurityNo and ValidSocialSecurity come from 005's modValidations (linked).
''' FormType 2 is the informative-return width: address 4 to 35 characters, city 4 to 13.
''' </summary>
Module modPayeeValidations

    Public Function ValidName(ByVal strValue As String) As Boolean
        Return strValue.Trim.Length >= 2 And strValue.Length <= 40
    End Function

    Public Function ValidAddress(ByVal strValue As String, ByVal FormType As Integer, Optional ByVal AllowNull As Boolean = False) As Boolean
        Dim max As Integer = If(FormType = 1, 22, 35)
        If strValue.Length = 0 Then Return AllowNull
        Return strValue.Length >= 4 And strValue.Length <= max
    End Function

    Public Function ValidCity(ByVal strValue As String, ByVal FormType As Integer) As Boolean
        Dim max As Integer = If(FormType = 1, 22, 13)
        Return strValue.Length >= 4 And strValue.Length <= max
    End Function

    Public Function ValidState(ByVal strValue As String) As Boolean
        If strValue.Length <> 2 Then Return False
        For Each c As Char In strValue
            If IsNumeric(c) Then Return False
        Next
        Return True
    End Function

    Public Function ValidZipCode(ByVal strValue As String) As Boolean
        Return IsNumeric(strValue) And strValue.Length = 5
    End Function

End Module
