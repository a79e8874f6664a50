Option Strict Off
Option Explicit On

''' <summary>
''' The company file's 480.5 tables as this plugin reads them: tblF4805 (one summary per entity and
''' form type), tblForms (the list of those summaries), tblF4805_rpt (a summary joined to the
''' company for printing) and the one-value e-file count and date tables the IEL print reads.
''' </summary>
<Global.System.Serializable(), Global.System.ComponentModel.DesignerCategoryAttribute("code"), Global.System.ComponentModel.ToolboxItem(True)> _
Partial Public Class dsClientData
    Inherits Global.System.Data.DataSet

    Private tabletblF4805 As tblF4805DataTable
    Private tabletblForms As tblFormsDataTable
    Private tabletblF4805_rpt As tblF4805_rptDataTable

    ''' <summary>Count and date tables: name, column, type, in the order the print code reads them.</summary>
    Private Shared ReadOnly ValueTables As String(,) = { _
        {"tblF4806XEF", "EFCount", "I"}, {"tblF4806XcEF", "EFCount", "I"}, {"tblF4806XAll", "TotalCount", "I"}, {"tblF4806XcAll", "TotalCount", "I"}, {"tblF4806XAmendedDate", "AmendedDate", "S"}, _
        {"tblF4807CEF", "EFCount", "I"}, {"tblF4807cCEF", "EFCount", "I"}, {"tblF4807CAll", "TotalCount", "I"}, {"tblF4807CcAll", "TotalCount", "I"}, {"tblF4807CAmendedDate", "AmendedDate", "S"}, _
        {"tblF4807DEF", "EFCount", "I"}, {"tblF4807DcEF", "EFCount", "I"}, {"tblF4807DAll", "TotalCount", "I"}, {"tblF4807DcAll", "TotalCount", "I"}, {"tblF4807DAmendedDate", "AmendedDate", "S"}, _
        {"F4806XEFDate", "EFDate", "D"}, {"F4806XCEFDate", "EFDate", "D"}, {"F4807CEFDate", "EFDate", "D"}, {"F4807CcEFDate", "EFDate", "D"}, {"F4807DEFDate", "EFDate", "D"}, {"F4807DcEFDate", "EFDate", "D"}}

    Public Sub New()
        MyBase.New()
        Me.BeginInit()
        Me.InitClass()
        Me.EndInit()
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "dsClientData"
        Me.EnforceConstraints = True
        Me.tabletblF4805 = New tblF4805DataTable()
        MyBase.Tables.Add(Me.tabletblF4805)
        Me.tabletblForms = New tblFormsDataTable()
        MyBase.Tables.Add(Me.tabletblForms)
        Me.tabletblF4805_rpt = New tblF4805_rptDataTable()
        MyBase.Tables.Add(Me.tabletblF4805_rpt)
        For i As Integer = 0 To ValueTables.GetUpperBound(0)
            Dim t As New Global.System.Data.DataTable(ValueTables(i, 0))
            t.Columns.Add(ValueTables(i, 1), If(ValueTables(i, 2) = "I", GetType(Integer), If(ValueTables(i, 2) = "D", GetType(Date), GetType(String))))
            MyBase.Tables.Add(t)
        Next
    End Sub

    Public ReadOnly Property tblF4805() As tblF4805DataTable
        Get
            Return Me.tabletblF4805
        End Get
    End Property

    Public ReadOnly Property tblForms() As tblFormsDataTable
        Get
            Return Me.tabletblForms
        End Get
    End Property

    Public ReadOnly Property tblF4805_rpt() As tblF4805_rptDataTable
        Get
            Return Me.tabletblF4805_rpt
        End Get
    End Property

    Public ReadOnly Property tblF4806XEF() As Global.System.Data.DataTable
        Get
            Return MyBase.Tables("tblF4806XEF")
        End Get
    End Property
    Public ReadOnly Property tblF4806XcEF() As Global.System.Data.DataTable
        Get
            Return MyBase.Tables("tblF4806XcEF")
        End Get
    End Property
    Public ReadOnly Property tblF4806XAll() As Global.System.Data.DataTable
        Get
            Return MyBase.Tables("tblF4806XAll")
        End Get
    End Property
    Public ReadOnly Property tblF4806XcAll() As Global.System.Data.DataTable
        Get
            Return MyBase.Tables("tblF4806XcAll")
        End Get
    End Property
    Public ReadOnly Property tblF4806XAmendedDate() As Global.System.Data.DataTable
        Get
            Return MyBase.Tables("tblF4806XAmendedDate")
        End Get
    End Property
    Public ReadOnly Property tblF4807CEF() As Global.System.Data.DataTable
        Get
            Return MyBase.Tables("tblF4807CEF")
        End Get
    End Property
    Public ReadOnly Property tblF4807cCEF() As Global.System.Data.DataTable
        Get
            Return MyBase.Tables("tblF4807cCEF")
        End Get
    End Property
    Public ReadOnly Property tblF4807CAll() As Global.System.Data.DataTable
        Get
            Return MyBase.Tables("tblF4807CAll")
        End Get
    End Property
    Public ReadOnly Property tblF4807CcAll() As Global.System.Data.DataTable
        Get
            Return MyBase.Tables("tblF4807CcAll")
        End Get
    End Property
    Public ReadOnly Property tblF4807CAmendedDate() As Global.System.Data.DataTable
        Get
            Return MyBase.Tables("tblF4807CAmendedDate")
        End Get
    End Property
    Public ReadOnly Property tblF4807DEF() As Global.System.Data.DataTable
        Get
            Return MyBase.Tables("tblF4807DEF")
        End Get
    End Property
    Public ReadOnly Property tblF4807DcEF() As Global.System.Data.DataTable
        Get
            Return MyBase.Tables("tblF4807DcEF")
        End Get
    End Property
    Public ReadOnly Property tblF4807DAll() As Global.System.Data.DataTable
        Get
            Return MyBase.Tables("tblF4807DAll")
        End Get
    End Property
    Public ReadOnly Property tblF4807DcAll() As Global.System.Data.DataTable
        Get
            Return MyBase.Tables("tblF4807DcAll")
        End Get
    End Property
    Public ReadOnly Property tblF4807DAmendedDate() As Global.System.Data.DataTable
        Get
            Return MyBase.Tables("tblF4807DAmendedDate")
        End Get
    End Property
    Public ReadOnly Property F4806XEFDate() As Global.System.Data.DataTable
        Get
            Return MyBase.Tables("F4806XEFDate")
        End Get
    End Property
    Public ReadOnly Property F4806XCEFDate() As Global.System.Data.DataTable
        Get
            Return MyBase.Tables("F4806XCEFDate")
        End Get
    End Property
    Public ReadOnly Property F4807CEFDate() As Global.System.Data.DataTable
        Get
            Return MyBase.Tables("F4807CEFDate")
        End Get
    End Property
    Public ReadOnly Property F4807CcEFDate() As Global.System.Data.DataTable
        Get
            Return MyBase.Tables("F4807CcEFDate")
        End Get
    End Property
    Public ReadOnly Property F4807DEFDate() As Global.System.Data.DataTable
        Get
            Return MyBase.Tables("F4807DEFDate")
        End Get
    End Property
    Public ReadOnly Property F4807DcEFDate() As Global.System.Data.DataTable
        Get
            Return MyBase.Tables("F4807DcEFDate")
        End Get
    End Property

    ''' <summary>
    ''' Adds a column to a typed table; a column named in Keys is the auto-numbered key.
    ''' </summary>
    Private Shared Function AddColumn(ByVal t As Global.System.Data.DataTable, ByVal name As String, ByVal type As Global.System.Type) As Global.System.Data.DataColumn
        Dim c As New Global.System.Data.DataColumn(name, type, Nothing, Global.System.Data.MappingType.Element)
        t.Columns.Add(c)
        Return c
    End Function

    Partial Public Class tblF4805DataTable
        Inherits Global.System.Data.TypedTableBase(Of tblF4805Row)

        Public Sub New()
            MyBase.New()
            Me.TableName = "tblF4805"
            Dim id As Global.System.Data.DataColumn = AddColumn(Me, "F4805ID", GetType(Integer))
            id.AutoIncrement = True
            id.AutoIncrementSeed = -1
            id.AutoIncrementStep = -1
            id.AllowDBNull = False
            id.Unique = True
            AddColumn(Me, "EntityID", GetType(Integer))
            AddColumn(Me, "F4805Amended", GetType(Boolean))
            AddColumn(Me, "F4805Duplicate", GetType(Boolean))
            AddColumn(Me, "F4805NumberOfDocuments", GetType(Integer))
            AddColumn(Me, "F4805AmountWithheld", GetType(Decimal))
            AddColumn(Me, "F4805TotalAmountPaid", GetType(Decimal))
            AddColumn(Me, "F4805Date", GetType(String))
            AddColumn(Me, "F4805Title", GetType(String))
            AddColumn(Me, "TypeOf480", GetType(Integer))
            AddColumn(Me, "AmendedDate", GetType(String))
            Me.PrimaryKey = New Global.System.Data.DataColumn() {id}
        End Sub

        Default Public ReadOnly Property Item(ByVal index As Integer) As tblF4805Row
            Get
                Return CType(Me.Rows(index), tblF4805Row)
            End Get
        End Property

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblF4805DataTable()
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblF4805Row(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblF4805Row)
        End Function
    End Class

    Partial Public Class tblF4805Row
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub

        Public Property F4805ID() As Integer
            Get
                Return CType(Me("F4805ID"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("F4805ID") = value
            End Set
        End Property
        Public Property EntityID() As Integer
            Get
                Return CType(Me("EntityID"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("EntityID") = value
            End Set
        End Property
        Public Property F4805Amended() As Boolean
            Get
                Return CType(Me("F4805Amended"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("F4805Amended") = value
            End Set
        End Property
        Public Property F4805Duplicate() As Boolean
            Get
                Return CType(Me("F4805Duplicate"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("F4805Duplicate") = value
            End Set
        End Property
        Public Property F4805NumberOfDocuments() As Integer
            Get
                Return CType(Me("F4805NumberOfDocuments"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("F4805NumberOfDocuments") = value
            End Set
        End Property
        Public Property F4805AmountWithheld() As Decimal
            Get
                Return CType(Me("F4805AmountWithheld"), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me("F4805AmountWithheld") = value
            End Set
        End Property
        Public Property F4805TotalAmountPaid() As Decimal
            Get
                Return CType(Me("F4805TotalAmountPaid"), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me("F4805TotalAmountPaid") = value
            End Set
        End Property
        Public Property TypeOf480() As Integer
            Get
                Return CType(Me("TypeOf480"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("TypeOf480") = value
            End Set
        End Property
    End Class

    Partial Public Class tblFormsDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblFormsRow)

        Public Sub New()
            MyBase.New()
            Me.TableName = "tblForms"
            AddColumn(Me, "F4805ID", GetType(Integer))
            AddColumn(Me, "TypeOf480", GetType(Integer))
        End Sub

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblFormsDataTable()
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblFormsRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblFormsRow)
        End Function
    End Class

    Partial Public Class tblFormsRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub

        Public Property F4805ID() As Integer
            Get
                Return CType(Me("F4805ID"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("F4805ID") = value
            End Set
        End Property
        Public Property TypeOf480() As Integer
            Get
                Return CType(Me("TypeOf480"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("TypeOf480") = value
            End Set
        End Property
    End Class

    Partial Public Class tblF4805_rptDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblF4805_rptRow)

        Public Sub New()
            MyBase.New()
            Me.TableName = "tblF4805_rpt"
            For Each n As String In New String() {"CompanyName", "CompanyIDNumber", "CompanyPostalAddress1", "CompanyPostalAddress2", "CompanyPostalCity", "CompanyPostalState", "CompanyPostalZip", _
                "CompanyPhysicalAddress1", "CompanyPhysicalAddress2", "CompanyPhysicalCity", "CompanyPhysicalState", "CompanyPhysicalZip", "CompanyPhone", "CompanyTaxYear", "CompanyBankAcct", _
                "ContactPerson", "ContactPhone", "CreatedBy", "CreatedDateTime", "ContactEmail", "CompanyPIN", "CompanyIndustrialCode", "F4805Date", "F4805Title", "AmendedDate", "PostalAddress", "CompanyIDNumber1"}
                AddColumn(Me, n, GetType(String))
            Next
            For Each n As String In New String() {"CompanyTypeofBusiness", "CompanyMuninID", "F4805ID", "F4805NumberOfDocuments", "TypeOf480", "EntityID", "CompanyTypeofBusiness1", "TypeOf4801"}
                AddColumn(Me, n, GetType(Integer))
            Next
            For Each n As String In New String() {"F4805Duplicate", "F4805Amended", "F4805Duplicate1", "F4805Amended1"}
                AddColumn(Me, n, GetType(Boolean))
            Next
            AddColumn(Me, "F4805AmountWithheld", GetType(Decimal))
            AddColumn(Me, "F4805TotalAmountPaid", GetType(Decimal))
        End Sub

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblF4805_rptDataTable()
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblF4805_rptRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblF4805_rptRow)
        End Function
    End Class

    Partial Public Class tblF4805_rptRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub

        Private Function Text(ByVal name As String) As String
            Return CType(Me(name), String)
        End Function

        Public ReadOnly Property TypeOf480() As Integer
            Get
                Return CType(Me("TypeOf480"), Integer)
            End Get
        End Property
        Public ReadOnly Property CompanyTypeofBusiness() As Integer
            Get
                Return CType(Me("CompanyTypeofBusiness"), Integer)
            End Get
        End Property
        Public ReadOnly Property F4805AmountWithheld() As Decimal
            Get
                Return CType(Me("F4805AmountWithheld"), Decimal)
            End Get
        End Property
        Public ReadOnly Property F4805Amended() As Boolean
            Get
                Return CType(Me("F4805Amended"), Boolean)
            End Get
        End Property
        Public ReadOnly Property F4805Duplicate() As Boolean
            Get
                Return CType(Me("F4805Duplicate"), Boolean)
            End Get
        End Property
        Public ReadOnly Property AmendedDate() As String
            Get
                Return Text("AmendedDate")
            End Get
        End Property
        Public ReadOnly Property CompanyIDNumber() As String
            Get
                Return Text("CompanyIDNumber")
            End Get
        End Property
        Public ReadOnly Property CompanyPostalAddress1() As String
            Get
                Return Text("CompanyPostalAddress1")
            End Get
        End Property
        Public ReadOnly Property CompanyPostalAddress2() As String
            Get
                Return Text("CompanyPostalAddress2")
            End Get
        End Property
        Public ReadOnly Property CompanyPostalCity() As String
            Get
                Return Text("CompanyPostalCity")
            End Get
        End Property
        Public ReadOnly Property CompanyPostalState() As String
            Get
                Return Text("CompanyPostalState")
            End Get
        End Property
        Public Property PostalAddress() As String
            Get
                Return Text("PostalAddress")
            End Get
            Set(ByVal value As String)
                Me("PostalAddress") = value
            End Set
        End Property
        Public Property CompanyIDNumber1() As String
            Get
                Return Text("CompanyIDNumber1")
            End Get
            Set(ByVal value As String)
                Me("CompanyIDNumber1") = value
            End Set
        End Property
    End Class
End Class
