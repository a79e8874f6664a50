' Keeps the IVU product's settings for a chosen tax year in an XML file, using the same
' Load-then-Save sequence as the other product settings files. Load finds the yearly path with
' GetSettingsPath and stores it in SettingsFilePath, then reads the file or fills in defaults.
' Save writes the whole object to that stored path, so it needs a prior Load to have a path at
' all. Errors never propagate: both methods return False and put the exception message in
' LastErrorMsg.
Imports System.IO
Imports System.Xml.Serialization
Public Class IVUSettingsFile
    Implements ISettingsFile

    ''' <summary>
    ''' XmlSerializer skips this field because it is private, so the path is not stored in the file.
    ''' Only Load assigns it.
    ''' </summary>
    Private SettingsFilePath As String

    Private theSettingsInfo As IVUSettingsType
    Public Property SettingsInfo() As IVUSettingsType
        Get
            Return theSettingsInfo
        End Get
        Set(ByVal value As IVUSettingsType)
            theSettingsInfo = value
        End Set
    End Property

    Private theLastErrorMsg As String
    <XmlIgnore()>
    Public Property LastErrorMsg() As String Implements ISettingsFile.LastErrorMsg
        Get
            Return theLastErrorMsg
        End Get
        Set(ByVal value As String)
            theLastErrorMsg = value
        End Set
    End Property

    Public Function Load(ByVal TaxYear As String) As Boolean Implements ISettingsFile.Load
        Try
            SettingsFilePath = SettingsFileMethods.GetSettingsPath(TaxYear, SettingsFileMethods.ProductType.IVU)
            If (File.Exists(SettingsFilePath)) Then
                ' Save serializes the IVUSettingsFile itself, so the file is read back as that
                ' type and only its SettingsInfo is copied across.
                Dim settingsFile As IVUSettingsFile = CType(SettingsFileMethods.DeserializeObjectFromFile(GetType(IVUSettingsFile), SettingsFilePath), IVUSettingsFile)
                SettingsInfo = settingsFile.SettingsInfo
            Else
                theSettingsInfo = New IVUSettingsType()
                theSettingsInfo.PreparerInformation = New PreparerInformationItem()
                theSettingsInfo.PreparerInformation.PreparerInfoLocation = ""
                theSettingsInfo.PreparerInformation.PrintPrerarerInfo = False
                theSettingsInfo.DataPath = New DataPathItem()
                ' A single empty entry flagged as default gives DataPath.DefaultCurrentYear an
                ' empty string to return instead of an exception.
                Dim FirstDefault As New CurrentPathItem
                FirstDefault.CurrentYear = ""
                FirstDefault.IsDefault = True
                theSettingsInfo.DataPath.CurrentYear = New List(Of CurrentPathItem)
                theSettingsInfo.DataPath.CurrentYear.Add(FirstDefault)
                theSettingsInfo.DataPath.PreviousYear = ""
                theSettingsInfo.Watermark = New WatermarkItem()
                theSettingsInfo.Watermark.WatermarkText = ""
                theSettingsInfo.Watermark.UseWatermark = False
                theSettingsInfo.RoundBehavior = RoundBehaviorENUM.Truncate
                theSettingsInfo.HideMainIcon = False
                theSettingsInfo.DisplayLanguage = DisplayLanguageENUM.English
                theSettingsInfo.PrintLanguage = DisplayLanguageENUM.English
            End If
            Return True
        Catch ex As Exception
            ' If reading or deserializing fails, SettingsInfo keeps whatever it held before this
            ' call.
            theLastErrorMsg = ex.Message
            Return False
        End Try
    End Function

    Public Function Save() As Boolean Implements ISettingsFile.Save
        Try
            ' Overwrites the whole file. SerializeObjectToFile returns True or throws, so False
            ' comes only from the Catch.
            Return SettingsFileMethods.SerializeObjectToFile(Me, GetType(IVUSettingsFile), SettingsFilePath)
        Catch ex As Exception
            theLastErrorMsg = ex.Message
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Hands ISettingsFile callers the same instance as SettingsInfo, so edits made through either
    ''' one are written by the next Save.
    ''' </summary>
    Public Function getSettingsInfo() As Object Implements ISettingsFile.getSettingsInfo
        Return theSettingsInfo
    End Function
End Class
