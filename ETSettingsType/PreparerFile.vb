Imports System.IO
Imports System.Xml.Serialization
''' <summary>
''' The preparer's details printed on the returns, kept in the file that the product settings name
''' in PreparerInformation.PreparerInfoLocation. A new object already holds empty details, so it
''' can be read even when Load fails.
''' </summary>
Public Class PreparerFile
    Implements ISettingsFile

    Private SettingsFilePath As String

    Private theSettingsInfo As PreparerInfo = New PreparerInfo()
    Public Property SettingsInfo() As PreparerInfo
        Get
            Return theSettingsInfo
        End Get
        Set(ByVal value As PreparerInfo)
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

    ''' <summary>
    ''' Reads the preparer file at FilePath; a missing file leaves the empty details. Save writes to
    ''' the same path.
    ''' </summary>
    Public Function Load(ByVal FilePath As String) As Boolean Implements ISettingsFile.Load
        Try
            SettingsFilePath = FilePath
            If (File.Exists(SettingsFilePath)) Then
                Dim settingsFile As PreparerFile = CType(SettingsFileMethods.DeserializeObjectFromFile(GetType(PreparerFile), SettingsFilePath), PreparerFile)
                SettingsInfo = settingsFile.SettingsInfo
            Else
                theSettingsInfo = New PreparerInfo()
            End If
            Return True
        Catch ex As Exception
            theLastErrorMsg = ex.Message
            Return False
        End Try
    End Function

    Public Function Save() As Boolean Implements ISettingsFile.Save
        Try
            Return SettingsFileMethods.SerializeObjectToFile(Me, GetType(PreparerFile), SettingsFilePath)
        Catch ex As Exception
            theLastErrorMsg = ex.Message
            Return False
        End Try
    End Function

    Public Function getSettingsInfo() As Object Implements ISettingsFile.getSettingsInfo
        Return theSettingsInfo
    End Function
End Class

Public Class PreparerInfo
    Public Property OrganizationName As String = ""
    Public Property Address As String = ""
    Public Property City As String = ""
    Public Property State As String = ""
    Public Property PostalCode As String = ""
    Public Property PreparerSSN As String = ""
    Public Property SelfEmployed As Boolean
    Public Property SpecialistsInfo As List(Of SpecialistInfo) = New List(Of SpecialistInfo)
End Class

''' <summary>
''' One specialist of the preparer's office; the return prints the register number of the one
''' whose name and PTIN match the selected specialist.
''' </summary>
Public Class SpecialistInfo
    Public Property SpecialistName As String = ""
    Public Property SpecialistPTIN As String = ""
    Public Property SpecialistRegisterNumber As String = ""
End Class
