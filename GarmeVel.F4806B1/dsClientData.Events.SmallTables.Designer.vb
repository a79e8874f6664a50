Option Strict Off
Option Explicit On

' dsClientData's row-change delegates and event classes,
' the rows of the log, municipal-code and e-file count tables, and the one-value count and date tables.
Partial Public Class dsClientData

    Public Delegate Sub tblF4806B1RowChangeEventHandler(ByVal sender As Object, ByVal e As tblF4806B1RowChangeEvent)
    Public Delegate Sub tblFormsRowChangeEventHandler(ByVal sender As Object, ByVal e As tblFormsRowChangeEvent)
    Public Delegate Sub tblRptF4806B1RowChangeEventHandler(ByVal sender As Object, ByVal e As tblRptF4806B1RowChangeEvent)
    Public Delegate Sub tblBasicInfoRowChangeEventHandler(ByVal sender As Object, ByVal e As tblBasicInfoRowChangeEvent)
    Public Delegate Sub tblElectronicFilingLogRowChangeEventHandler(ByVal sender As Object, ByVal e As tblElectronicFilingLogRowChangeEvent)
    Public Delegate Sub tblEfileLogFillerRowChangeEventHandler(ByVal sender As Object, ByVal e As tblEfileLogFillerRowChangeEvent)
    Public Delegate Sub tblF4806XEFRowChangeEventHandler(ByVal sender As Object, ByVal e As tblF4806XEFRowChangeEvent)
    Public Delegate Sub tblF4806XcEFRowChangeEventHandler(ByVal sender As Object, ByVal e As tblF4806XcEFRowChangeEvent)
    Public Delegate Sub tblF4806XAllRowChangeEventHandler(ByVal sender As Object, ByVal e As tblF4806XAllRowChangeEvent)
    Public Delegate Sub tblF4806XcAllRowChangeEventHandler(ByVal sender As Object, ByVal e As tblF4806XcAllRowChangeEvent)
    Public Delegate Sub tblF4806BEFDateRowChangeEventHandler(ByVal sender As Object, ByVal e As tblF4806BEFDateRowChangeEvent)
    Public Delegate Sub tblF4806BCEFDateRowChangeEventHandler(ByVal sender As Object, ByVal e As tblF4806BCEFDateRowChangeEvent)
    Public Delegate Sub tblMunicipalCodesRowChangeEventHandler(ByVal sender As Object, ByVal e As tblMunicipalCodesRowChangeEvent)

    Public Class tblF4806B1RowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblF4806B1Row
        Private eventAction As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As tblF4806B1Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblF4806B1Row
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Public Class tblFormsRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblFormsRow
        Private eventAction As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As tblFormsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblFormsRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Public Class tblRptF4806B1RowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblRptF4806B1Row
        Private eventAction As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As tblRptF4806B1Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblRptF4806B1Row
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Public Class tblBasicInfoRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblBasicInfoRow
        Private eventAction As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As tblBasicInfoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblBasicInfoRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Public Class tblElectronicFilingLogRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblElectronicFilingLogRow
        Private eventAction As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As tblElectronicFilingLogRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblElectronicFilingLogRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Public Class tblEfileLogFillerRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblEfileLogFillerRow
        Private eventAction As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As tblEfileLogFillerRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblEfileLogFillerRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Public Class tblF4806XEFRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblF4806XEFRow
        Private eventAction As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As tblF4806XEFRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblF4806XEFRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Public Class tblF4806XcEFRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblF4806XcEFRow
        Private eventAction As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As tblF4806XcEFRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblF4806XcEFRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Public Class tblF4806XAllRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblF4806XAllRow
        Private eventAction As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As tblF4806XAllRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblF4806XAllRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Public Class tblF4806XcAllRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblF4806XcAllRow
        Private eventAction As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As tblF4806XcAllRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblF4806XcAllRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Public Class tblF4806BEFDateRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblF4806BEFDateRow
        Private eventAction As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As tblF4806BEFDateRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblF4806BEFDateRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Public Class tblF4806BCEFDateRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblF4806BCEFDateRow
        Private eventAction As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As tblF4806BCEFDateRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblF4806BCEFDateRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Public Class tblMunicipalCodesRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblMunicipalCodesRow
        Private eventAction As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As tblMunicipalCodesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblMunicipalCodesRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class tblMunicipalCodesRow
        Inherits Global.System.Data.DataRow
        Private tabletblMunicipalCodes As tblMunicipalCodesDataTable
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblMunicipalCodes = CType(Me.Table, tblMunicipalCodesDataTable)
        End Sub
        Public Property MunID() As String
            Get
                Return CType(Me("MunID"), String)
            End Get
            Set(ByVal value As String)
                Me("MunID") = value
            End Set
        End Property
        Public Function IsMunIDNull() As Boolean
            Return Me.IsNull("MunID")
        End Function
        Public Sub SetMunIDNull()
            Me("MunID") = Global.System.Convert.DBNull
        End Sub
        Public Property MunCode() As String
            Get
                Return CType(Me("MunCode"), String)
            End Get
            Set(ByVal value As String)
                Me("MunCode") = value
            End Set
        End Property
        Public Function IsMunCodeNull() As Boolean
            Return Me.IsNull("MunCode")
        End Function
        Public Sub SetMunCodeNull()
            Me("MunCode") = Global.System.Convert.DBNull
        End Sub
        Public Property MunName() As String
            Get
                Return CType(Me("MunName"), String)
            End Get
            Set(ByVal value As String)
                Me("MunName") = value
            End Set
        End Property
        Public Function IsMunNameNull() As Boolean
            Return Me.IsNull("MunName")
        End Function
        Public Sub SetMunNameNull()
            Me("MunName") = Global.System.Convert.DBNull
        End Sub
        Public Property MunFlag() As String
            Get
                Return CType(Me("MunFlag"), String)
            End Get
            Set(ByVal value As String)
                Me("MunFlag") = value
            End Set
        End Property
        Public Function IsMunFlagNull() As Boolean
            Return Me.IsNull("MunFlag")
        End Function
        Public Sub SetMunFlagNull()
            Me("MunFlag") = Global.System.Convert.DBNull
        End Sub
    End Class

    Partial Public Class tblEfileLogFillerRow
        Inherits Global.System.Data.DataRow
        Private tabletblEfileLogFiller As tblEfileLogFillerDataTable
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblEfileLogFiller = CType(Me.Table, tblEfileLogFillerDataTable)
        End Sub
        Public Property TotalCount() As Integer
            Get
                Return CType(Me("TotalCount"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("TotalCount") = value
            End Set
        End Property
        Public Function IsTotalCountNull() As Boolean
            Return Me.IsNull("TotalCount")
        End Function
        Public Sub SetTotalCountNull()
            Me("TotalCount") = Global.System.Convert.DBNull
        End Sub
        Public Property TotalBilled() As Decimal
            Get
                Return CType(Me("TotalBilled"), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me("TotalBilled") = value
            End Set
        End Property
        Public Function IsTotalBilledNull() As Boolean
            Return Me.IsNull("TotalBilled")
        End Function
        Public Sub SetTotalBilledNull()
            Me("TotalBilled") = Global.System.Convert.DBNull
        End Sub
        Public Property TotalWithheld() As Decimal
            Get
                Return CType(Me("TotalWithheld"), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me("TotalWithheld") = value
            End Set
        End Property
        Public Function IsTotalWithheldNull() As Boolean
            Return Me.IsNull("TotalWithheld")
        End Function
        Public Sub SetTotalWithheldNull()
            Me("TotalWithheld") = Global.System.Convert.DBNull
        End Sub
        Public Property F4806XType() As String
            Get
                Return CType(Me("F4806XType"), String)
            End Get
            Set(ByVal value As String)
                Me("F4806XType") = value
            End Set
        End Property
        Public Function IsF4806XTypeNull() As Boolean
            Return Me.IsNull("F4806XType")
        End Function
        Public Sub SetF4806XTypeNull()
            Me("F4806XType") = Global.System.Convert.DBNull
        End Sub
        Public Property EfiledDate() As Date
            Get
                Return CType(Me("EfiledDate"), Date)
            End Get
            Set(ByVal value As Date)
                Me("EfiledDate") = value
            End Set
        End Property
        Public Function IsEfiledDateNull() As Boolean
            Return Me.IsNull("EfiledDate")
        End Function
        Public Sub SetEfiledDateNull()
            Me("EfiledDate") = Global.System.Convert.DBNull
        End Sub
        Public Property EntityID() As Integer
            Get
                Return CType(Me("EntityID"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("EntityID") = value
            End Set
        End Property
        Public Function IsEntityIDNull() As Boolean
            Return Me.IsNull("EntityID")
        End Function
        Public Sub SetEntityIDNull()
            Me("EntityID") = Global.System.Convert.DBNull
        End Sub
    End Class

    Partial Public Class tblF4806XEFRow
        Inherits Global.System.Data.DataRow
        Private tabletblF4806XEF As tblF4806XEFDataTable
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblF4806XEF = CType(Me.Table, tblF4806XEFDataTable)
        End Sub
        Public Property EFCount() As Integer
            Get
                Return CType(Me("EFCount"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("EFCount") = value
            End Set
        End Property
        Public Function IsEFCountNull() As Boolean
            Return Me.IsNull("EFCount")
        End Function
        Public Sub SetEFCountNull()
            Me("EFCount") = Global.System.Convert.DBNull
        End Sub
    End Class

    Partial Public Class tblElectronicFilingLogRow
        Inherits Global.System.Data.DataRow
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
        Public Property EFID() As Integer
            Get
                Return CType(Me("EFID"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("EFID") = value
            End Set
        End Property
        Public Function IsEFIDNull() As Boolean
            Return Me.IsNull("EFID")
        End Function
        Public Property EntityID() As Integer
            Get
                Return CType(Me("EntityID"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("EntityID") = value
            End Set
        End Property
        Public Function IsEntityIDNull() As Boolean
            Return Me.IsNull("EntityID")
        End Function
        Public Property TotalCount() As Integer
            Get
                Return CType(Me("TotalCount"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("TotalCount") = value
            End Set
        End Property
        Public Function IsTotalCountNull() As Boolean
            Return Me.IsNull("TotalCount")
        End Function
        Public Property TotalBilled() As Decimal
            Get
                Return CType(Me("TotalBilled"), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me("TotalBilled") = value
            End Set
        End Property
        Public Function IsTotalBilledNull() As Boolean
            Return Me.IsNull("TotalBilled")
        End Function
        Public Property TotalWithheld() As Decimal
            Get
                Return CType(Me("TotalWithheld"), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me("TotalWithheld") = value
            End Set
        End Property
        Public Function IsTotalWithheldNull() As Boolean
            Return Me.IsNull("TotalWithheld")
        End Function
        Public Property EFDate() As Date
            Get
                Return CType(Me("EFDate"), Date)
            End Get
            Set(ByVal value As Date)
                Me("EFDate") = value
            End Set
        End Property
        Public Function IsEFDateNull() As Boolean
            Return Me.IsNull("EFDate")
        End Function
        Public Property EFTime() As Date
            Get
                Return CType(Me("EFTime"), Date)
            End Get
            Set(ByVal value As Date)
                Me("EFTime") = value
            End Set
        End Property
        Public Function IsEFTimeNull() As Boolean
            Return Me.IsNull("EFTime")
        End Function
        Public Property EFBy() As Integer
            Get
                Return CType(Me("EFBy"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("EFBy") = value
            End Set
        End Property
        Public Function IsEFByNull() As Boolean
            Return Me.IsNull("EFBy")
        End Function
        Public Property EFForm() As String
            Get
                Return CType(Me("EFForm"), String)
            End Get
            Set(ByVal value As String)
                Me("EFForm") = value
            End Set
        End Property
        Public Function IsEFFormNull() As Boolean
            Return Me.IsNull("EFForm")
        End Function
    End Class

    Public Class tblF4806XcEFDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblF4806XcEFRow)
        Public Sub New()
            MyBase.New()
            Me.TableName = "tblF4806XcEF"
            MyBase.Columns.Add(New Global.System.Data.DataColumn("EFCount", GetType(Integer), Nothing, Global.System.Data.MappingType.Element))
        End Sub
        Friend Sub InitVars()
        End Sub
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblF4806XcEFDataTable()
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblF4806XcEFRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblF4806XcEFRow)
        End Function
    End Class

    Partial Public Class tblF4806XcEFRow
        Inherits Global.System.Data.DataRow
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
        Public Property EFCount() As Integer
            Get
                Return CType(Me("EFCount"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("EFCount") = value
            End Set
        End Property
        Public Function IsEFCountNull() As Boolean
            Return Me.IsNull("EFCount")
        End Function
    End Class

    Public Class tblF4806XAllDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblF4806XAllRow)
        Public Sub New()
            MyBase.New()
            Me.TableName = "tblF4806XAll"
            MyBase.Columns.Add(New Global.System.Data.DataColumn("TotalCount", GetType(Integer), Nothing, Global.System.Data.MappingType.Element))
        End Sub
        Friend Sub InitVars()
        End Sub
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblF4806XAllDataTable()
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblF4806XAllRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblF4806XAllRow)
        End Function
    End Class

    Partial Public Class tblF4806XAllRow
        Inherits Global.System.Data.DataRow
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
        Public Property TotalCount() As Integer
            Get
                Return CType(Me("TotalCount"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("TotalCount") = value
            End Set
        End Property
        Public Function IsTotalCountNull() As Boolean
            Return Me.IsNull("TotalCount")
        End Function
    End Class

    Public Class tblF4806XcAllDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblF4806XcAllRow)
        Public Sub New()
            MyBase.New()
            Me.TableName = "tblF4806XcAll"
            MyBase.Columns.Add(New Global.System.Data.DataColumn("TotalCount", GetType(Integer), Nothing, Global.System.Data.MappingType.Element))
        End Sub
        Friend Sub InitVars()
        End Sub
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblF4806XcAllDataTable()
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblF4806XcAllRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblF4806XcAllRow)
        End Function
    End Class

    Partial Public Class tblF4806XcAllRow
        Inherits Global.System.Data.DataRow
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
        Public Property TotalCount() As Integer
            Get
                Return CType(Me("TotalCount"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("TotalCount") = value
            End Set
        End Property
        Public Function IsTotalCountNull() As Boolean
            Return Me.IsNull("TotalCount")
        End Function
    End Class

    Public Class tblF4806BEFDateDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblF4806BEFDateRow)
        Public Sub New()
            MyBase.New()
            Me.TableName = "tblF4806BEFDate"
            MyBase.Columns.Add(New Global.System.Data.DataColumn("EFDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element))
        End Sub
        Friend Sub InitVars()
        End Sub
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblF4806BEFDateDataTable()
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblF4806BEFDateRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblF4806BEFDateRow)
        End Function
    End Class

    Partial Public Class tblF4806BEFDateRow
        Inherits Global.System.Data.DataRow
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
        Public Property EFDate() As Date
            Get
                Return CType(Me("EFDate"), Date)
            End Get
            Set(ByVal value As Date)
                Me("EFDate") = value
            End Set
        End Property
        Public Function IsEFDateNull() As Boolean
            Return Me.IsNull("EFDate")
        End Function
    End Class

    Public Class tblF4806BCEFDateDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblF4806BCEFDateRow)
        Public Sub New()
            MyBase.New()
            Me.TableName = "tblF4806BCEFDate"
            MyBase.Columns.Add(New Global.System.Data.DataColumn("EFDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element))
        End Sub
        Friend Sub InitVars()
        End Sub
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblF4806BCEFDateDataTable()
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblF4806BCEFDateRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblF4806BCEFDateRow)
        End Function
    End Class

    Partial Public Class tblF4806BCEFDateRow
        Inherits Global.System.Data.DataRow
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
        Public Property EFDate() As Date
            Get
                Return CType(Me("EFDate"), Date)
            End Get
            Set(ByVal value As Date)
                Me("EFDate") = value
            End Set
        End Property
        Public Function IsEFDateNull() As Boolean
            Return Me.IsNull("EFDate")
        End Function
    End Class

    Partial Public Class tblF4806XEFDataTable
        Friend Sub InitVars()
            Me.columnEFCount = MyBase.Columns("EFCount")
        End Sub
        Private Sub InitClass()
            Me.columnEFCount = New Global.System.Data.DataColumn("EFCount", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEFCount)
        End Sub
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblF4806XEFDataTable()
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblF4806XEFRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblF4806XEFRow)
        End Function
    End Class

End Class
