Option Strict Off
Option Explicit On

' Completes the typed DataSet: the members its other pieces lack (tables, columns, rows, events).
Partial Public Class dsTransferToReturn
    Inherits Global.System.Data.DataSet
    Private tabletblTransferLog As tblTransferLogDataTable
    Private tableqryF4806C_Detail_Part1 As qryF4806C_Detail_Part1DataTable
    Private tableqryF4806C_Detail_Part2 As qryF4806C_Detail_Part2DataTable
    Private tabletblF48030 As tblF48030DataTable
    Private tabletblSummary As tblSummaryDataTable
    Private tabletblF4806XSummary As tblF4806XSummaryDataTable
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dsTransferToReturn = CType(MyBase.Clone,dsTransferToReturn)
        cln.InitVars
        Return cln
    End Function
    <Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property tblTransferLog() As tblTransferLogDataTable
        Get
            Return Me.tabletblTransferLog
        End Get
    End Property
    <Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property qryF4806C_Detail_Part1() As qryF4806C_Detail_Part1DataTable
        Get
            Return Me.tableqryF4806C_Detail_Part1
        End Get
    End Property
    <Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property qryF4806C_Detail_Part2() As qryF4806C_Detail_Part2DataTable
        Get
            Return Me.tableqryF4806C_Detail_Part2
        End Get
    End Property
    <Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property tblF48030() As tblF48030DataTable
        Get
            Return Me.tabletblF48030
        End Get
    End Property
    <Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property tblSummary() As tblSummaryDataTable
        Get
            Return Me.tabletblSummary
        End Get
    End Property
    <Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property tblF4806XSummary() As tblF4806XSummaryDataTable
        Get
            Return Me.tabletblF4806XSummary
        End Get
    End Property
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    Private Sub InitClass()
        Me.DataSetName = "dsTransferToReturn"
        Me.Namespace = "http://tempuri.org/dsTransferToReturn.xsd"
        Me.EnforceConstraints = true
        Me.tabletblTransferLog = New tblTransferLogDataTable()
        MyBase.Tables.Add(Me.tabletblTransferLog)
        Me.tableqryF4806C_Detail_Part1 = New qryF4806C_Detail_Part1DataTable()
        MyBase.Tables.Add(Me.tableqryF4806C_Detail_Part1)
        Me.tableqryF4806C_Detail_Part2 = New qryF4806C_Detail_Part2DataTable()
        MyBase.Tables.Add(Me.tableqryF4806C_Detail_Part2)
        Me.tabletblF48030 = New tblF48030DataTable()
        MyBase.Tables.Add(Me.tabletblF48030)
        Me.tabletblSummary = New tblSummaryDataTable()
        MyBase.Tables.Add(Me.tabletblSummary)
        Me.tabletblF4806XSummary = New tblF4806XSummaryDataTable()
        MyBase.Tables.Add(Me.tabletblF4806XSummary)
    End Sub
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tabletblTransferLog = CType(MyBase.Tables("tblTransferLog"),tblTransferLogDataTable)
        If (initTable = true) AndAlso (Not (Me.tabletblTransferLog) Is Nothing) Then
            Me.tabletblTransferLog.InitVars
        End If
        Me.tableqryF4806C_Detail_Part1 = CType(MyBase.Tables("qryF4806C_Detail_Part1"),qryF4806C_Detail_Part1DataTable)
        If (initTable = true) AndAlso (Not (Me.tableqryF4806C_Detail_Part1) Is Nothing) Then
            Me.tableqryF4806C_Detail_Part1.InitVars
        End If
        Me.tableqryF4806C_Detail_Part2 = CType(MyBase.Tables("qryF4806C_Detail_Part2"),qryF4806C_Detail_Part2DataTable)
        If (initTable = true) AndAlso (Not (Me.tableqryF4806C_Detail_Part2) Is Nothing) Then
            Me.tableqryF4806C_Detail_Part2.InitVars
        End If
        Me.tabletblF48030 = CType(MyBase.Tables("tblF48030"),tblF48030DataTable)
        If (initTable = true) AndAlso (Not (Me.tabletblF48030) Is Nothing) Then
            Me.tabletblF48030.InitVars
        End If
        Me.tabletblSummary = CType(MyBase.Tables("tblSummary"),tblSummaryDataTable)
        If (initTable = true) AndAlso (Not (Me.tabletblSummary) Is Nothing) Then
            Me.tabletblSummary.InitVars
        End If
        Me.tabletblF4806XSummary = CType(MyBase.Tables("tblF4806XSummary"),tblF4806XSummaryDataTable)
        If (initTable = true) AndAlso (Not (Me.tabletblF4806XSummary) Is Nothing) Then
            Me.tabletblF4806XSummary.InitVars
        End If
    End Sub

    Partial Public Class tblTransferLogDataTable
    End Class

    Partial Public Class tblTransferLogRow
        Inherits Global.System.Data.DataRow
        Private tabletblTransferLog As tblTransferLogDataTable
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblTransferLog = CType(Me.Table,tblTransferLogDataTable)
        End Sub
        Public Property EntityID() As Integer
            Get
                Try
                    Return CType(Me(Me.tabletblTransferLog.EntityIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EntityID' in table 'tblTransferLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTransferLog.EntityIDColumn) = value
            End Set
        End Property
    End Class

    Public Class tblTransferLogRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblTransferLogRow
        Private eventAction As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As tblTransferLogRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblTransferLogRow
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
    Public Delegate Sub tblTransferLogRowChangeEventHandler(ByVal sender As Object, ByVal e As tblTransferLogRowChangeEvent)

    Partial Public Class qryF4806C_Detail_Part1DataTable
    End Class

    Partial Public Class qryF4806C_Detail_Part1Row
        Inherits Global.System.Data.DataRow
        Private tableqryF4806C_Detail_Part1 As qryF4806C_Detail_Part1DataTable
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableqryF4806C_Detail_Part1 = CType(Me.Table,qryF4806C_Detail_Part1DataTable)
        End Sub
        Public Property CaptionNumber() As Integer
            Get
                Try
                    Return CType(Me(Me.tableqryF4806C_Detail_Part1.CaptionNumberColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CaptionNumber' in table 'qryF4806C_Detail_Part1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryF4806C_Detail_Part1.CaptionNumberColumn) = value
            End Set
        End Property
        Public Property AmountBilled() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableqryF4806C_Detail_Part1.AmountBilledColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AmountBilled' in table 'qryF4806C_Detail_Part1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryF4806C_Detail_Part1.AmountBilledColumn) = value
            End Set
        End Property
        Public Property AmountWithheld() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableqryF4806C_Detail_Part1.AmountWithheldColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AmountWithheld' in table 'qryF4806C_Detail_Part1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryF4806C_Detail_Part1.AmountWithheldColumn) = value
            End Set
        End Property
    End Class

    Public Class qryF4806C_Detail_Part1RowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As qryF4806C_Detail_Part1Row
        Private eventAction As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As qryF4806C_Detail_Part1Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As qryF4806C_Detail_Part1Row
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
    Public Delegate Sub qryF4806C_Detail_Part1RowChangeEventHandler(ByVal sender As Object, ByVal e As qryF4806C_Detail_Part1RowChangeEvent)

    Partial Public Class qryF4806C_Detail_Part2DataTable
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As qryF4806C_Detail_Part2Row
            Get
                Return CType(Me.Rows(index),qryF4806C_Detail_Part2Row)
            End Get
        End Property
        Public ReadOnly Property TransMonthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTransMonth
            End Get
        End Property
        Public ReadOnly Property AmountBilledColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmountBilled
            End Get
        End Property
        Public ReadOnly Property AmountWithheldColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmountWithheld
            End Get
        End Property
        Public Event qryF4806C_Detail_Part2RowChanging As qryF4806C_Detail_Part2RowChangeEventHandler
        Public Event qryF4806C_Detail_Part2RowChanged As qryF4806C_Detail_Part2RowChangeEventHandler
        Public Event qryF4806C_Detail_Part2RowDeleting As qryF4806C_Detail_Part2RowChangeEventHandler
        Public Event qryF4806C_Detail_Part2RowDeleted As qryF4806C_Detail_Part2RowChangeEventHandler
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As qryF4806C_Detail_Part2DataTable = CType(MyBase.Clone,qryF4806C_Detail_Part2DataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New qryF4806C_Detail_Part2DataTable()
        End Function
        Friend Sub InitVars()
            Me.columnTransMonth = MyBase.Columns("TransMonth")
            Me.columnAmountBilled = MyBase.Columns("AmountBilled")
            Me.columnAmountWithheld = MyBase.Columns("AmountWithheld")
        End Sub
        Private Sub InitClass()
            Me.columnTransMonth = MyBase.Columns.Add("TransMonth", GetType(System.String))
            Me.columnAmountBilled = MyBase.Columns.Add("AmountBilled", GetType(System.Decimal))
            Me.columnAmountWithheld = MyBase.Columns.Add("AmountWithheld", GetType(System.Decimal))
        End Sub
        Public Function NewqryF4806C_Detail_Part2Row() As qryF4806C_Detail_Part2Row
            Return CType(Me.NewRow,qryF4806C_Detail_Part2Row)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New qryF4806C_Detail_Part2Row(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(qryF4806C_Detail_Part2Row)
        End Function
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent qryF4806C_Detail_Part2RowChanging(Me, New qryF4806C_Detail_Part2RowChangeEvent(CType(e.Row,qryF4806C_Detail_Part2Row), e.Action))
        End Sub
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent qryF4806C_Detail_Part2RowChanged(Me, New qryF4806C_Detail_Part2RowChangeEvent(CType(e.Row,qryF4806C_Detail_Part2Row), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent qryF4806C_Detail_Part2RowDeleting(Me, New qryF4806C_Detail_Part2RowChangeEvent(CType(e.Row,qryF4806C_Detail_Part2Row), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent qryF4806C_Detail_Part2RowDeleted(Me, New qryF4806C_Detail_Part2RowChangeEvent(CType(e.Row,qryF4806C_Detail_Part2Row), e.Action))
        End Sub
    End Class

    Partial Public Class qryF4806C_Detail_Part2Row
    End Class

    Public Class qryF4806C_Detail_Part2RowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As qryF4806C_Detail_Part2Row
        Private eventAction As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As qryF4806C_Detail_Part2Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As qryF4806C_Detail_Part2Row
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
    Public Delegate Sub qryF4806C_Detail_Part2RowChangeEventHandler(ByVal sender As Object, ByVal e As qryF4806C_Detail_Part2RowChangeEvent)

    Partial Public Class tblF48030DataTable
        Private columnF48030ID As Global.System.Data.DataColumn
        Private columnEntityID As Global.System.Data.DataColumn
        Private columnF48030_C1_L01 As Global.System.Data.DataColumn
        Private columnF48030_C1_L02 As Global.System.Data.DataColumn
        Private columnF48030_C1_L03 As Global.System.Data.DataColumn
        Private columnF48030_C1_L04 As Global.System.Data.DataColumn
        Private columnF48030_C1_L05 As Global.System.Data.DataColumn
        Private columnF48030_C1_L06 As Global.System.Data.DataColumn
        Private columnF48030_C1_L07 As Global.System.Data.DataColumn
        Private columnF48030_C1_L08 As Global.System.Data.DataColumn
        Private columnF48030_C1_L09 As Global.System.Data.DataColumn
        Private columnF48030_C1_L10 As Global.System.Data.DataColumn
        Private columnF48030_C1_Total As Global.System.Data.DataColumn
        Private columnF48030_C2_L01 As Global.System.Data.DataColumn
        Private columnF48030_C2_L02 As Global.System.Data.DataColumn
        Private columnF48030_C2_L03 As Global.System.Data.DataColumn
        Private columnF48030_C2_L04 As Global.System.Data.DataColumn
        Private columnF48030_C2_L05 As Global.System.Data.DataColumn
        Private columnF48030_C2_L06 As Global.System.Data.DataColumn
        Private columnF48030_C2_L07 As Global.System.Data.DataColumn
        Private columnF48030_C2_L08 As Global.System.Data.DataColumn
        Private columnF48030_C2_L09 As Global.System.Data.DataColumn
        Private columnF48030_C2_L10 As Global.System.Data.DataColumn
        Private columnF48030_C2_Total As Global.System.Data.DataColumn
        Private columnTaxPaid01 As Global.System.Data.DataColumn
        Private columnTaxPaid02 As Global.System.Data.DataColumn
        Private columnTaxPaid03 As Global.System.Data.DataColumn
        Private columnTaxPaid04 As Global.System.Data.DataColumn
        Private columnTaxPaid05 As Global.System.Data.DataColumn
        Private columnTaxPaid06 As Global.System.Data.DataColumn
        Private columnTaxPaid07 As Global.System.Data.DataColumn
        Private columnTaxPaid08 As Global.System.Data.DataColumn
        Private columnTaxPaid09 As Global.System.Data.DataColumn
        Private columnTaxPaid10 As Global.System.Data.DataColumn
        Private columnTaxPaid11 As Global.System.Data.DataColumn
        Private columnTaxPaid12 As Global.System.Data.DataColumn
        Private columnTaxPaidTotal As Global.System.Data.DataColumn
        Private columnTaxWith01 As Global.System.Data.DataColumn
        Private columnTaxWith02 As Global.System.Data.DataColumn
        Private columnTaxWith03 As Global.System.Data.DataColumn
        Private columnTaxWith04 As Global.System.Data.DataColumn
        Private columnTaxWith05 As Global.System.Data.DataColumn
        Private columnTaxWith06 As Global.System.Data.DataColumn
        Private columnTaxWith07 As Global.System.Data.DataColumn
        Private columnTaxWith08 As Global.System.Data.DataColumn
        Private columnTaxWith09 As Global.System.Data.DataColumn
        Private columnTaxWith10 As Global.System.Data.DataColumn
        Private columnTaxWith11 As Global.System.Data.DataColumn
        Private columnTaxWith12 As Global.System.Data.DataColumn
        Private columnTaxWithTotal As Global.System.Data.DataColumn
        Private columnF48030_C5_L01 As Global.System.Data.DataColumn
        Private columnF48030_C5_L02 As Global.System.Data.DataColumn
        Private columnF48030_C5_L03 As Global.System.Data.DataColumn
        Private columnF48030_C5_L04 As Global.System.Data.DataColumn
        Private columnF48030_C5_L05 As Global.System.Data.DataColumn
        Private columnF48030_C5_L06 As Global.System.Data.DataColumn
        Private columnF48030_C5_L07 As Global.System.Data.DataColumn
        Private columnF48030_C5_L08 As Global.System.Data.DataColumn
        Private columnF48030_C5_L09 As Global.System.Data.DataColumn
        Private columnF48030_C5_L10 As Global.System.Data.DataColumn
        Private columnTaxDep01 As Global.System.Data.DataColumn
        Private columnTaxDep02 As Global.System.Data.DataColumn
        Private columnTaxDep03 As Global.System.Data.DataColumn
        Private columnTaxDep04 As Global.System.Data.DataColumn
        Private columnTaxDep05 As Global.System.Data.DataColumn
        Private columnTaxDep06 As Global.System.Data.DataColumn
        Private columnTaxDep07 As Global.System.Data.DataColumn
        Private columnTaxDep08 As Global.System.Data.DataColumn
        Private columnTaxDep09 As Global.System.Data.DataColumn
        Private columnTaxDep10 As Global.System.Data.DataColumn
        Private columnTaxDep11 As Global.System.Data.DataColumn
        Private columnTaxDep12 As Global.System.Data.DataColumn
        Private columnTaxDepTotal As Global.System.Data.DataColumn
        Private columnEntityID1 As Global.System.Data.DataColumn
        Private columnF48030_C1_L11 As Global.System.Data.DataColumn
        Private columnF48030_C2_L11 As Global.System.Data.DataColumn
        Private columnF48030_C5_L11 As Global.System.Data.DataColumn
        Public Sub New()
            MyBase.New
            Me.TableName = "tblF48030"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblF48030Row
            Get
                Return CType(Me.Rows(index),tblF48030Row)
            End Get
        End Property
        Public ReadOnly Property F48030IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030ID
            End Get
        End Property
        Public ReadOnly Property EntityIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEntityID
            End Get
        End Property
        Public ReadOnly Property F48030_C1_L01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C1_L01
            End Get
        End Property
        Public ReadOnly Property F48030_C1_L02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C1_L02
            End Get
        End Property
        Public ReadOnly Property F48030_C1_L03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C1_L03
            End Get
        End Property
        Public ReadOnly Property F48030_C1_L04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C1_L04
            End Get
        End Property
        Public ReadOnly Property F48030_C1_L05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C1_L05
            End Get
        End Property
        Public ReadOnly Property F48030_C1_L06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C1_L06
            End Get
        End Property
        Public ReadOnly Property F48030_C1_L07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C1_L07
            End Get
        End Property
        Public ReadOnly Property F48030_C1_L08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C1_L08
            End Get
        End Property
        Public ReadOnly Property F48030_C1_L09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C1_L09
            End Get
        End Property
        Public ReadOnly Property F48030_C1_L10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C1_L10
            End Get
        End Property
        Public ReadOnly Property F48030_C1_TotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C1_Total
            End Get
        End Property
        Public ReadOnly Property F48030_C2_L01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C2_L01
            End Get
        End Property
        Public ReadOnly Property F48030_C2_L02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C2_L02
            End Get
        End Property
        Public ReadOnly Property F48030_C2_L03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C2_L03
            End Get
        End Property
        Public ReadOnly Property F48030_C2_L04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C2_L04
            End Get
        End Property
        Public ReadOnly Property F48030_C2_L05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C2_L05
            End Get
        End Property
        Public ReadOnly Property F48030_C2_L06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C2_L06
            End Get
        End Property
        Public ReadOnly Property F48030_C2_L07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C2_L07
            End Get
        End Property
        Public ReadOnly Property F48030_C2_L08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C2_L08
            End Get
        End Property
        Public ReadOnly Property F48030_C2_L09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C2_L09
            End Get
        End Property
        Public ReadOnly Property F48030_C2_L10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C2_L10
            End Get
        End Property
        Public ReadOnly Property F48030_C2_TotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C2_Total
            End Get
        End Property
        Public ReadOnly Property TaxPaid01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxPaid01
            End Get
        End Property
        Public ReadOnly Property TaxPaid02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxPaid02
            End Get
        End Property
        Public ReadOnly Property TaxPaid03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxPaid03
            End Get
        End Property
        Public ReadOnly Property TaxPaid04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxPaid04
            End Get
        End Property
        Public ReadOnly Property TaxPaid05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxPaid05
            End Get
        End Property
        Public ReadOnly Property TaxPaid06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxPaid06
            End Get
        End Property
        Public ReadOnly Property TaxPaid07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxPaid07
            End Get
        End Property
        Public ReadOnly Property TaxPaid08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxPaid08
            End Get
        End Property
        Public ReadOnly Property TaxPaid09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxPaid09
            End Get
        End Property
        Public ReadOnly Property TaxPaid10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxPaid10
            End Get
        End Property
        Public ReadOnly Property TaxPaid11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxPaid11
            End Get
        End Property
        Public ReadOnly Property TaxPaid12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxPaid12
            End Get
        End Property
        Public ReadOnly Property TaxPaidTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxPaidTotal
            End Get
        End Property
        Public ReadOnly Property TaxWith01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxWith01
            End Get
        End Property
        Public ReadOnly Property TaxWith02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxWith02
            End Get
        End Property
        Public ReadOnly Property TaxWith03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxWith03
            End Get
        End Property
        Public ReadOnly Property TaxWith04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxWith04
            End Get
        End Property
        Public ReadOnly Property TaxWith05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxWith05
            End Get
        End Property
        Public ReadOnly Property TaxWith06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxWith06
            End Get
        End Property
        Public ReadOnly Property TaxWith07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxWith07
            End Get
        End Property
        Public ReadOnly Property TaxWith08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxWith08
            End Get
        End Property
        Public ReadOnly Property TaxWith09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxWith09
            End Get
        End Property
        Public ReadOnly Property TaxWith10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxWith10
            End Get
        End Property
        Public ReadOnly Property TaxWith11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxWith11
            End Get
        End Property
        Public ReadOnly Property TaxWith12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxWith12
            End Get
        End Property
        Public ReadOnly Property TaxWithTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxWithTotal
            End Get
        End Property
        Public ReadOnly Property F48030_C5_L01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C5_L01
            End Get
        End Property
        Public ReadOnly Property F48030_C5_L02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C5_L02
            End Get
        End Property
        Public ReadOnly Property F48030_C5_L03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C5_L03
            End Get
        End Property
        Public ReadOnly Property F48030_C5_L04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C5_L04
            End Get
        End Property
        Public ReadOnly Property F48030_C5_L05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C5_L05
            End Get
        End Property
        Public ReadOnly Property F48030_C5_L06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C5_L06
            End Get
        End Property
        Public ReadOnly Property F48030_C5_L07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C5_L07
            End Get
        End Property
        Public ReadOnly Property F48030_C5_L08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C5_L08
            End Get
        End Property
        Public ReadOnly Property F48030_C5_L09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C5_L09
            End Get
        End Property
        Public ReadOnly Property F48030_C5_L10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C5_L10
            End Get
        End Property
        Public ReadOnly Property TaxDep01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxDep01
            End Get
        End Property
        Public ReadOnly Property TaxDep02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxDep02
            End Get
        End Property
        Public ReadOnly Property TaxDep03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxDep03
            End Get
        End Property
        Public ReadOnly Property TaxDep04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxDep04
            End Get
        End Property
        Public ReadOnly Property TaxDep05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxDep05
            End Get
        End Property
        Public ReadOnly Property TaxDep06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxDep06
            End Get
        End Property
        Public ReadOnly Property TaxDep07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxDep07
            End Get
        End Property
        Public ReadOnly Property TaxDep08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxDep08
            End Get
        End Property
        Public ReadOnly Property TaxDep09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxDep09
            End Get
        End Property
        Public ReadOnly Property TaxDep10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxDep10
            End Get
        End Property
        Public ReadOnly Property TaxDep11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxDep11
            End Get
        End Property
        Public ReadOnly Property TaxDep12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxDep12
            End Get
        End Property
        Public ReadOnly Property TaxDepTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxDepTotal
            End Get
        End Property
        Public ReadOnly Property EntityID1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEntityID1
            End Get
        End Property
        Public ReadOnly Property F48030_C1_L11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C1_L11
            End Get
        End Property
        Public ReadOnly Property F48030_C2_L11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C2_L11
            End Get
        End Property
        Public ReadOnly Property F48030_C5_L11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C5_L11
            End Get
        End Property
        Public Event tblF48030RowChanging As tblF48030RowChangeEventHandler
        Public Event tblF48030RowChanged As tblF48030RowChangeEventHandler
        Public Event tblF48030RowDeleting As tblF48030RowChangeEventHandler
        Public Event tblF48030RowDeleted As tblF48030RowChangeEventHandler
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblF48030DataTable = CType(MyBase.Clone,tblF48030DataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblF48030DataTable()
        End Function
    End Class

    Partial Public Class tblF48030Row
        Public Property TaxDep10() As Decimal
            Get
                Try
                    Return CType(Me(Me.tabletblF48030.TaxDep10Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxDep10' in table 'tblF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030.TaxDep10Column) = value
            End Set
        End Property
        Public Property TaxDep11() As Decimal
            Get
                Try
                    Return CType(Me(Me.tabletblF48030.TaxDep11Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxDep11' in table 'tblF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030.TaxDep11Column) = value
            End Set
        End Property
        Public Property TaxDep12() As Decimal
            Get
                Try
                    Return CType(Me(Me.tabletblF48030.TaxDep12Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxDep12' in table 'tblF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030.TaxDep12Column) = value
            End Set
        End Property
        Public Property TaxDepTotal() As Decimal
            Get
                Try
                    Return CType(Me(Me.tabletblF48030.TaxDepTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxDepTotal' in table 'tblF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030.TaxDepTotalColumn) = value
            End Set
        End Property
        Public Property F48030_C1_L11() As Decimal
            Get
                Try
                    Return CType(Me(Me.tabletblF48030.F48030_C1_L11Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F48030_C1_L11' in table 'tblF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030.F48030_C1_L11Column) = value
            End Set
        End Property
        Public Property F48030_C2_L11() As Decimal
            Get
                Try
                    Return CType(Me(Me.tabletblF48030.F48030_C2_L11Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F48030_C2_L11' in table 'tblF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030.F48030_C2_L11Column) = value
            End Set
        End Property
        Public Property F48030_C5_L11() As Decimal
            Get
                Try
                    Return CType(Me(Me.tabletblF48030.F48030_C5_L11Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F48030_C5_L11' in table 'tblF48030' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030.F48030_C5_L11Column) = value
            End Set
        End Property
    End Class

    Public Class tblF48030RowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblF48030Row
        Private eventAction As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As tblF48030Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblF48030Row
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
    Public Delegate Sub tblF48030RowChangeEventHandler(ByVal sender As Object, ByVal e As tblF48030RowChangeEvent)

    Partial Public Class tblSummaryDataTable
        Private columnCompanyName As Global.System.Data.DataColumn
        Private columnCompanyIDNumber As Global.System.Data.DataColumn
        Private columnCompanyPostalAddress1 As Global.System.Data.DataColumn
        Private columnCompanyPostalAddress2 As Global.System.Data.DataColumn
        Private columnCompanyPostalCity As Global.System.Data.DataColumn
        Private columnCompanyPostalState As Global.System.Data.DataColumn
        Private columnCompanyPostalZip As Global.System.Data.DataColumn
        Private columnCompanyTaxYear As Global.System.Data.DataColumn
        Private columnF4806Paid01 As Global.System.Data.DataColumn
        Private columnF4806Paid02 As Global.System.Data.DataColumn
        Private columnF4806Paid03 As Global.System.Data.DataColumn
        Private columnF4806Paid04 As Global.System.Data.DataColumn
        Private columnF4806Paid05 As Global.System.Data.DataColumn
        Private columnF4806Paid06 As Global.System.Data.DataColumn
        Private columnF4806Paid07 As Global.System.Data.DataColumn
        Private columnF4806Paid08 As Global.System.Data.DataColumn
        Private columnF4806Paid09 As Global.System.Data.DataColumn
        Private columnF4806Paid10 As Global.System.Data.DataColumn
        Private columnF4806With01 As Global.System.Data.DataColumn
        Private columnF4806With02 As Global.System.Data.DataColumn
        Private columnF4806With03 As Global.System.Data.DataColumn
        Private columnF4806With04 As Global.System.Data.DataColumn
        Private columnF4806With05 As Global.System.Data.DataColumn
        Private columnF4806With06 As Global.System.Data.DataColumn
        Private columnF4806With07 As Global.System.Data.DataColumn
        Private columnF4806With08 As Global.System.Data.DataColumn
        Private columnF4806With09 As Global.System.Data.DataColumn
        Private columnF4806With10 As Global.System.Data.DataColumn
        Private columnFormsCount As Global.System.Data.DataColumn
        Private columnF4806XType As Global.System.Data.DataColumn
        Private columnCompanyTypeofBusiness As Global.System.Data.DataColumn
        Private columnF4806Paid11 As Global.System.Data.DataColumn
        Private columnF4806With11 As Global.System.Data.DataColumn
        Public Sub New()
            MyBase.New
            Me.TableName = "tblSummary"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblSummaryRow
            Get
                Return CType(Me.Rows(index),tblSummaryRow)
            End Get
        End Property
        Public ReadOnly Property CompanyNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyName
            End Get
        End Property
        Public ReadOnly Property CompanyIDNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyIDNumber
            End Get
        End Property
        Public ReadOnly Property CompanyPostalAddress1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyPostalAddress1
            End Get
        End Property
        Public ReadOnly Property CompanyPostalAddress2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyPostalAddress2
            End Get
        End Property
        Public ReadOnly Property CompanyPostalCityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyPostalCity
            End Get
        End Property
        Public ReadOnly Property CompanyPostalStateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyPostalState
            End Get
        End Property
        Public ReadOnly Property CompanyPostalZipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyPostalZip
            End Get
        End Property
        Public ReadOnly Property CompanyTaxYearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyTaxYear
            End Get
        End Property
        Public ReadOnly Property F4806Paid01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806Paid01
            End Get
        End Property
        Public ReadOnly Property F4806Paid02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806Paid02
            End Get
        End Property
        Public ReadOnly Property F4806Paid03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806Paid03
            End Get
        End Property
        Public ReadOnly Property F4806Paid04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806Paid04
            End Get
        End Property
        Public ReadOnly Property F4806Paid05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806Paid05
            End Get
        End Property
        Public ReadOnly Property F4806Paid06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806Paid06
            End Get
        End Property
        Public ReadOnly Property F4806Paid07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806Paid07
            End Get
        End Property
        Public ReadOnly Property F4806Paid08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806Paid08
            End Get
        End Property
        Public ReadOnly Property F4806Paid09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806Paid09
            End Get
        End Property
        Public ReadOnly Property F4806Paid10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806Paid10
            End Get
        End Property
        Public ReadOnly Property F4806With01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806With01
            End Get
        End Property
        Public ReadOnly Property F4806With02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806With02
            End Get
        End Property
        Public ReadOnly Property F4806With03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806With03
            End Get
        End Property
        Public ReadOnly Property F4806With04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806With04
            End Get
        End Property
        Public ReadOnly Property F4806With05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806With05
            End Get
        End Property
        Public ReadOnly Property F4806With06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806With06
            End Get
        End Property
        Public ReadOnly Property F4806With07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806With07
            End Get
        End Property
        Public ReadOnly Property F4806With08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806With08
            End Get
        End Property
        Public ReadOnly Property F4806With09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806With09
            End Get
        End Property
        Public ReadOnly Property F4806With10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806With10
            End Get
        End Property
        Public ReadOnly Property FormsCountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFormsCount
            End Get
        End Property
        Public ReadOnly Property F4806XTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806XType
            End Get
        End Property
        Public ReadOnly Property CompanyTypeofBusinessColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyTypeofBusiness
            End Get
        End Property
        Public ReadOnly Property F4806Paid11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806Paid11
            End Get
        End Property
        Public ReadOnly Property F4806With11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806With11
            End Get
        End Property
        Public Event tblSummaryRowChanging As tblSummaryRowChangeEventHandler
        Public Event tblSummaryRowChanged As tblSummaryRowChangeEventHandler
        Public Event tblSummaryRowDeleting As tblSummaryRowChangeEventHandler
        Public Event tblSummaryRowDeleted As tblSummaryRowChangeEventHandler
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblSummaryDataTable = CType(MyBase.Clone,tblSummaryDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblSummaryDataTable()
        End Function
        Friend Sub InitVars()
            Me.columnCompanyName = MyBase.Columns("CompanyName")
            Me.columnCompanyIDNumber = MyBase.Columns("CompanyIDNumber")
            Me.columnCompanyPostalAddress1 = MyBase.Columns("CompanyPostalAddress1")
            Me.columnCompanyPostalAddress2 = MyBase.Columns("CompanyPostalAddress2")
            Me.columnCompanyPostalCity = MyBase.Columns("CompanyPostalCity")
            Me.columnCompanyPostalState = MyBase.Columns("CompanyPostalState")
            Me.columnCompanyPostalZip = MyBase.Columns("CompanyPostalZip")
            Me.columnCompanyTaxYear = MyBase.Columns("CompanyTaxYear")
            Me.columnF4806Paid01 = MyBase.Columns("F4806Paid01")
            Me.columnF4806Paid02 = MyBase.Columns("F4806Paid02")
            Me.columnF4806Paid03 = MyBase.Columns("F4806Paid03")
            Me.columnF4806Paid04 = MyBase.Columns("F4806Paid04")
            Me.columnF4806Paid05 = MyBase.Columns("F4806Paid05")
            Me.columnF4806Paid06 = MyBase.Columns("F4806Paid06")
            Me.columnF4806Paid07 = MyBase.Columns("F4806Paid07")
            Me.columnF4806Paid08 = MyBase.Columns("F4806Paid08")
            Me.columnF4806Paid09 = MyBase.Columns("F4806Paid09")
            Me.columnF4806Paid10 = MyBase.Columns("F4806Paid10")
            Me.columnF4806With01 = MyBase.Columns("F4806With01")
            Me.columnF4806With02 = MyBase.Columns("F4806With02")
            Me.columnF4806With03 = MyBase.Columns("F4806With03")
            Me.columnF4806With04 = MyBase.Columns("F4806With04")
            Me.columnF4806With05 = MyBase.Columns("F4806With05")
            Me.columnF4806With06 = MyBase.Columns("F4806With06")
            Me.columnF4806With07 = MyBase.Columns("F4806With07")
            Me.columnF4806With08 = MyBase.Columns("F4806With08")
            Me.columnF4806With09 = MyBase.Columns("F4806With09")
            Me.columnF4806With10 = MyBase.Columns("F4806With10")
            Me.columnFormsCount = MyBase.Columns("FormsCount")
            Me.columnF4806XType = MyBase.Columns("F4806XType")
            Me.columnCompanyTypeofBusiness = MyBase.Columns("CompanyTypeofBusiness")
            Me.columnF4806Paid11 = MyBase.Columns("F4806Paid11")
            Me.columnF4806With11 = MyBase.Columns("F4806With11")
        End Sub
    End Class

    Partial Public Class tblSummaryRow
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblSummary = CType(Me.Table,tblSummaryDataTable)
        End Sub
        Public Property CompanyName() As String
            Get
                If Me.IsCompanyNameNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblSummary.CompanyNameColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblSummary.CompanyNameColumn) = value
            End Set
        End Property
        Public Property CompanyIDNumber() As String
            Get
                If Me.IsCompanyIDNumberNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblSummary.CompanyIDNumberColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblSummary.CompanyIDNumberColumn) = value
            End Set
        End Property
        Public Function IsF4806XTypeNull() As Boolean
            Return Me.IsNull(Me.tabletblSummary.F4806XTypeColumn)
        End Function
    End Class

    Public Class tblSummaryRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblSummaryRow
        Private eventAction As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As tblSummaryRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblSummaryRow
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
    Public Delegate Sub tblSummaryRowChangeEventHandler(ByVal sender As Object, ByVal e As tblSummaryRowChangeEvent)

    Partial Public Class tblF4806XSummaryDataTable
        Private columnF4806Paid01 As Global.System.Data.DataColumn
        Private columnF4806Paid02 As Global.System.Data.DataColumn
        Private columnF4806Paid03 As Global.System.Data.DataColumn
        Private columnF4806Paid04 As Global.System.Data.DataColumn
        Private columnF4806Paid05 As Global.System.Data.DataColumn
        Private columnF4806Paid06 As Global.System.Data.DataColumn
        Private columnF4806Paid07 As Global.System.Data.DataColumn
        Private columnF4806Paid08 As Global.System.Data.DataColumn
        Private columnF4806Paid09 As Global.System.Data.DataColumn
        Private columnF4806With01 As Global.System.Data.DataColumn
        Private columnF4806With02 As Global.System.Data.DataColumn
        Private columnF4806With03 As Global.System.Data.DataColumn
        Private columnF4806With04 As Global.System.Data.DataColumn
        Private columnF4806With05 As Global.System.Data.DataColumn
        Private columnF4806With06 As Global.System.Data.DataColumn
        Private columnF4806With07 As Global.System.Data.DataColumn
        Private columnF4806With08 As Global.System.Data.DataColumn
        Private columnF4806With09 As Global.System.Data.DataColumn
        Private columnEntityID As Global.System.Data.DataColumn
        Private columnF4806With10 As Global.System.Data.DataColumn
        Private columnF4806Paid10 As Global.System.Data.DataColumn
        Private columnF4806Paid11 As Global.System.Data.DataColumn
        Private columnF4806With11 As Global.System.Data.DataColumn
        Public Sub New()
            MyBase.New
            Me.TableName = "tblF4806XSummary"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        Public ReadOnly Property F4806Paid01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806Paid01
            End Get
        End Property
        Public ReadOnly Property F4806Paid02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806Paid02
            End Get
        End Property
        Public ReadOnly Property F4806Paid03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806Paid03
            End Get
        End Property
        Public ReadOnly Property F4806Paid04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806Paid04
            End Get
        End Property
        Public ReadOnly Property F4806Paid05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806Paid05
            End Get
        End Property
        Public ReadOnly Property F4806Paid06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806Paid06
            End Get
        End Property
        Public ReadOnly Property F4806Paid07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806Paid07
            End Get
        End Property
        Public ReadOnly Property F4806Paid08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806Paid08
            End Get
        End Property
        Public ReadOnly Property F4806Paid09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806Paid09
            End Get
        End Property
        Public ReadOnly Property F4806With01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806With01
            End Get
        End Property
        Public ReadOnly Property F4806With02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806With02
            End Get
        End Property
        Public ReadOnly Property F4806With03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806With03
            End Get
        End Property
        Public ReadOnly Property F4806With04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806With04
            End Get
        End Property
        Public ReadOnly Property F4806With05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806With05
            End Get
        End Property
        Public ReadOnly Property F4806With06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806With06
            End Get
        End Property
        Public ReadOnly Property F4806With07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806With07
            End Get
        End Property
        Public ReadOnly Property F4806With08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806With08
            End Get
        End Property
        Public ReadOnly Property F4806With09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806With09
            End Get
        End Property
        Public ReadOnly Property EntityIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEntityID
            End Get
        End Property
        Public ReadOnly Property F4806With10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806With10
            End Get
        End Property
        Public ReadOnly Property F4806Paid10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806Paid10
            End Get
        End Property
        Public ReadOnly Property F4806Paid11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806Paid11
            End Get
        End Property
        Public ReadOnly Property F4806With11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806With11
            End Get
        End Property
    End Class

    Partial Public Class tblF4806XSummaryRow
        Public Property F4806With10() As Decimal
            Get
                Try
                    Return CType(Me(Me.tabletblF4806XSummary.F4806With10Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806With10' in table 'tblF4806XSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806XSummary.F4806With10Column) = value
            End Set
        End Property
        Public Property F4806Paid10() As Decimal
            Get
                Try
                    Return CType(Me(Me.tabletblF4806XSummary.F4806Paid10Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806Paid10' in table 'tblF4806XSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806XSummary.F4806Paid10Column) = value
            End Set
        End Property
        Public Property F4806Paid11() As Decimal
            Get
                Try
                    Return CType(Me(Me.tabletblF4806XSummary.F4806Paid11Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806Paid11' in table 'tblF4806XSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806XSummary.F4806Paid11Column) = value
            End Set
        End Property
        Public Property F4806With11() As Decimal
            Get
                Try
                    Return CType(Me(Me.tabletblF4806XSummary.F4806With11Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806With11' in table 'tblF4806XSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806XSummary.F4806With11Column) = value
            End Set
        End Property
    End Class

    Public Class tblF4806XSummaryRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblF4806XSummaryRow
        Private eventAction As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As tblF4806XSummaryRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblF4806XSummaryRow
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
    Public Delegate Sub tblF4806XSummaryRowChangeEventHandler(ByVal sender As Object, ByVal e As tblF4806XSummaryRowChangeEvent)
End Class
