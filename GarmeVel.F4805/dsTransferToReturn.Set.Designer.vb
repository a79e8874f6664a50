Option Strict Off
Option Explicit On

''' <summary>
''' The dataset's own members and its row-change plumbing: the summary tables the transfer fills
''' (tblSummary for 480.6A-D, tblSummary7C, tblSummary7D) and the transfer log.
''' </summary>
<Global.System.Serializable(), Global.System.ComponentModel.DesignerCategoryAttribute("code"), Global.System.ComponentModel.ToolboxItem(True)> _
Partial Public Class dsTransferToReturn
    Inherits Global.System.Data.DataSet

    Private tabletblSummary As tblSummaryDataTable
    Private tabletblSummary7C As tblSummary7CDataTable
    Private tabletblSummary7D As tblSummary7DDataTable
    Private tabletblTransferLog As tblTransferLogDataTable

    Public Sub New()
        MyBase.New()
        Me.BeginInit()
        Me.DataSetName = "dsTransferToReturn"
        Me.EnforceConstraints = True
        Me.tabletblSummary = New tblSummaryDataTable()
        MyBase.Tables.Add(Me.tabletblSummary)
        Me.tabletblSummary7C = New tblSummary7CDataTable()
        MyBase.Tables.Add(Me.tabletblSummary7C)
        Me.tabletblSummary7D = New tblSummary7DDataTable()
        MyBase.Tables.Add(Me.tabletblSummary7D)
        Me.tabletblTransferLog = New tblTransferLogDataTable()
        MyBase.Tables.Add(Me.tabletblTransferLog)
        Me.EndInit()
    End Sub

    Public ReadOnly Property tblSummary() As tblSummaryDataTable
        Get
            Return Me.tabletblSummary
        End Get
    End Property

    Public ReadOnly Property tblSummary7C() As tblSummary7CDataTable
        Get
            Return Me.tabletblSummary7C
        End Get
    End Property

    Public ReadOnly Property tblSummary7D() As tblSummary7DDataTable
        Get
            Return Me.tabletblSummary7D
        End Get
    End Property

    Public ReadOnly Property tblTransferLog() As tblTransferLogDataTable
        Get
            Return Me.tabletblTransferLog
        End Get
    End Property

    Public Delegate Sub tblSummaryRowChangeEventHandler(ByVal sender As Object, ByVal e As tblSummaryRowChangeEvent)
    Public Delegate Sub tblSummary7CRowChangeEventHandler(ByVal sender As Object, ByVal e As tblSummary7CRowChangeEvent)
    Public Delegate Sub tblSummary7DRowChangeEventHandler(ByVal sender As Object, ByVal e As tblSummary7DRowChangeEvent)

    Public Class tblSummaryRowChangeEvent
        Inherits Global.System.EventArgs
        Public ReadOnly Row As tblSummaryRow
        Public ReadOnly Action As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As tblSummaryRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.Row = row
            Me.Action = action
        End Sub
    End Class

    Public Class tblSummary7CRowChangeEvent
        Inherits Global.System.EventArgs
        Public ReadOnly Row As tblSummary7CRow
        Public ReadOnly Action As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As tblSummary7CRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.Row = row
            Me.Action = action
        End Sub
    End Class

    Public Class tblSummary7DRowChangeEvent
        Inherits Global.System.EventArgs
        Public ReadOnly Row As tblSummary7DRow
        Public ReadOnly Action As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As tblSummary7DRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.Row = row
            Me.Action = action
        End Sub
    End Class

    ''' <summary>
    ''' tblTransferLog: which return was transferred for which term and when.
    ''' </summary>
    Partial Public Class tblTransferLogDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblTransferLogRow)

        Private columnTransferID As Global.System.Data.DataColumn
        Private columnTransferReturn As Global.System.Data.DataColumn
        Private columnTransferTerm As Global.System.Data.DataColumn
        Private columnTransferDate As Global.System.Data.DataColumn
        Private columnEntityID As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New()
            Me.TableName = "tblTransferLog"
            Me.columnTransferID = New Global.System.Data.DataColumn("TransferID", GetType(Integer))
            Me.columnTransferID.AutoIncrement = True
            Me.columnTransferReturn = New Global.System.Data.DataColumn("TransferReturn", GetType(String))
            Me.columnTransferTerm = New Global.System.Data.DataColumn("TransferTerm", GetType(String))
            Me.columnTransferDate = New Global.System.Data.DataColumn("TransferDate", GetType(Date))
            Me.columnEntityID = New Global.System.Data.DataColumn("EntityID", GetType(Integer))
            MyBase.Columns.AddRange(New Global.System.Data.DataColumn() {Me.columnTransferID, Me.columnTransferReturn, Me.columnTransferTerm, Me.columnTransferDate, Me.columnEntityID})
        End Sub

        Public ReadOnly Property TransferIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTransferID
            End Get
        End Property
        Public ReadOnly Property TransferReturnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTransferReturn
            End Get
        End Property
        Public ReadOnly Property TransferTermColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTransferTerm
            End Get
        End Property
        Public ReadOnly Property TransferDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTransferDate
            End Get
        End Property
        Public ReadOnly Property EntityIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEntityID
            End Get
        End Property

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblTransferLogDataTable()
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblTransferLogRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblTransferLogRow)
        End Function
    End Class
End Class
