' Keeps a per-tax-year list of recent files, saved as XML through SettingsFileMethods. Load gets
' the path from the tax year and fills the list from the saved file, or with an empty list. Save
' writes to that same path, so Load must run before Save, AddItem or PinExistingItem. AddItem and
' PinExistingItem both raise OnItemAdded. Load and Save catch their failures and keep the message
' in LastErrorMsg.
Imports System.IO
Imports System.Xml.Serialization
Public Class RecentFilesList

    'This is the Address of RecentFiles data
    Private SettingsFilePath As String
    'this Event handles the action to perform when a new item is added
    Event OnItemAdded()

    Private theRecentFilesInfo As List(Of RecentFileItem)
    Private theLastErrorMsg As String

    Public Function AddItem(ByVal newFileRecentFileItem As RecentFileItem) As Boolean
        ' The duplicate check ignores case: with "C:\Tax\a.xml" stored, adding "c:\tax\A.XML"
        ' returns False and raises no event.
        If (From item In Me.RecentFilesInfo Where item.FilePath.ToLower = newFileRecentFileItem.FilePath.ToLower).Count = 0 Then
            Me.RecentFilesInfo.Add(newFileRecentFileItem)
            RaiseEvent OnItemAdded()
            Return True
        End If
        Return False
    End Function
    Public Sub PinExistingItem(ByVal FilePath As String, ByVal IsPinned As Boolean)
        ' Unlike AddItem this match is case-sensitive, and First throws InvalidOperationException
        ' when no path matches exactly.
        Dim foundFile = (From item In Me.RecentFilesInfo Where item.FilePath = FilePath).First
        foundFile.IsPinned = IsPinned
        ' Pin changes reuse OnItemAdded, so one handler hears about both additions and pin
        ' changes.
        RaiseEvent OnItemAdded()
    End Sub
    Public Property RecentFilesInfo() As List(Of RecentFileItem)
        Get
            Return theRecentFilesInfo
        End Get
        Set(ByVal value As List(Of RecentFileItem))
            theRecentFilesInfo = value
        End Set
    End Property


    ''' <summary>
    ''' Kept out of the XML, so the saved data holds only the list.
    ''' </summary>
    <XmlIgnore()> _
    Public Property LastErrorMsg() As String
        Get
            Return theLastErrorMsg
        End Get
        Set(ByVal value As String)
            theLastErrorMsg = value
        End Set
    End Property
    ''' <summary>
    ''' Carga el archivo de configuracion personalizada de cada usuario
    ''' </summary>
    Public Function Load(ByVal TaxYear As String) As Boolean
        Try
            SettingsFilePath = SettingsFileMethods.GetSettingsPath(TaxYear)
            If File.Exists(SettingsFilePath) Then
                ' The file holds a whole serialized RecentFilesList, and only its list is kept.
                Dim loadedList As RecentFilesList = DirectCast(
                        SettingsFileMethods.DeserializeObjectFromFile(GetType(RecentFilesList), _
                                                                      SettingsFilePath),
                        RecentFilesList)
                RecentFilesInfo = loadedList.RecentFilesInfo
            Else
                RecentFilesInfo = New List(Of RecentFileItem)
            End If
            Return True

        Catch ex As Exception
            theLastErrorMsg = ex.Message
            Return False
        End Try

    End Function
    ''' <summary>
    ''' Almacena los datos del archivo de cada usuario
    ''' </summary>
    Public Function Save() As Boolean
        Try
            Return SettingsFileMethods.SerializeObjectToFile(Me, GetType(RecentFilesList), SettingsFilePath)

        Catch ex As Exception
            theLastErrorMsg = ex.Message
            Return False
        End Try

    End Function

    Public Function getSettingsInfo() As Object
        ' Returns the field's list reference typed as Object.
        Return theRecentFilesInfo
    End Function



End Class

Public Class RecentFileItem

    Public Property ModuleType() As SettingsFileMethods.ProductType
    Public Property FilePath() As String

    <XmlIgnore()> _
    Public ReadOnly Property FileNameWithExt() As String
        Get
            ' Derived from FilePath: "C:\Tax\a.xml" gives "a.xml".
            Return System.IO.Path.GetFileName(FilePath)
        End Get
    End Property

    Public Property IsPinned As Boolean
    Public Property DateModified As Date

    Public Sub OpenExplorer()
        ' The quotes keep a directory with spaces as one argument to Explorer.
        Process.Start("explorer.exe", """" & System.IO.Path.GetDirectoryName(FilePath) & """")
    End Sub
End Class
