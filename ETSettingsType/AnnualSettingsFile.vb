' Loads and saves the annual product's settings for one tax year as an XML file. Load gets the
' per-year path from SettingsFileMethods.GetSettingsPath and remembers it. It then either
' deserializes the existing file or builds a default settings object. Save writes this whole
' object back to the remembered path, so Load must run before Save. Neither method throws: both
' return False and leave the exception message in LastErrorMsg.
Imports System.IO
Imports System.Xml.Serialization
Public Class AnnualSettingsFile
    Implements ISettingsFile

    ''' <summary>
    ''' Only Load assigns this path and Save reuses it. Because it is private, XmlSerializer does
    ''' not write it into the file.
    ''' </summary>
    Private SettingsFilePath As String

    Private theSettingsInfo As AnnualSettingsType
    Public Property SettingsInfo() As AnnualSettingsType
        Get
            Return theSettingsInfo
        End Get
        Set(ByVal value As AnnualSettingsType)
            theSettingsInfo = value
        End Set
    End Property

    Private theLastErrorMsg As String
    ''' <summary>
    ''' XmlIgnore keeps an earlier error message out of the saved XML, so it is never read back by a
    ''' later Load.
    ''' </summary>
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
            SettingsFilePath = SettingsFileMethods.GetSettingsPath(TaxYear, SettingsFileMethods.ProductType.Annual)
            If (File.Exists(SettingsFilePath)) Then
                ' The file holds a serialized AnnualSettingsFile rather than bare settings,
                ' because Save writes Me. Only the SettingsInfo of the temporary instance is kept;
                ' this instance's path and error message stay as they are.
                Dim settingsFile As AnnualSettingsFile = CType(SettingsFileMethods.DeserializeObjectFromFile(GetType(AnnualSettingsFile), SettingsFilePath), AnnualSettingsFile)
                SettingsInfo = settingsFile.SettingsInfo
            Else
                theSettingsInfo = New AnnualSettingsType()
                theSettingsInfo.PreparerInformation = New PreparerInformationItem()
                theSettingsInfo.PreparerInformation.PreparerInfoLocation = ""
                theSettingsInfo.PreparerInformation.PrintPrerarerInfo = False
                theSettingsInfo.DataPath = New DataPathItem()
                ' A single empty entry flagged as default lets DataPath.DefaultCurrentYear return
                ' an empty string instead of throwing on a fresh install.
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
            ' A missing folder permission, a locked file or malformed XML all end here. If the
            ' failure happens while reading, SettingsInfo keeps its previous value.
            theLastErrorMsg = ex.Message
            Return False
        End Try
    End Function

    Public Function Save() As Boolean Implements ISettingsFile.Save
        Try
            ' Replaces the whole file with the current object. SerializeObjectToFile returns True
            ' or throws, so False only comes from the Catch below.
            Return SettingsFileMethods.SerializeObjectToFile(Me, GetType(AnnualSettingsFile), SettingsFilePath)
        Catch ex As Exception
            theLastErrorMsg = ex.Message
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Untyped access for ISettingsFile callers. It returns the same instance as SettingsInfo, so
    ''' edits through either one are written by the next Save.
    ''' </summary>
    Public Function getSettingsInfo() As Object Implements ISettingsFile.getSettingsInfo
        Return theSettingsInfo
    End Function
End Class
