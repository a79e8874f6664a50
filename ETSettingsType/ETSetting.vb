' Defines the settings object model shared by every product, plus static helpers that locate,
' write and read settings files. ETSettings bundles one settings-file object per product. Each of
' those objects calls SettingsFileMethods.GetSettingsPath to find its per-year file, and the
' serialize and deserialize helpers to move it to and from XML. The data classes are property bags
' shaped for XmlSerializer: public read/write properties become XML elements, while read-only or
' XmlIgnore members are left out. UserPassword stores only the output of EncryptData and turns it
' back into text on demand.
Imports System.IO
Imports System.Xml.Serialization
Imports System.Security.Cryptography

''' <summary>
''' Every file object is created up front but not loaded. A caller must call Load with a tax year on
''' each object it uses before reading SettingsInfo or calling Save.
''' </summary>
Public Class ETSettings
    Private theCorp As CorporateSettingsFile = New CorporateSettingsFile()
    Private theIndi As IndividualSettingsFile = New IndividualSettingsFile()
    Private theInfo As InformativeSettingsFile = New InformativeSettingsFile()
    Private thePay As PayrollSettingsFile = New PayrollSettingsFile()
    Private theAnn As AnnualSettingsFile = New AnnualSettingsFile()
    Private theIVU As IVUSettingsFile = New IVUSettingsFile()

    Public Property Corp() As CorporateSettingsFile
        Get
            Return theCorp
        End Get
        Set(ByVal value As CorporateSettingsFile)
            theCorp = value
        End Set
    End Property

    Public Property Indi() As IndividualSettingsFile
        Get
            Return theIndi
        End Get
        Set(ByVal value As IndividualSettingsFile)
            theIndi = value
        End Set
    End Property

    Public Property Info() As InformativeSettingsFile
        Get
            Return theInfo
        End Get
        Set(ByVal value As InformativeSettingsFile)
            theInfo = value
        End Set
    End Property

    Public Property Pay() As PayrollSettingsFile
        Get
            Return thePay
        End Get
        Set(ByVal value As PayrollSettingsFile)
            thePay = value
        End Set
    End Property

    Public Property Ann() As AnnualSettingsFile
        Get
            Return theAnn
        End Get
        Set(ByVal value As AnnualSettingsFile)
            theAnn = value
        End Set
    End Property

    Public Property IVU() As IVUSettingsFile
        Get
            Return theIVU
        End Get
        Set(ByVal value As IVUSettingsFile)
            theIVU = value
        End Set
    End Property

End Class

Public Class SettingsFileMethods
    ''' <summary>
    ''' GetSettingsPath maps each member to its own file-name suffix. The numeric values play no
    ''' part in the path.
    ''' </summary>
    Public Enum ProductType
        Corporate = 200
        Individual = 300
        Informative = 400
        Payroll = 500
        Annual = 100
        IVU = 600
        Federal = 700
    End Enum
    ''' <summary>
    ''' Builds the full path of a product's settings file and makes sure its folder exists, so
    ''' callers can create the file without making directories. For tax year value Y and
    ''' ProductType.Payroll, the result is SettingsFolderPath, then Y, then SettingsFolderName, then
    ''' the file Y + "PAY.set".
    ''' </summary>
    Public Shared Function GetSettingsPath(ByVal TaxYear As String, ByVal LicenseType As ProductType) As String
        Dim FOLDERNAME As String
        ' Stays Nothing for a ProductType value outside the listed cases. VB string concatenation
        ' treats Nothing as empty, so the file name then becomes just ".set".
        Dim ProgramCode As String = Nothing

        Select Case LicenseType
            Case ProductType.Corporate
                ProgramCode = TaxYear + "CORP"
            Case ProductType.Individual
                ProgramCode = TaxYear + "INDI"
            Case ProductType.Informative
                ProgramCode = TaxYear + "INFO"
            Case ProductType.Payroll
                ProgramCode = TaxYear + "PAY"
            Case ProductType.Annual
                ProgramCode = TaxYear + "ANN"
            Case ProductType.IVU
                ProgramCode = TaxYear + "IVU"
            Case ProductType.Federal
                ProgramCode = TaxYear + "FEDE"
        End Select

        ' The tax year is both a folder level and part of the file name, so each year's settings
        ' live in their own folder.
        FOLDERNAME = Path.Combine(Path.Combine(My.Settings.SettingsFolderPath, TaxYear), My.Settings.SettingsFolderName)

        ' This check runs on every call, including from Load when no file exists yet, so merely
        ' asking for a path creates the folder.
        If (Not Directory.Exists(FOLDERNAME)) Then

            Directory.CreateDirectory(FOLDERNAME)

        End If

        Return Path.Combine(FOLDERNAME, ProgramCode + ".set")

    End Function

    ''' <summary>
    ''' Writes obj as XML to objPath and returns True. Any exception from opening or serializing
    ''' propagates to the caller, where the product Save methods turn it into False.
    ''' </summary>
    Public Shared Function SerializeObjectToFile(ByVal obj As Object, ByVal objType As System.Type, ByVal objPath As String) As Boolean

        Dim s As XmlSerializer = New XmlSerializer(objType)
        ' FileMode.Create truncates an existing file, so the previous settings are lost as soon as
        ' the stream opens, even if serialization then fails.
        Dim fs As FileStream = New FileStream(objPath, FileMode.Create, FileAccess.Write)
        Dim namespaces As XmlSerializerNamespaces = New XmlSerializerNamespaces()

        ' Registering only the empty prefix stops XmlSerializer from adding the default xsi and
        ' xsd namespace declarations to the root element.
        namespaces.Add("", "")
        Try
            s.Serialize(fs, obj, namespaces)
        Finally
            ' Closing in Finally releases the file handle even when Serialize throws, so a later
            ' Load or Save is not blocked by a leftover open stream.
            fs.Close()
        End Try

        s = Nothing
        fs = Nothing

        Return True

    End Function

    ''' <summary>
    ''' Produces the same namespace-free XML as SerializeObjectToFile but returns it as text without
    ''' touching the disk.
    ''' </summary>
    Public Shared Function SerializeObjectToString(ByVal obj As Object, ByVal objType As System.Type) As String

        Dim sw As StringWriter = New StringWriter()
        Dim s As XmlSerializer = New XmlSerializer(objType)
        Dim ret As String
        Dim namespaces As XmlSerializerNamespaces = New XmlSerializerNamespaces()

        namespaces.Add("", "")
        s.Serialize(sw, obj, namespaces)

        ret = sw.ToString()

        sw.Close()

        s = Nothing

        Return ret
    End Function

    ''' <summary>
    ''' Reads the XML at objPath back into an instance of objType and returns it as Object, so the
    ''' caller must cast it. A file whose root element does not match objType makes Deserialize
    ''' throw.
    ''' </summary>
    Public Shared Function DeserializeObjectFromFile(ByVal objType As System.Type, ByVal objPath As String) As Object

        Dim s As XmlSerializer = New XmlSerializer(objType)
        Dim fs As StreamReader = New StreamReader(objPath)
        Dim obj As Object = Nothing
        Try
            obj = s.Deserialize(fs)
        Finally
            ' The reader is closed in Finally, so a failed read also releases the file.
            fs.Close()
        End Try
        fs = Nothing

        Return obj

    End Function
End Class

''' <summary>
''' Holds the settings every product shares. The product types below inherit it and add their own
''' members, and XmlSerializer writes the inherited properties as elements of the derived type.
''' Properties missing from an older file keep their defaults, which is Nothing for the
''' object-valued ones.
''' </summary>
Public Class SettingsTypeBase

    Private _DataPath As DataPathItem
    Private _RoundBehavior As RoundBehaviorENUM
    Private _Watermark As WatermarkItem
    Private _PreparerInformation As PreparerInformationItem
    Private _DisplayLanguage As DisplayLanguageENUM
    Private _PrintLanguage As DisplayLanguageENUM
    Private _HideMainIcon As Boolean
    Private _PrintVOBSanJuan As Boolean

    Public Property DataPath() As DataPathItem
        Get
            Return _DataPath
        End Get
        Set(ByVal value As DataPathItem)
            _DataPath = value
        End Set
    End Property

    Public Property RoundBehavior() As RoundBehaviorENUM
        Get
            Return _RoundBehavior
        End Get
        Set(ByVal value As RoundBehaviorENUM)
            _RoundBehavior = value
        End Set
    End Property

    Public Property Watermark() As WatermarkItem
        Get
            Return _Watermark
        End Get
        Set(ByVal value As WatermarkItem)
            _Watermark = value
        End Set
    End Property

    Public Property PreparerInformation() As PreparerInformationItem
        Get
            Return _PreparerInformation
        End Get
        Set(ByVal value As PreparerInformationItem)
            _PreparerInformation = value
        End Set
    End Property

    Public Property DisplayLanguage() As DisplayLanguageENUM
        Get
            Return _DisplayLanguage
        End Get
        Set(ByVal value As DisplayLanguageENUM)
            _DisplayLanguage = value
        End Set
    End Property

    Public Property PrintLanguage() As DisplayLanguageENUM
        Get
            Return _PrintLanguage
        End Get
        Set(ByVal value As DisplayLanguageENUM)
            _PrintLanguage = value
        End Set
    End Property

    Public Property HideMainIcon() As Boolean
        Get
            Return _HideMainIcon
        End Get
        Set(ByVal value As Boolean)
            _HideMainIcon = value
        End Set
    End Property

    Public Property PrintVOBSanJuan() As Boolean
        Get
            Return _PrintVOBSanJuan
        End Get
        Set(ByVal value As Boolean)
            _PrintVOBSanJuan = value
        End Set
    End Property

End Class

''' <summary>
''' One entry in the list of current-year data paths. IsDefault marks the entry that DataPathItem
''' reports as the chosen one.
''' </summary>
Public Class CurrentPathItem
    Private _CurrentYear As String
    Private _IsDefault As Boolean

    Public Property CurrentYear() As String
        Get
            Return _CurrentYear
        End Get
        Set(ByVal value As String)
            _CurrentYear = value
        End Set
    End Property

    Public Property IsDefault() As Boolean
        Get
            Return _IsDefault
        End Get
        Set(ByVal value As Boolean)
            _IsDefault = value
        End Set
    End Property
End Class

''' <summary>
''' Holds the previous-year path and a list of current-year paths, one of which is expected to carry
''' the default flag.
''' </summary>
Public Class DataPathItem

    Private _PreviousYear As String
    Private _CurrentYear As List(Of CurrentPathItem)
    Public Property PreviousYear() As String
        Get
            Return _PreviousYear
        End Get
        Set(ByVal value As String)
            _PreviousYear = value
        End Set
    End Property
    Public Property CurrentYear() As List(Of CurrentPathItem)
        Get
            Return _CurrentYear
        End Get
        Set(ByVal value As List(Of CurrentPathItem))
            _CurrentYear = value
        End Set
    End Property

    ''' <summary>
    ''' Makes NewDefault the only flagged entry. Every flag is cleared; then an existing entry that
    ''' matches case-insensitively is flagged, and if there is none a new flagged entry is appended.
    ''' Example: with Alpha (default) and Beta, InsertNew("beta") flags Beta and adds nothing, while
    ''' InsertNew("Gamma") appends a third entry.
    ''' </summary>
    Public Sub InsertNew(ByVal NewDefault As String)
        For Each item As CurrentPathItem In CurrentYear
            item.IsDefault = False
        Next
        ' ToLower runs on both sides, so an entry whose CurrentYear is Nothing makes the lambda
        ' throw. When two or more entries match, Count is not 1 and the Else branch appends one
        ' more entry.
        If (CurrentYear.Where(Function(item As CurrentPathItem) item.CurrentYear.ToLower = NewDefault.ToLower).Count = 1) Then
            CurrentYear.Where(Function(item As CurrentPathItem) item.CurrentYear.ToLower = NewDefault.ToLower).First.IsDefault = True
        Else
            Dim NewItem As CurrentPathItem = New CurrentPathItem()
            NewItem.CurrentYear = NewDefault
            NewItem.IsDefault = True
            CurrentYear.Add(NewItem)
        End If
    End Sub

    ''' <summary>
    ''' Because this property is read-only, XmlSerializer does not write it; it is recomputed from
    ''' the IsDefault flags on each read.
    ''' </summary>
    Public ReadOnly Property DefaultCurrentYear() As String
        Get
            ' First throws InvalidOperationException when no entry is flagged. When several
            ' entries are flagged, the earliest one in list order is returned.
            Return CurrentYear.Where(Function(item As CurrentPathItem) item.IsDefault = True).First.CurrentYear
        End Get
    End Property

End Class

Public Class WatermarkItem

    Private _UseWatermark As Boolean
    Private _WatermarkText As String
    Public Property UseWatermark() As Boolean
        Get
            Return _UseWatermark
        End Get
        Set(ByVal value As Boolean)
            _UseWatermark = value
        End Set
    End Property
    Public Property WatermarkText() As String
        Get
            Return _WatermarkText
        End Get
        Set(ByVal value As String)
            _WatermarkText = value
        End Set
    End Property
End Class

Public Class PreparerInformationItem

    Private _PrintPrerarerInfo As Boolean
    Private _PreparerInfoLocation As String

    Public Property PrintPrerarerInfo() As Boolean
        Get
            Return _PrintPrerarerInfo
        End Get
        Set(ByVal value As Boolean)
            _PrintPrerarerInfo = value
        End Set
    End Property

    Public Property PreparerInfoLocation() As String
        Get
            Return _PreparerInfoLocation
        End Get
        Set(ByVal value As String)
            _PreparerInfoLocation = value
        End Set
    End Property

End Class

''' <summary>
''' Corporate settings add only the trial-balance exception flags to the shared base.
''' </summary>
Public Class CorporateSettingsType
    Inherits SettingsTypeBase
    Private _TrialBalanceExeptions As CorporateTrialBalanceExeptions
    Public Property TrialBalanceExeptions() As CorporateTrialBalanceExeptions
        Get
            Return _TrialBalanceExeptions
        End Get
        Set(ByVal value As CorporateTrialBalanceExeptions)
            _TrialBalanceExeptions = value
        End Set
    End Property
End Class

Public Class CorporateTrialBalanceExeptions
    Private _Code400Exeption As Boolean
    Public Property Code400Exeption() As Boolean
        Get
            Return _Code400Exeption
        End Get
        Set(ByVal value As Boolean)
            _Code400Exeption = value
        End Set
    End Property
End Class

''' <summary>
''' Individual settings add two sets of saved login details, each carrying its own UserPassword.
''' </summary>
Public Class IndividualSettingsType
    Inherits SettingsTypeBase
    Private _VALRENOUserInformation As VelroTiaUserInfo
    Public Property VALRENOUserInformation() As VelroTiaUserInfo
        Get
            Return _VALRENOUserInformation
        End Get
        Set(ByVal value As VelroTiaUserInfo)
            _VALRENOUserInformation = value
        End Set
    End Property
    Private _EfileUserInformation As EFileUserInfo
    Public Property EfileUserInformation() As EFileUserInfo
        Get
            Return _EfileUserInformation
        End Get
        Set(ByVal value As EFileUserInfo)
            _EfileUserInformation = value
        End Set
    End Property
End Class

Public Class VelroTiaUserInfo
    Private _SaveLoginInfo As Boolean
    Public Property SaveLoginInfo() As Boolean
        Get
            Return _SaveLoginInfo
        End Get
        Set(ByVal value As Boolean)
            _SaveLoginInfo = value
        End Set
    End Property
    Private _UserName As String
    Public Property UserName() As String
        Get
            Return _UserName
        End Get
        Set(ByVal value As String)
            _UserName = value
        End Set
    End Property
    ''' <summary>
    ''' Created together with the object, so a new instance already has a usable UserPassword before
    ''' any file is read.
    ''' </summary>
    Private thePassword As UserPassword = New UserPassword
    Public Property UserPassword() As UserPassword
        Get
            Return thePassword
        End Get
        Set(ByVal value As UserPassword)
            thePassword = value
        End Set
    End Property
End Class

Public Class EFileUserInfo
    Private _SaveLoginInfo As Boolean
    Public Property SaveLoginInfo() As Boolean
        Get
            Return _SaveLoginInfo
        End Get
        Set(ByVal value As Boolean)
            _SaveLoginInfo = value
        End Set
    End Property
    Private _UserName As String
    Public Property UserName() As String
        Get
            Return _UserName
        End Get
        Set(ByVal value As String)
            _UserName = value
        End Set
    End Property
    Private thePassword As UserPassword = New UserPassword
    Public Property UserPassword() As UserPassword
        Get
            Return thePassword
        End Get
        Set(ByVal value As UserPassword)
            thePassword = value
        End Set
    End Property
End Class

''' <summary>
''' Wraps one password so that only EncryptValue, the output of EncryptData, is stored in the XML.
''' StringValue converts to and from plain text on each access.
''' </summary>
Public Class UserPassword
    Private thePass As String
    Private enc As New EncryptString("ENCRYPTION_KEY_PLACEHOLDER")

    ''' <summary>
    ''' This is the form XmlSerializer reads and writes. Assigning it directly bypasses EncryptData,
    ''' so it must already hold EncryptData output for StringValue to read it back.
    ''' </summary>
    Public Property EncryptValue() As String
        Get
            Return thePass
        End Get
        Set(ByVal value As String)
            thePass = value
        End Set
    End Property
    ''' <summary>
    ''' XmlSerializer ignores this property, so the plain text is never written. It has no field of
    ''' its own and calls DecryptData on thePass at every read.
    ''' </summary>
    <XmlIgnore()>
    Public Property StringValue() As String
        Get
            ' A password that was never set, or was cleared with an empty value, reads back as ""
            ' without calling DecryptData.
            If (thePass Is Nothing) Then Return ""
            Return enc.DecryptData(thePass)
        End Get
        Set(ByVal value As String)
            ' Nothing and "" both reset the stored value to Nothing, which XmlSerializer leaves
            ' out of the output. An empty password therefore round-trips as "".
            If ((value Is Nothing) OrElse (value.Length = 0)) Then thePass = Nothing Else thePass = enc.EncryptData(value)
        End Set
    End Property
End Class

''' <summary>
''' Federal settings carry the same two login sections as the individual ones.
''' </summary>
Public Class FederalSettingsType
    Inherits SettingsTypeBase
    Private _VALRENOUserInformation As VelroTiaUserInfo
    Public Property VALRENOUserInformation() As VelroTiaUserInfo
        Get
            Return _VALRENOUserInformation
        End Get
        Set(ByVal value As VelroTiaUserInfo)
            _VALRENOUserInformation = value
        End Set
    End Property
    Private _EfileUserInformation As EFileUserInfo
    Public Property EfileUserInformation() As EFileUserInfo
        Get
            Return _EfileUserInformation
        End Get
        Set(ByVal value As EFileUserInfo)
            _EfileUserInformation = value
        End Set
    End Property

End Class

''' <summary>
''' Informative, payroll, annual and IVU settings add nothing to the shared base.
''' </summary>
Public Class InformativeSettingsType
    Inherits SettingsTypeBase
End Class

Public Class PayrollSettingsType
    Inherits SettingsTypeBase
End Class

Public Class AnnualSettingsType
    Inherits SettingsTypeBase
End Class

Public Class IVUSettingsType
    Inherits SettingsTypeBase
End Class
