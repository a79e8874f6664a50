Imports System.IO
Imports System.Net
Imports System.Xml.Serialization
Imports ETSettingsType

''' <summary>
''' The proxy settings for the web service, kept in ProxySettings.set under the data folder it is
''' given. LoadSettings reads them (or starts empty), SaveSettings writes them back.
''' </summary>
Public Class ProxyManager
    Private ReadOnly theFilePath As String

    Public Property Info As ProxyInfo = New ProxyInfo()
    Public Property LastErrorMsg As String

    Public Sub New(ByVal DataPath As String)
        theFilePath = Path.Combine(If(DataPath, ""), "ProxySettings.set")
    End Sub

    Public Function LoadSettings() As Boolean
        Try
            If File.Exists(theFilePath) Then
                Info = CType(SettingsFileMethods.DeserializeObjectFromFile(GetType(ProxyInfo), theFilePath), ProxyInfo)
            Else
                Info = New ProxyInfo()
            End If
            Return True
        Catch ex As Exception
            LastErrorMsg = ex.Message
            Return False
        End Try
    End Function

    Public Function SaveSettings() As Boolean
        Try
            Return SettingsFileMethods.SerializeObjectToFile(Info, GetType(ProxyInfo), theFilePath)
        Catch ex As Exception
            LastErrorMsg = ex.Message
            Return False
        End Try
    End Function
End Class

''' <summary>
''' The password is stored encrypted (see ETSettingsType.UserPassword).
''' </summary>
Public Class ProxyInfo
    Public Property UseProxySettings As Boolean
    Public Property Address As String = ""
    Public Property Port As String = ""
    Public Property UserName As String = ""
    Public Property Password As UserPassword = New UserPassword()

    ''' <summary>
    ''' A proxy at Address:Port, with the user's credentials when a user name is set.
    ''' </summary>
    Public Function GetWebProxyObject() As WebProxy
        Dim proxy As WebProxy
        If String.IsNullOrEmpty(Port) Then proxy = New WebProxy(Address) Else proxy = New WebProxy(Address, CInt(Port))
        If Not String.IsNullOrEmpty(UserName) Then proxy.Credentials = New NetworkCredential(UserName, Password.StringValue)
        Return proxy
    End Function
End Class
