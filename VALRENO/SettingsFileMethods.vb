' Builds the per-tax-year settings file path and moves objects to and from XML with XmlSerializer,
' writing to a file or a string and reading back from a file. The file writer and reader are a
' pair: the same Type must be passed to both for an object to round-trip. Both writers add an
' empty prefix and namespace so the output root has no xmlns declarations.
Option Strict On
Option Explicit On

Imports System
Imports System.IO
Imports System.Xml
Imports System.Xml.Serialization
Imports Microsoft.VisualBasic

Public Class SettingsFileMethods
    Enum ProductType
        Annual = 100
        Corporate = 200
        Individual = 300
        Informative = 400
        Payroll = 500
        IVU = 600
        Federal = 700
    End Enum


    ''' <summary>
    ''' Yields &lt;fixed base&gt;\&lt;TaxYear&gt;\Settings\&lt;TaxYear&gt;RecentFiles.ETF; for
    ''' TaxYear "X" that ends in X\Settings\XRecentFiles.ETF.
    ''' </summary>
    Shared Function GetSettingsPath(ByVal TaxYear As String) As String
        Dim SettingsDir As String = System.IO.Path.Combine(System.IO.Path.Combine("C:\VelroTia\Expert PR Taxes\", TaxYear), "Settings")

        ' CreateDirectory also builds missing parent folders, so callers can write to the returned
        ' path at once.
        If Not System.IO.Directory.Exists(SettingsDir) Then System.IO.Directory.CreateDirectory(SettingsDir)
        Return System.IO.Path.Combine(SettingsDir, TaxYear & "RecentFiles.ETF")

    End Function

    Shared Function SerializeObjectToFile(ByVal obj As Object, ByVal objType As Type, ByVal objPath As String) As Boolean

        ' FileMode.Create replaces any existing file; the stream opens before the Try, so an open
        ' failure throws without reaching Finally.
        Dim fs As New System.IO.FileStream(objPath, System.IO.FileMode.Create, System.IO.FileAccess.Write)
        Dim x As XmlSerializer
        Try
            x = New XmlSerializer(objType)
            Dim ns As New XmlSerializerNamespaces
            ns.Add("", "")
            x.Serialize(fs, obj, ns)
        Finally
            fs.Close()
        End Try

        x = Nothing
        fs = Nothing

        ' Failures reach the caller as exceptions, not as False.
        Return True 'if setttings file saved
    End Function

    Public Shared Function SerializeObjectToString(ByVal obj As Object, ByVal objType As Type) As String
        Dim result As String
        Dim w As New System.IO.StringWriter
        Dim x As New System.Xml.Serialization.XmlSerializer(objType)
        Dim ns As New XmlSerializerNamespaces
        ns.Add("", "")
        x.Serialize(w, obj, ns)

        result = w.ToString()
        w.Close()
        x = Nothing

        Return result
    End Function

    ''' <summary>
    ''' The caller must cast the result, and objType must match the type used when the file was
    ''' written.
    ''' </summary>
    Shared Function DeserializeObjectFromFile(ByVal objType As Type, ByVal objPath As String) As Object
        Dim x As New XmlSerializer(objType)
        Dim fs As New StreamReader(objPath)
        Dim obja As Object
        Try
            obja = x.Deserialize(fs)
        Finally
            fs.Close()
        End Try
        fs = Nothing
        Return obja
    End Function

End Class
