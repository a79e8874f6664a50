' Keeps the informative product's settings for a tax year in a file. Load resolves the year's path
' through SettingsFileMethods and either reads that file or fills in defaults. Save serializes
' this object back to the path from Load, and getSettingsInfo returns the same settings object.
' Save depends on an earlier Load for its path. Both methods report failure by returning False
' with the exception text in LastErrorMsg.
Imports System.IO
Imports System.Xml.Serialization
Public Class InformativeSettingsFile
    Implements ISettingsFile

    ''' <summary>
    ''' Written only by Load, and read by Save.
    ''' </summary>
    Private SettingsFilePath As String

    Private theSettingsInfo As InformativeSettingsType
    Public Property SettingsInfo() As InformativeSettingsType
        Get
            Return theSettingsInfo
        End Get
        Set(ByVal value As InformativeSettingsType)
            theSettingsInfo = value
        End Set
    End Property

    Private theLastErrorMsg As String
    ''' <summary>
    ''' XmlIgnore leaves the error message out of the serialized file in both directions.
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
            SettingsFilePath = SettingsFileMethods.GetSettingsPath(TaxYear, SettingsFileMethods.ProductType.Informative)
            If (File.Exists(SettingsFilePath)) Then
                ' Reads a complete InformativeSettingsFile and keeps only its SettingsInfo; the
                ' path and last error of this object stay unchanged.
                Dim settingsFile As InformativeSettingsFile = CType(SettingsFileMethods.DeserializeObjectFromFile(GetType(InformativeSettingsFile), SettingsFilePath), InformativeSettingsFile)
                SettingsInfo = settingsFile.SettingsInfo
            Else
                ' The informative defaults stop at the shared items; there are no trial-balance or
                ' user-information members here. They are not written to disk until Save.
                theSettingsInfo = New InformativeSettingsType()
                theSettingsInfo.PreparerInformation = New PreparerInformationItem()
                theSettingsInfo.PreparerInformation.PreparerInfoLocation = ""
                theSettingsInfo.PreparerInformation.PrintPrerarerInfo = False
                theSettingsInfo.DataPath = New DataPathItem()
                ' The current-year list starts with one empty path marked default.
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
            ' A failed read leaves theSettingsInfo as it was, Nothing if no Load has succeeded
            ' yet.
            theLastErrorMsg = ex.Message
            Return False
        End Try
    End Function

    Public Function Save() As Boolean Implements ISettingsFile.Save
        Try
            ' Serializes Me, so the file receives the SettingsInfo property.
            Return SettingsFileMethods.SerializeObjectToFile(Me, GetType(InformativeSettingsFile), SettingsFilePath)
        Catch ex As Exception
            theLastErrorMsg = ex.Message
            Return False
        End Try
    End Function

    Public Function getSettingsInfo() As Object Implements ISettingsFile.getSettingsInfo
        ' Returns the live settings object, so whatever callers change in it is what Save writes.
        Return theSettingsInfo
    End Function
End Class
