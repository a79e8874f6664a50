Option Strict Off
Option Explicit On

Namespace dsEFConfirmTableAdapters

    ''' <summary>Reads the stored filing confirmations (tblEFConfirmationForms) for the confirmation sheet.</summary>
    Partial Public Class tblEFConfirmationFormsTableAdapter
        Inherits Global.System.ComponentModel.Component

        ''' <summary>
        ''' The command is created without a connection, so Fill works only after Connection has
        ''' been set. Fill maps the selected columns into the typed table by name, so their order
        ''' here does not matter.
        ''' </summary>
        Private _adapter As New Global.System.Data.OleDb.OleDbDataAdapter(New Global.System.Data.OleDb.OleDbCommand("SELECT ConfirmationID, ConfirmationNumber, FormType, TotalRecords, AmendedForms, ConfirmationStatus, ConfirmationDate FROM tblEFConfirmationForms"))

        ''' <summary>
        ''' Gets and sets the connection of the select command itself, and the caller keeps owning
        ''' it. Fill opens a closed connection on its own and closes it again afterwards.
        ''' </summary>
        Friend Property Connection() As Global.System.Data.OleDb.OleDbConnection
            Get
                Return Me._adapter.SelectCommand.Connection
            End Get
            Set(ByVal value As Global.System.Data.OleDb.OleDbConnection)
                Me._adapter.SelectCommand.Connection = value
            End Set
        End Property

        Public Overloads Overridable Function Fill(ByVal dataTable As dsEFConfirm.tblEFConfirmationFormsDataTable) As Integer
            ' Clearing first makes each Fill replace the table's rows rather than add a second
            ' copy. The result is the number of rows loaded.
            dataTable.Clear()
            Return Me._adapter.Fill(dataTable)
        End Function
    End Class

    ''' <summary>Reads every filing with its status (tblEFConfirmationSummaries); the DataSet computes ConfirmationDateStr.</summary>
    Partial Public Class tblEFConfirmationSummariesTableAdapter
        Inherits Global.System.ComponentModel.Component

        ''' <summary>
        ''' Same column set as the confirmations adapter, in reverse order. Because columns are
        ''' mapped by name, the order does not matter.
        ''' </summary>
        Private _adapter As New Global.System.Data.OleDb.OleDbDataAdapter(New Global.System.Data.OleDb.OleDbCommand("SELECT ConfirmationDate, ConfirmationStatus, AmendedForms, TotalRecords, FormType, ConfirmationNumber, ConfirmationID FROM tblEFConfirmationSummaries"))

        Friend Property Connection() As Global.System.Data.OleDb.OleDbConnection
            Get
                Return Me._adapter.SelectCommand.Connection
            End Get
            Set(ByVal value As Global.System.Data.OleDb.OleDbConnection)
                Me._adapter.SelectCommand.Connection = value
            End Set
        End Property

        Public Overloads Overridable Function Fill(ByVal dataTable As dsEFConfirm.tblEFConfirmationSummariesDataTable) As Integer
            dataTable.Clear()
            Return Me._adapter.Fill(dataTable)
        End Function
    End Class

End Namespace
