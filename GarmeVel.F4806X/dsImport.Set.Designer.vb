'dsImport's dataset part: the tables its pieces declare (F4806XImportLayout, tblImportError, tblImportLog).
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsImport")>  _
Partial Public Class dsImport
    Inherits Global.System.Data.DataSet

    Private tableF4806XImportLayout As F4806XImportLayoutDataTable

    Private tabletblImportError As tblImportErrorDataTable

    Private tabletblImportLog As tblImportLogDataTable

    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    Public ReadOnly Property F4806XImportLayout() As F4806XImportLayoutDataTable
        Get
            Return Me.tableF4806XImportLayout
        End Get
    End Property

    Public ReadOnly Property tblImportError() As tblImportErrorDataTable
        Get
            Return Me.tabletblImportError
        End Get
    End Property

    Public ReadOnly Property tblImportLog() As tblImportLogDataTable
        Get
            Return Me.tabletblImportLog
        End Get
    End Property

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dsImport = CType(MyBase.Clone,dsImport)
        cln.InitVars
        Return cln
    End Function

    Friend Sub InitVars()
        Me.tableF4806XImportLayout = CType(MyBase.Tables("F4806XImportLayout"),F4806XImportLayoutDataTable)
        If (Not (Me.tableF4806XImportLayout) Is Nothing) Then Me.tableF4806XImportLayout.InitVars
        Me.tabletblImportError = CType(MyBase.Tables("tblImportError"),tblImportErrorDataTable)
        If (Not (Me.tabletblImportError) Is Nothing) Then Me.tabletblImportError.InitVars
        Me.tabletblImportLog = CType(MyBase.Tables("tblImportLog"),tblImportLogDataTable)
        If (Not (Me.tabletblImportLog) Is Nothing) Then Me.tabletblImportLog.InitVars
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "dsImport"
        Me.Locale = New Global.System.Globalization.CultureInfo("en-US")
        Me.EnforceConstraints = true
        Me.tableF4806XImportLayout = New F4806XImportLayoutDataTable()
        MyBase.Tables.Add(Me.tableF4806XImportLayout)
        Me.tabletblImportError = New tblImportErrorDataTable()
        MyBase.Tables.Add(Me.tabletblImportError)
        Me.tabletblImportLog = New tblImportLogDataTable()
        MyBase.Tables.Add(Me.tabletblImportLog)
    End Sub
End Class
