Namespace dsClientDataTableAdapters

    'The adapter's members its pieces call and do not declare.
    Partial Public Class tblF48030TableAdapter

        Private WithEvents _adapter As Global.System.Data.OleDb.OleDbDataAdapter

        Private _clearBeforeFill As Boolean = true

        Private ReadOnly Property Adapter() As Global.System.Data.OleDb.OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter("SELECT * FROM tblF48030", Me.Connection)
                    Dim builder As New Global.System.Data.OleDb.OleDbCommandBuilder(Me._adapter)
                    Me._adapter.InsertCommand = builder.GetInsertCommand
                    Me._adapter.UpdateCommand = builder.GetUpdateCommand
                    Me._adapter.DeleteCommand = builder.GetDeleteCommand
                End If
                Return Me._adapter
            End Get
        End Property

        Friend Property Connection() As Global.System.Data.OleDb.OleDbConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                Me._adapter = Nothing
                Me._commandCollection = Nothing
            End Set
        End Property

        Protected ReadOnly Property CommandCollection() As Global.System.Data.OleDb.OleDbCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property

        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
    End Class
End Namespace
