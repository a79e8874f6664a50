Partial Public Class dsClientData
    Partial Public Class tblF4806XDataTable
        Private columnF4806XID As Global.System.Data.DataColumn
        Private columnEntityID As Global.System.Data.DataColumn
        Private columnF4806XType As Global.System.Data.DataColumn
        Private columnPayeeID As Global.System.Data.DataColumn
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
        Private columnBanckAccountID As Global.System.Data.DataColumn
        Private columnControlNumber As Global.System.Data.DataColumn
        Private columnEFiled As Global.System.Data.DataColumn
        Private columnEfiledDate As Global.System.Data.DataColumn
        Private columnF4806XAmended As Global.System.Data.DataColumn
        Private columnF4806XDuplicate As Global.System.Data.DataColumn
        Private columnImportID As Global.System.Data.DataColumn
        Private columnAmendedDate As Global.System.Data.DataColumn
        Private columnF4806DLine8A As Global.System.Data.DataColumn
        Private columnF4806DLine8B As Global.System.Data.DataColumn
        Private columnF4806DLine8C As Global.System.Data.DataColumn
        Private columnF4806DLine8D As Global.System.Data.DataColumn
        Private columnF4806DLine9A As Global.System.Data.DataColumn
        Private columnF4806DLine9B As Global.System.Data.DataColumn
        Private columnF4806DLine9C As Global.System.Data.DataColumn
        Private columnF4806DLine9D As Global.System.Data.DataColumn
        Private columnF4806Paid11 As Global.System.Data.DataColumn
        Private columnF4806With11 As Global.System.Data.DataColumn
        Private columnBankAnswer As Global.System.Data.DataColumn
        Public Sub New()
            MyBase.New
            Me.TableName = "tblF4806X"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        Public ReadOnly Property F4806XIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806XID
            End Get
        End Property
        Public ReadOnly Property EntityIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEntityID
            End Get
        End Property
        Public ReadOnly Property F4806XTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806XType
            End Get
        End Property
        Public ReadOnly Property PayeeIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayeeID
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
        Public ReadOnly Property BanckAccountIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBanckAccountID
            End Get
        End Property
        Public ReadOnly Property ControlNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnControlNumber
            End Get
        End Property
        Public ReadOnly Property EFiledColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEFiled
            End Get
        End Property
        Public ReadOnly Property EfiledDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEfiledDate
            End Get
        End Property
        Public ReadOnly Property F4806XAmendedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806XAmended
            End Get
        End Property
        Public ReadOnly Property F4806XDuplicateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806XDuplicate
            End Get
        End Property
        Public ReadOnly Property ImportIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImportID
            End Get
        End Property
        Public ReadOnly Property AmendedDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmendedDate
            End Get
        End Property
        Public ReadOnly Property F4806DLine8AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806DLine8A
            End Get
        End Property
        Public ReadOnly Property F4806DLine8BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806DLine8B
            End Get
        End Property
        Public ReadOnly Property F4806DLine8CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806DLine8C
            End Get
        End Property
        Public ReadOnly Property F4806DLine8DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806DLine8D
            End Get
        End Property
        Public ReadOnly Property F4806DLine9AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806DLine9A
            End Get
        End Property
        Public ReadOnly Property F4806DLine9BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806DLine9B
            End Get
        End Property
        Public ReadOnly Property F4806DLine9CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806DLine9C
            End Get
        End Property
        Public ReadOnly Property F4806DLine9DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806DLine9D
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
        Public ReadOnly Property BankAnswerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBankAnswer
            End Get
        End Property
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblF4806XRow
            Get
                Return CType(Me.Rows(index),tblF4806XRow)
            End Get
        End Property
        Public Event tblF4806XRowChanging As tblF4806XRowChangeEventHandler
        Public Event tblF4806XRowChanged As tblF4806XRowChangeEventHandler
        Public Event tblF4806XRowDeleting As tblF4806XRowChangeEventHandler
        Public Event tblF4806XRowDeleted As tblF4806XRowChangeEventHandler
        Public Overloads Sub AddtblF4806XRow(ByVal row As tblF4806XRow)
            Me.Rows.Add(row)
        End Sub
    End Class
    Partial Public Class tblF4806XRow
        Public Function IsF4806XIDNull() As Boolean
            Return Me.IsNull(Me.tabletblF4806X.F4806XIDColumn)
        End Function
        Public Sub SetF4806XIDNull()
            Me(Me.tabletblF4806X.F4806XIDColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsEntityIDNull() As Boolean
            Return Me.IsNull(Me.tabletblF4806X.EntityIDColumn)
        End Function
        Public Sub SetEntityIDNull()
            Me(Me.tabletblF4806X.EntityIDColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806XTypeNull() As Boolean
            Return Me.IsNull(Me.tabletblF4806X.F4806XTypeColumn)
        End Function
        Public Sub SetF4806XTypeNull()
            Me(Me.tabletblF4806X.F4806XTypeColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsPayeeIDNull() As Boolean
            Return Me.IsNull(Me.tabletblF4806X.PayeeIDColumn)
        End Function
        Public Sub SetPayeeIDNull()
            Me(Me.tabletblF4806X.PayeeIDColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806Paid01Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806X.F4806Paid01Column)
        End Function
        Public Sub SetF4806Paid01Null()
            Me(Me.tabletblF4806X.F4806Paid01Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806Paid02Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806X.F4806Paid02Column)
        End Function
        Public Sub SetF4806Paid02Null()
            Me(Me.tabletblF4806X.F4806Paid02Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806Paid03Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806X.F4806Paid03Column)
        End Function
        Public Sub SetF4806Paid03Null()
            Me(Me.tabletblF4806X.F4806Paid03Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806Paid04Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806X.F4806Paid04Column)
        End Function
        Public Sub SetF4806Paid04Null()
            Me(Me.tabletblF4806X.F4806Paid04Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806Paid05Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806X.F4806Paid05Column)
        End Function
        Public Sub SetF4806Paid05Null()
            Me(Me.tabletblF4806X.F4806Paid05Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806Paid06Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806X.F4806Paid06Column)
        End Function
        Public Sub SetF4806Paid06Null()
            Me(Me.tabletblF4806X.F4806Paid06Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806Paid07Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806X.F4806Paid07Column)
        End Function
        Public Sub SetF4806Paid07Null()
            Me(Me.tabletblF4806X.F4806Paid07Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806Paid08Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806X.F4806Paid08Column)
        End Function
        Public Sub SetF4806Paid08Null()
            Me(Me.tabletblF4806X.F4806Paid08Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806Paid09Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806X.F4806Paid09Column)
        End Function
        Public Sub SetF4806Paid09Null()
            Me(Me.tabletblF4806X.F4806Paid09Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806Paid10Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806X.F4806Paid10Column)
        End Function
        Public Sub SetF4806Paid10Null()
            Me(Me.tabletblF4806X.F4806Paid10Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806With01Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806X.F4806With01Column)
        End Function
        Public Sub SetF4806With01Null()
            Me(Me.tabletblF4806X.F4806With01Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806With02Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806X.F4806With02Column)
        End Function
        Public Sub SetF4806With02Null()
            Me(Me.tabletblF4806X.F4806With02Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806With03Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806X.F4806With03Column)
        End Function
        Public Sub SetF4806With03Null()
            Me(Me.tabletblF4806X.F4806With03Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806With04Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806X.F4806With04Column)
        End Function
        Public Sub SetF4806With04Null()
            Me(Me.tabletblF4806X.F4806With04Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806With05Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806X.F4806With05Column)
        End Function
        Public Sub SetF4806With05Null()
            Me(Me.tabletblF4806X.F4806With05Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806With06Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806X.F4806With06Column)
        End Function
        Public Sub SetF4806With06Null()
            Me(Me.tabletblF4806X.F4806With06Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806With07Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806X.F4806With07Column)
        End Function
        Public Sub SetF4806With07Null()
            Me(Me.tabletblF4806X.F4806With07Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806With08Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806X.F4806With08Column)
        End Function
        Public Sub SetF4806With08Null()
            Me(Me.tabletblF4806X.F4806With08Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806With09Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806X.F4806With09Column)
        End Function
        Public Sub SetF4806With09Null()
            Me(Me.tabletblF4806X.F4806With09Column) = Global.System.Convert.DBNull
        End Sub
        Public Property F4806With10() As Decimal
            Get
                Try
                    Return CType(Me(Me.tabletblF4806X.F4806With10Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806With10' in table 'tblF4806X' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806X.F4806With10Column) = value
            End Set
        End Property
        Public Function IsF4806With10Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806X.F4806With10Column)
        End Function
        Public Sub SetF4806With10Null()
            Me(Me.tabletblF4806X.F4806With10Column) = Global.System.Convert.DBNull
        End Sub
        Public Property BanckAccountID() As Integer
            Get
                Try
                    Return CType(Me(Me.tabletblF4806X.BanckAccountIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BanckAccountID' in table 'tblF4806X' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806X.BanckAccountIDColumn) = value
            End Set
        End Property
        Public Function IsBanckAccountIDNull() As Boolean
            Return Me.IsNull(Me.tabletblF4806X.BanckAccountIDColumn)
        End Function
        Public Sub SetBanckAccountIDNull()
            Me(Me.tabletblF4806X.BanckAccountIDColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property ControlNumber() As String
            Get
                If Me.IsControlNumberNull Then
                    Return String.Empty
                End If
                Return CType(Me(Me.tabletblF4806X.ControlNumberColumn),String)
            End Get
            Set
                Me(Me.tabletblF4806X.ControlNumberColumn) = value
            End Set
        End Property
        Public Function IsControlNumberNull() As Boolean
            Return Me.IsNull(Me.tabletblF4806X.ControlNumberColumn)
        End Function
        Public Sub SetControlNumberNull()
            Me(Me.tabletblF4806X.ControlNumberColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property EFiled() As Boolean
            Get
                Try
                    Return CType(Me(Me.tabletblF4806X.EFiledColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EFiled' in table 'tblF4806X' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806X.EFiledColumn) = value
            End Set
        End Property
        Public Function IsEFiledNull() As Boolean
            Return Me.IsNull(Me.tabletblF4806X.EFiledColumn)
        End Function
        Public Sub SetEFiledNull()
            Me(Me.tabletblF4806X.EFiledColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property EfiledDate() As Date
            Get
                Try
                    Return CType(Me(Me.tabletblF4806X.EfiledDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EfiledDate' in table 'tblF4806X' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806X.EfiledDateColumn) = value
            End Set
        End Property
        Public Function IsEfiledDateNull() As Boolean
            Return Me.IsNull(Me.tabletblF4806X.EfiledDateColumn)
        End Function
        Public Sub SetEfiledDateNull()
            Me(Me.tabletblF4806X.EfiledDateColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property F4806XAmended() As Boolean
            Get
                Try
                    Return CType(Me(Me.tabletblF4806X.F4806XAmendedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806XAmended' in table 'tblF4806X' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806X.F4806XAmendedColumn) = value
            End Set
        End Property
        Public Function IsF4806XAmendedNull() As Boolean
            Return Me.IsNull(Me.tabletblF4806X.F4806XAmendedColumn)
        End Function
        Public Sub SetF4806XAmendedNull()
            Me(Me.tabletblF4806X.F4806XAmendedColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property F4806XDuplicate() As Boolean
            Get
                Try
                    Return CType(Me(Me.tabletblF4806X.F4806XDuplicateColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806XDuplicate' in table 'tblF4806X' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806X.F4806XDuplicateColumn) = value
            End Set
        End Property
        Public Function IsF4806XDuplicateNull() As Boolean
            Return Me.IsNull(Me.tabletblF4806X.F4806XDuplicateColumn)
        End Function
        Public Sub SetF4806XDuplicateNull()
            Me(Me.tabletblF4806X.F4806XDuplicateColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property ImportID() As Integer
            Get
                Try
                    Return CType(Me(Me.tabletblF4806X.ImportIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImportID' in table 'tblF4806X' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806X.ImportIDColumn) = value
            End Set
        End Property
        Public Function IsImportIDNull() As Boolean
            Return Me.IsNull(Me.tabletblF4806X.ImportIDColumn)
        End Function
        Public Sub SetImportIDNull()
            Me(Me.tabletblF4806X.ImportIDColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property AmendedDate() As String
            Get
                If Me.IsAmendedDateNull Then
                    Return String.Empty
                End If
                Return CType(Me(Me.tabletblF4806X.AmendedDateColumn),String)
            End Get
            Set
                Me(Me.tabletblF4806X.AmendedDateColumn) = value
            End Set
        End Property
        Public Function IsAmendedDateNull() As Boolean
            Return Me.IsNull(Me.tabletblF4806X.AmendedDateColumn)
        End Function
        Public Sub SetAmendedDateNull()
            Me(Me.tabletblF4806X.AmendedDateColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property F4806DLine8A() As Boolean
            Get
                Try
                    Return CType(Me(Me.tabletblF4806X.F4806DLine8AColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806DLine8A' in table 'tblF4806X' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806X.F4806DLine8AColumn) = value
            End Set
        End Property
        Public Function IsF4806DLine8ANull() As Boolean
            Return Me.IsNull(Me.tabletblF4806X.F4806DLine8AColumn)
        End Function
        Public Sub SetF4806DLine8ANull()
            Me(Me.tabletblF4806X.F4806DLine8AColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property F4806DLine8B() As Boolean
            Get
                Try
                    Return CType(Me(Me.tabletblF4806X.F4806DLine8BColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806DLine8B' in table 'tblF4806X' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806X.F4806DLine8BColumn) = value
            End Set
        End Property
        Public Function IsF4806DLine8BNull() As Boolean
            Return Me.IsNull(Me.tabletblF4806X.F4806DLine8BColumn)
        End Function
        Public Sub SetF4806DLine8BNull()
            Me(Me.tabletblF4806X.F4806DLine8BColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property F4806DLine8C() As Boolean
            Get
                Try
                    Return CType(Me(Me.tabletblF4806X.F4806DLine8CColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806DLine8C' in table 'tblF4806X' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806X.F4806DLine8CColumn) = value
            End Set
        End Property
        Public Function IsF4806DLine8CNull() As Boolean
            Return Me.IsNull(Me.tabletblF4806X.F4806DLine8CColumn)
        End Function
        Public Sub SetF4806DLine8CNull()
            Me(Me.tabletblF4806X.F4806DLine8CColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property F4806DLine8D() As Boolean
            Get
                Try
                    Return CType(Me(Me.tabletblF4806X.F4806DLine8DColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806DLine8D' in table 'tblF4806X' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806X.F4806DLine8DColumn) = value
            End Set
        End Property
        Public Function IsF4806DLine8DNull() As Boolean
            Return Me.IsNull(Me.tabletblF4806X.F4806DLine8DColumn)
        End Function
        Public Sub SetF4806DLine8DNull()
            Me(Me.tabletblF4806X.F4806DLine8DColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property F4806DLine9A() As Boolean
            Get
                Try
                    Return CType(Me(Me.tabletblF4806X.F4806DLine9AColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806DLine9A' in table 'tblF4806X' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806X.F4806DLine9AColumn) = value
            End Set
        End Property
        Public Function IsF4806DLine9ANull() As Boolean
            Return Me.IsNull(Me.tabletblF4806X.F4806DLine9AColumn)
        End Function
        Public Sub SetF4806DLine9ANull()
            Me(Me.tabletblF4806X.F4806DLine9AColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property F4806DLine9B() As Boolean
            Get
                Try
                    Return CType(Me(Me.tabletblF4806X.F4806DLine9BColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806DLine9B' in table 'tblF4806X' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806X.F4806DLine9BColumn) = value
            End Set
        End Property
        Public Function IsF4806DLine9BNull() As Boolean
            Return Me.IsNull(Me.tabletblF4806X.F4806DLine9BColumn)
        End Function
        Public Sub SetF4806DLine9BNull()
            Me(Me.tabletblF4806X.F4806DLine9BColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property F4806DLine9C() As Boolean
            Get
                Try
                    Return CType(Me(Me.tabletblF4806X.F4806DLine9CColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806DLine9C' in table 'tblF4806X' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806X.F4806DLine9CColumn) = value
            End Set
        End Property
        Public Function IsF4806DLine9CNull() As Boolean
            Return Me.IsNull(Me.tabletblF4806X.F4806DLine9CColumn)
        End Function
        Public Sub SetF4806DLine9CNull()
            Me(Me.tabletblF4806X.F4806DLine9CColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property F4806DLine9D() As Boolean
            Get
                Try
                    Return CType(Me(Me.tabletblF4806X.F4806DLine9DColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806DLine9D' in table 'tblF4806X' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806X.F4806DLine9DColumn) = value
            End Set
        End Property
        Public Function IsF4806DLine9DNull() As Boolean
            Return Me.IsNull(Me.tabletblF4806X.F4806DLine9DColumn)
        End Function
        Public Sub SetF4806DLine9DNull()
            Me(Me.tabletblF4806X.F4806DLine9DColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property F4806Paid11() As Decimal
            Get
                Try
                    Return CType(Me(Me.tabletblF4806X.F4806Paid11Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806Paid11' in table 'tblF4806X' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806X.F4806Paid11Column) = value
            End Set
        End Property
        Public Function IsF4806Paid11Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806X.F4806Paid11Column)
        End Function
        Public Sub SetF4806Paid11Null()
            Me(Me.tabletblF4806X.F4806Paid11Column) = Global.System.Convert.DBNull
        End Sub
        Public Property F4806With11() As Decimal
            Get
                Try
                    Return CType(Me(Me.tabletblF4806X.F4806With11Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806With11' in table 'tblF4806X' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806X.F4806With11Column) = value
            End Set
        End Property
        Public Function IsF4806With11Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806X.F4806With11Column)
        End Function
        Public Sub SetF4806With11Null()
            Me(Me.tabletblF4806X.F4806With11Column) = Global.System.Convert.DBNull
        End Sub
        Public Property BankAnswer() As Boolean
            Get
                Try
                    Return CType(Me(Me.tabletblF4806X.BankAnswerColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BankAnswer' in table 'tblF4806X' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806X.BankAnswerColumn) = value
            End Set
        End Property
        Public Function IsBankAnswerNull() As Boolean
            Return Me.IsNull(Me.tabletblF4806X.BankAnswerColumn)
        End Function
        Public Sub SetBankAnswerNull()
            Me(Me.tabletblF4806X.BankAnswerColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    Public Delegate Sub tblF4806XRowChangeEventHandler(ByVal sender As Object, ByVal e As tblF4806XRowChangeEvent)
    Public Class tblF4806XRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblF4806XRow
        Private eventAction As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As tblF4806XRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblF4806XRow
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
    Partial Public Class tblPayeesDataTable
    End Class
    Partial Public Class tblPayeesRow
        Inherits Global.System.Data.DataRow
        Private tabletblPayees As tblPayeesDataTable
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblPayees = CType(Me.Table,tblPayeesDataTable)
        End Sub
        Public Property PayeeID() As Integer
            Get
                Try
                    Return CType(Me(Me.tabletblPayees.PayeeIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PayeeID' in table 'tblPayees' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPayees.PayeeIDColumn) = value
            End Set
        End Property
        Public Function IsPayeeIDNull() As Boolean
            Return Me.IsNull(Me.tabletblPayees.PayeeIDColumn)
        End Function
        Public Sub SetPayeeIDNull()
            Me(Me.tabletblPayees.PayeeIDColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property EntityID() As Integer
            Get
                Try
                    Return CType(Me(Me.tabletblPayees.EntityIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EntityID' in table 'tblPayees' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPayees.EntityIDColumn) = value
            End Set
        End Property
        Public Function IsEntityIDNull() As Boolean
            Return Me.IsNull(Me.tabletblPayees.EntityIDColumn)
        End Function
        Public Sub SetEntityIDNull()
            Me(Me.tabletblPayees.EntityIDColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property Name() As String
            Get
                If Me.IsNameNull Then
                    Return String.Empty
                End If
                Return CType(Me(Me.tabletblPayees.NameColumn),String)
            End Get
            Set
                Me(Me.tabletblPayees.NameColumn) = value
            End Set
        End Property
        Public Function IsNameNull() As Boolean
            Return Me.IsNull(Me.tabletblPayees.NameColumn)
        End Function
        Public Sub SetNameNull()
            Me(Me.tabletblPayees.NameColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property SocialSecurityNo() As String
            Get
                If Me.IsSocialSecurityNoNull Then
                    Return String.Empty
                End If
                Return CType(Me(Me.tabletblPayees.SocialSecurityNoColumn),String)
            End Get
            Set
                Me(Me.tabletblPayees.SocialSecurityNoColumn) = value
            End Set
        End Property
        Public Function IsSocialSecurityNoNull() As Boolean
            Return Me.IsNull(Me.tabletblPayees.SocialSecurityNoColumn)
        End Function
        Public Sub SetSocialSecurityNoNull()
            Me(Me.tabletblPayees.SocialSecurityNoColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property PayeeCode() As String
            Get
                If Me.IsPayeeCodeNull Then
                    Return String.Empty
                End If
                Return CType(Me(Me.tabletblPayees.PayeeCodeColumn),String)
            End Get
            Set
                Me(Me.tabletblPayees.PayeeCodeColumn) = value
            End Set
        End Property
        Public Function IsPayeeCodeNull() As Boolean
            Return Me.IsNull(Me.tabletblPayees.PayeeCodeColumn)
        End Function
        Public Sub SetPayeeCodeNull()
            Me(Me.tabletblPayees.PayeeCodeColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property PayeeAddress1() As String
            Get
                If Me.IsPayeeAddress1Null Then
                    Return String.Empty
                End If
                Return CType(Me(Me.tabletblPayees.PayeeAddress1Column),String)
            End Get
            Set
                Me(Me.tabletblPayees.PayeeAddress1Column) = value
            End Set
        End Property
        Public Function IsPayeeAddress1Null() As Boolean
            Return Me.IsNull(Me.tabletblPayees.PayeeAddress1Column)
        End Function
        Public Sub SetPayeeAddress1Null()
            Me(Me.tabletblPayees.PayeeAddress1Column) = Global.System.Convert.DBNull
        End Sub
        Public Property PayeeAddress2() As String
            Get
                If Me.IsPayeeAddress2Null Then
                    Return String.Empty
                End If
                Return CType(Me(Me.tabletblPayees.PayeeAddress2Column),String)
            End Get
            Set
                Me(Me.tabletblPayees.PayeeAddress2Column) = value
            End Set
        End Property
        Public Function IsPayeeAddress2Null() As Boolean
            Return Me.IsNull(Me.tabletblPayees.PayeeAddress2Column)
        End Function
        Public Sub SetPayeeAddress2Null()
            Me(Me.tabletblPayees.PayeeAddress2Column) = Global.System.Convert.DBNull
        End Sub
        Public Property PayeeCity() As String
            Get
                If Me.IsPayeeCityNull Then
                    Return String.Empty
                End If
                Return CType(Me(Me.tabletblPayees.PayeeCityColumn),String)
            End Get
            Set
                Me(Me.tabletblPayees.PayeeCityColumn) = value
            End Set
        End Property
        Public Function IsPayeeCityNull() As Boolean
            Return Me.IsNull(Me.tabletblPayees.PayeeCityColumn)
        End Function
        Public Sub SetPayeeCityNull()
            Me(Me.tabletblPayees.PayeeCityColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property PayeeState() As String
            Get
                If Me.IsPayeeStateNull Then
                    Return String.Empty
                End If
                Return CType(Me(Me.tabletblPayees.PayeeStateColumn),String)
            End Get
            Set
                Me(Me.tabletblPayees.PayeeStateColumn) = value
            End Set
        End Property
        Public Function IsPayeeStateNull() As Boolean
            Return Me.IsNull(Me.tabletblPayees.PayeeStateColumn)
        End Function
        Public Sub SetPayeeStateNull()
            Me(Me.tabletblPayees.PayeeStateColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property PayeeZip() As String
            Get
                If Me.IsPayeeZipNull Then
                    Return String.Empty
                End If
                Return CType(Me(Me.tabletblPayees.PayeeZipColumn),String)
            End Get
            Set
                Me(Me.tabletblPayees.PayeeZipColumn) = value
            End Set
        End Property
        Public Function IsPayeeZipNull() As Boolean
            Return Me.IsNull(Me.tabletblPayees.PayeeZipColumn)
        End Function
        Public Sub SetPayeeZipNull()
            Me(Me.tabletblPayees.PayeeZipColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property PayeePhone() As String
            Get
                If Me.IsPayeePhoneNull Then
                    Return String.Empty
                End If
                Return CType(Me(Me.tabletblPayees.PayeePhoneColumn),String)
            End Get
            Set
                Me(Me.tabletblPayees.PayeePhoneColumn) = value
            End Set
        End Property
        Public Function IsPayeePhoneNull() As Boolean
            Return Me.IsNull(Me.tabletblPayees.PayeePhoneColumn)
        End Function
        Public Sub SetPayeePhoneNull()
            Me(Me.tabletblPayees.PayeePhoneColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property TypeOfBusiness() As Integer
            Get
                Try
                    Return CType(Me(Me.tabletblPayees.TypeOfBusinessColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TypeOfBusiness' in table 'tblPayees' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPayees.TypeOfBusinessColumn) = value
            End Set
        End Property
        Public Function IsTypeOfBusinessNull() As Boolean
            Return Me.IsNull(Me.tabletblPayees.TypeOfBusinessColumn)
        End Function
        Public Sub SetTypeOfBusinessNull()
            Me(Me.tabletblPayees.TypeOfBusinessColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property TypeOfWithholding() As Integer
            Get
                Try
                    Return CType(Me(Me.tabletblPayees.TypeOfWithholdingColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TypeOfWithholding' in table 'tblPayees' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPayees.TypeOfWithholdingColumn) = value
            End Set
        End Property
        Public Function IsTypeOfWithholdingNull() As Boolean
            Return Me.IsNull(Me.tabletblPayees.TypeOfWithholdingColumn)
        End Function
        Public Sub SetTypeOfWithholdingNull()
            Me(Me.tabletblPayees.TypeOfWithholdingColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property TypeOfEntity() As Integer
            Get
                Try
                    Return CType(Me(Me.tabletblPayees.TypeOfEntityColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TypeOfEntity' in table 'tblPayees' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPayees.TypeOfEntityColumn) = value
            End Set
        End Property
        Public Function IsTypeOfEntityNull() As Boolean
            Return Me.IsNull(Me.tabletblPayees.TypeOfEntityColumn)
        End Function
        Public Sub SetTypeOfEntityNull()
            Me(Me.tabletblPayees.TypeOfEntityColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property Engaged() As Boolean
            Get
                Try
                    Return CType(Me(Me.tabletblPayees.EngagedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Engaged' in table 'tblPayees' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPayees.EngagedColumn) = value
            End Set
        End Property
        Public Function IsEngagedNull() As Boolean
            Return Me.IsNull(Me.tabletblPayees.EngagedColumn)
        End Function
        Public Sub SetEngagedNull()
            Me(Me.tabletblPayees.EngagedColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property Residency() As Integer
            Get
                Try
                    Return CType(Me(Me.tabletblPayees.ResidencyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Residency' in table 'tblPayees' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPayees.ResidencyColumn) = value
            End Set
        End Property
        Public Function IsResidencyNull() As Boolean
            Return Me.IsNull(Me.tabletblPayees.ResidencyColumn)
        End Function
        Public Sub SetResidencyNull()
            Me(Me.tabletblPayees.ResidencyColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property Citizenship() As Integer
            Get
                Try
                    Return CType(Me(Me.tabletblPayees.CitizenshipColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Citizenship' in table 'tblPayees' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPayees.CitizenshipColumn) = value
            End Set
        End Property
        Public Function IsCitizenshipNull() As Boolean
            Return Me.IsNull(Me.tabletblPayees.CitizenshipColumn)
        End Function
        Public Sub SetCitizenshipNull()
            Me(Me.tabletblPayees.CitizenshipColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property PayeeActive() As Boolean
            Get
                Try
                    Return CType(Me(Me.tabletblPayees.PayeeActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PayeeActive' in table 'tblPayees' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPayees.PayeeActiveColumn) = value
            End Set
        End Property
        Public Function IsPayeeActiveNull() As Boolean
            Return Me.IsNull(Me.tabletblPayees.PayeeActiveColumn)
        End Function
        Public Sub SetPayeeActiveNull()
            Me(Me.tabletblPayees.PayeeActiveColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property ImportID() As Integer
            Get
                Try
                    Return CType(Me(Me.tabletblPayees.ImportIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImportID' in table 'tblPayees' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPayees.ImportIDColumn) = value
            End Set
        End Property
        Public Function IsImportIDNull() As Boolean
            Return Me.IsNull(Me.tabletblPayees.ImportIDColumn)
        End Function
        Public Sub SetImportIDNull()
            Me(Me.tabletblPayees.ImportIDColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property CreatedDateTime() As Date
            Get
                Try
                    Return CType(Me(Me.tabletblPayees.CreatedDateTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreatedDateTime' in table 'tblPayees' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPayees.CreatedDateTimeColumn) = value
            End Set
        End Property
        Public Function IsCreatedDateTimeNull() As Boolean
            Return Me.IsNull(Me.tabletblPayees.CreatedDateTimeColumn)
        End Function
        Public Sub SetCreatedDateTimeNull()
            Me(Me.tabletblPayees.CreatedDateTimeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    Public Delegate Sub tblPayeesRowChangeEventHandler(ByVal sender As Object, ByVal e As tblPayeesRowChangeEvent)
    Public Class tblPayeesRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblPayeesRow
        Private eventAction As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As tblPayeesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblPayeesRow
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
    Partial Public Class tblPayeesAcctsDataTable
    End Class
    Partial Public Class tblPayeesAcctsRow
        Inherits Global.System.Data.DataRow
        Private tabletblPayeesAccts As tblPayeesAcctsDataTable
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblPayeesAccts = CType(Me.Table,tblPayeesAcctsDataTable)
        End Sub
        Public Property AcctID() As Integer
            Get
                Try
                    Return CType(Me(Me.tabletblPayeesAccts.AcctIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcctID' in table 'tblPayeesAccts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPayeesAccts.AcctIDColumn) = value
            End Set
        End Property
        Public Function IsAcctIDNull() As Boolean
            Return Me.IsNull(Me.tabletblPayeesAccts.AcctIDColumn)
        End Function
        Public Sub SetAcctIDNull()
            Me(Me.tabletblPayeesAccts.AcctIDColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property PayeeID() As Integer
            Get
                Try
                    Return CType(Me(Me.tabletblPayeesAccts.PayeeIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PayeeID' in table 'tblPayeesAccts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPayeesAccts.PayeeIDColumn) = value
            End Set
        End Property
        Public Function IsPayeeIDNull() As Boolean
            Return Me.IsNull(Me.tabletblPayeesAccts.PayeeIDColumn)
        End Function
        Public Sub SetPayeeIDNull()
            Me(Me.tabletblPayeesAccts.PayeeIDColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property AcctNumber() As String
            Get
                If Me.IsAcctNumberNull Then
                    Return String.Empty
                End If
                Return CType(Me(Me.tabletblPayeesAccts.AcctNumberColumn),String)
            End Get
            Set
                Me(Me.tabletblPayeesAccts.AcctNumberColumn) = value
            End Set
        End Property
        Public Function IsAcctNumberNull() As Boolean
            Return Me.IsNull(Me.tabletblPayeesAccts.AcctNumberColumn)
        End Function
        Public Sub SetAcctNumberNull()
            Me(Me.tabletblPayeesAccts.AcctNumberColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property AcctDesc() As String
            Get
                If Me.IsAcctDescNull Then
                    Return String.Empty
                End If
                Return CType(Me(Me.tabletblPayeesAccts.AcctDescColumn),String)
            End Get
            Set
                Me(Me.tabletblPayeesAccts.AcctDescColumn) = value
            End Set
        End Property
        Public Function IsAcctDescNull() As Boolean
            Return Me.IsNull(Me.tabletblPayeesAccts.AcctDescColumn)
        End Function
        Public Sub SetAcctDescNull()
            Me(Me.tabletblPayeesAccts.AcctDescColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property IsNew() As Boolean
            Get
                Try
                    Return CType(Me(Me.tabletblPayeesAccts.IsNewColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsNew' in table 'tblPayeesAccts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPayeesAccts.IsNewColumn) = value
            End Set
        End Property
        Public Function IsIsNewNull() As Boolean
            Return Me.IsNull(Me.tabletblPayeesAccts.IsNewColumn)
        End Function
        Public Sub SetIsNewNull()
            Me(Me.tabletblPayeesAccts.IsNewColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    Public Delegate Sub tblPayeesAcctsRowChangeEventHandler(ByVal sender As Object, ByVal e As tblPayeesAcctsRowChangeEvent)
    Public Class tblPayeesAcctsRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblPayeesAcctsRow
        Private eventAction As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As tblPayeesAcctsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblPayeesAcctsRow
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
    Partial Public Class tblF4806XGridViewDataTable
        Public Sub RemovetblF4806XGridViewRow(ByVal row As tblF4806XGridViewRow)
            Me.Rows.Remove(row)
        End Sub
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblF4806XGridViewRowDeleting(Me, New tblF4806XGridViewRowChangeEvent(CType(e.Row,tblF4806XGridViewRow), e.Action))
        End Sub
    End Class
    Partial Public Class tblF4806XGridViewRow
        Inherits Global.System.Data.DataRow
        Private tabletblF4806XGridView As tblF4806XGridViewDataTable
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblF4806XGridView = CType(Me.Table,tblF4806XGridViewDataTable)
        End Sub
        Public Property F4806XID() As Integer
            Get
                Try
                    Return CType(Me(Me.tabletblF4806XGridView.F4806XIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806XID' in table 'tblF4806XGridView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806XGridView.F4806XIDColumn) = value
            End Set
        End Property
        Public Function IsF4806XIDNull() As Boolean
            Return Me.IsNull(Me.tabletblF4806XGridView.F4806XIDColumn)
        End Function
        Public Sub SetF4806XIDNull()
            Me(Me.tabletblF4806XGridView.F4806XIDColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property Name() As String
            Get
                If Me.IsNameNull Then
                    Return String.Empty
                End If
                Return CType(Me(Me.tabletblF4806XGridView.NameColumn),String)
            End Get
            Set
                Me(Me.tabletblF4806XGridView.NameColumn) = value
            End Set
        End Property
        Public Function IsNameNull() As Boolean
            Return Me.IsNull(Me.tabletblF4806XGridView.NameColumn)
        End Function
        Public Sub SetNameNull()
            Me(Me.tabletblF4806XGridView.NameColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property SocialSecurityNo() As String
            Get
                If Me.IsSocialSecurityNoNull Then
                    Return String.Empty
                End If
                Return CType(Me(Me.tabletblF4806XGridView.SocialSecurityNoColumn),String)
            End Get
            Set
                Me(Me.tabletblF4806XGridView.SocialSecurityNoColumn) = value
            End Set
        End Property
        Public Function IsSocialSecurityNoNull() As Boolean
            Return Me.IsNull(Me.tabletblF4806XGridView.SocialSecurityNoColumn)
        End Function
        Public Sub SetSocialSecurityNoNull()
            Me(Me.tabletblF4806XGridView.SocialSecurityNoColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property PayeeCode() As String
            Get
                If Me.IsPayeeCodeNull Then
                    Return String.Empty
                End If
                Return CType(Me(Me.tabletblF4806XGridView.PayeeCodeColumn),String)
            End Get
            Set
                Me(Me.tabletblF4806XGridView.PayeeCodeColumn) = value
            End Set
        End Property
        Public Function IsPayeeCodeNull() As Boolean
            Return Me.IsNull(Me.tabletblF4806XGridView.PayeeCodeColumn)
        End Function
        Public Sub SetPayeeCodeNull()
            Me(Me.tabletblF4806XGridView.PayeeCodeColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property F4806XType() As String
            Get
                If Me.IsF4806XTypeNull Then
                    Return String.Empty
                End If
                Return CType(Me(Me.tabletblF4806XGridView.F4806XTypeColumn),String)
            End Get
            Set
                Me(Me.tabletblF4806XGridView.F4806XTypeColumn) = value
            End Set
        End Property
        Public Function IsF4806XTypeNull() As Boolean
            Return Me.IsNull(Me.tabletblF4806XGridView.F4806XTypeColumn)
        End Function
        Public Sub SetF4806XTypeNull()
            Me(Me.tabletblF4806XGridView.F4806XTypeColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property ControlNumber() As String
            Get
                If Me.IsControlNumberNull Then
                    Return String.Empty
                End If
                Return CType(Me(Me.tabletblF4806XGridView.ControlNumberColumn),String)
            End Get
            Set
                Me(Me.tabletblF4806XGridView.ControlNumberColumn) = value
            End Set
        End Property
        Public Function IsControlNumberNull() As Boolean
            Return Me.IsNull(Me.tabletblF4806XGridView.ControlNumberColumn)
        End Function
        Public Sub SetControlNumberNull()
            Me(Me.tabletblF4806XGridView.ControlNumberColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property AcctNumber() As String
            Get
                If Me.IsAcctNumberNull Then
                    Return String.Empty
                End If
                Return CType(Me(Me.tabletblF4806XGridView.AcctNumberColumn),String)
            End Get
            Set
                Me(Me.tabletblF4806XGridView.AcctNumberColumn) = value
            End Set
        End Property
        Public Function IsAcctNumberNull() As Boolean
            Return Me.IsNull(Me.tabletblF4806XGridView.AcctNumberColumn)
        End Function
        Public Sub SetAcctNumberNull()
            Me(Me.tabletblF4806XGridView.AcctNumberColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property AcctDesc() As String
            Get
                If Me.IsAcctDescNull Then
                    Return String.Empty
                End If
                Return CType(Me(Me.tabletblF4806XGridView.AcctDescColumn),String)
            End Get
            Set
                Me(Me.tabletblF4806XGridView.AcctDescColumn) = value
            End Set
        End Property
        Public Function IsAcctDescNull() As Boolean
            Return Me.IsNull(Me.tabletblF4806XGridView.AcctDescColumn)
        End Function
        Public Sub SetAcctDescNull()
            Me(Me.tabletblF4806XGridView.AcctDescColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property EFiled() As Boolean
            Get
                Try
                    Return CType(Me(Me.tabletblF4806XGridView.EFiledColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EFiled' in table 'tblF4806XGridView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806XGridView.EFiledColumn) = value
            End Set
        End Property
        Public Function IsEFiledNull() As Boolean
            Return Me.IsNull(Me.tabletblF4806XGridView.EFiledColumn)
        End Function
        Public Sub SetEFiledNull()
            Me(Me.tabletblF4806XGridView.EFiledColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property OrigAmend() As Integer
            Get
                Try
                    Return CType(Me(Me.tabletblF4806XGridView.OrigAmendColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OrigAmend' in table 'tblF4806XGridView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806XGridView.OrigAmendColumn) = value
            End Set
        End Property
        Public Function IsOrigAmendNull() As Boolean
            Return Me.IsNull(Me.tabletblF4806XGridView.OrigAmendColumn)
        End Function
        Public Sub SetOrigAmendNull()
            Me(Me.tabletblF4806XGridView.OrigAmendColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property Amended() As String
            Get
                If Me.IsAmendedNull Then
                    Return String.Empty
                End If
                Return CType(Me(Me.tabletblF4806XGridView.AmendedColumn),String)
            End Get
            Set
                Me(Me.tabletblF4806XGridView.AmendedColumn) = value
            End Set
        End Property
        Public Function IsAmendedNull() As Boolean
            Return Me.IsNull(Me.tabletblF4806XGridView.AmendedColumn)
        End Function
        Public Sub SetAmendedNull()
            Me(Me.tabletblF4806XGridView.AmendedColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    Public Delegate Sub tblF4806XGridViewRowChangeEventHandler(ByVal sender As Object, ByVal e As tblF4806XGridViewRowChangeEvent)
    Public Class tblF4806XGridViewRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblF4806XGridViewRow
        Private eventAction As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As tblF4806XGridViewRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblF4806XGridViewRow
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
    Partial Public Class tblSortSettingsDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblSortSettingsRow)
        Private columnSortSettingID As Global.System.Data.DataColumn
        Private columnTableName As Global.System.Data.DataColumn
        Private columnFieldName As Global.System.Data.DataColumn
        Private columnSortOrder As Global.System.Data.DataColumn
        Private columnDescription As Global.System.Data.DataColumn
        Public Overloads Function AddtblSortSettingsRow(ByVal SortSettingID As Integer, ByVal TableName As String, ByVal FieldName As String, ByVal SortOrder As Integer, ByVal Description As String) As tblSortSettingsRow
            Dim row As tblSortSettingsRow = CType(Me.NewRow,tblSortSettingsRow)
            row.ItemArray = New Object() {SortSettingID, TableName, FieldName, SortOrder, Description}
            Me.Rows.Add(row)
            Return row
        End Function
        Public Sub New()
            MyBase.New
            Me.TableName = "tblSortSettings"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        Public ReadOnly Property SortSettingIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSortSettingID
            End Get
        End Property
        Public ReadOnly Property TableNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTableName
            End Get
        End Property
        Public ReadOnly Property FieldNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFieldName
            End Get
        End Property
        Public ReadOnly Property SortOrderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSortOrder
            End Get
        End Property
        Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblSortSettingsRow
            Get
                Return CType(Me.Rows(index),tblSortSettingsRow)
            End Get
        End Property
        Public Event tblSortSettingsRowChanging As tblSortSettingsRowChangeEventHandler
        Public Event tblSortSettingsRowChanged As tblSortSettingsRowChangeEventHandler
        Public Event tblSortSettingsRowDeleting As tblSortSettingsRowChangeEventHandler
        Public Event tblSortSettingsRowDeleted As tblSortSettingsRowChangeEventHandler
        Public Overloads Sub AddtblSortSettingsRow(ByVal row As tblSortSettingsRow)
            Me.Rows.Add(row)
        End Sub
        Public Sub RemovetblSortSettingsRow(ByVal row As tblSortSettingsRow)
            Me.Rows.Remove(row)
        End Sub
        Public Function NewtblSortSettingsRow() As tblSortSettingsRow
            Return CType(Me.NewRow,tblSortSettingsRow)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblSortSettingsRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblSortSettingsRow)
        End Function
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblSortSettingsDataTable = CType(MyBase.Clone,tblSortSettingsDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblSortSettingsDataTable()
        End Function
        Friend Sub InitVars()
            Me.columnSortSettingID = MyBase.Columns("SortSettingID")
            Me.columnTableName = MyBase.Columns("TableName")
            Me.columnFieldName = MyBase.Columns("FieldName")
            Me.columnSortOrder = MyBase.Columns("SortOrder")
            Me.columnDescription = MyBase.Columns("Description")
        End Sub
        Private Sub InitClass()
            Me.columnSortSettingID = New Global.System.Data.DataColumn("SortSettingID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSortSettingID)
            Me.columnTableName = New Global.System.Data.DataColumn("TableName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTableName)
            Me.columnFieldName = New Global.System.Data.DataColumn("FieldName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFieldName)
            Me.columnSortOrder = New Global.System.Data.DataColumn("SortOrder", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSortOrder)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnSortSettingID.AutoIncrement = true
            Me.columnSortSettingID.AutoIncrementSeed = -1
            Me.columnSortSettingID.AutoIncrementStep = -1
            Me.columnSortSettingID.AllowDBNull = false
            Me.columnSortSettingID.Unique = true
        End Sub
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblSortSettingsRowChanged(Me, New tblSortSettingsRowChangeEvent(CType(e.Row,tblSortSettingsRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblSortSettingsRowChanging(Me, New tblSortSettingsRowChangeEvent(CType(e.Row,tblSortSettingsRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblSortSettingsRowDeleted(Me, New tblSortSettingsRowChangeEvent(CType(e.Row,tblSortSettingsRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblSortSettingsRowDeleting(Me, New tblSortSettingsRowChangeEvent(CType(e.Row,tblSortSettingsRow), e.Action))
        End Sub
    End Class
    Partial Public Class tblSortSettingsRow
        Inherits Global.System.Data.DataRow
        Private tabletblSortSettings As tblSortSettingsDataTable
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblSortSettings = CType(Me.Table,tblSortSettingsDataTable)
        End Sub
        Public Property SortSettingID() As Integer
            Get
                Try
                    Return CType(Me(Me.tabletblSortSettings.SortSettingIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SortSettingID' in table 'tblSortSettings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSortSettings.SortSettingIDColumn) = value
            End Set
        End Property
        Public Function IsSortSettingIDNull() As Boolean
            Return Me.IsNull(Me.tabletblSortSettings.SortSettingIDColumn)
        End Function
        Public Sub SetSortSettingIDNull()
            Me(Me.tabletblSortSettings.SortSettingIDColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property TableName() As String
            Get
                If Me.IsTableNameNull Then
                    Return String.Empty
                End If
                Return CType(Me(Me.tabletblSortSettings.TableNameColumn),String)
            End Get
            Set
                Me(Me.tabletblSortSettings.TableNameColumn) = value
            End Set
        End Property
        Public Function IsTableNameNull() As Boolean
            Return Me.IsNull(Me.tabletblSortSettings.TableNameColumn)
        End Function
        Public Sub SetTableNameNull()
            Me(Me.tabletblSortSettings.TableNameColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property FieldName() As String
            Get
                If Me.IsFieldNameNull Then
                    Return String.Empty
                End If
                Return CType(Me(Me.tabletblSortSettings.FieldNameColumn),String)
            End Get
            Set
                Me(Me.tabletblSortSettings.FieldNameColumn) = value
            End Set
        End Property
        Public Function IsFieldNameNull() As Boolean
            Return Me.IsNull(Me.tabletblSortSettings.FieldNameColumn)
        End Function
        Public Sub SetFieldNameNull()
            Me(Me.tabletblSortSettings.FieldNameColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property SortOrder() As Integer
            Get
                Try
                    Return CType(Me(Me.tabletblSortSettings.SortOrderColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SortOrder' in table 'tblSortSettings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSortSettings.SortOrderColumn) = value
            End Set
        End Property
        Public Function IsSortOrderNull() As Boolean
            Return Me.IsNull(Me.tabletblSortSettings.SortOrderColumn)
        End Function
        Public Sub SetSortOrderNull()
            Me(Me.tabletblSortSettings.SortOrderColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property Description() As String
            Get
                If Me.IsDescriptionNull Then
                    Return String.Empty
                End If
                Return CType(Me(Me.tabletblSortSettings.DescriptionColumn),String)
            End Get
            Set
                Me(Me.tabletblSortSettings.DescriptionColumn) = value
            End Set
        End Property
        Public Function IsDescriptionNull() As Boolean
            Return Me.IsNull(Me.tabletblSortSettings.DescriptionColumn)
        End Function
        Public Sub SetDescriptionNull()
            Me(Me.tabletblSortSettings.DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    Public Delegate Sub tblSortSettingsRowChangeEventHandler(ByVal sender As Object, ByVal e As tblSortSettingsRowChangeEvent)
    Public Class tblSortSettingsRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblSortSettingsRow
        Private eventAction As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As tblSortSettingsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblSortSettingsRow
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
    Partial Public Class tblControlNumbersDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblControlNumbersRow)
        Private columnControlFormID As Global.System.Data.DataColumn
        Private columnEntityID As Global.System.Data.DataColumn
        Private columnControlFrom As Global.System.Data.DataColumn
        Private columnControlTo As Global.System.Data.DataColumn
        Private columnControlMax As Global.System.Data.DataColumn
        Private columnControlForm As Global.System.Data.DataColumn
        Public Overloads Function AddtblControlNumbersRow(ByVal ControlFormID As Integer, ByVal EntityID As Integer, ByVal ControlFrom As String, ByVal ControlTo As String, ByVal ControlMax As String, ByVal ControlForm As String) As tblControlNumbersRow
            Dim row As tblControlNumbersRow = CType(Me.NewRow,tblControlNumbersRow)
            row.ItemArray = New Object() {ControlFormID, EntityID, ControlFrom, ControlTo, ControlMax, ControlForm}
            Me.Rows.Add(row)
            Return row
        End Function
        Public Sub New()
            MyBase.New
            Me.TableName = "tblControlNumbers"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        Public ReadOnly Property ControlFormIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnControlFormID
            End Get
        End Property
        Public ReadOnly Property EntityIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEntityID
            End Get
        End Property
        Public ReadOnly Property ControlFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnControlFrom
            End Get
        End Property
        Public ReadOnly Property ControlToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnControlTo
            End Get
        End Property
        Public ReadOnly Property ControlMaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnControlMax
            End Get
        End Property
        Public ReadOnly Property ControlFormColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnControlForm
            End Get
        End Property
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblControlNumbersRow
            Get
                Return CType(Me.Rows(index),tblControlNumbersRow)
            End Get
        End Property
        Public Event tblControlNumbersRowChanging As tblControlNumbersRowChangeEventHandler
        Public Event tblControlNumbersRowChanged As tblControlNumbersRowChangeEventHandler
        Public Event tblControlNumbersRowDeleting As tblControlNumbersRowChangeEventHandler
        Public Event tblControlNumbersRowDeleted As tblControlNumbersRowChangeEventHandler
        Public Overloads Sub AddtblControlNumbersRow(ByVal row As tblControlNumbersRow)
            Me.Rows.Add(row)
        End Sub
        Public Sub RemovetblControlNumbersRow(ByVal row As tblControlNumbersRow)
            Me.Rows.Remove(row)
        End Sub
        Public Function NewtblControlNumbersRow() As tblControlNumbersRow
            Return CType(Me.NewRow,tblControlNumbersRow)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblControlNumbersRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblControlNumbersRow)
        End Function
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblControlNumbersDataTable = CType(MyBase.Clone,tblControlNumbersDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblControlNumbersDataTable()
        End Function
        Friend Sub InitVars()
            Me.columnControlFormID = MyBase.Columns("ControlFormID")
            Me.columnEntityID = MyBase.Columns("EntityID")
            Me.columnControlFrom = MyBase.Columns("ControlFrom")
            Me.columnControlTo = MyBase.Columns("ControlTo")
            Me.columnControlMax = MyBase.Columns("ControlMax")
            Me.columnControlForm = MyBase.Columns("ControlForm")
        End Sub
        Private Sub InitClass()
            Me.columnControlFormID = New Global.System.Data.DataColumn("ControlFormID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControlFormID)
            Me.columnEntityID = New Global.System.Data.DataColumn("EntityID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEntityID)
            Me.columnControlFrom = New Global.System.Data.DataColumn("ControlFrom", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControlFrom)
            Me.columnControlTo = New Global.System.Data.DataColumn("ControlTo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControlTo)
            Me.columnControlMax = New Global.System.Data.DataColumn("ControlMax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControlMax)
            Me.columnControlForm = New Global.System.Data.DataColumn("ControlForm", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControlForm)
            Me.columnControlFormID.AutoIncrement = true
            Me.columnControlFormID.AutoIncrementSeed = -1
            Me.columnControlFormID.AutoIncrementStep = -1
            Me.columnControlFormID.AllowDBNull = false
            Me.columnControlFormID.Unique = true
        End Sub
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblControlNumbersRowChanged(Me, New tblControlNumbersRowChangeEvent(CType(e.Row,tblControlNumbersRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblControlNumbersRowChanging(Me, New tblControlNumbersRowChangeEvent(CType(e.Row,tblControlNumbersRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblControlNumbersRowDeleted(Me, New tblControlNumbersRowChangeEvent(CType(e.Row,tblControlNumbersRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblControlNumbersRowDeleting(Me, New tblControlNumbersRowChangeEvent(CType(e.Row,tblControlNumbersRow), e.Action))
        End Sub
    End Class
    Partial Public Class tblControlNumbersRow
        Inherits Global.System.Data.DataRow
        Private tabletblControlNumbers As tblControlNumbersDataTable
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblControlNumbers = CType(Me.Table,tblControlNumbersDataTable)
        End Sub
        Public Property ControlFormID() As Integer
            Get
                Try
                    Return CType(Me(Me.tabletblControlNumbers.ControlFormIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ControlFormID' in table 'tblControlNumbers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblControlNumbers.ControlFormIDColumn) = value
            End Set
        End Property
        Public Function IsControlFormIDNull() As Boolean
            Return Me.IsNull(Me.tabletblControlNumbers.ControlFormIDColumn)
        End Function
        Public Sub SetControlFormIDNull()
            Me(Me.tabletblControlNumbers.ControlFormIDColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property EntityID() As Integer
            Get
                Try
                    Return CType(Me(Me.tabletblControlNumbers.EntityIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EntityID' in table 'tblControlNumbers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblControlNumbers.EntityIDColumn) = value
            End Set
        End Property
        Public Function IsEntityIDNull() As Boolean
            Return Me.IsNull(Me.tabletblControlNumbers.EntityIDColumn)
        End Function
        Public Sub SetEntityIDNull()
            Me(Me.tabletblControlNumbers.EntityIDColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property ControlFrom() As String
            Get
                If Me.IsControlFromNull Then
                    Return String.Empty
                End If
                Return CType(Me(Me.tabletblControlNumbers.ControlFromColumn),String)
            End Get
            Set
                Me(Me.tabletblControlNumbers.ControlFromColumn) = value
            End Set
        End Property
        Public Function IsControlFromNull() As Boolean
            Return Me.IsNull(Me.tabletblControlNumbers.ControlFromColumn)
        End Function
        Public Sub SetControlFromNull()
            Me(Me.tabletblControlNumbers.ControlFromColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property ControlTo() As String
            Get
                If Me.IsControlToNull Then
                    Return String.Empty
                End If
                Return CType(Me(Me.tabletblControlNumbers.ControlToColumn),String)
            End Get
            Set
                Me(Me.tabletblControlNumbers.ControlToColumn) = value
            End Set
        End Property
        Public Function IsControlToNull() As Boolean
            Return Me.IsNull(Me.tabletblControlNumbers.ControlToColumn)
        End Function
        Public Sub SetControlToNull()
            Me(Me.tabletblControlNumbers.ControlToColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property ControlMax() As String
            Get
                If Me.IsControlMaxNull Then
                    Return String.Empty
                End If
                Return CType(Me(Me.tabletblControlNumbers.ControlMaxColumn),String)
            End Get
            Set
                Me(Me.tabletblControlNumbers.ControlMaxColumn) = value
            End Set
        End Property
        Public Function IsControlMaxNull() As Boolean
            Return Me.IsNull(Me.tabletblControlNumbers.ControlMaxColumn)
        End Function
        Public Sub SetControlMaxNull()
            Me(Me.tabletblControlNumbers.ControlMaxColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property ControlForm() As String
            Get
                If Me.IsControlFormNull Then
                    Return String.Empty
                End If
                Return CType(Me(Me.tabletblControlNumbers.ControlFormColumn),String)
            End Get
            Set
                Me(Me.tabletblControlNumbers.ControlFormColumn) = value
            End Set
        End Property
        Public Function IsControlFormNull() As Boolean
            Return Me.IsNull(Me.tabletblControlNumbers.ControlFormColumn)
        End Function
        Public Sub SetControlFormNull()
            Me(Me.tabletblControlNumbers.ControlFormColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    Public Delegate Sub tblControlNumbersRowChangeEventHandler(ByVal sender As Object, ByVal e As tblControlNumbersRowChangeEvent)
    Public Class tblControlNumbersRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblControlNumbersRow
        Private eventAction As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As tblControlNumbersRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblControlNumbersRow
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
    Partial Public Class tblF4806X_rptDataTable
        Public Sub New()
            MyBase.New
            Me.TableName = "tblF4806X_rpt"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        Public ReadOnly Property EntityIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEntityID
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
        Public ReadOnly Property CompanyPhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyPhone
            End Get
        End Property
        Public ReadOnly Property CompanyTypeofBusinessColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyTypeofBusiness
            End Get
        End Property
        Public ReadOnly Property CompanyTaxYearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyTaxYear
            End Get
        End Property
        Public ReadOnly Property CompanyBankAcctColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyBankAcct
            End Get
        End Property
        Public ReadOnly Property ContactPersonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContactPerson
            End Get
        End Property
        Public ReadOnly Property ContactPhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContactPhone
            End Get
        End Property
        Public ReadOnly Property ContactEmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContactEmail
            End Get
        End Property
        Public ReadOnly Property CompanyPINColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyPIN
            End Get
        End Property
        Public ReadOnly Property CompanyIndustrialCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyIndustrialCode
            End Get
        End Property
        Public ReadOnly Property PayeeIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayeeID
            End Get
        End Property
        Public ReadOnly Property NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnName
            End Get
        End Property
        Public ReadOnly Property SocialSecurityNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSocialSecurityNo
            End Get
        End Property
        Public ReadOnly Property PayeeCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayeeCode
            End Get
        End Property
        Public ReadOnly Property PayeeAddress1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayeeAddress1
            End Get
        End Property
        Public ReadOnly Property PayeeAddress2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayeeAddress2
            End Get
        End Property
        Public ReadOnly Property PayeeCityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayeeCity
            End Get
        End Property
        Public ReadOnly Property PayeeStateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayeeState
            End Get
        End Property
        Public ReadOnly Property PayeeZipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayeeZip
            End Get
        End Property
        Public ReadOnly Property PayeePhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayeePhone
            End Get
        End Property
        Public ReadOnly Property TypeOfBusinessColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTypeOfBusiness
            End Get
        End Property
        Public ReadOnly Property TypeOfWithholdingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTypeOfWithholding
            End Get
        End Property
        Public ReadOnly Property TypeOfEntityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTypeOfEntity
            End Get
        End Property
        Public ReadOnly Property EngagedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEngaged
            End Get
        End Property
        Public ReadOnly Property ResidencyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnResidency
            End Get
        End Property
        Public ReadOnly Property CitizenshipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCitizenship
            End Get
        End Property
        Public ReadOnly Property PayeeActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayeeActive
            End Get
        End Property
        Public ReadOnly Property BanckAccountIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBanckAccountID
            End Get
        End Property
    End Class
    Partial Public Class tblF4806X_rptRow
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblF4806X_rpt = CType(Me.Table,tblF4806X_rptDataTable)
        End Sub
        Public Property EntityID() As Integer
            Get
                Try
                    Return CType(Me(Me.tabletblF4806X_rpt.EntityIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EntityID' in table 'tblF4806X_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806X_rpt.EntityIDColumn) = value
            End Set
        End Property
        Public Function IsEntityIDNull() As Boolean
            Return Me.IsNull(Me.tabletblF4806X_rpt.EntityIDColumn)
        End Function
        Public Sub SetEntityIDNull()
            Me(Me.tabletblF4806X_rpt.EntityIDColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property CompanyName() As String
            Get
                If Me.IsCompanyNameNull Then
                    Return String.Empty
                End If
                Return CType(Me(Me.tabletblF4806X_rpt.CompanyNameColumn),String)
            End Get
            Set
                Me(Me.tabletblF4806X_rpt.CompanyNameColumn) = value
            End Set
        End Property
        Public Function IsCompanyNameNull() As Boolean
            Return Me.IsNull(Me.tabletblF4806X_rpt.CompanyNameColumn)
        End Function
        Public Sub SetCompanyNameNull()
            Me(Me.tabletblF4806X_rpt.CompanyNameColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property CompanyIDNumber() As String
            Get
                If Me.IsCompanyIDNumberNull Then
                    Return String.Empty
                End If
                Return CType(Me(Me.tabletblF4806X_rpt.CompanyIDNumberColumn),String)
            End Get
            Set
                Me(Me.tabletblF4806X_rpt.CompanyIDNumberColumn) = value
            End Set
        End Property
        Public Function IsCompanyIDNumberNull() As Boolean
            Return Me.IsNull(Me.tabletblF4806X_rpt.CompanyIDNumberColumn)
        End Function
        Public Sub SetCompanyIDNumberNull()
            Me(Me.tabletblF4806X_rpt.CompanyIDNumberColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property CompanyPostalAddress1() As String
            Get
                If Me.IsCompanyPostalAddress1Null Then
                    Return String.Empty
                End If
                Return CType(Me(Me.tabletblF4806X_rpt.CompanyPostalAddress1Column),String)
            End Get
            Set
                Me(Me.tabletblF4806X_rpt.CompanyPostalAddress1Column) = value
            End Set
        End Property
        Public Function IsCompanyPostalAddress1Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806X_rpt.CompanyPostalAddress1Column)
        End Function
        Public Sub SetCompanyPostalAddress1Null()
            Me(Me.tabletblF4806X_rpt.CompanyPostalAddress1Column) = Global.System.Convert.DBNull
        End Sub
        Public Property CompanyPostalAddress2() As String
            Get
                If Me.IsCompanyPostalAddress2Null Then
                    Return String.Empty
                End If
                Return CType(Me(Me.tabletblF4806X_rpt.CompanyPostalAddress2Column),String)
            End Get
            Set
                Me(Me.tabletblF4806X_rpt.CompanyPostalAddress2Column) = value
            End Set
        End Property
        Public Function IsCompanyPostalAddress2Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806X_rpt.CompanyPostalAddress2Column)
        End Function
        Public Sub SetCompanyPostalAddress2Null()
            Me(Me.tabletblF4806X_rpt.CompanyPostalAddress2Column) = Global.System.Convert.DBNull
        End Sub
        Public Property CompanyPostalCity() As String
            Get
                If Me.IsCompanyPostalCityNull Then
                    Return String.Empty
                End If
                Return CType(Me(Me.tabletblF4806X_rpt.CompanyPostalCityColumn),String)
            End Get
            Set
                Me(Me.tabletblF4806X_rpt.CompanyPostalCityColumn) = value
            End Set
        End Property
        Public Function IsCompanyPostalCityNull() As Boolean
            Return Me.IsNull(Me.tabletblF4806X_rpt.CompanyPostalCityColumn)
        End Function
        Public Sub SetCompanyPostalCityNull()
            Me(Me.tabletblF4806X_rpt.CompanyPostalCityColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property CompanyPostalState() As String
            Get
                If Me.IsCompanyPostalStateNull Then
                    Return String.Empty
                End If
                Return CType(Me(Me.tabletblF4806X_rpt.CompanyPostalStateColumn),String)
            End Get
            Set
                Me(Me.tabletblF4806X_rpt.CompanyPostalStateColumn) = value
            End Set
        End Property
        Public Function IsCompanyPostalStateNull() As Boolean
            Return Me.IsNull(Me.tabletblF4806X_rpt.CompanyPostalStateColumn)
        End Function
        Public Sub SetCompanyPostalStateNull()
            Me(Me.tabletblF4806X_rpt.CompanyPostalStateColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property CompanyPostalZip() As String
            Get
                If Me.IsCompanyPostalZipNull Then
                    Return String.Empty
                End If
                Return CType(Me(Me.tabletblF4806X_rpt.CompanyPostalZipColumn),String)
            End Get
            Set
                Me(Me.tabletblF4806X_rpt.CompanyPostalZipColumn) = value
            End Set
        End Property
        Public Function IsCompanyPostalZipNull() As Boolean
            Return Me.IsNull(Me.tabletblF4806X_rpt.CompanyPostalZipColumn)
        End Function
        Public Sub SetCompanyPostalZipNull()
            Me(Me.tabletblF4806X_rpt.CompanyPostalZipColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property CompanyPhone() As String
            Get
                If Me.IsCompanyPhoneNull Then
                    Return String.Empty
                End If
                Return CType(Me(Me.tabletblF4806X_rpt.CompanyPhoneColumn),String)
            End Get
            Set
                Me(Me.tabletblF4806X_rpt.CompanyPhoneColumn) = value
            End Set
        End Property
        Public Function IsCompanyPhoneNull() As Boolean
            Return Me.IsNull(Me.tabletblF4806X_rpt.CompanyPhoneColumn)
        End Function
        Public Sub SetCompanyPhoneNull()
            Me(Me.tabletblF4806X_rpt.CompanyPhoneColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property CompanyTypeofBusiness() As Integer
            Get
                Try
                    Return CType(Me(Me.tabletblF4806X_rpt.CompanyTypeofBusinessColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompanyTypeofBusiness' in table 'tblF4806X_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806X_rpt.CompanyTypeofBusinessColumn) = value
            End Set
        End Property
        Public Function IsCompanyTypeofBusinessNull() As Boolean
            Return Me.IsNull(Me.tabletblF4806X_rpt.CompanyTypeofBusinessColumn)
        End Function
        Public Sub SetCompanyTypeofBusinessNull()
            Me(Me.tabletblF4806X_rpt.CompanyTypeofBusinessColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property CompanyTaxYear() As String
            Get
                If Me.IsCompanyTaxYearNull Then
                    Return String.Empty
                End If
                Return CType(Me(Me.tabletblF4806X_rpt.CompanyTaxYearColumn),String)
            End Get
            Set
                Me(Me.tabletblF4806X_rpt.CompanyTaxYearColumn) = value
            End Set
        End Property
        Public Function IsCompanyTaxYearNull() As Boolean
            Return Me.IsNull(Me.tabletblF4806X_rpt.CompanyTaxYearColumn)
        End Function
        Public Sub SetCompanyTaxYearNull()
            Me(Me.tabletblF4806X_rpt.CompanyTaxYearColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property CompanyBankAcct() As String
            Get
                If Me.IsCompanyBankAcctNull Then
                    Return String.Empty
                End If
                Return CType(Me(Me.tabletblF4806X_rpt.CompanyBankAcctColumn),String)
            End Get
            Set
                Me(Me.tabletblF4806X_rpt.CompanyBankAcctColumn) = value
            End Set
        End Property
        Public Function IsCompanyBankAcctNull() As Boolean
            Return Me.IsNull(Me.tabletblF4806X_rpt.CompanyBankAcctColumn)
        End Function
        Public Sub SetCompanyBankAcctNull()
            Me(Me.tabletblF4806X_rpt.CompanyBankAcctColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property ContactPerson() As String
            Get
                If Me.IsContactPersonNull Then
                    Return String.Empty
                End If
                Return CType(Me(Me.tabletblF4806X_rpt.ContactPersonColumn),String)
            End Get
            Set
                Me(Me.tabletblF4806X_rpt.ContactPersonColumn) = value
            End Set
        End Property
        Public Function IsContactPersonNull() As Boolean
            Return Me.IsNull(Me.tabletblF4806X_rpt.ContactPersonColumn)
        End Function
        Public Sub SetContactPersonNull()
            Me(Me.tabletblF4806X_rpt.ContactPersonColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property ContactPhone() As String
            Get
                If Me.IsContactPhoneNull Then
                    Return String.Empty
                End If
                Return CType(Me(Me.tabletblF4806X_rpt.ContactPhoneColumn),String)
            End Get
            Set
                Me(Me.tabletblF4806X_rpt.ContactPhoneColumn) = value
            End Set
        End Property
        Public Function IsContactPhoneNull() As Boolean
            Return Me.IsNull(Me.tabletblF4806X_rpt.ContactPhoneColumn)
        End Function
        Public Sub SetContactPhoneNull()
            Me(Me.tabletblF4806X_rpt.ContactPhoneColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property ContactEmail() As String
            Get
                If Me.IsContactEmailNull Then
                    Return String.Empty
                End If
                Return CType(Me(Me.tabletblF4806X_rpt.ContactEmailColumn),String)
            End Get
            Set
                Me(Me.tabletblF4806X_rpt.ContactEmailColumn) = value
            End Set
        End Property
        Public Function IsContactEmailNull() As Boolean
            Return Me.IsNull(Me.tabletblF4806X_rpt.ContactEmailColumn)
        End Function
        Public Sub SetContactEmailNull()
            Me(Me.tabletblF4806X_rpt.ContactEmailColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property CompanyPIN() As String
            Get
                If Me.IsCompanyPINNull Then
                    Return String.Empty
                End If
                Return CType(Me(Me.tabletblF4806X_rpt.CompanyPINColumn),String)
            End Get
            Set
                Me(Me.tabletblF4806X_rpt.CompanyPINColumn) = value
            End Set
        End Property
        Public Function IsCompanyPINNull() As Boolean
            Return Me.IsNull(Me.tabletblF4806X_rpt.CompanyPINColumn)
        End Function
        Public Sub SetCompanyPINNull()
            Me(Me.tabletblF4806X_rpt.CompanyPINColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property CompanyIndustrialCode() As String
            Get
                If Me.IsCompanyIndustrialCodeNull Then
                    Return String.Empty
                End If
                Return CType(Me(Me.tabletblF4806X_rpt.CompanyIndustrialCodeColumn),String)
            End Get
            Set
                Me(Me.tabletblF4806X_rpt.CompanyIndustrialCodeColumn) = value
            End Set
        End Property
        Public Function IsCompanyIndustrialCodeNull() As Boolean
            Return Me.IsNull(Me.tabletblF4806X_rpt.CompanyIndustrialCodeColumn)
        End Function
        Public Sub SetCompanyIndustrialCodeNull()
            Me(Me.tabletblF4806X_rpt.CompanyIndustrialCodeColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property PayeeID() As Integer
            Get
                Try
                    Return CType(Me(Me.tabletblF4806X_rpt.PayeeIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PayeeID' in table 'tblF4806X_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806X_rpt.PayeeIDColumn) = value
            End Set
        End Property
        Public Function IsPayeeIDNull() As Boolean
            Return Me.IsNull(Me.tabletblF4806X_rpt.PayeeIDColumn)
        End Function
        Public Sub SetPayeeIDNull()
            Me(Me.tabletblF4806X_rpt.PayeeIDColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property Name() As String
            Get
                If Me.IsNameNull Then
                    Return String.Empty
                End If
                Return CType(Me(Me.tabletblF4806X_rpt.NameColumn),String)
            End Get
            Set
                Me(Me.tabletblF4806X_rpt.NameColumn) = value
            End Set
        End Property
        Public Function IsNameNull() As Boolean
            Return Me.IsNull(Me.tabletblF4806X_rpt.NameColumn)
        End Function
        Public Sub SetNameNull()
            Me(Me.tabletblF4806X_rpt.NameColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsSocialSecurityNoNull() As Boolean
            Return Me.IsNull(Me.tabletblF4806X_rpt.SocialSecurityNoColumn)
        End Function
        Public Sub SetSocialSecurityNoNull()
            Me(Me.tabletblF4806X_rpt.SocialSecurityNoColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsPayeeCodeNull() As Boolean
            Return Me.IsNull(Me.tabletblF4806X_rpt.PayeeCodeColumn)
        End Function
        Public Sub SetPayeeCodeNull()
            Me(Me.tabletblF4806X_rpt.PayeeCodeColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsPayeeAddress1Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806X_rpt.PayeeAddress1Column)
        End Function
        Public Sub SetPayeeAddress1Null()
            Me(Me.tabletblF4806X_rpt.PayeeAddress1Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsPayeeAddress2Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806X_rpt.PayeeAddress2Column)
        End Function
        Public Sub SetPayeeAddress2Null()
            Me(Me.tabletblF4806X_rpt.PayeeAddress2Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsPayeeCityNull() As Boolean
            Return Me.IsNull(Me.tabletblF4806X_rpt.PayeeCityColumn)
        End Function
        Public Sub SetPayeeCityNull()
            Me(Me.tabletblF4806X_rpt.PayeeCityColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsPayeeStateNull() As Boolean
            Return Me.IsNull(Me.tabletblF4806X_rpt.PayeeStateColumn)
        End Function
        Public Sub SetPayeeStateNull()
            Me(Me.tabletblF4806X_rpt.PayeeStateColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsPayeeZipNull() As Boolean
            Return Me.IsNull(Me.tabletblF4806X_rpt.PayeeZipColumn)
        End Function
        Public Sub SetPayeeZipNull()
            Me(Me.tabletblF4806X_rpt.PayeeZipColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsPayeePhoneNull() As Boolean
            Return Me.IsNull(Me.tabletblF4806X_rpt.PayeePhoneColumn)
        End Function
        Public Sub SetPayeePhoneNull()
            Me(Me.tabletblF4806X_rpt.PayeePhoneColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsTypeOfBusinessNull() As Boolean
            Return Me.IsNull(Me.tabletblF4806X_rpt.TypeOfBusinessColumn)
        End Function
        Public Sub SetTypeOfBusinessNull()
            Me(Me.tabletblF4806X_rpt.TypeOfBusinessColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsTypeOfWithholdingNull() As Boolean
            Return Me.IsNull(Me.tabletblF4806X_rpt.TypeOfWithholdingColumn)
        End Function
        Public Sub SetTypeOfWithholdingNull()
            Me(Me.tabletblF4806X_rpt.TypeOfWithholdingColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsTypeOfEntityNull() As Boolean
            Return Me.IsNull(Me.tabletblF4806X_rpt.TypeOfEntityColumn)
        End Function
        Public Sub SetTypeOfEntityNull()
            Me(Me.tabletblF4806X_rpt.TypeOfEntityColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsEngagedNull() As Boolean
            Return Me.IsNull(Me.tabletblF4806X_rpt.EngagedColumn)
        End Function
        Public Sub SetEngagedNull()
            Me(Me.tabletblF4806X_rpt.EngagedColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsResidencyNull() As Boolean
            Return Me.IsNull(Me.tabletblF4806X_rpt.ResidencyColumn)
        End Function
        Public Sub SetResidencyNull()
            Me(Me.tabletblF4806X_rpt.ResidencyColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsCitizenshipNull() As Boolean
            Return Me.IsNull(Me.tabletblF4806X_rpt.CitizenshipColumn)
        End Function
        Public Sub SetCitizenshipNull()
            Me(Me.tabletblF4806X_rpt.CitizenshipColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsPayeeActiveNull() As Boolean
            Return Me.IsNull(Me.tabletblF4806X_rpt.PayeeActiveColumn)
        End Function
        Public Sub SetPayeeActiveNull()
            Me(Me.tabletblF4806X_rpt.PayeeActiveColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsBanckAccountIDNull() As Boolean
            Return Me.IsNull(Me.tabletblF4806X_rpt.BanckAccountIDColumn)
        End Function
        Public Sub SetBanckAccountIDNull()
            Me(Me.tabletblF4806X_rpt.BanckAccountIDColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsAcctNumberNull() As Boolean
            Return Me.IsNull(Me.tabletblF4806X_rpt.AcctNumberColumn)
        End Function
        Public Sub SetAcctNumberNull()
            Me(Me.tabletblF4806X_rpt.AcctNumberColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsAcctDescNull() As Boolean
            Return Me.IsNull(Me.tabletblF4806X_rpt.AcctDescColumn)
        End Function
        Public Sub SetAcctDescNull()
            Me(Me.tabletblF4806X_rpt.AcctDescColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806XTypeNull() As Boolean
            Return Me.IsNull(Me.tabletblF4806X_rpt.F4806XTypeColumn)
        End Function
        Public Sub SetF4806XTypeNull()
            Me(Me.tabletblF4806X_rpt.F4806XTypeColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806Paid01Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806X_rpt.F4806Paid01Column)
        End Function
        Public Sub SetF4806Paid01Null()
            Me(Me.tabletblF4806X_rpt.F4806Paid01Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806Paid02Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806X_rpt.F4806Paid02Column)
        End Function
        Public Sub SetF4806Paid02Null()
            Me(Me.tabletblF4806X_rpt.F4806Paid02Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806Paid03Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806X_rpt.F4806Paid03Column)
        End Function
        Public Sub SetF4806Paid03Null()
            Me(Me.tabletblF4806X_rpt.F4806Paid03Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806Paid04Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806X_rpt.F4806Paid04Column)
        End Function
        Public Sub SetF4806Paid04Null()
            Me(Me.tabletblF4806X_rpt.F4806Paid04Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806Paid05Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806X_rpt.F4806Paid05Column)
        End Function
        Public Sub SetF4806Paid05Null()
            Me(Me.tabletblF4806X_rpt.F4806Paid05Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806Paid06Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806X_rpt.F4806Paid06Column)
        End Function
        Public Sub SetF4806Paid06Null()
            Me(Me.tabletblF4806X_rpt.F4806Paid06Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806Paid07Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806X_rpt.F4806Paid07Column)
        End Function
        Public Sub SetF4806Paid07Null()
            Me(Me.tabletblF4806X_rpt.F4806Paid07Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806Paid08Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806X_rpt.F4806Paid08Column)
        End Function
        Public Sub SetF4806Paid08Null()
            Me(Me.tabletblF4806X_rpt.F4806Paid08Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806Paid09Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806X_rpt.F4806Paid09Column)
        End Function
        Public Sub SetF4806Paid09Null()
            Me(Me.tabletblF4806X_rpt.F4806Paid09Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806Paid10Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806X_rpt.F4806Paid10Column)
        End Function
        Public Sub SetF4806Paid10Null()
            Me(Me.tabletblF4806X_rpt.F4806Paid10Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806Paid11Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806X_rpt.F4806Paid11Column)
        End Function
        Public Sub SetF4806Paid11Null()
            Me(Me.tabletblF4806X_rpt.F4806Paid11Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806With01Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806X_rpt.F4806With01Column)
        End Function
        Public Sub SetF4806With01Null()
            Me(Me.tabletblF4806X_rpt.F4806With01Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806With02Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806X_rpt.F4806With02Column)
        End Function
        Public Sub SetF4806With02Null()
            Me(Me.tabletblF4806X_rpt.F4806With02Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806With03Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806X_rpt.F4806With03Column)
        End Function
        Public Sub SetF4806With03Null()
            Me(Me.tabletblF4806X_rpt.F4806With03Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806With04Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806X_rpt.F4806With04Column)
        End Function
        Public Sub SetF4806With04Null()
            Me(Me.tabletblF4806X_rpt.F4806With04Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806With05Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806X_rpt.F4806With05Column)
        End Function
        Public Sub SetF4806With05Null()
            Me(Me.tabletblF4806X_rpt.F4806With05Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806With06Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806X_rpt.F4806With06Column)
        End Function
        Public Sub SetF4806With06Null()
            Me(Me.tabletblF4806X_rpt.F4806With06Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806With07Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806X_rpt.F4806With07Column)
        End Function
        Public Sub SetF4806With07Null()
            Me(Me.tabletblF4806X_rpt.F4806With07Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806With08Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806X_rpt.F4806With08Column)
        End Function
        Public Sub SetF4806With08Null()
            Me(Me.tabletblF4806X_rpt.F4806With08Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806With09Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806X_rpt.F4806With09Column)
        End Function
        Public Sub SetF4806With09Null()
            Me(Me.tabletblF4806X_rpt.F4806With09Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806With10Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806X_rpt.F4806With10Column)
        End Function
        Public Sub SetF4806With10Null()
            Me(Me.tabletblF4806X_rpt.F4806With10Column) = Global.System.Convert.DBNull
        End Sub
        Public Property F4806With11() As Decimal
            Get
                Try
                    Return CType(Me(Me.tabletblF4806X_rpt.F4806With11Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806With11' in table 'tblF4806X_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806X_rpt.F4806With11Column) = value
            End Set
        End Property
        Public Function IsF4806With11Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806X_rpt.F4806With11Column)
        End Function
        Public Sub SetF4806With11Null()
            Me(Me.tabletblF4806X_rpt.F4806With11Column) = Global.System.Convert.DBNull
        End Sub
        Public Property F4806DLine8A() As Boolean
            Get
                Try
                    Return CType(Me(Me.tabletblF4806X_rpt.F4806DLine8AColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806DLine8A' in table 'tblF4806X_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806X_rpt.F4806DLine8AColumn) = value
            End Set
        End Property
        Public Function IsF4806DLine8ANull() As Boolean
            Return Me.IsNull(Me.tabletblF4806X_rpt.F4806DLine8AColumn)
        End Function
        Public Sub SetF4806DLine8ANull()
            Me(Me.tabletblF4806X_rpt.F4806DLine8AColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property F4806DLine8B() As Boolean
            Get
                Try
                    Return CType(Me(Me.tabletblF4806X_rpt.F4806DLine8BColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806DLine8B' in table 'tblF4806X_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806X_rpt.F4806DLine8BColumn) = value
            End Set
        End Property
        Public Function IsF4806DLine8BNull() As Boolean
            Return Me.IsNull(Me.tabletblF4806X_rpt.F4806DLine8BColumn)
        End Function
        Public Sub SetF4806DLine8BNull()
            Me(Me.tabletblF4806X_rpt.F4806DLine8BColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property F4806DLine8C() As Boolean
            Get
                Try
                    Return CType(Me(Me.tabletblF4806X_rpt.F4806DLine8CColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806DLine8C' in table 'tblF4806X_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806X_rpt.F4806DLine8CColumn) = value
            End Set
        End Property
        Public Function IsF4806DLine8CNull() As Boolean
            Return Me.IsNull(Me.tabletblF4806X_rpt.F4806DLine8CColumn)
        End Function
        Public Sub SetF4806DLine8CNull()
            Me(Me.tabletblF4806X_rpt.F4806DLine8CColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property F4806DLine8D() As Boolean
            Get
                Try
                    Return CType(Me(Me.tabletblF4806X_rpt.F4806DLine8DColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806DLine8D' in table 'tblF4806X_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806X_rpt.F4806DLine8DColumn) = value
            End Set
        End Property
        Public Function IsF4806DLine8DNull() As Boolean
            Return Me.IsNull(Me.tabletblF4806X_rpt.F4806DLine8DColumn)
        End Function
        Public Sub SetF4806DLine8DNull()
            Me(Me.tabletblF4806X_rpt.F4806DLine8DColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property F4806DLine9A() As Boolean
            Get
                Try
                    Return CType(Me(Me.tabletblF4806X_rpt.F4806DLine9AColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806DLine9A' in table 'tblF4806X_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806X_rpt.F4806DLine9AColumn) = value
            End Set
        End Property
        Public Function IsF4806DLine9ANull() As Boolean
            Return Me.IsNull(Me.tabletblF4806X_rpt.F4806DLine9AColumn)
        End Function
        Public Sub SetF4806DLine9ANull()
            Me(Me.tabletblF4806X_rpt.F4806DLine9AColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property F4806DLine9B() As Boolean
            Get
                Try
                    Return CType(Me(Me.tabletblF4806X_rpt.F4806DLine9BColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806DLine9B' in table 'tblF4806X_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806X_rpt.F4806DLine9BColumn) = value
            End Set
        End Property
        Public Function IsF4806DLine9BNull() As Boolean
            Return Me.IsNull(Me.tabletblF4806X_rpt.F4806DLine9BColumn)
        End Function
        Public Sub SetF4806DLine9BNull()
            Me(Me.tabletblF4806X_rpt.F4806DLine9BColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property F4806DLine9C() As Boolean
            Get
                Try
                    Return CType(Me(Me.tabletblF4806X_rpt.F4806DLine9CColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806DLine9C' in table 'tblF4806X_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806X_rpt.F4806DLine9CColumn) = value
            End Set
        End Property
        Public Function IsF4806DLine9CNull() As Boolean
            Return Me.IsNull(Me.tabletblF4806X_rpt.F4806DLine9CColumn)
        End Function
        Public Sub SetF4806DLine9CNull()
            Me(Me.tabletblF4806X_rpt.F4806DLine9CColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property F4806DLine9D() As Boolean
            Get
                Try
                    Return CType(Me(Me.tabletblF4806X_rpt.F4806DLine9DColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806DLine9D' in table 'tblF4806X_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806X_rpt.F4806DLine9DColumn) = value
            End Set
        End Property
        Public Function IsF4806DLine9DNull() As Boolean
            Return Me.IsNull(Me.tabletblF4806X_rpt.F4806DLine9DColumn)
        End Function
        Public Sub SetF4806DLine9DNull()
            Me(Me.tabletblF4806X_rpt.F4806DLine9DColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property ControlNumber() As String
            Get
                If Me.IsControlNumberNull Then
                    Return String.Empty
                End If
                Return CType(Me(Me.tabletblF4806X_rpt.ControlNumberColumn),String)
            End Get
            Set
                Me(Me.tabletblF4806X_rpt.ControlNumberColumn) = value
            End Set
        End Property
        Public Function IsControlNumberNull() As Boolean
            Return Me.IsNull(Me.tabletblF4806X_rpt.ControlNumberColumn)
        End Function
        Public Sub SetControlNumberNull()
            Me(Me.tabletblF4806X_rpt.ControlNumberColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property EFiled() As Boolean
            Get
                Try
                    Return CType(Me(Me.tabletblF4806X_rpt.EFiledColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EFiled' in table 'tblF4806X_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806X_rpt.EFiledColumn) = value
            End Set
        End Property
        Public Function IsEFiledNull() As Boolean
            Return Me.IsNull(Me.tabletblF4806X_rpt.EFiledColumn)
        End Function
        Public Sub SetEFiledNull()
            Me(Me.tabletblF4806X_rpt.EFiledColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property F4806XAmended() As Boolean
            Get
                Try
                    Return CType(Me(Me.tabletblF4806X_rpt.F4806XAmendedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806XAmended' in table 'tblF4806X_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806X_rpt.F4806XAmendedColumn) = value
            End Set
        End Property
        Public Function IsF4806XAmendedNull() As Boolean
            Return Me.IsNull(Me.tabletblF4806X_rpt.F4806XAmendedColumn)
        End Function
        Public Sub SetF4806XAmendedNull()
            Me(Me.tabletblF4806X_rpt.F4806XAmendedColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property F4806XDuplicate() As Boolean
            Get
                Try
                    Return CType(Me(Me.tabletblF4806X_rpt.F4806XDuplicateColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806XDuplicate' in table 'tblF4806X_rpt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806X_rpt.F4806XDuplicateColumn) = value
            End Set
        End Property
        Public Function IsF4806XDuplicateNull() As Boolean
            Return Me.IsNull(Me.tabletblF4806X_rpt.F4806XDuplicateColumn)
        End Function
        Public Sub SetF4806XDuplicateNull()
            Me(Me.tabletblF4806X_rpt.F4806XDuplicateColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property AmendedDate() As String
            Get
                If Me.IsAmendedDateNull Then
                    Return String.Empty
                End If
                Return CType(Me(Me.tabletblF4806X_rpt.AmendedDateColumn),String)
            End Get
            Set
                Me(Me.tabletblF4806X_rpt.AmendedDateColumn) = value
            End Set
        End Property
        Public Function IsAmendedDateNull() As Boolean
            Return Me.IsNull(Me.tabletblF4806X_rpt.AmendedDateColumn)
        End Function
        Public Sub SetAmendedDateNull()
            Me(Me.tabletblF4806X_rpt.AmendedDateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    Public Delegate Sub tblF4806X_rptRowChangeEventHandler(ByVal sender As Object, ByVal e As tblF4806X_rptRowChangeEvent)
    Public Class tblF4806X_rptRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblF4806X_rptRow
        Private eventAction As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As tblF4806X_rptRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblF4806X_rptRow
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
    Partial Public Class tblBasicInfoDataTable
    End Class
    Partial Public Class tblBasicInfoRow
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblBasicInfo = CType(Me.Table,tblBasicInfoDataTable)
        End Sub
        Public Property EntityID() As Integer
            Get
                Try
                    Return CType(Me(Me.tabletblBasicInfo.EntityIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EntityID' in table 'tblBasicInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblBasicInfo.EntityIDColumn) = value
            End Set
        End Property
        Public Function IsEntityIDNull() As Boolean
            Return Me.IsNull(Me.tabletblBasicInfo.EntityIDColumn)
        End Function
        Public Sub SetEntityIDNull()
            Me(Me.tabletblBasicInfo.EntityIDColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property CompanyName() As String
            Get
                If Me.IsCompanyNameNull Then
                    Return String.Empty
                End If
                Return CType(Me(Me.tabletblBasicInfo.CompanyNameColumn),String)
            End Get
            Set
                Me(Me.tabletblBasicInfo.CompanyNameColumn) = value
            End Set
        End Property
        Public Function IsCompanyNameNull() As Boolean
            Return Me.IsNull(Me.tabletblBasicInfo.CompanyNameColumn)
        End Function
        Public Sub SetCompanyNameNull()
            Me(Me.tabletblBasicInfo.CompanyNameColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property CompanyIDNumber() As String
            Get
                If Me.IsCompanyIDNumberNull Then
                    Return String.Empty
                End If
                Return CType(Me(Me.tabletblBasicInfo.CompanyIDNumberColumn),String)
            End Get
            Set
                Me(Me.tabletblBasicInfo.CompanyIDNumberColumn) = value
            End Set
        End Property
        Public Function IsCompanyIDNumberNull() As Boolean
            Return Me.IsNull(Me.tabletblBasicInfo.CompanyIDNumberColumn)
        End Function
        Public Sub SetCompanyIDNumberNull()
            Me(Me.tabletblBasicInfo.CompanyIDNumberColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property CompanyPostalAddress1() As String
            Get
                If Me.IsCompanyPostalAddress1Null Then
                    Return String.Empty
                End If
                Return CType(Me(Me.tabletblBasicInfo.CompanyPostalAddress1Column),String)
            End Get
            Set
                Me(Me.tabletblBasicInfo.CompanyPostalAddress1Column) = value
            End Set
        End Property
        Public Function IsCompanyPostalAddress1Null() As Boolean
            Return Me.IsNull(Me.tabletblBasicInfo.CompanyPostalAddress1Column)
        End Function
        Public Sub SetCompanyPostalAddress1Null()
            Me(Me.tabletblBasicInfo.CompanyPostalAddress1Column) = Global.System.Convert.DBNull
        End Sub
        Public Property CompanyPostalAddress2() As String
            Get
                If Me.IsCompanyPostalAddress2Null Then
                    Return String.Empty
                End If
                Return CType(Me(Me.tabletblBasicInfo.CompanyPostalAddress2Column),String)
            End Get
            Set
                Me(Me.tabletblBasicInfo.CompanyPostalAddress2Column) = value
            End Set
        End Property
        Public Function IsCompanyPostalAddress2Null() As Boolean
            Return Me.IsNull(Me.tabletblBasicInfo.CompanyPostalAddress2Column)
        End Function
        Public Sub SetCompanyPostalAddress2Null()
            Me(Me.tabletblBasicInfo.CompanyPostalAddress2Column) = Global.System.Convert.DBNull
        End Sub
        Public Property CompanyPostalCity() As String
            Get
                If Me.IsCompanyPostalCityNull Then
                    Return String.Empty
                End If
                Return CType(Me(Me.tabletblBasicInfo.CompanyPostalCityColumn),String)
            End Get
            Set
                Me(Me.tabletblBasicInfo.CompanyPostalCityColumn) = value
            End Set
        End Property
        Public Function IsCompanyPostalCityNull() As Boolean
            Return Me.IsNull(Me.tabletblBasicInfo.CompanyPostalCityColumn)
        End Function
        Public Sub SetCompanyPostalCityNull()
            Me(Me.tabletblBasicInfo.CompanyPostalCityColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property CompanyPostalState() As String
            Get
                If Me.IsCompanyPostalStateNull Then
                    Return String.Empty
                End If
                Return CType(Me(Me.tabletblBasicInfo.CompanyPostalStateColumn),String)
            End Get
            Set
                Me(Me.tabletblBasicInfo.CompanyPostalStateColumn) = value
            End Set
        End Property
        Public Function IsCompanyPostalStateNull() As Boolean
            Return Me.IsNull(Me.tabletblBasicInfo.CompanyPostalStateColumn)
        End Function
        Public Sub SetCompanyPostalStateNull()
            Me(Me.tabletblBasicInfo.CompanyPostalStateColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property CompanyPostalZip() As String
            Get
                If Me.IsCompanyPostalZipNull Then
                    Return String.Empty
                End If
                Return CType(Me(Me.tabletblBasicInfo.CompanyPostalZipColumn),String)
            End Get
            Set
                Me(Me.tabletblBasicInfo.CompanyPostalZipColumn) = value
            End Set
        End Property
        Public Function IsCompanyPostalZipNull() As Boolean
            Return Me.IsNull(Me.tabletblBasicInfo.CompanyPostalZipColumn)
        End Function
        Public Sub SetCompanyPostalZipNull()
            Me(Me.tabletblBasicInfo.CompanyPostalZipColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property CompanyPhysicalAddress1() As String
            Get
                If Me.IsCompanyPhysicalAddress1Null Then
                    Return String.Empty
                End If
                Return CType(Me(Me.tabletblBasicInfo.CompanyPhysicalAddress1Column),String)
            End Get
            Set
                Me(Me.tabletblBasicInfo.CompanyPhysicalAddress1Column) = value
            End Set
        End Property
        Public Function IsCompanyPhysicalAddress1Null() As Boolean
            Return Me.IsNull(Me.tabletblBasicInfo.CompanyPhysicalAddress1Column)
        End Function
        Public Sub SetCompanyPhysicalAddress1Null()
            Me(Me.tabletblBasicInfo.CompanyPhysicalAddress1Column) = Global.System.Convert.DBNull
        End Sub
        Public Property CompanyPhysicalAddress2() As String
            Get
                If Me.IsCompanyPhysicalAddress2Null Then
                    Return String.Empty
                End If
                Return CType(Me(Me.tabletblBasicInfo.CompanyPhysicalAddress2Column),String)
            End Get
            Set
                Me(Me.tabletblBasicInfo.CompanyPhysicalAddress2Column) = value
            End Set
        End Property
        Public Function IsCompanyPhysicalAddress2Null() As Boolean
            Return Me.IsNull(Me.tabletblBasicInfo.CompanyPhysicalAddress2Column)
        End Function
        Public Sub SetCompanyPhysicalAddress2Null()
            Me(Me.tabletblBasicInfo.CompanyPhysicalAddress2Column) = Global.System.Convert.DBNull
        End Sub
        Public Property CompanyPhysicalCity() As String
            Get
                If Me.IsCompanyPhysicalCityNull Then
                    Return String.Empty
                End If
                Return CType(Me(Me.tabletblBasicInfo.CompanyPhysicalCityColumn),String)
            End Get
            Set
                Me(Me.tabletblBasicInfo.CompanyPhysicalCityColumn) = value
            End Set
        End Property
        Public Function IsCompanyPhysicalCityNull() As Boolean
            Return Me.IsNull(Me.tabletblBasicInfo.CompanyPhysicalCityColumn)
        End Function
        Public Sub SetCompanyPhysicalCityNull()
            Me(Me.tabletblBasicInfo.CompanyPhysicalCityColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property CompanyPhysicalState() As String
            Get
                If Me.IsCompanyPhysicalStateNull Then
                    Return String.Empty
                End If
                Return CType(Me(Me.tabletblBasicInfo.CompanyPhysicalStateColumn),String)
            End Get
            Set
                Me(Me.tabletblBasicInfo.CompanyPhysicalStateColumn) = value
            End Set
        End Property
        Public Function IsCompanyPhysicalStateNull() As Boolean
            Return Me.IsNull(Me.tabletblBasicInfo.CompanyPhysicalStateColumn)
        End Function
        Public Sub SetCompanyPhysicalStateNull()
            Me(Me.tabletblBasicInfo.CompanyPhysicalStateColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property CompanyPhysicalZip() As String
            Get
                If Me.IsCompanyPhysicalZipNull Then
                    Return String.Empty
                End If
                Return CType(Me(Me.tabletblBasicInfo.CompanyPhysicalZipColumn),String)
            End Get
            Set
                Me(Me.tabletblBasicInfo.CompanyPhysicalZipColumn) = value
            End Set
        End Property
        Public Function IsCompanyPhysicalZipNull() As Boolean
            Return Me.IsNull(Me.tabletblBasicInfo.CompanyPhysicalZipColumn)
        End Function
        Public Sub SetCompanyPhysicalZipNull()
            Me(Me.tabletblBasicInfo.CompanyPhysicalZipColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property CompanyPhone() As String
            Get
                If Me.IsCompanyPhoneNull Then
                    Return String.Empty
                End If
                Return CType(Me(Me.tabletblBasicInfo.CompanyPhoneColumn),String)
            End Get
            Set
                Me(Me.tabletblBasicInfo.CompanyPhoneColumn) = value
            End Set
        End Property
        Public Function IsCompanyPhoneNull() As Boolean
            Return Me.IsNull(Me.tabletblBasicInfo.CompanyPhoneColumn)
        End Function
        Public Sub SetCompanyPhoneNull()
            Me(Me.tabletblBasicInfo.CompanyPhoneColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property CompanyTypeofBusiness() As Integer
            Get
                Try
                    Return CType(Me(Me.tabletblBasicInfo.CompanyTypeofBusinessColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompanyTypeofBusiness' in table 'tblBasicInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblBasicInfo.CompanyTypeofBusinessColumn) = value
            End Set
        End Property
        Public Function IsCompanyTypeofBusinessNull() As Boolean
            Return Me.IsNull(Me.tabletblBasicInfo.CompanyTypeofBusinessColumn)
        End Function
        Public Sub SetCompanyTypeofBusinessNull()
            Me(Me.tabletblBasicInfo.CompanyTypeofBusinessColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property CompanyTaxYear() As String
            Get
                If Me.IsCompanyTaxYearNull Then
                    Return String.Empty
                End If
                Return CType(Me(Me.tabletblBasicInfo.CompanyTaxYearColumn),String)
            End Get
            Set
                Me(Me.tabletblBasicInfo.CompanyTaxYearColumn) = value
            End Set
        End Property
        Public Function IsCompanyTaxYearNull() As Boolean
            Return Me.IsNull(Me.tabletblBasicInfo.CompanyTaxYearColumn)
        End Function
        Public Sub SetCompanyTaxYearNull()
            Me(Me.tabletblBasicInfo.CompanyTaxYearColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property CompanyBankAcct() As String
            Get
                If Me.IsCompanyBankAcctNull Then
                    Return String.Empty
                End If
                Return CType(Me(Me.tabletblBasicInfo.CompanyBankAcctColumn),String)
            End Get
            Set
                Me(Me.tabletblBasicInfo.CompanyBankAcctColumn) = value
            End Set
        End Property
        Public Function IsCompanyBankAcctNull() As Boolean
            Return Me.IsNull(Me.tabletblBasicInfo.CompanyBankAcctColumn)
        End Function
        Public Sub SetCompanyBankAcctNull()
            Me(Me.tabletblBasicInfo.CompanyBankAcctColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property ContactPerson() As String
            Get
                If Me.IsContactPersonNull Then
                    Return String.Empty
                End If
                Return CType(Me(Me.tabletblBasicInfo.ContactPersonColumn),String)
            End Get
            Set
                Me(Me.tabletblBasicInfo.ContactPersonColumn) = value
            End Set
        End Property
        Public Function IsContactPersonNull() As Boolean
            Return Me.IsNull(Me.tabletblBasicInfo.ContactPersonColumn)
        End Function
        Public Sub SetContactPersonNull()
            Me(Me.tabletblBasicInfo.ContactPersonColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property ContactPhone() As String
            Get
                If Me.IsContactPhoneNull Then
                    Return String.Empty
                End If
                Return CType(Me(Me.tabletblBasicInfo.ContactPhoneColumn),String)
            End Get
            Set
                Me(Me.tabletblBasicInfo.ContactPhoneColumn) = value
            End Set
        End Property
        Public Function IsContactPhoneNull() As Boolean
            Return Me.IsNull(Me.tabletblBasicInfo.ContactPhoneColumn)
        End Function
        Public Sub SetContactPhoneNull()
            Me(Me.tabletblBasicInfo.ContactPhoneColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property CreatedBy() As Integer
            Get
                Try
                    Return CType(Me(Me.tabletblBasicInfo.CreatedByColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreatedBy' in table 'tblBasicInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblBasicInfo.CreatedByColumn) = value
            End Set
        End Property
        Public Function IsCreatedByNull() As Boolean
            Return Me.IsNull(Me.tabletblBasicInfo.CreatedByColumn)
        End Function
        Public Property CreatedDateTime() As Date
            Get
                Try
                    Return CType(Me(Me.tabletblBasicInfo.CreatedDateTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreatedDateTime' in table 'tblBasicInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblBasicInfo.CreatedDateTimeColumn) = value
            End Set
        End Property
        Public Property ContactEmail() As String
            Get
                If Me.IsContactEmailNull Then
                    Return String.Empty
                End If
                Return CType(Me(Me.tabletblBasicInfo.ContactEmailColumn),String)
            End Get
            Set
                Me(Me.tabletblBasicInfo.ContactEmailColumn) = value
            End Set
        End Property
        Public Property CompanyPIN() As String
            Get
                If Me.IsCompanyPINNull Then
                    Return String.Empty
                End If
                Return CType(Me(Me.tabletblBasicInfo.CompanyPINColumn),String)
            End Get
            Set
                Me(Me.tabletblBasicInfo.CompanyPINColumn) = value
            End Set
        End Property
        Public Property CompanyMuninID() As Integer
            Get
                Try
                    Return CType(Me(Me.tabletblBasicInfo.CompanyMuninIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompanyMuninID' in table 'tblBasicInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblBasicInfo.CompanyMuninIDColumn) = value
            End Set
        End Property
        Public Property CompanyIndustrialCode() As String
            Get
                If Me.IsCompanyIndustrialCodeNull Then
                    Return String.Empty
                End If
                Return CType(Me(Me.tabletblBasicInfo.CompanyIndustrialCodeColumn),String)
            End Get
            Set
                Me(Me.tabletblBasicInfo.CompanyIndustrialCodeColumn) = value
            End Set
        End Property
    End Class
    Public Delegate Sub tblBasicInfoRowChangeEventHandler(ByVal sender As Object, ByVal e As tblBasicInfoRowChangeEvent)
    Public Class tblBasicInfoRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblBasicInfoRow
        Private eventAction As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As tblBasicInfoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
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
    Partial Public Class tblExportF4806XDataTable
    End Class
    Partial Public Class tblExportF4806XRow
        Public Function IsSocialSecurityNoNull() As Boolean
            Return Me.IsNull(Me.tabletblExportF4806X.SocialSecurityNoColumn)
        End Function
        Public Sub SetSocialSecurityNoNull()
            Me(Me.tabletblExportF4806X.SocialSecurityNoColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsPayeeCodeNull() As Boolean
            Return Me.IsNull(Me.tabletblExportF4806X.PayeeCodeColumn)
        End Function
        Public Sub SetPayeeCodeNull()
            Me(Me.tabletblExportF4806X.PayeeCodeColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsNameNull() As Boolean
            Return Me.IsNull(Me.tabletblExportF4806X.NameColumn)
        End Function
        Public Sub SetNameNull()
            Me(Me.tabletblExportF4806X.NameColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsPayeeAddress1Null() As Boolean
            Return Me.IsNull(Me.tabletblExportF4806X.PayeeAddress1Column)
        End Function
        Public Sub SetPayeeAddress1Null()
            Me(Me.tabletblExportF4806X.PayeeAddress1Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsPayeeAddress2Null() As Boolean
            Return Me.IsNull(Me.tabletblExportF4806X.PayeeAddress2Column)
        End Function
        Public Sub SetPayeeAddress2Null()
            Me(Me.tabletblExportF4806X.PayeeAddress2Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsPayeeCityNull() As Boolean
            Return Me.IsNull(Me.tabletblExportF4806X.PayeeCityColumn)
        End Function
        Public Sub SetPayeeCityNull()
            Me(Me.tabletblExportF4806X.PayeeCityColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsPayeeStateNull() As Boolean
            Return Me.IsNull(Me.tabletblExportF4806X.PayeeStateColumn)
        End Function
        Public Sub SetPayeeStateNull()
            Me(Me.tabletblExportF4806X.PayeeStateColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806Paid01Null() As Boolean
            Return Me.IsNull(Me.tabletblExportF4806X.F4806Paid01Column)
        End Function
        Public Sub SetF4806Paid01Null()
            Me(Me.tabletblExportF4806X.F4806Paid01Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806Paid02Null() As Boolean
            Return Me.IsNull(Me.tabletblExportF4806X.F4806Paid02Column)
        End Function
        Public Sub SetF4806Paid02Null()
            Me(Me.tabletblExportF4806X.F4806Paid02Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806Paid03Null() As Boolean
            Return Me.IsNull(Me.tabletblExportF4806X.F4806Paid03Column)
        End Function
        Public Sub SetF4806Paid03Null()
            Me(Me.tabletblExportF4806X.F4806Paid03Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806Paid04Null() As Boolean
            Return Me.IsNull(Me.tabletblExportF4806X.F4806Paid04Column)
        End Function
        Public Sub SetF4806Paid04Null()
            Me(Me.tabletblExportF4806X.F4806Paid04Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806Paid05Null() As Boolean
            Return Me.IsNull(Me.tabletblExportF4806X.F4806Paid05Column)
        End Function
        Public Sub SetF4806Paid05Null()
            Me(Me.tabletblExportF4806X.F4806Paid05Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806Paid06Null() As Boolean
            Return Me.IsNull(Me.tabletblExportF4806X.F4806Paid06Column)
        End Function
        Public Sub SetF4806Paid06Null()
            Me(Me.tabletblExportF4806X.F4806Paid06Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806Paid07Null() As Boolean
            Return Me.IsNull(Me.tabletblExportF4806X.F4806Paid07Column)
        End Function
        Public Sub SetF4806Paid07Null()
            Me(Me.tabletblExportF4806X.F4806Paid07Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806Paid08Null() As Boolean
            Return Me.IsNull(Me.tabletblExportF4806X.F4806Paid08Column)
        End Function
        Public Sub SetF4806Paid08Null()
            Me(Me.tabletblExportF4806X.F4806Paid08Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806Paid09Null() As Boolean
            Return Me.IsNull(Me.tabletblExportF4806X.F4806Paid09Column)
        End Function
        Public Sub SetF4806Paid09Null()
            Me(Me.tabletblExportF4806X.F4806Paid09Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806Paid10Null() As Boolean
            Return Me.IsNull(Me.tabletblExportF4806X.F4806Paid10Column)
        End Function
        Public Sub SetF4806Paid10Null()
            Me(Me.tabletblExportF4806X.F4806Paid10Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806Paid11Null() As Boolean
            Return Me.IsNull(Me.tabletblExportF4806X.F4806Paid11Column)
        End Function
        Public Sub SetF4806Paid11Null()
            Me(Me.tabletblExportF4806X.F4806Paid11Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806With01Null() As Boolean
            Return Me.IsNull(Me.tabletblExportF4806X.F4806With01Column)
        End Function
        Public Sub SetF4806With01Null()
            Me(Me.tabletblExportF4806X.F4806With01Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806With02Null() As Boolean
            Return Me.IsNull(Me.tabletblExportF4806X.F4806With02Column)
        End Function
        Public Sub SetF4806With02Null()
            Me(Me.tabletblExportF4806X.F4806With02Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806With03Null() As Boolean
            Return Me.IsNull(Me.tabletblExportF4806X.F4806With03Column)
        End Function
        Public Sub SetF4806With03Null()
            Me(Me.tabletblExportF4806X.F4806With03Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806With04Null() As Boolean
            Return Me.IsNull(Me.tabletblExportF4806X.F4806With04Column)
        End Function
        Public Sub SetF4806With04Null()
            Me(Me.tabletblExportF4806X.F4806With04Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806With05Null() As Boolean
            Return Me.IsNull(Me.tabletblExportF4806X.F4806With05Column)
        End Function
        Public Sub SetF4806With05Null()
            Me(Me.tabletblExportF4806X.F4806With05Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806With06Null() As Boolean
            Return Me.IsNull(Me.tabletblExportF4806X.F4806With06Column)
        End Function
        Public Sub SetF4806With06Null()
            Me(Me.tabletblExportF4806X.F4806With06Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806With07Null() As Boolean
            Return Me.IsNull(Me.tabletblExportF4806X.F4806With07Column)
        End Function
        Public Sub SetF4806With07Null()
            Me(Me.tabletblExportF4806X.F4806With07Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806With08Null() As Boolean
            Return Me.IsNull(Me.tabletblExportF4806X.F4806With08Column)
        End Function
        Public Sub SetF4806With08Null()
            Me(Me.tabletblExportF4806X.F4806With08Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806With09Null() As Boolean
            Return Me.IsNull(Me.tabletblExportF4806X.F4806With09Column)
        End Function
        Public Sub SetF4806With09Null()
            Me(Me.tabletblExportF4806X.F4806With09Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806With10Null() As Boolean
            Return Me.IsNull(Me.tabletblExportF4806X.F4806With10Column)
        End Function
        Public Sub SetF4806With10Null()
            Me(Me.tabletblExportF4806X.F4806With10Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806With11Null() As Boolean
            Return Me.IsNull(Me.tabletblExportF4806X.F4806With11Column)
        End Function
        Public Sub SetF4806With11Null()
            Me(Me.tabletblExportF4806X.F4806With11Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsTypeOfWithholdingNull() As Boolean
            Return Me.IsNull(Me.tabletblExportF4806X.TypeOfWithholdingColumn)
        End Function
        Public Sub SetTypeOfWithholdingNull()
            Me(Me.tabletblExportF4806X.TypeOfWithholdingColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsPayeeZipCodeNull() As Boolean
            Return Me.IsNull(Me.tabletblExportF4806X.PayeeZipCodeColumn)
        End Function
        Public Sub SetPayeeZipCodeNull()
            Me(Me.tabletblExportF4806X.PayeeZipCodeColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsBankAccountNumberNull() As Boolean
            Return Me.IsNull(Me.tabletblExportF4806X.BankAccountNumberColumn)
        End Function
        Public Sub SetBankAccountNumberNull()
            Me(Me.tabletblExportF4806X.BankAccountNumberColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    Public Delegate Sub tblExportF4806XRowChangeEventHandler(ByVal sender As Object, ByVal e As tblExportF4806XRowChangeEvent)
    Public Class tblExportF4806XRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblExportF4806XRow
        Private eventAction As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As tblExportF4806XRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblExportF4806XRow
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
    Partial Public Class qryF4806A_TransferDataTable
    End Class
    Partial Public Class qryF4806A_TransferRow
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableqryF4806A_Transfer = CType(Me.Table,qryF4806A_TransferDataTable)
        End Sub
    End Class
    Public Delegate Sub qryF4806A_TransferRowChangeEventHandler(ByVal sender As Object, ByVal e As qryF4806A_TransferRowChangeEvent)
    Public Class qryF4806A_TransferRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As qryF4806A_TransferRow
        Private eventAction As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As qryF4806A_TransferRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As qryF4806A_TransferRow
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
    Partial Public Class qryF4806B_TransferDataTable
        Public Sub RemoveqryF4806B_TransferRow(ByVal row As qryF4806B_TransferRow)
            Me.Rows.Remove(row)
        End Sub
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent qryF4806B_TransferRowChanged(Me, New qryF4806B_TransferRowChangeEvent(CType(e.Row,qryF4806B_TransferRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent qryF4806B_TransferRowChanging(Me, New qryF4806B_TransferRowChangeEvent(CType(e.Row,qryF4806B_TransferRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent qryF4806B_TransferRowDeleted(Me, New qryF4806B_TransferRowChangeEvent(CType(e.Row,qryF4806B_TransferRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent qryF4806B_TransferRowDeleting(Me, New qryF4806B_TransferRowChangeEvent(CType(e.Row,qryF4806B_TransferRow), e.Action))
        End Sub
    End Class
    Partial Public Class qryF4806B_TransferRow
    End Class
    Public Delegate Sub qryF4806B_TransferRowChangeEventHandler(ByVal sender As Object, ByVal e As qryF4806B_TransferRowChangeEvent)
    Public Class qryF4806B_TransferRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As qryF4806B_TransferRow
        Private eventAction As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As qryF4806B_TransferRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As qryF4806B_TransferRow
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
    Partial Public Class qryF4806C_TransferDataTable
        Public Sub New()
            MyBase.New
            Me.TableName = "qryF4806C_Transfer"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        Public ReadOnly Property PayeeIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayeeID
            End Get
        End Property
        Public ReadOnly Property EntityIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEntityID
            End Get
        End Property
        Public ReadOnly Property AcctIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcctID
            End Get
        End Property
        Public ReadOnly Property SumOfAmountBilledColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSumOfAmountBilled
            End Get
        End Property
        Public ReadOnly Property SumOfAmountWithheldColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSumOfAmountWithheld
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
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As qryF4806C_TransferRow
            Get
                Return CType(Me.Rows(index),qryF4806C_TransferRow)
            End Get
        End Property
        Public Event qryF4806C_TransferRowChanging As qryF4806C_TransferRowChangeEventHandler
        Public Event qryF4806C_TransferRowChanged As qryF4806C_TransferRowChangeEventHandler
        Public Event qryF4806C_TransferRowDeleting As qryF4806C_TransferRowChangeEventHandler
        Public Event qryF4806C_TransferRowDeleted As qryF4806C_TransferRowChangeEventHandler
        Public Overloads Sub AddqryF4806C_TransferRow(ByVal row As qryF4806C_TransferRow)
            Me.Rows.Add(row)
        End Sub
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As qryF4806C_TransferDataTable = CType(MyBase.Clone,qryF4806C_TransferDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New qryF4806C_TransferDataTable()
        End Function
        Friend Sub InitVars()
            Me.columnPayeeID = MyBase.Columns("PayeeID")
            Me.columnEntityID = MyBase.Columns("EntityID")
            Me.columnAcctID = MyBase.Columns("AcctID")
            Me.columnSumOfAmountBilled = MyBase.Columns("SumOfAmountBilled")
            Me.columnSumOfAmountWithheld = MyBase.Columns("SumOfAmountWithheld")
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
            Me.columnF4806Paid11 = MyBase.Columns("F4806Paid11")
            Me.columnF4806With11 = MyBase.Columns("F4806With11")
        End Sub
    End Class
    Partial Public Class qryF4806C_TransferRow
    End Class
    Public Delegate Sub qryF4806C_TransferRowChangeEventHandler(ByVal sender As Object, ByVal e As qryF4806C_TransferRowChangeEvent)
    Public Class qryF4806C_TransferRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As qryF4806C_TransferRow
        Private eventAction As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As qryF4806C_TransferRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As qryF4806C_TransferRow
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
    Partial Public Class qryF4806D_TransferDataTable
    End Class
    Partial Public Class qryF4806D_TransferRow
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableqryF4806D_Transfer = CType(Me.Table,qryF4806D_TransferDataTable)
        End Sub
    End Class
    Public Delegate Sub qryF4806D_TransferRowChangeEventHandler(ByVal sender As Object, ByVal e As qryF4806D_TransferRowChangeEvent)
    Public Class qryF4806D_TransferRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As qryF4806D_TransferRow
        Private eventAction As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As qryF4806D_TransferRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As qryF4806D_TransferRow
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
    Partial Public Class tblF4806ACaptionDataTable
    End Class
    Partial Public Class tblF4806ACaptionRow
        Public Function IsCaptionNumberNull() As Boolean
            Return Me.IsNull(Me.tabletblF4806ACaption.CaptionNumberColumn)
        End Function
        Public Sub SetCaptionNumberNull()
            Me(Me.tabletblF4806ACaption.CaptionNumberColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    Public Delegate Sub tblF4806ACaptionRowChangeEventHandler(ByVal sender As Object, ByVal e As tblF4806ACaptionRowChangeEvent)
    Public Class tblF4806ACaptionRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblF4806ACaptionRow
        Private eventAction As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As tblF4806ACaptionRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblF4806ACaptionRow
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
    Partial Public Class tblF4806BCaptionDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblF4806BCaptionRow)
        Private columnCaptionNumber As Global.System.Data.DataColumn
        Private columnCaptionDescription As Global.System.Data.DataColumn
        Public Overloads Function AddtblF4806BCaptionRow(ByVal CaptionNumber As Integer, ByVal CaptionDescription As String) As tblF4806BCaptionRow
            Dim row As tblF4806BCaptionRow = CType(Me.NewRow,tblF4806BCaptionRow)
            row.ItemArray = New Object() {CaptionNumber, CaptionDescription}
            Me.Rows.Add(row)
            Return row
        End Function
        Public Sub New()
            MyBase.New
            Me.TableName = "tblF4806BCaption"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        Public ReadOnly Property CaptionNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCaptionNumber
            End Get
        End Property
        Public ReadOnly Property CaptionDescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCaptionDescription
            End Get
        End Property
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblF4806BCaptionRow
            Get
                Return CType(Me.Rows(index),tblF4806BCaptionRow)
            End Get
        End Property
        Public Event tblF4806BCaptionRowChanging As tblF4806BCaptionRowChangeEventHandler
        Public Event tblF4806BCaptionRowChanged As tblF4806BCaptionRowChangeEventHandler
        Public Event tblF4806BCaptionRowDeleting As tblF4806BCaptionRowChangeEventHandler
        Public Event tblF4806BCaptionRowDeleted As tblF4806BCaptionRowChangeEventHandler
        Public Overloads Sub AddtblF4806BCaptionRow(ByVal row As tblF4806BCaptionRow)
            Me.Rows.Add(row)
        End Sub
        Public Sub RemovetblF4806BCaptionRow(ByVal row As tblF4806BCaptionRow)
            Me.Rows.Remove(row)
        End Sub
        Public Function NewtblF4806BCaptionRow() As tblF4806BCaptionRow
            Return CType(Me.NewRow,tblF4806BCaptionRow)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblF4806BCaptionRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblF4806BCaptionRow)
        End Function
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblF4806BCaptionDataTable = CType(MyBase.Clone,tblF4806BCaptionDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblF4806BCaptionDataTable()
        End Function
        Friend Sub InitVars()
            Me.columnCaptionNumber = MyBase.Columns("CaptionNumber")
            Me.columnCaptionDescription = MyBase.Columns("CaptionDescription")
        End Sub
        Private Sub InitClass()
            Me.columnCaptionNumber = New Global.System.Data.DataColumn("CaptionNumber", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCaptionNumber)
            Me.columnCaptionDescription = New Global.System.Data.DataColumn("CaptionDescription", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCaptionDescription)
            Me.columnCaptionNumber.AutoIncrement = true
            Me.columnCaptionNumber.AutoIncrementSeed = -1
            Me.columnCaptionNumber.AutoIncrementStep = -1
            Me.columnCaptionNumber.AllowDBNull = false
            Me.columnCaptionNumber.Unique = true
        End Sub
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblF4806BCaptionRowChanged(Me, New tblF4806BCaptionRowChangeEvent(CType(e.Row,tblF4806BCaptionRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblF4806BCaptionRowChanging(Me, New tblF4806BCaptionRowChangeEvent(CType(e.Row,tblF4806BCaptionRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblF4806BCaptionRowDeleted(Me, New tblF4806BCaptionRowChangeEvent(CType(e.Row,tblF4806BCaptionRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblF4806BCaptionRowDeleting(Me, New tblF4806BCaptionRowChangeEvent(CType(e.Row,tblF4806BCaptionRow), e.Action))
        End Sub
    End Class
    Partial Public Class tblF4806BCaptionRow
        Public Function IsCaptionNumberNull() As Boolean
            Return Me.IsNull(Me.tabletblF4806BCaption.CaptionNumberColumn)
        End Function
        Public Sub SetCaptionNumberNull()
            Me(Me.tabletblF4806BCaption.CaptionNumberColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    Public Delegate Sub tblF4806BCaptionRowChangeEventHandler(ByVal sender As Object, ByVal e As tblF4806BCaptionRowChangeEvent)
    Public Class tblF4806BCaptionRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblF4806BCaptionRow
        Private eventAction As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As tblF4806BCaptionRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblF4806BCaptionRow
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
    Partial Public Class tblF4806CCaptionDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblF4806CCaptionRow)
        Private columnCaptionNumber As Global.System.Data.DataColumn
        Private columnCaptionDescription As Global.System.Data.DataColumn
        Public Overloads Function AddtblF4806CCaptionRow(ByVal CaptionNumber As Integer, ByVal CaptionDescription As String) As tblF4806CCaptionRow
            Dim row As tblF4806CCaptionRow = CType(Me.NewRow,tblF4806CCaptionRow)
            row.ItemArray = New Object() {CaptionNumber, CaptionDescription}
            Me.Rows.Add(row)
            Return row
        End Function
        Public Sub New()
            MyBase.New
            Me.TableName = "tblF4806CCaption"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        Public ReadOnly Property CaptionNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCaptionNumber
            End Get
        End Property
        Public ReadOnly Property CaptionDescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCaptionDescription
            End Get
        End Property
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblF4806CCaptionRow
            Get
                Return CType(Me.Rows(index),tblF4806CCaptionRow)
            End Get
        End Property
        Public Event tblF4806CCaptionRowChanging As tblF4806CCaptionRowChangeEventHandler
        Public Event tblF4806CCaptionRowChanged As tblF4806CCaptionRowChangeEventHandler
        Public Event tblF4806CCaptionRowDeleting As tblF4806CCaptionRowChangeEventHandler
        Public Event tblF4806CCaptionRowDeleted As tblF4806CCaptionRowChangeEventHandler
        Public Overloads Sub AddtblF4806CCaptionRow(ByVal row As tblF4806CCaptionRow)
            Me.Rows.Add(row)
        End Sub
        Public Sub RemovetblF4806CCaptionRow(ByVal row As tblF4806CCaptionRow)
            Me.Rows.Remove(row)
        End Sub
        Public Function NewtblF4806CCaptionRow() As tblF4806CCaptionRow
            Return CType(Me.NewRow,tblF4806CCaptionRow)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblF4806CCaptionRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblF4806CCaptionRow)
        End Function
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblF4806CCaptionDataTable = CType(MyBase.Clone,tblF4806CCaptionDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblF4806CCaptionDataTable()
        End Function
        Friend Sub InitVars()
            Me.columnCaptionNumber = MyBase.Columns("CaptionNumber")
            Me.columnCaptionDescription = MyBase.Columns("CaptionDescription")
        End Sub
        Private Sub InitClass()
            Me.columnCaptionNumber = New Global.System.Data.DataColumn("CaptionNumber", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCaptionNumber)
            Me.columnCaptionDescription = New Global.System.Data.DataColumn("CaptionDescription", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCaptionDescription)
            Me.columnCaptionNumber.AutoIncrement = true
            Me.columnCaptionNumber.AutoIncrementSeed = -1
            Me.columnCaptionNumber.AutoIncrementStep = -1
            Me.columnCaptionNumber.AllowDBNull = false
            Me.columnCaptionNumber.Unique = true
        End Sub
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblF4806CCaptionRowChanged(Me, New tblF4806CCaptionRowChangeEvent(CType(e.Row,tblF4806CCaptionRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblF4806CCaptionRowChanging(Me, New tblF4806CCaptionRowChangeEvent(CType(e.Row,tblF4806CCaptionRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblF4806CCaptionRowDeleted(Me, New tblF4806CCaptionRowChangeEvent(CType(e.Row,tblF4806CCaptionRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblF4806CCaptionRowDeleting(Me, New tblF4806CCaptionRowChangeEvent(CType(e.Row,tblF4806CCaptionRow), e.Action))
        End Sub
    End Class
    Partial Public Class tblF4806CCaptionRow
        Public Function IsCaptionNumberNull() As Boolean
            Return Me.IsNull(Me.tabletblF4806CCaption.CaptionNumberColumn)
        End Function
        Public Sub SetCaptionNumberNull()
            Me(Me.tabletblF4806CCaption.CaptionNumberColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    Public Delegate Sub tblF4806CCaptionRowChangeEventHandler(ByVal sender As Object, ByVal e As tblF4806CCaptionRowChangeEvent)
    Public Class tblF4806CCaptionRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblF4806CCaptionRow
        Private eventAction As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As tblF4806CCaptionRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblF4806CCaptionRow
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
    Partial Public Class tblF4806DCaptionDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblF4806DCaptionRow)
        Private columnCaptionNumber As Global.System.Data.DataColumn
        Private columnCaptionDescription As Global.System.Data.DataColumn
        Public Overloads Function AddtblF4806DCaptionRow(ByVal CaptionNumber As Integer, ByVal CaptionDescription As String) As tblF4806DCaptionRow
            Dim row As tblF4806DCaptionRow = CType(Me.NewRow,tblF4806DCaptionRow)
            row.ItemArray = New Object() {CaptionNumber, CaptionDescription}
            Me.Rows.Add(row)
            Return row
        End Function
        Public Sub New()
            MyBase.New
            Me.TableName = "tblF4806DCaption"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        Public ReadOnly Property CaptionNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCaptionNumber
            End Get
        End Property
        Public ReadOnly Property CaptionDescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCaptionDescription
            End Get
        End Property
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblF4806DCaptionRow
            Get
                Return CType(Me.Rows(index),tblF4806DCaptionRow)
            End Get
        End Property
        Public Event tblF4806DCaptionRowChanging As tblF4806DCaptionRowChangeEventHandler
        Public Event tblF4806DCaptionRowChanged As tblF4806DCaptionRowChangeEventHandler
        Public Event tblF4806DCaptionRowDeleting As tblF4806DCaptionRowChangeEventHandler
        Public Event tblF4806DCaptionRowDeleted As tblF4806DCaptionRowChangeEventHandler
        Public Overloads Sub AddtblF4806DCaptionRow(ByVal row As tblF4806DCaptionRow)
            Me.Rows.Add(row)
        End Sub
        Public Sub RemovetblF4806DCaptionRow(ByVal row As tblF4806DCaptionRow)
            Me.Rows.Remove(row)
        End Sub
        Public Function NewtblF4806DCaptionRow() As tblF4806DCaptionRow
            Return CType(Me.NewRow,tblF4806DCaptionRow)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblF4806DCaptionRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblF4806DCaptionRow)
        End Function
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblF4806DCaptionDataTable = CType(MyBase.Clone,tblF4806DCaptionDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblF4806DCaptionDataTable()
        End Function
        Friend Sub InitVars()
            Me.columnCaptionNumber = MyBase.Columns("CaptionNumber")
            Me.columnCaptionDescription = MyBase.Columns("CaptionDescription")
        End Sub
        Private Sub InitClass()
            Me.columnCaptionNumber = New Global.System.Data.DataColumn("CaptionNumber", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCaptionNumber)
            Me.columnCaptionDescription = New Global.System.Data.DataColumn("CaptionDescription", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCaptionDescription)
            Me.columnCaptionNumber.AutoIncrement = true
            Me.columnCaptionNumber.AutoIncrementSeed = -1
            Me.columnCaptionNumber.AutoIncrementStep = -1
            Me.columnCaptionNumber.AllowDBNull = false
            Me.columnCaptionNumber.Unique = true
        End Sub
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblF4806DCaptionRowChanged(Me, New tblF4806DCaptionRowChangeEvent(CType(e.Row,tblF4806DCaptionRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblF4806DCaptionRowChanging(Me, New tblF4806DCaptionRowChangeEvent(CType(e.Row,tblF4806DCaptionRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblF4806DCaptionRowDeleted(Me, New tblF4806DCaptionRowChangeEvent(CType(e.Row,tblF4806DCaptionRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblF4806DCaptionRowDeleting(Me, New tblF4806DCaptionRowChangeEvent(CType(e.Row,tblF4806DCaptionRow), e.Action))
        End Sub
    End Class
    Partial Public Class tblF4806DCaptionRow
        Public Function IsCaptionNumberNull() As Boolean
            Return Me.IsNull(Me.tabletblF4806DCaption.CaptionNumberColumn)
        End Function
        Public Sub SetCaptionNumberNull()
            Me(Me.tabletblF4806DCaption.CaptionNumberColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    Public Delegate Sub tblF4806DCaptionRowChangeEventHandler(ByVal sender As Object, ByVal e As tblF4806DCaptionRowChangeEvent)
    Public Class tblF4806DCaptionRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblF4806DCaptionRow
        Private eventAction As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As tblF4806DCaptionRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblF4806DCaptionRow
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
    Partial Public Class tblElectronicFilingLogDataTable
        Public Sub New()
            MyBase.New
            Me.TableName = "tblElectronicFilingLog"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        Public ReadOnly Property EFIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEFID
            End Get
        End Property
        Public ReadOnly Property EntityIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEntityID
            End Get
        End Property
        Public ReadOnly Property TotalCountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalCount
            End Get
        End Property
        Public ReadOnly Property TotalBilledColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalBilled
            End Get
        End Property
        Public ReadOnly Property TotalWithheldColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalWithheld
            End Get
        End Property
        Public ReadOnly Property EFDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEFDate
            End Get
        End Property
        Public ReadOnly Property EFTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEFTime
            End Get
        End Property
        Public ReadOnly Property EFByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEFBy
            End Get
        End Property
        Public ReadOnly Property EFFormColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEFForm
            End Get
        End Property
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblElectronicFilingLogRow
            Get
                Return CType(Me.Rows(index),tblElectronicFilingLogRow)
            End Get
        End Property
        Public Event tblElectronicFilingLogRowChanging As tblElectronicFilingLogRowChangeEventHandler
        Public Event tblElectronicFilingLogRowChanged As tblElectronicFilingLogRowChangeEventHandler
    End Class
    Partial Public Class tblElectronicFilingLogRow
        Public Function IsEFIDNull() As Boolean
            Return Me.IsNull(Me.tabletblElectronicFilingLog.EFIDColumn)
        End Function
        Public Sub SetEFIDNull()
            Me(Me.tabletblElectronicFilingLog.EFIDColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    Public Delegate Sub tblElectronicFilingLogRowChangeEventHandler(ByVal sender As Object, ByVal e As tblElectronicFilingLogRowChangeEvent)
    Public Class tblElectronicFilingLogRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblElectronicFilingLogRow
        Private eventAction As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As tblElectronicFilingLogRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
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
    Partial Public Class tblEfileLogFillerDataTable
    End Class
    Partial Public Class tblEfileLogFillerRow
    End Class
    Public Delegate Sub tblEfileLogFillerRowChangeEventHandler(ByVal sender As Object, ByVal e As tblEfileLogFillerRowChangeEvent)
    Public Class tblEfileLogFillerRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblEfileLogFillerRow
        Private eventAction As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As tblEfileLogFillerRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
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
    Partial Public Class tblF4806B1DataTable
        Public Sub New()
            MyBase.New
            Me.TableName = "tblF4806B1"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        Public ReadOnly Property F4806B1IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1ID
            End Get
        End Property
        Public ReadOnly Property EntityIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEntityID
            End Get
        End Property
        Public ReadOnly Property F4806B1_C1_L01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C1_L01
            End Get
        End Property
        Public ReadOnly Property F4806B1_C1_L02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C1_L02
            End Get
        End Property
        Public ReadOnly Property F4806B1_C1_L03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C1_L03
            End Get
        End Property
        Public ReadOnly Property F4806B1_C1_L04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C1_L04
            End Get
        End Property
        Public ReadOnly Property F4806B1_C1_L05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C1_L05
            End Get
        End Property
        Public ReadOnly Property F4806B1_C1_L06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C1_L06
            End Get
        End Property
        Public ReadOnly Property F4806B1_C1_L07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C1_L07
            End Get
        End Property
        Public ReadOnly Property F4806B1_C1_L08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C1_L08
            End Get
        End Property
        Public ReadOnly Property F4806B1_C1_L09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C1_L09
            End Get
        End Property
        Public ReadOnly Property F4806B1_C2_L01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C2_L01
            End Get
        End Property
        Public ReadOnly Property F4806B1_C2_L02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C2_L02
            End Get
        End Property
        Public ReadOnly Property F4806B1_C2_L03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C2_L03
            End Get
        End Property
        Public ReadOnly Property F4806B1_C2_L04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C2_L04
            End Get
        End Property
        Public ReadOnly Property F4806B1_C2_L05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C2_L05
            End Get
        End Property
        Public ReadOnly Property F4806B1_C2_L06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C2_L06
            End Get
        End Property
        Public ReadOnly Property F4806B1_C2_L07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C2_L07
            End Get
        End Property
        Public ReadOnly Property F4806B1_C2_L08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C2_L08
            End Get
        End Property
        Public ReadOnly Property F4806B1_C2_L09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C2_L09
            End Get
        End Property
        Public ReadOnly Property F4806B1_C3_L01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C3_L01
            End Get
        End Property
        Public ReadOnly Property F4806B1_C3_L02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C3_L02
            End Get
        End Property
        Public ReadOnly Property F4806B1_C3_L03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C3_L03
            End Get
        End Property
        Public ReadOnly Property F4806B1_C3_L04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C3_L04
            End Get
        End Property
        Public ReadOnly Property F4806B1_C3_L05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C3_L05
            End Get
        End Property
        Public ReadOnly Property F4806B1_C3_L06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C3_L06
            End Get
        End Property
        Public ReadOnly Property F4806B1_C3_L07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C3_L07
            End Get
        End Property
        Public ReadOnly Property F4806B1_C3_L08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C3_L08
            End Get
        End Property
        Public ReadOnly Property F4806B1_C3_L09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C3_L09
            End Get
        End Property
        Public ReadOnly Property F4806B1_C4_L01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C4_L01
            End Get
        End Property
        Public ReadOnly Property F4806B1_C4_L02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C4_L02
            End Get
        End Property
        Public ReadOnly Property F4806B1_C4_L03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C4_L03
            End Get
        End Property
        Public ReadOnly Property F4806B1_C4_L04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C4_L04
            End Get
        End Property
        Public ReadOnly Property F4806B1_C4_L05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C4_L05
            End Get
        End Property
        Public ReadOnly Property F4806B1_C4_L06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C4_L06
            End Get
        End Property
        Public ReadOnly Property F4806B1_C4_L07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C4_L07
            End Get
        End Property
        Public ReadOnly Property F4806B1_C4_L08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C4_L08
            End Get
        End Property
        Public ReadOnly Property F4806B1_C4_L09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C4_L09
            End Get
        End Property
        Public ReadOnly Property F4806B1_C5_L01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C5_L01
            End Get
        End Property
        Public ReadOnly Property F4806B1_C5_L02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C5_L02
            End Get
        End Property
        Public ReadOnly Property F4806B1_C5_L03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C5_L03
            End Get
        End Property
        Public ReadOnly Property F4806B1_C5_L04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C5_L04
            End Get
        End Property
        Public ReadOnly Property F4806B1_C5_L05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C5_L05
            End Get
        End Property
        Public ReadOnly Property F4806B1_C5_L06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C5_L06
            End Get
        End Property
        Public ReadOnly Property F4806B1_C5_L07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C5_L07
            End Get
        End Property
        Public ReadOnly Property F4806B1_C5_L08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C5_L08
            End Get
        End Property
        Public ReadOnly Property F4806B1_C5_L09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C5_L09
            End Get
        End Property
        Public ReadOnly Property F4806B1_C6_L01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C6_L01
            End Get
        End Property
        Public ReadOnly Property F4806B1_C6_L02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C6_L02
            End Get
        End Property
        Public ReadOnly Property F4806B1_C6_L03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C6_L03
            End Get
        End Property
        Public ReadOnly Property F4806B1_C6_L04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C6_L04
            End Get
        End Property
        Public ReadOnly Property F4806B1_C6_L05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C6_L05
            End Get
        End Property
        Public ReadOnly Property F4806B1_C6_L06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C6_L06
            End Get
        End Property
        Public ReadOnly Property F4806B1_C6_L07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C6_L07
            End Get
        End Property
        Public ReadOnly Property F4806B1_C6_L08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C6_L08
            End Get
        End Property
        Public ReadOnly Property F4806B1_C6_L09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C6_L09
            End Get
        End Property
        Public ReadOnly Property F4806B1_C7_L01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C7_L01
            End Get
        End Property
        Public ReadOnly Property F4806B1_C7_L02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C7_L02
            End Get
        End Property
        Public ReadOnly Property F4806B1_C7_L03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C7_L03
            End Get
        End Property
        Public ReadOnly Property F4806B1_C7_L04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C7_L04
            End Get
        End Property
        Public ReadOnly Property F4806B1_C7_L05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C7_L05
            End Get
        End Property
        Public ReadOnly Property F4806B1_C7_L06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C7_L06
            End Get
        End Property
        Public ReadOnly Property F4806B1_C7_L07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C7_L07
            End Get
        End Property
        Public ReadOnly Property F4806B1_C7_L08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C7_L08
            End Get
        End Property
        Public ReadOnly Property F4806B1_C7_L09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1_C7_L09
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
        Public ReadOnly Property Diff01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiff01
            End Get
        End Property
        Public ReadOnly Property Diff02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiff02
            End Get
        End Property
        Public ReadOnly Property Diff03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiff03
            End Get
        End Property
        Public ReadOnly Property Diff04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiff04
            End Get
        End Property
        Public ReadOnly Property Diff05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiff05
            End Get
        End Property
        Public ReadOnly Property Diff06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiff06
            End Get
        End Property
        Public ReadOnly Property Diff07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiff07
            End Get
        End Property
        Public ReadOnly Property Diff08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiff08
            End Get
        End Property
        Public ReadOnly Property Diff09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiff09
            End Get
        End Property
        Public ReadOnly Property Diff10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiff10
            End Get
        End Property
        Public ReadOnly Property Diff11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiff11
            End Get
        End Property
        Public ReadOnly Property Diff12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiff12
            End Get
        End Property
        Public ReadOnly Property DiffTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiffTotal
            End Get
        End Property
        Public ReadOnly Property AmountToPaidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmountToPaid
            End Get
        End Property
        Public ReadOnly Property CreditForwardColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCreditForward
            End Get
        End Property
        Public ReadOnly Property F4806B1TitleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1Title
            End Get
        End Property
        Public ReadOnly Property F4806B1DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1Date
            End Get
        End Property
        Public ReadOnly Property F4806B1TypeOfIndustryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806B1TypeOfIndustry
            End Get
        End Property
        Public ReadOnly Property OrigAmendColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrigAmend
            End Get
        End Property
        Public ReadOnly Property ChangeOfAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChangeOfAddress
            End Get
        End Property
        Public ReadOnly Property EfiledDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEfiledDate
            End Get
        End Property
        Public ReadOnly Property EFiledColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEFiled
            End Get
        End Property
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblF4806B1Row
            Get
                Return CType(Me.Rows(index),tblF4806B1Row)
            End Get
        End Property
        Public Event tblF4806B1RowChanging As tblF4806B1RowChangeEventHandler
        Public Event tblF4806B1RowChanged As tblF4806B1RowChangeEventHandler
        Public Event tblF4806B1RowDeleting As tblF4806B1RowChangeEventHandler
        Public Event tblF4806B1RowDeleted As tblF4806B1RowChangeEventHandler
        Public Overloads Sub AddtblF4806B1Row(ByVal row As tblF4806B1Row)
            Me.Rows.Add(row)
        End Sub
        Public Sub RemovetblF4806B1Row(ByVal row As tblF4806B1Row)
            Me.Rows.Remove(row)
        End Sub
        Public Function NewtblF4806B1Row() As tblF4806B1Row
            Return CType(Me.NewRow,tblF4806B1Row)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblF4806B1Row(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblF4806B1Row)
        End Function
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblF4806B1RowChanged(Me, New tblF4806B1RowChangeEvent(CType(e.Row,tblF4806B1Row), e.Action))
        End Sub
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblF4806B1RowChanging(Me, New tblF4806B1RowChangeEvent(CType(e.Row,tblF4806B1Row), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblF4806B1RowDeleted(Me, New tblF4806B1RowChangeEvent(CType(e.Row,tblF4806B1Row), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblF4806B1RowDeleting(Me, New tblF4806B1RowChangeEvent(CType(e.Row,tblF4806B1Row), e.Action))
        End Sub
    End Class
    Partial Public Class tblF4806B1Row
    End Class
    Public Delegate Sub tblF4806B1RowChangeEventHandler(ByVal sender As Object, ByVal e As tblF4806B1RowChangeEvent)
    Public Class tblF4806B1RowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblF4806B1Row
        Private eventAction As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As tblF4806B1Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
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
    Partial Public Class tblF48030DataTable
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
        Public ReadOnly Property ChangeOfAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChangeOfAddress
            End Get
        End Property
        Public ReadOnly Property SameAsPostalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSameAsPostal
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
        Public ReadOnly Property F48030_C3_L01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C3_L01
            End Get
        End Property
        Public ReadOnly Property F48030_C3_L02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C3_L02
            End Get
        End Property
        Public ReadOnly Property F48030_C3_L03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C3_L03
            End Get
        End Property
        Public ReadOnly Property F48030_C3_L04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C3_L04
            End Get
        End Property
        Public ReadOnly Property F48030_C3_L05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C3_L05
            End Get
        End Property
        Public ReadOnly Property F48030_C3_L06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C3_L06
            End Get
        End Property
        Public ReadOnly Property F48030_C3_L07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C3_L07
            End Get
        End Property
        Public ReadOnly Property F48030_C3_L08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C3_L08
            End Get
        End Property
        Public ReadOnly Property F48030_C3_L09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C3_L09
            End Get
        End Property
        Public ReadOnly Property F48030_C3_L10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C3_L10
            End Get
        End Property
        Public ReadOnly Property F48030_C4_L01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C4_L01
            End Get
        End Property
        Public ReadOnly Property F48030_C4_L02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C4_L02
            End Get
        End Property
        Public ReadOnly Property F48030_C4_L03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C4_L03
            End Get
        End Property
        Public ReadOnly Property F48030_C4_L04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C4_L04
            End Get
        End Property
        Public ReadOnly Property F48030_C4_L05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C4_L05
            End Get
        End Property
        Public ReadOnly Property F48030_C4_L06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C4_L06
            End Get
        End Property
        Public ReadOnly Property F48030_C4_L07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C4_L07
            End Get
        End Property
        Public ReadOnly Property F48030_C4_L08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C4_L08
            End Get
        End Property
        Public ReadOnly Property F48030_C4_L09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C4_L09
            End Get
        End Property
        Public ReadOnly Property F48030_C4_L10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C4_L10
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
        Public ReadOnly Property F48030_C5_TotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C5_Total
            End Get
        End Property
        Public ReadOnly Property F48030_C6_L01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C6_L01
            End Get
        End Property
        Public ReadOnly Property F48030_C6_L02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C6_L02
            End Get
        End Property
        Public ReadOnly Property F48030_C6_L03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C6_L03
            End Get
        End Property
        Public ReadOnly Property F48030_C6_L04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C6_L04
            End Get
        End Property
        Public ReadOnly Property F48030_C6_L05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C6_L05
            End Get
        End Property
        Public ReadOnly Property F48030_C6_L06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C6_L06
            End Get
        End Property
        Public ReadOnly Property F48030_C6_L07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C6_L07
            End Get
        End Property
        Public ReadOnly Property F48030_C6_L08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C6_L08
            End Get
        End Property
        Public ReadOnly Property F48030_C6_L09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C6_L09
            End Get
        End Property
        Public ReadOnly Property F48030_C6_L10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C6_L10
            End Get
        End Property
        Public ReadOnly Property F48030_C7_L01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C7_L01
            End Get
        End Property
        Public ReadOnly Property F48030_C7_L02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C7_L02
            End Get
        End Property
        Public ReadOnly Property F48030_C7_L03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C7_L03
            End Get
        End Property
        Public ReadOnly Property F48030_C7_L04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C7_L04
            End Get
        End Property
        Public ReadOnly Property F48030_C7_L05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C7_L05
            End Get
        End Property
        Public ReadOnly Property F48030_C7_L06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C7_L06
            End Get
        End Property
        Public ReadOnly Property F48030_C7_L07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C7_L07
            End Get
        End Property
        Public ReadOnly Property F48030_C7_L08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C7_L08
            End Get
        End Property
        Public ReadOnly Property F48030_C7_L09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C7_L09
            End Get
        End Property
        Public ReadOnly Property F48030_C7_L10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030_C7_L10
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
        Public ReadOnly Property Diff01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiff01
            End Get
        End Property
        Public ReadOnly Property Diff02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiff02
            End Get
        End Property
        Public ReadOnly Property Diff03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiff03
            End Get
        End Property
        Public ReadOnly Property Diff04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiff04
            End Get
        End Property
        Public ReadOnly Property Diff05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiff05
            End Get
        End Property
        Public ReadOnly Property Diff06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiff06
            End Get
        End Property
        Public ReadOnly Property Diff07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiff07
            End Get
        End Property
        Public ReadOnly Property Diff08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiff08
            End Get
        End Property
        Public ReadOnly Property Diff09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiff09
            End Get
        End Property
        Public ReadOnly Property Diff10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiff10
            End Get
        End Property
        Public ReadOnly Property Diff11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiff11
            End Get
        End Property
        Public ReadOnly Property Diff12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiff12
            End Get
        End Property
        Public ReadOnly Property DiffTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiffTotal
            End Get
        End Property
        Public ReadOnly Property AmountToPaidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmountToPaid
            End Get
        End Property
        Public ReadOnly Property CreditForwardColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCreditForward
            End Get
        End Property
        Public ReadOnly Property AmendedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmended
            End Get
        End Property
        Public ReadOnly Property F48030TypeOfIndustryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48030TypeOfIndustry
            End Get
        End Property
        Public ReadOnly Property EFiledColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEFiled
            End Get
        End Property
        Public ReadOnly Property EfiledDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEfiledDate
            End Get
        End Property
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
        Public Event tblF48030RowChanging As tblF48030RowChangeEventHandler
        Public Event tblF48030RowChanged As tblF48030RowChangeEventHandler
        Public Event tblF48030RowDeleting As tblF48030RowChangeEventHandler
        Public Event tblF48030RowDeleted As tblF48030RowChangeEventHandler
        Public Overloads Sub AddtblF48030Row(ByVal row As tblF48030Row)
            Me.Rows.Add(row)
        End Sub
    End Class
    Partial Public Class tblF48030Row
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblF48030 = CType(Me.Table,tblF48030DataTable)
        End Sub
    End Class
    Public Delegate Sub tblF48030RowChangeEventHandler(ByVal sender As Object, ByVal e As tblF48030RowChangeEvent)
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
    Partial Public Class tblF4806X_NoCorrDataTable
        Private columnPayeeID As Global.System.Data.DataColumn
        Private columnF4806XID As Global.System.Data.DataColumn
        Private columnSocialSecurityNo As Global.System.Data.DataColumn
        Private columnName As Global.System.Data.DataColumn
        Private columnPayeeAddress1 As Global.System.Data.DataColumn
        Private columnPayeeAddress2 As Global.System.Data.DataColumn
        Private columnPayeeCity As Global.System.Data.DataColumn
        Private columnPayeeState As Global.System.Data.DataColumn
        Private columnPayeeZip As Global.System.Data.DataColumn
        Private columnF4806XType As Global.System.Data.DataColumn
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
        Private columnControlNumber As Global.System.Data.DataColumn
        Private columnSelected As Global.System.Data.DataColumn
        Private columnBanckAccountID As Global.System.Data.DataColumn
        Private columnAcctNumber As Global.System.Data.DataColumn
        Private columnTypeOfBusiness As Global.System.Data.DataColumn
        Private columnF4806DLine8A As Global.System.Data.DataColumn
        Private columnF4806DLine8B As Global.System.Data.DataColumn
        Private columnF4806DLine8C As Global.System.Data.DataColumn
        Private columnF4806DLine8D As Global.System.Data.DataColumn
        Private columnF4806DLine9A As Global.System.Data.DataColumn
        Private columnF4806DLine9B As Global.System.Data.DataColumn
        Private columnF4806DLine9C As Global.System.Data.DataColumn
        Private columnF4806DLine9D As Global.System.Data.DataColumn
        Private columnF4806Paid11 As Global.System.Data.DataColumn
        Private columnF4806With11 As Global.System.Data.DataColumn
        Public Sub New()
            MyBase.New
            Me.TableName = "tblF4806X_NoCorr"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        Public ReadOnly Property PayeeIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayeeID
            End Get
        End Property
        Public ReadOnly Property F4806XIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806XID
            End Get
        End Property
        Public ReadOnly Property SocialSecurityNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSocialSecurityNo
            End Get
        End Property
        Public ReadOnly Property NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnName
            End Get
        End Property
        Public ReadOnly Property PayeeAddress1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayeeAddress1
            End Get
        End Property
        Public ReadOnly Property PayeeAddress2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayeeAddress2
            End Get
        End Property
        Public ReadOnly Property PayeeCityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayeeCity
            End Get
        End Property
        Public ReadOnly Property PayeeStateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayeeState
            End Get
        End Property
        Public ReadOnly Property PayeeZipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayeeZip
            End Get
        End Property
        Public ReadOnly Property F4806XTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806XType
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
        Public ReadOnly Property ControlNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnControlNumber
            End Get
        End Property
        Public ReadOnly Property SelectedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSelected
            End Get
        End Property
        Public ReadOnly Property BanckAccountIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBanckAccountID
            End Get
        End Property
        Public ReadOnly Property AcctNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcctNumber
            End Get
        End Property
        Public ReadOnly Property TypeOfBusinessColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTypeOfBusiness
            End Get
        End Property
        Public ReadOnly Property F4806DLine8AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806DLine8A
            End Get
        End Property
        Public ReadOnly Property F4806DLine8BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806DLine8B
            End Get
        End Property
        Public ReadOnly Property F4806DLine8CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806DLine8C
            End Get
        End Property
        Public ReadOnly Property F4806DLine8DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806DLine8D
            End Get
        End Property
        Public ReadOnly Property F4806DLine9AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806DLine9A
            End Get
        End Property
        Public ReadOnly Property F4806DLine9BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806DLine9B
            End Get
        End Property
        Public ReadOnly Property F4806DLine9CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806DLine9C
            End Get
        End Property
        Public ReadOnly Property F4806DLine9DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806DLine9D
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
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblF4806X_NoCorrRow
            Get
                Return CType(Me.Rows(index),tblF4806X_NoCorrRow)
            End Get
        End Property
        Public Event tblF4806X_NoCorrRowChanging As tblF4806X_NoCorrRowChangeEventHandler
        Public Event tblF4806X_NoCorrRowChanged As tblF4806X_NoCorrRowChangeEventHandler
        Public Event tblF4806X_NoCorrRowDeleting As tblF4806X_NoCorrRowChangeEventHandler
        Public Event tblF4806X_NoCorrRowDeleted As tblF4806X_NoCorrRowChangeEventHandler
        Public Overloads Sub AddtblF4806X_NoCorrRow(ByVal row As tblF4806X_NoCorrRow)
            Me.Rows.Add(row)
        End Sub
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblF4806X_NoCorrDataTable = CType(MyBase.Clone,tblF4806X_NoCorrDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblF4806X_NoCorrDataTable()
        End Function
    End Class
    Partial Public Class tblF4806X_NoCorrRow
        Public Function IsPayeeIDNull() As Boolean
            Return Me.IsNull(Me.tabletblF4806X_NoCorr.PayeeIDColumn)
        End Function
        Public Sub SetPayeeIDNull()
            Me(Me.tabletblF4806X_NoCorr.PayeeIDColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806XIDNull() As Boolean
            Return Me.IsNull(Me.tabletblF4806X_NoCorr.F4806XIDColumn)
        End Function
        Public Sub SetF4806XIDNull()
            Me(Me.tabletblF4806X_NoCorr.F4806XIDColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsSocialSecurityNoNull() As Boolean
            Return Me.IsNull(Me.tabletblF4806X_NoCorr.SocialSecurityNoColumn)
        End Function
        Public Sub SetSocialSecurityNoNull()
            Me(Me.tabletblF4806X_NoCorr.SocialSecurityNoColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsNameNull() As Boolean
            Return Me.IsNull(Me.tabletblF4806X_NoCorr.NameColumn)
        End Function
        Public Sub SetNameNull()
            Me(Me.tabletblF4806X_NoCorr.NameColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsPayeeAddress1Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806X_NoCorr.PayeeAddress1Column)
        End Function
        Public Sub SetPayeeAddress1Null()
            Me(Me.tabletblF4806X_NoCorr.PayeeAddress1Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsPayeeAddress2Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806X_NoCorr.PayeeAddress2Column)
        End Function
        Public Sub SetPayeeAddress2Null()
            Me(Me.tabletblF4806X_NoCorr.PayeeAddress2Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsPayeeCityNull() As Boolean
            Return Me.IsNull(Me.tabletblF4806X_NoCorr.PayeeCityColumn)
        End Function
        Public Sub SetPayeeCityNull()
            Me(Me.tabletblF4806X_NoCorr.PayeeCityColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsPayeeStateNull() As Boolean
            Return Me.IsNull(Me.tabletblF4806X_NoCorr.PayeeStateColumn)
        End Function
        Public Sub SetPayeeStateNull()
            Me(Me.tabletblF4806X_NoCorr.PayeeStateColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsPayeeZipNull() As Boolean
            Return Me.IsNull(Me.tabletblF4806X_NoCorr.PayeeZipColumn)
        End Function
        Public Sub SetPayeeZipNull()
            Me(Me.tabletblF4806X_NoCorr.PayeeZipColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806XTypeNull() As Boolean
            Return Me.IsNull(Me.tabletblF4806X_NoCorr.F4806XTypeColumn)
        End Function
        Public Sub SetF4806XTypeNull()
            Me(Me.tabletblF4806X_NoCorr.F4806XTypeColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806Paid01Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806X_NoCorr.F4806Paid01Column)
        End Function
        Public Sub SetF4806Paid01Null()
            Me(Me.tabletblF4806X_NoCorr.F4806Paid01Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806Paid02Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806X_NoCorr.F4806Paid02Column)
        End Function
        Public Sub SetF4806Paid02Null()
            Me(Me.tabletblF4806X_NoCorr.F4806Paid02Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806Paid03Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806X_NoCorr.F4806Paid03Column)
        End Function
        Public Sub SetF4806Paid03Null()
            Me(Me.tabletblF4806X_NoCorr.F4806Paid03Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806Paid04Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806X_NoCorr.F4806Paid04Column)
        End Function
        Public Sub SetF4806Paid04Null()
            Me(Me.tabletblF4806X_NoCorr.F4806Paid04Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806Paid05Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806X_NoCorr.F4806Paid05Column)
        End Function
        Public Sub SetF4806Paid05Null()
            Me(Me.tabletblF4806X_NoCorr.F4806Paid05Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806Paid06Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806X_NoCorr.F4806Paid06Column)
        End Function
        Public Sub SetF4806Paid06Null()
            Me(Me.tabletblF4806X_NoCorr.F4806Paid06Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806Paid07Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806X_NoCorr.F4806Paid07Column)
        End Function
        Public Sub SetF4806Paid07Null()
            Me(Me.tabletblF4806X_NoCorr.F4806Paid07Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806Paid08Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806X_NoCorr.F4806Paid08Column)
        End Function
        Public Sub SetF4806Paid08Null()
            Me(Me.tabletblF4806X_NoCorr.F4806Paid08Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806Paid09Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806X_NoCorr.F4806Paid09Column)
        End Function
        Public Sub SetF4806Paid09Null()
            Me(Me.tabletblF4806X_NoCorr.F4806Paid09Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806Paid10Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806X_NoCorr.F4806Paid10Column)
        End Function
        Public Sub SetF4806Paid10Null()
            Me(Me.tabletblF4806X_NoCorr.F4806Paid10Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806With01Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806X_NoCorr.F4806With01Column)
        End Function
        Public Sub SetF4806With01Null()
            Me(Me.tabletblF4806X_NoCorr.F4806With01Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806With02Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806X_NoCorr.F4806With02Column)
        End Function
        Public Sub SetF4806With02Null()
            Me(Me.tabletblF4806X_NoCorr.F4806With02Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806With03Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806X_NoCorr.F4806With03Column)
        End Function
        Public Sub SetF4806With03Null()
            Me(Me.tabletblF4806X_NoCorr.F4806With03Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806With04Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806X_NoCorr.F4806With04Column)
        End Function
        Public Sub SetF4806With04Null()
            Me(Me.tabletblF4806X_NoCorr.F4806With04Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806With05Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806X_NoCorr.F4806With05Column)
        End Function
        Public Sub SetF4806With05Null()
            Me(Me.tabletblF4806X_NoCorr.F4806With05Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806With06Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806X_NoCorr.F4806With06Column)
        End Function
        Public Sub SetF4806With06Null()
            Me(Me.tabletblF4806X_NoCorr.F4806With06Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806With07Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806X_NoCorr.F4806With07Column)
        End Function
        Public Property Selected() As Boolean
            Get
                Try
                    Return CType(Me(Me.tabletblF4806X_NoCorr.SelectedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Selected' in table 'tblF4806X_NoCorr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806X_NoCorr.SelectedColumn) = value
            End Set
        End Property
        Public Property BanckAccountID() As Integer
            Get
                Try
                    Return CType(Me(Me.tabletblF4806X_NoCorr.BanckAccountIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BanckAccountID' in table 'tblF4806X_NoCorr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806X_NoCorr.BanckAccountIDColumn) = value
            End Set
        End Property
        Public Property AcctNumber() As String
            Get
                If Me.IsAcctNumberNull Then
                    Return String.Empty
                End If
                Return CType(Me(Me.tabletblF4806X_NoCorr.AcctNumberColumn),String)
            End Get
            Set
                Me(Me.tabletblF4806X_NoCorr.AcctNumberColumn) = value
            End Set
        End Property
        Public Property TypeOfBusiness() As Integer
            Get
                Try
                    Return CType(Me(Me.tabletblF4806X_NoCorr.TypeOfBusinessColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TypeOfBusiness' in table 'tblF4806X_NoCorr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806X_NoCorr.TypeOfBusinessColumn) = value
            End Set
        End Property
        Public Property F4806DLine8A() As Boolean
            Get
                Try
                    Return CType(Me(Me.tabletblF4806X_NoCorr.F4806DLine8AColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806DLine8A' in table 'tblF4806X_NoCorr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806X_NoCorr.F4806DLine8AColumn) = value
            End Set
        End Property
        Public Property F4806DLine8B() As Boolean
            Get
                Try
                    Return CType(Me(Me.tabletblF4806X_NoCorr.F4806DLine8BColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806DLine8B' in table 'tblF4806X_NoCorr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806X_NoCorr.F4806DLine8BColumn) = value
            End Set
        End Property
        Public Property F4806DLine8C() As Boolean
            Get
                Try
                    Return CType(Me(Me.tabletblF4806X_NoCorr.F4806DLine8CColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806DLine8C' in table 'tblF4806X_NoCorr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806X_NoCorr.F4806DLine8CColumn) = value
            End Set
        End Property
        Public Property F4806DLine8D() As Boolean
            Get
                Try
                    Return CType(Me(Me.tabletblF4806X_NoCorr.F4806DLine8DColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806DLine8D' in table 'tblF4806X_NoCorr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806X_NoCorr.F4806DLine8DColumn) = value
            End Set
        End Property
        Public Property F4806DLine9A() As Boolean
            Get
                Try
                    Return CType(Me(Me.tabletblF4806X_NoCorr.F4806DLine9AColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806DLine9A' in table 'tblF4806X_NoCorr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806X_NoCorr.F4806DLine9AColumn) = value
            End Set
        End Property
        Public Property F4806DLine9B() As Boolean
            Get
                Try
                    Return CType(Me(Me.tabletblF4806X_NoCorr.F4806DLine9BColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806DLine9B' in table 'tblF4806X_NoCorr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806X_NoCorr.F4806DLine9BColumn) = value
            End Set
        End Property
        Public Property F4806DLine9C() As Boolean
            Get
                Try
                    Return CType(Me(Me.tabletblF4806X_NoCorr.F4806DLine9CColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806DLine9C' in table 'tblF4806X_NoCorr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806X_NoCorr.F4806DLine9CColumn) = value
            End Set
        End Property
        Public Property F4806DLine9D() As Boolean
            Get
                Try
                    Return CType(Me(Me.tabletblF4806X_NoCorr.F4806DLine9DColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806DLine9D' in table 'tblF4806X_NoCorr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806X_NoCorr.F4806DLine9DColumn) = value
            End Set
        End Property
        Public Property F4806Paid11() As Decimal
            Get
                Try
                    Return CType(Me(Me.tabletblF4806X_NoCorr.F4806Paid11Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806Paid11' in table 'tblF4806X_NoCorr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806X_NoCorr.F4806Paid11Column) = value
            End Set
        End Property
        Public Property F4806With11() As Decimal
            Get
                Try
                    Return CType(Me(Me.tabletblF4806X_NoCorr.F4806With11Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806With11' in table 'tblF4806X_NoCorr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806X_NoCorr.F4806With11Column) = value
            End Set
        End Property
    End Class
    Public Delegate Sub tblF4806X_NoCorrRowChangeEventHandler(ByVal sender As Object, ByVal e As tblF4806X_NoCorrRowChangeEvent)
    Public Class tblF4806X_NoCorrRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblF4806X_NoCorrRow
        Private eventAction As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As tblF4806X_NoCorrRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblF4806X_NoCorrRow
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
    Partial Public Class tblF4806XCDataTable
    End Class
    Partial Public Class tblF4806XCRow
        Public Function IsF4806XcIDNull() As Boolean
            Return Me.IsNull(Me.tabletblF4806XC.F4806XcIDColumn)
        End Function
        Public Sub SetF4806XcIDNull()
            Me(Me.tabletblF4806XC.F4806XcIDColumn) = Global.System.Convert.DBNull
        End Sub
        Public Sub SetBankAcctNumberNull()
            Me(Me.tabletblF4806XC.BankAcctNumberColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806Paid01Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806XC.F4806Paid01Column)
        End Function
        Public Sub SetF4806Paid01Null()
            Me(Me.tabletblF4806XC.F4806Paid01Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806Paid02Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806XC.F4806Paid02Column)
        End Function
        Public Sub SetF4806Paid02Null()
            Me(Me.tabletblF4806XC.F4806Paid02Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806Paid03Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806XC.F4806Paid03Column)
        End Function
        Public Sub SetF4806Paid03Null()
            Me(Me.tabletblF4806XC.F4806Paid03Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806Paid04Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806XC.F4806Paid04Column)
        End Function
        Public Sub SetF4806Paid04Null()
            Me(Me.tabletblF4806XC.F4806Paid04Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806Paid05Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806XC.F4806Paid05Column)
        End Function
        Public Sub SetF4806Paid05Null()
            Me(Me.tabletblF4806XC.F4806Paid05Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806Paid06Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806XC.F4806Paid06Column)
        End Function
        Public Sub SetF4806Paid06Null()
            Me(Me.tabletblF4806XC.F4806Paid06Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806Paid07Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806XC.F4806Paid07Column)
        End Function
        Public Sub SetF4806Paid07Null()
            Me(Me.tabletblF4806XC.F4806Paid07Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806Paid08Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806XC.F4806Paid08Column)
        End Function
        Public Sub SetF4806Paid08Null()
            Me(Me.tabletblF4806XC.F4806Paid08Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806Paid09Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806XC.F4806Paid09Column)
        End Function
        Public Sub SetF4806Paid09Null()
            Me(Me.tabletblF4806XC.F4806Paid09Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806Paid10Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806XC.F4806Paid10Column)
        End Function
        Public Sub SetF4806Paid10Null()
            Me(Me.tabletblF4806XC.F4806Paid10Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806With01Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806XC.F4806With01Column)
        End Function
        Public Sub SetF4806With01Null()
            Me(Me.tabletblF4806XC.F4806With01Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806With02Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806XC.F4806With02Column)
        End Function
        Public Sub SetF4806With02Null()
            Me(Me.tabletblF4806XC.F4806With02Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806With03Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806XC.F4806With03Column)
        End Function
        Public Sub SetF4806With03Null()
            Me(Me.tabletblF4806XC.F4806With03Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806With04Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806XC.F4806With04Column)
        End Function
        Public Sub SetF4806With04Null()
            Me(Me.tabletblF4806XC.F4806With04Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806With05Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806XC.F4806With05Column)
        End Function
        Public Sub SetF4806With05Null()
            Me(Me.tabletblF4806XC.F4806With05Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806With06Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806XC.F4806With06Column)
        End Function
        Public Sub SetF4806With06Null()
            Me(Me.tabletblF4806XC.F4806With06Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806With07Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806XC.F4806With07Column)
        End Function
        Public Sub SetF4806With07Null()
            Me(Me.tabletblF4806XC.F4806With07Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806With08Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806XC.F4806With08Column)
        End Function
        Public Sub SetF4806With08Null()
            Me(Me.tabletblF4806XC.F4806With08Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806With09Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806XC.F4806With09Column)
        End Function
        Public Sub SetF4806With09Null()
            Me(Me.tabletblF4806XC.F4806With09Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806With10Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806XC.F4806With10Column)
        End Function
        Public Sub SetF4806With10Null()
            Me(Me.tabletblF4806XC.F4806With10Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsControlNumberNull() As Boolean
            Return Me.IsNull(Me.tabletblF4806XC.ControlNumberColumn)
        End Function
        Public Sub SetControlNumberNull()
            Me(Me.tabletblF4806XC.ControlNumberColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsEFiledNull() As Boolean
            Return Me.IsNull(Me.tabletblF4806XC.EFiledColumn)
        End Function
        Public Sub SetEFiledNull()
            Me(Me.tabletblF4806XC.EFiledColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsEFiledDateNull() As Boolean
            Return Me.IsNull(Me.tabletblF4806XC.EFiledDateColumn)
        End Function
        Public Sub SetEFiledDateNull()
            Me(Me.tabletblF4806XC.EFiledDateColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsAmendedDateNull() As Boolean
            Return Me.IsNull(Me.tabletblF4806XC.AmendedDateColumn)
        End Function
        Public Sub SetAmendedDateNull()
            Me(Me.tabletblF4806XC.AmendedDateColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806DLine8ANull() As Boolean
            Return Me.IsNull(Me.tabletblF4806XC.F4806DLine8AColumn)
        End Function
        Public Sub SetF4806DLine8ANull()
            Me(Me.tabletblF4806XC.F4806DLine8AColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806DLine8BNull() As Boolean
            Return Me.IsNull(Me.tabletblF4806XC.F4806DLine8BColumn)
        End Function
        Public Sub SetF4806DLine8BNull()
            Me(Me.tabletblF4806XC.F4806DLine8BColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806DLine8CNull() As Boolean
            Return Me.IsNull(Me.tabletblF4806XC.F4806DLine8CColumn)
        End Function
        Public Sub SetF4806DLine8CNull()
            Me(Me.tabletblF4806XC.F4806DLine8CColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806DLine8DNull() As Boolean
            Return Me.IsNull(Me.tabletblF4806XC.F4806DLine8DColumn)
        End Function
        Public Sub SetF4806DLine8DNull()
            Me(Me.tabletblF4806XC.F4806DLine8DColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806DLine9ANull() As Boolean
            Return Me.IsNull(Me.tabletblF4806XC.F4806DLine9AColumn)
        End Function
        Public Sub SetF4806DLine9ANull()
            Me(Me.tabletblF4806XC.F4806DLine9AColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806DLine9BNull() As Boolean
            Return Me.IsNull(Me.tabletblF4806XC.F4806DLine9BColumn)
        End Function
        Public Sub SetF4806DLine9BNull()
            Me(Me.tabletblF4806XC.F4806DLine9BColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806DLine9CNull() As Boolean
            Return Me.IsNull(Me.tabletblF4806XC.F4806DLine9CColumn)
        End Function
        Public Sub SetF4806DLine9CNull()
            Me(Me.tabletblF4806XC.F4806DLine9CColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806DLine9DNull() As Boolean
            Return Me.IsNull(Me.tabletblF4806XC.F4806DLine9DColumn)
        End Function
        Public Sub SetF4806DLine9DNull()
            Me(Me.tabletblF4806XC.F4806DLine9DColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806Paid11Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806XC.F4806Paid11Column)
        End Function
        Public Sub SetF4806Paid11Null()
            Me(Me.tabletblF4806XC.F4806Paid11Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806With11Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806XC.F4806With11Column)
        End Function
        Public Sub SetF4806With11Null()
            Me(Me.tabletblF4806XC.F4806With11Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    Public Delegate Sub tblF4806XCRowChangeEventHandler(ByVal sender As Object, ByVal e As tblF4806XCRowChangeEvent)
    Public Class tblF4806XCRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblF4806XCRow
        Private eventAction As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As tblF4806XCRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblF4806XCRow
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
    Partial Public Class tblExportWithAmendedDataTable
    End Class
    Partial Public Class tblExportWithAmendedRow
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblExportWithAmended = CType(Me.Table,tblExportWithAmendedDataTable)
        End Sub
        Public Property TypeOfWithholding() As String
            Get
                If Me.IsTypeOfWithholdingNull Then
                    Return String.Empty
                End If
                Return CType(Me(Me.tabletblExportWithAmended.TypeOfWithholdingColumn),String)
            End Get
            Set
                Me(Me.tabletblExportWithAmended.TypeOfWithholdingColumn) = value
            End Set
        End Property
        Public Property Name() As String
            Get
                If Me.IsNameNull Then
                    Return String.Empty
                End If
                Return CType(Me(Me.tabletblExportWithAmended.NameColumn),String)
            End Get
            Set
                Me(Me.tabletblExportWithAmended.NameColumn) = value
            End Set
        End Property
        Public Property SocialSecurityNo() As String
            Get
                If Me.IsSocialSecurityNoNull Then
                    Return String.Empty
                End If
                Return CType(Me(Me.tabletblExportWithAmended.SocialSecurityNoColumn),String)
            End Get
            Set
                Me(Me.tabletblExportWithAmended.SocialSecurityNoColumn) = value
            End Set
        End Property
        Public Property PayeeCode() As String
            Get
                If Me.IsPayeeCodeNull Then
                    Return String.Empty
                End If
                Return CType(Me(Me.tabletblExportWithAmended.PayeeCodeColumn),String)
            End Get
            Set
                Me(Me.tabletblExportWithAmended.PayeeCodeColumn) = value
            End Set
        End Property
        Public Property PayeeAddress1() As String
            Get
                If Me.IsPayeeAddress1Null Then
                    Return String.Empty
                End If
                Return CType(Me(Me.tabletblExportWithAmended.PayeeAddress1Column),String)
            End Get
            Set
                Me(Me.tabletblExportWithAmended.PayeeAddress1Column) = value
            End Set
        End Property
        Public Property PayeeAddress2() As String
            Get
                If Me.IsPayeeAddress2Null Then
                    Return String.Empty
                End If
                Return CType(Me(Me.tabletblExportWithAmended.PayeeAddress2Column),String)
            End Get
            Set
                Me(Me.tabletblExportWithAmended.PayeeAddress2Column) = value
            End Set
        End Property
        Public Property PayeeCity() As String
            Get
                If Me.IsPayeeCityNull Then
                    Return String.Empty
                End If
                Return CType(Me(Me.tabletblExportWithAmended.PayeeCityColumn),String)
            End Get
            Set
                Me(Me.tabletblExportWithAmended.PayeeCityColumn) = value
            End Set
        End Property
        Public Function IsF4806Paid06Null() As Boolean
            Return Me.IsNull(Me.tabletblExportWithAmended.F4806Paid06Column)
        End Function
        Public Sub SetF4806Paid06Null()
            Me(Me.tabletblExportWithAmended.F4806Paid06Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806Paid07Null() As Boolean
            Return Me.IsNull(Me.tabletblExportWithAmended.F4806Paid07Column)
        End Function
        Public Sub SetF4806Paid07Null()
            Me(Me.tabletblExportWithAmended.F4806Paid07Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806Paid08Null() As Boolean
            Return Me.IsNull(Me.tabletblExportWithAmended.F4806Paid08Column)
        End Function
        Public Sub SetF4806Paid08Null()
            Me(Me.tabletblExportWithAmended.F4806Paid08Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806Paid09Null() As Boolean
            Return Me.IsNull(Me.tabletblExportWithAmended.F4806Paid09Column)
        End Function
        Public Sub SetF4806Paid09Null()
            Me(Me.tabletblExportWithAmended.F4806Paid09Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806Paid10Null() As Boolean
            Return Me.IsNull(Me.tabletblExportWithAmended.F4806Paid10Column)
        End Function
        Public Sub SetF4806Paid10Null()
            Me(Me.tabletblExportWithAmended.F4806Paid10Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806With01Null() As Boolean
            Return Me.IsNull(Me.tabletblExportWithAmended.F4806With01Column)
        End Function
        Public Sub SetF4806With01Null()
            Me(Me.tabletblExportWithAmended.F4806With01Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806With02Null() As Boolean
            Return Me.IsNull(Me.tabletblExportWithAmended.F4806With02Column)
        End Function
        Public Sub SetF4806With02Null()
            Me(Me.tabletblExportWithAmended.F4806With02Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806With03Null() As Boolean
            Return Me.IsNull(Me.tabletblExportWithAmended.F4806With03Column)
        End Function
        Public Sub SetF4806With03Null()
            Me(Me.tabletblExportWithAmended.F4806With03Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806With04Null() As Boolean
            Return Me.IsNull(Me.tabletblExportWithAmended.F4806With04Column)
        End Function
        Public Sub SetF4806With04Null()
            Me(Me.tabletblExportWithAmended.F4806With04Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806With05Null() As Boolean
            Return Me.IsNull(Me.tabletblExportWithAmended.F4806With05Column)
        End Function
        Public Sub SetF4806With05Null()
            Me(Me.tabletblExportWithAmended.F4806With05Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806With06Null() As Boolean
            Return Me.IsNull(Me.tabletblExportWithAmended.F4806With06Column)
        End Function
        Public Sub SetF4806With06Null()
            Me(Me.tabletblExportWithAmended.F4806With06Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806With07Null() As Boolean
            Return Me.IsNull(Me.tabletblExportWithAmended.F4806With07Column)
        End Function
        Public Sub SetF4806With07Null()
            Me(Me.tabletblExportWithAmended.F4806With07Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806With08Null() As Boolean
            Return Me.IsNull(Me.tabletblExportWithAmended.F4806With08Column)
        End Function
        Public Sub SetF4806With08Null()
            Me(Me.tabletblExportWithAmended.F4806With08Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806With09Null() As Boolean
            Return Me.IsNull(Me.tabletblExportWithAmended.F4806With09Column)
        End Function
        Public Sub SetF4806With09Null()
            Me(Me.tabletblExportWithAmended.F4806With09Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806With10Null() As Boolean
            Return Me.IsNull(Me.tabletblExportWithAmended.F4806With10Column)
        End Function
        Public Sub SetF4806With10Null()
            Me(Me.tabletblExportWithAmended.F4806With10Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsBankAccountNumberNull() As Boolean
            Return Me.IsNull(Me.tabletblExportWithAmended.BankAccountNumberColumn)
        End Function
        Public Sub SetBankAccountNumberNull()
            Me(Me.tabletblExportWithAmended.BankAccountNumberColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    Public Delegate Sub tblExportWithAmendedRowChangeEventHandler(ByVal sender As Object, ByVal e As tblExportWithAmendedRowChangeEvent)
    Public Class tblExportWithAmendedRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblExportWithAmendedRow
        Private eventAction As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As tblExportWithAmendedRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblExportWithAmendedRow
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
    Partial Public Class qryF4806A_TransDataTable
        Public Sub RemoveqryF4806A_TransRow(ByVal row As qryF4806A_TransRow)
            Me.Rows.Remove(row)
        End Sub
        Public Function NewqryF4806A_TransRow() As qryF4806A_TransRow
            Return CType(Me.NewRow,qryF4806A_TransRow)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New qryF4806A_TransRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(qryF4806A_TransRow)
        End Function
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As qryF4806A_TransDataTable = CType(MyBase.Clone,qryF4806A_TransDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New qryF4806A_TransDataTable()
        End Function
        Friend Sub InitVars()
            Me.columnTransID = MyBase.Columns("TransID")
        End Sub
        Private Sub InitClass()
            Me.columnTransID = New Global.System.Data.DataColumn("TransID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTransID)
        End Sub
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent qryF4806A_TransRowChanged(Me, New qryF4806A_TransRowChangeEvent(CType(e.Row,qryF4806A_TransRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent qryF4806A_TransRowChanging(Me, New qryF4806A_TransRowChangeEvent(CType(e.Row,qryF4806A_TransRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent qryF4806A_TransRowDeleted(Me, New qryF4806A_TransRowChangeEvent(CType(e.Row,qryF4806A_TransRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent qryF4806A_TransRowDeleting(Me, New qryF4806A_TransRowChangeEvent(CType(e.Row,qryF4806A_TransRow), e.Action))
        End Sub
    End Class
    Partial Public Class qryF4806A_TransRow
        Inherits Global.System.Data.DataRow
        Private tableqryF4806A_Trans As qryF4806A_TransDataTable
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableqryF4806A_Trans = CType(Me.Table,qryF4806A_TransDataTable)
        End Sub
    End Class
    Public Delegate Sub qryF4806A_TransRowChangeEventHandler(ByVal sender As Object, ByVal e As qryF4806A_TransRowChangeEvent)
    Public Class qryF4806A_TransRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As qryF4806A_TransRow
        Private eventAction As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As qryF4806A_TransRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As qryF4806A_TransRow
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
    Partial Public Class qryF4806B_TransDataTable
        Inherits Global.System.Data.TypedTableBase(Of qryF4806B_TransRow)
        Public Overloads Function AddqryF4806B_TransRow() As qryF4806B_TransRow
            Dim row As qryF4806B_TransRow = CType(Me.NewRow,qryF4806B_TransRow)
            row.ItemArray = New Object() {}
            Me.Rows.Add(row)
            Return row
        End Function
        Public Sub New()
            MyBase.New
            Me.TableName = "qryF4806B_Trans"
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As qryF4806B_TransRow
            Get
                Return CType(Me.Rows(index),qryF4806B_TransRow)
            End Get
        End Property
        Public Event qryF4806B_TransRowChanging As qryF4806B_TransRowChangeEventHandler
        Public Event qryF4806B_TransRowChanged As qryF4806B_TransRowChangeEventHandler
        Public Event qryF4806B_TransRowDeleting As qryF4806B_TransRowChangeEventHandler
        Public Event qryF4806B_TransRowDeleted As qryF4806B_TransRowChangeEventHandler
        Public Overloads Sub AddqryF4806B_TransRow(ByVal row As qryF4806B_TransRow)
            Me.Rows.Add(row)
        End Sub
        Public Sub RemoveqryF4806B_TransRow(ByVal row As qryF4806B_TransRow)
            Me.Rows.Remove(row)
        End Sub
        Public Function NewqryF4806B_TransRow() As qryF4806B_TransRow
            Return CType(Me.NewRow,qryF4806B_TransRow)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New qryF4806B_TransRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(qryF4806B_TransRow)
        End Function
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As qryF4806B_TransDataTable = CType(MyBase.Clone,qryF4806B_TransDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New qryF4806B_TransDataTable()
        End Function
        Friend Sub InitVars()
        End Sub
        Private Sub InitClass()
        End Sub
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent qryF4806B_TransRowChanged(Me, New qryF4806B_TransRowChangeEvent(CType(e.Row,qryF4806B_TransRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent qryF4806B_TransRowChanging(Me, New qryF4806B_TransRowChangeEvent(CType(e.Row,qryF4806B_TransRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent qryF4806B_TransRowDeleted(Me, New qryF4806B_TransRowChangeEvent(CType(e.Row,qryF4806B_TransRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent qryF4806B_TransRowDeleting(Me, New qryF4806B_TransRowChangeEvent(CType(e.Row,qryF4806B_TransRow), e.Action))
        End Sub
    End Class
    Partial Public Class qryF4806B_TransRow
        Inherits Global.System.Data.DataRow
        Private tableqryF4806B_Trans As qryF4806B_TransDataTable
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableqryF4806B_Trans = CType(Me.Table,qryF4806B_TransDataTable)
        End Sub
    End Class
    Public Delegate Sub qryF4806B_TransRowChangeEventHandler(ByVal sender As Object, ByVal e As qryF4806B_TransRowChangeEvent)
    Public Class qryF4806B_TransRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As qryF4806B_TransRow
        Private eventAction As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As qryF4806B_TransRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As qryF4806B_TransRow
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
    Partial Public Class qryF4806C_TransDataTable
        Public Sub New()
            MyBase.New
            Me.TableName = "qryF4806C_Trans"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        Public ReadOnly Property TransIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTransID
            End Get
        End Property
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As qryF4806C_TransRow
            Get
                Return CType(Me.Rows(index),qryF4806C_TransRow)
            End Get
        End Property
        Public Event qryF4806C_TransRowChanging As qryF4806C_TransRowChangeEventHandler
    End Class
    Partial Public Class qryF4806C_TransRow
        Inherits Global.System.Data.DataRow
        Private tableqryF4806C_Trans As qryF4806C_TransDataTable
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableqryF4806C_Trans = CType(Me.Table,qryF4806C_TransDataTable)
        End Sub
    End Class
    Public Delegate Sub qryF4806C_TransRowChangeEventHandler(ByVal sender As Object, ByVal e As qryF4806C_TransRowChangeEvent)
    Public Class qryF4806C_TransRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As qryF4806C_TransRow
        Private eventAction As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As qryF4806C_TransRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As qryF4806C_TransRow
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
    Partial Public Class qryF4806D_TransDataTable
    End Class
    Partial Public Class qryF4806D_TransRow
        Inherits Global.System.Data.DataRow
        Private tableqryF4806D_Trans As qryF4806D_TransDataTable
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableqryF4806D_Trans = CType(Me.Table,qryF4806D_TransDataTable)
        End Sub
    End Class
    Public Delegate Sub qryF4806D_TransRowChangeEventHandler(ByVal sender As Object, ByVal e As qryF4806D_TransRowChangeEvent)
    Public Class qryF4806D_TransRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As qryF4806D_TransRow
        Private eventAction As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As qryF4806D_TransRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As qryF4806D_TransRow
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
    Partial Public Class tblTransactionsDataTable
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        Public ReadOnly Property TransIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTransID
            End Get
        End Property
        Public ReadOnly Property TransTranferedDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTransTranferedDate
            End Get
        End Property
        Public ReadOnly Property TransTransferedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTransTransfered
            End Get
        End Property
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblTransactionsRow
            Get
                Return CType(Me.Rows(index),tblTransactionsRow)
            End Get
        End Property
        Public Event tblTransactionsRowChanging As tblTransactionsRowChangeEventHandler
        Public Event tblTransactionsRowChanged As tblTransactionsRowChangeEventHandler
        Public Event tblTransactionsRowDeleting As tblTransactionsRowChangeEventHandler
        Public Event tblTransactionsRowDeleted As tblTransactionsRowChangeEventHandler
        Public Overloads Sub AddtblTransactionsRow(ByVal row As tblTransactionsRow)
            Me.Rows.Add(row)
        End Sub
        Public Sub RemovetblTransactionsRow(ByVal row As tblTransactionsRow)
            Me.Rows.Remove(row)
        End Sub
        Public Function NewtblTransactionsRow() As tblTransactionsRow
            Return CType(Me.NewRow,tblTransactionsRow)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblTransactionsRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblTransactionsRow)
        End Function
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblTransactionsDataTable = CType(MyBase.Clone,tblTransactionsDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblTransactionsDataTable()
        End Function
        Friend Sub InitVars()
            Me.columnTransID = MyBase.Columns("TransID")
            Me.columnTransTranferedDate = MyBase.Columns("TransTranferedDate")
            Me.columnTransTransfered = MyBase.Columns("TransTransfered")
        End Sub
        Private Sub InitClass()
            Me.columnTransID = New Global.System.Data.DataColumn("TransID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTransID)
            Me.columnTransTranferedDate = New Global.System.Data.DataColumn("TransTranferedDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTransTranferedDate)
            Me.columnTransTransfered = New Global.System.Data.DataColumn("TransTransfered", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTransTransfered)
        End Sub
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblTransactionsRowChanged(Me, New tblTransactionsRowChangeEvent(CType(e.Row,tblTransactionsRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblTransactionsRowChanging(Me, New tblTransactionsRowChangeEvent(CType(e.Row,tblTransactionsRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblTransactionsRowDeleted(Me, New tblTransactionsRowChangeEvent(CType(e.Row,tblTransactionsRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblTransactionsRowDeleting(Me, New tblTransactionsRowChangeEvent(CType(e.Row,tblTransactionsRow), e.Action))
        End Sub
    End Class
    Partial Public Class tblTransactionsRow
        Inherits Global.System.Data.DataRow
        Private tabletblTransactions As tblTransactionsDataTable
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblTransactions = CType(Me.Table,tblTransactionsDataTable)
        End Sub
    End Class
    Public Delegate Sub tblTransactionsRowChangeEventHandler(ByVal sender As Object, ByVal e As tblTransactionsRowChangeEvent)
    Public Class tblTransactionsRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblTransactionsRow
        Private eventAction As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As tblTransactionsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblTransactionsRow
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
    Partial Public Class tblF4806XValidationDataTable
        Private columnF4806XID As Global.System.Data.DataColumn
        Private columnEntityID As Global.System.Data.DataColumn
        Private columnF4806XType As Global.System.Data.DataColumn
        Private columnName As Global.System.Data.DataColumn
        Private columnSocialSecurityNo As Global.System.Data.DataColumn
        Private columnPayeeCode As Global.System.Data.DataColumn
        Private columnPayeeAddress1 As Global.System.Data.DataColumn
        Private columnPayeeAddress2 As Global.System.Data.DataColumn
        Private columnPayeeCity As Global.System.Data.DataColumn
        Private columnPayeeState As Global.System.Data.DataColumn
        Private columnPayeeZip As Global.System.Data.DataColumn
        Private columnTypeOfBusiness As Global.System.Data.DataColumn
        Private columnBankAcctNumber As Global.System.Data.DataColumn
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
        Private columnControlNumber As Global.System.Data.DataColumn
        Private columnAmendedDate As Global.System.Data.DataColumn
        Private columnF4806XAmended As Global.System.Data.DataColumn
        Private columnF4806Paid11 As Global.System.Data.DataColumn
        Private columnF4806With11 As Global.System.Data.DataColumn
        Public Sub New()
            MyBase.New
            Me.TableName = "tblF4806XValidation"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        Public ReadOnly Property F4806XIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806XID
            End Get
        End Property
        Public ReadOnly Property EntityIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEntityID
            End Get
        End Property
        Public ReadOnly Property F4806XTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806XType
            End Get
        End Property
        Public ReadOnly Property NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnName
            End Get
        End Property
        Public ReadOnly Property SocialSecurityNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSocialSecurityNo
            End Get
        End Property
        Public ReadOnly Property PayeeCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayeeCode
            End Get
        End Property
        Public ReadOnly Property PayeeAddress1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayeeAddress1
            End Get
        End Property
        Public ReadOnly Property PayeeAddress2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayeeAddress2
            End Get
        End Property
        Public ReadOnly Property PayeeCityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayeeCity
            End Get
        End Property
        Public ReadOnly Property PayeeStateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayeeState
            End Get
        End Property
        Public ReadOnly Property PayeeZipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayeeZip
            End Get
        End Property
        Public ReadOnly Property TypeOfBusinessColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTypeOfBusiness
            End Get
        End Property
        Public ReadOnly Property BankAcctNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBankAcctNumber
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
        Public ReadOnly Property ControlNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnControlNumber
            End Get
        End Property
    End Class
    Partial Public Class tblF4806XValidationRow
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblF4806XValidation = CType(Me.Table,tblF4806XValidationDataTable)
        End Sub
        Public Property F4806XID() As Integer
            Get
                Try
                    Return CType(Me(Me.tabletblF4806XValidation.F4806XIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806XID' in table 'tblF4806XValidation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806XValidation.F4806XIDColumn) = value
            End Set
        End Property
        Public Property EntityID() As Integer
            Get
                Try
                    Return CType(Me(Me.tabletblF4806XValidation.EntityIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EntityID' in table 'tblF4806XValidation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806XValidation.EntityIDColumn) = value
            End Set
        End Property
        Public Property F4806XType() As String
            Get
                If Me.IsF4806XTypeNull Then
                    Return String.Empty
                End If
                Return CType(Me(Me.tabletblF4806XValidation.F4806XTypeColumn),String)
            End Get
            Set
                Me(Me.tabletblF4806XValidation.F4806XTypeColumn) = value
            End Set
        End Property
        Public Property Name() As String
            Get
                If Me.IsNameNull Then
                    Return String.Empty
                End If
                Return CType(Me(Me.tabletblF4806XValidation.NameColumn),String)
            End Get
            Set
                Me(Me.tabletblF4806XValidation.NameColumn) = value
            End Set
        End Property
        Public Property SocialSecurityNo() As String
            Get
                If Me.IsSocialSecurityNoNull Then
                    Return String.Empty
                End If
                Return CType(Me(Me.tabletblF4806XValidation.SocialSecurityNoColumn),String)
            End Get
            Set
                Me(Me.tabletblF4806XValidation.SocialSecurityNoColumn) = value
            End Set
        End Property
        Public Property PayeeCode() As String
            Get
                If Me.IsPayeeCodeNull Then
                    Return String.Empty
                End If
                Return CType(Me(Me.tabletblF4806XValidation.PayeeCodeColumn),String)
            End Get
            Set
                Me(Me.tabletblF4806XValidation.PayeeCodeColumn) = value
            End Set
        End Property
        Public Property PayeeAddress1() As String
            Get
                If Me.IsPayeeAddress1Null Then
                    Return String.Empty
                End If
                Return CType(Me(Me.tabletblF4806XValidation.PayeeAddress1Column),String)
            End Get
            Set
                Me(Me.tabletblF4806XValidation.PayeeAddress1Column) = value
            End Set
        End Property
        Public Property PayeeAddress2() As String
            Get
                If Me.IsPayeeAddress2Null Then
                    Return String.Empty
                End If
                Return CType(Me(Me.tabletblF4806XValidation.PayeeAddress2Column),String)
            End Get
            Set
                Me(Me.tabletblF4806XValidation.PayeeAddress2Column) = value
            End Set
        End Property
        Public Property PayeeCity() As String
            Get
                If Me.IsPayeeCityNull Then
                    Return String.Empty
                End If
                Return CType(Me(Me.tabletblF4806XValidation.PayeeCityColumn),String)
            End Get
            Set
                Me(Me.tabletblF4806XValidation.PayeeCityColumn) = value
            End Set
        End Property
        Public Property PayeeState() As String
            Get
                If Me.IsPayeeStateNull Then
                    Return String.Empty
                End If
                Return CType(Me(Me.tabletblF4806XValidation.PayeeStateColumn),String)
            End Get
            Set
                Me(Me.tabletblF4806XValidation.PayeeStateColumn) = value
            End Set
        End Property
        Public Property PayeeZip() As String
            Get
                If Me.IsPayeeZipNull Then
                    Return String.Empty
                End If
                Return CType(Me(Me.tabletblF4806XValidation.PayeeZipColumn),String)
            End Get
            Set
                Me(Me.tabletblF4806XValidation.PayeeZipColumn) = value
            End Set
        End Property
        Public Property TypeOfBusiness() As Integer
            Get
                Try
                    Return CType(Me(Me.tabletblF4806XValidation.TypeOfBusinessColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TypeOfBusiness' in table 'tblF4806XValidation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806XValidation.TypeOfBusinessColumn) = value
            End Set
        End Property
        Public Property BankAcctNumber() As String
            Get
                If Me.IsBankAcctNumberNull Then
                    Return String.Empty
                End If
                Return CType(Me(Me.tabletblF4806XValidation.BankAcctNumberColumn),String)
            End Get
            Set
                Me(Me.tabletblF4806XValidation.BankAcctNumberColumn) = value
            End Set
        End Property
        Public Property F4806Paid01() As Decimal
            Get
                Try
                    Return CType(Me(Me.tabletblF4806XValidation.F4806Paid01Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806Paid01' in table 'tblF4806XValidation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806XValidation.F4806Paid01Column) = value
            End Set
        End Property
        Public Property F4806Paid02() As Decimal
            Get
                Try
                    Return CType(Me(Me.tabletblF4806XValidation.F4806Paid02Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806Paid02' in table 'tblF4806XValidation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806XValidation.F4806Paid02Column) = value
            End Set
        End Property
        Public Property F4806Paid03() As Decimal
            Get
                Try
                    Return CType(Me(Me.tabletblF4806XValidation.F4806Paid03Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806Paid03' in table 'tblF4806XValidation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF4806XValidation.F4806Paid03Column) = value
            End Set
        End Property
        Public Sub SetF4806Paid06Null()
            Me(Me.tabletblF4806XValidation.F4806Paid06Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806Paid07Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806XValidation.F4806Paid07Column)
        End Function
        Public Sub SetF4806Paid07Null()
            Me(Me.tabletblF4806XValidation.F4806Paid07Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806Paid08Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806XValidation.F4806Paid08Column)
        End Function
        Public Sub SetF4806Paid08Null()
            Me(Me.tabletblF4806XValidation.F4806Paid08Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806Paid09Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806XValidation.F4806Paid09Column)
        End Function
        Public Sub SetF4806Paid09Null()
            Me(Me.tabletblF4806XValidation.F4806Paid09Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806Paid10Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806XValidation.F4806Paid10Column)
        End Function
        Public Sub SetF4806Paid10Null()
            Me(Me.tabletblF4806XValidation.F4806Paid10Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806With01Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806XValidation.F4806With01Column)
        End Function
        Public Sub SetF4806With01Null()
            Me(Me.tabletblF4806XValidation.F4806With01Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806With02Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806XValidation.F4806With02Column)
        End Function
        Public Sub SetF4806With02Null()
            Me(Me.tabletblF4806XValidation.F4806With02Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806With03Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806XValidation.F4806With03Column)
        End Function
        Public Sub SetF4806With03Null()
            Me(Me.tabletblF4806XValidation.F4806With03Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806With04Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806XValidation.F4806With04Column)
        End Function
        Public Sub SetF4806With04Null()
            Me(Me.tabletblF4806XValidation.F4806With04Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806With05Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806XValidation.F4806With05Column)
        End Function
        Public Sub SetF4806With05Null()
            Me(Me.tabletblF4806XValidation.F4806With05Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806With06Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806XValidation.F4806With06Column)
        End Function
        Public Sub SetF4806With06Null()
            Me(Me.tabletblF4806XValidation.F4806With06Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806With07Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806XValidation.F4806With07Column)
        End Function
        Public Sub SetF4806With07Null()
            Me(Me.tabletblF4806XValidation.F4806With07Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806With08Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806XValidation.F4806With08Column)
        End Function
        Public Sub SetF4806With08Null()
            Me(Me.tabletblF4806XValidation.F4806With08Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806With09Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806XValidation.F4806With09Column)
        End Function
        Public Sub SetF4806With09Null()
            Me(Me.tabletblF4806XValidation.F4806With09Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806With10Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806XValidation.F4806With10Column)
        End Function
        Public Sub SetF4806With10Null()
            Me(Me.tabletblF4806XValidation.F4806With10Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsControlNumberNull() As Boolean
            Return Me.IsNull(Me.tabletblF4806XValidation.ControlNumberColumn)
        End Function
        Public Sub SetControlNumberNull()
            Me(Me.tabletblF4806XValidation.ControlNumberColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsAmendedDateNull() As Boolean
            Return Me.IsNull(Me.tabletblF4806XValidation.AmendedDateColumn)
        End Function
        Public Sub SetAmendedDateNull()
            Me(Me.tabletblF4806XValidation.AmendedDateColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806XAmendedNull() As Boolean
            Return Me.IsNull(Me.tabletblF4806XValidation.F4806XAmendedColumn)
        End Function
        Public Sub SetF4806XAmendedNull()
            Me(Me.tabletblF4806XValidation.F4806XAmendedColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806Paid11Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806XValidation.F4806Paid11Column)
        End Function
        Public Sub SetF4806Paid11Null()
            Me(Me.tabletblF4806XValidation.F4806Paid11Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806With11Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806XValidation.F4806With11Column)
        End Function
        Public Sub SetF4806With11Null()
            Me(Me.tabletblF4806XValidation.F4806With11Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    Public Delegate Sub tblF4806XValidationRowChangeEventHandler(ByVal sender As Object, ByVal e As tblF4806XValidationRowChangeEvent)
    Public Class tblF4806XValidationRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblF4806XValidationRow
        Private eventAction As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As tblF4806XValidationRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblF4806XValidationRow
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
    Partial Public Class tblSummaryDataTable
    End Class
    Partial Public Class tblSummaryRow
        Inherits Global.System.Data.DataRow
        Private tabletblSummary As tblSummaryDataTable
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblSummary = CType(Me.Table,tblSummaryDataTable)
        End Sub
        Public Property CompanyName() As String
            Get
                If Me.IsCompanyNameNull Then
                    Return String.Empty
                End If
                Return CType(Me(Me.tabletblSummary.CompanyNameColumn),String)
            End Get
            Set
                Me(Me.tabletblSummary.CompanyNameColumn) = value
            End Set
        End Property
        Public Function IsCompanyNameNull() As Boolean
            Return Me.IsNull(Me.tabletblSummary.CompanyNameColumn)
        End Function
        Public Sub SetCompanyNameNull()
            Me(Me.tabletblSummary.CompanyNameColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property CompanyIDNumber() As String
            Get
                If Me.IsCompanyIDNumberNull Then
                    Return String.Empty
                End If
                Return CType(Me(Me.tabletblSummary.CompanyIDNumberColumn),String)
            End Get
            Set
                Me(Me.tabletblSummary.CompanyIDNumberColumn) = value
            End Set
        End Property
        Public Function IsCompanyIDNumberNull() As Boolean
            Return Me.IsNull(Me.tabletblSummary.CompanyIDNumberColumn)
        End Function
        Public Sub SetCompanyIDNumberNull()
            Me(Me.tabletblSummary.CompanyIDNumberColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property CompanyPostalAddress1() As String
            Get
                If Me.IsCompanyPostalAddress1Null Then
                    Return String.Empty
                End If
                Return CType(Me(Me.tabletblSummary.CompanyPostalAddress1Column),String)
            End Get
            Set
                Me(Me.tabletblSummary.CompanyPostalAddress1Column) = value
            End Set
        End Property
        Public Function IsCompanyPostalAddress1Null() As Boolean
            Return Me.IsNull(Me.tabletblSummary.CompanyPostalAddress1Column)
        End Function
        Public Sub SetCompanyPostalAddress1Null()
            Me(Me.tabletblSummary.CompanyPostalAddress1Column) = Global.System.Convert.DBNull
        End Sub
        Public Property CompanyPostalAddress2() As String
            Get
                If Me.IsCompanyPostalAddress2Null Then
                    Return String.Empty
                End If
                Return CType(Me(Me.tabletblSummary.CompanyPostalAddress2Column),String)
            End Get
            Set
                Me(Me.tabletblSummary.CompanyPostalAddress2Column) = value
            End Set
        End Property
        Public Function IsCompanyPostalAddress2Null() As Boolean
            Return Me.IsNull(Me.tabletblSummary.CompanyPostalAddress2Column)
        End Function
        Public Sub SetCompanyPostalAddress2Null()
            Me(Me.tabletblSummary.CompanyPostalAddress2Column) = Global.System.Convert.DBNull
        End Sub
        Public Property CompanyPostalCity() As String
            Get
                If Me.IsCompanyPostalCityNull Then
                    Return String.Empty
                End If
                Return CType(Me(Me.tabletblSummary.CompanyPostalCityColumn),String)
            End Get
            Set
                Me(Me.tabletblSummary.CompanyPostalCityColumn) = value
            End Set
        End Property
        Public Function IsCompanyPostalCityNull() As Boolean
            Return Me.IsNull(Me.tabletblSummary.CompanyPostalCityColumn)
        End Function
        Public Sub SetCompanyPostalCityNull()
            Me(Me.tabletblSummary.CompanyPostalCityColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property CompanyPostalState() As String
            Get
                If Me.IsCompanyPostalStateNull Then
                    Return String.Empty
                End If
                Return CType(Me(Me.tabletblSummary.CompanyPostalStateColumn),String)
            End Get
            Set
                Me(Me.tabletblSummary.CompanyPostalStateColumn) = value
            End Set
        End Property
        Public Function IsCompanyPostalStateNull() As Boolean
            Return Me.IsNull(Me.tabletblSummary.CompanyPostalStateColumn)
        End Function
        Public Sub SetCompanyPostalStateNull()
            Me(Me.tabletblSummary.CompanyPostalStateColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property CompanyPostalZip() As String
            Get
                If Me.IsCompanyPostalZipNull Then
                    Return String.Empty
                End If
                Return CType(Me(Me.tabletblSummary.CompanyPostalZipColumn),String)
            End Get
            Set
                Me(Me.tabletblSummary.CompanyPostalZipColumn) = value
            End Set
        End Property
        Public Function IsCompanyPostalZipNull() As Boolean
            Return Me.IsNull(Me.tabletblSummary.CompanyPostalZipColumn)
        End Function
        Public Sub SetCompanyPostalZipNull()
            Me(Me.tabletblSummary.CompanyPostalZipColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property CompanyTaxYear() As String
            Get
                If Me.IsCompanyTaxYearNull Then
                    Return String.Empty
                End If
                Return CType(Me(Me.tabletblSummary.CompanyTaxYearColumn),String)
            End Get
            Set
                Me(Me.tabletblSummary.CompanyTaxYearColumn) = value
            End Set
        End Property
        Public Function IsCompanyTaxYearNull() As Boolean
            Return Me.IsNull(Me.tabletblSummary.CompanyTaxYearColumn)
        End Function
        Public Sub SetCompanyTaxYearNull()
            Me(Me.tabletblSummary.CompanyTaxYearColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property F4806Paid01() As Decimal
            Get
                Try
                    Return CType(Me(Me.tabletblSummary.F4806Paid01Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806Paid01' in table 'tblSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSummary.F4806Paid01Column) = value
            End Set
        End Property
        Public Function IsF4806Paid01Null() As Boolean
            Return Me.IsNull(Me.tabletblSummary.F4806Paid01Column)
        End Function
        Public Sub SetF4806Paid01Null()
            Me(Me.tabletblSummary.F4806Paid01Column) = Global.System.Convert.DBNull
        End Sub
        Public Property F4806Paid02() As Decimal
            Get
                Try
                    Return CType(Me(Me.tabletblSummary.F4806Paid02Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806Paid02' in table 'tblSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSummary.F4806Paid02Column) = value
            End Set
        End Property
        Public Function IsF4806Paid02Null() As Boolean
            Return Me.IsNull(Me.tabletblSummary.F4806Paid02Column)
        End Function
        Public Sub SetF4806Paid02Null()
            Me(Me.tabletblSummary.F4806Paid02Column) = Global.System.Convert.DBNull
        End Sub
        Public Property F4806Paid03() As Decimal
            Get
                Try
                    Return CType(Me(Me.tabletblSummary.F4806Paid03Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806Paid03' in table 'tblSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSummary.F4806Paid03Column) = value
            End Set
        End Property
        Public Function IsF4806Paid03Null() As Boolean
            Return Me.IsNull(Me.tabletblSummary.F4806Paid03Column)
        End Function
        Public Sub SetF4806Paid03Null()
            Me(Me.tabletblSummary.F4806Paid03Column) = Global.System.Convert.DBNull
        End Sub
        Public Property F4806Paid04() As Decimal
            Get
                Try
                    Return CType(Me(Me.tabletblSummary.F4806Paid04Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806Paid04' in table 'tblSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSummary.F4806Paid04Column) = value
            End Set
        End Property
        Public Function IsF4806Paid04Null() As Boolean
            Return Me.IsNull(Me.tabletblSummary.F4806Paid04Column)
        End Function
        Public Sub SetF4806Paid04Null()
            Me(Me.tabletblSummary.F4806Paid04Column) = Global.System.Convert.DBNull
        End Sub
        Public Property F4806Paid05() As Decimal
            Get
                Try
                    Return CType(Me(Me.tabletblSummary.F4806Paid05Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806Paid05' in table 'tblSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSummary.F4806Paid05Column) = value
            End Set
        End Property
        Public Function IsF4806Paid05Null() As Boolean
            Return Me.IsNull(Me.tabletblSummary.F4806Paid05Column)
        End Function
        Public Sub SetF4806Paid05Null()
            Me(Me.tabletblSummary.F4806Paid05Column) = Global.System.Convert.DBNull
        End Sub
        Public Property F4806Paid06() As Decimal
            Get
                Try
                    Return CType(Me(Me.tabletblSummary.F4806Paid06Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806Paid06' in table 'tblSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSummary.F4806Paid06Column) = value
            End Set
        End Property
        Public Function IsF4806Paid06Null() As Boolean
            Return Me.IsNull(Me.tabletblSummary.F4806Paid06Column)
        End Function
        Public Sub SetF4806Paid06Null()
            Me(Me.tabletblSummary.F4806Paid06Column) = Global.System.Convert.DBNull
        End Sub
        Public Property F4806Paid07() As Decimal
            Get
                Try
                    Return CType(Me(Me.tabletblSummary.F4806Paid07Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806Paid07' in table 'tblSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSummary.F4806Paid07Column) = value
            End Set
        End Property
        Public Function IsF4806Paid07Null() As Boolean
            Return Me.IsNull(Me.tabletblSummary.F4806Paid07Column)
        End Function
        Public Sub SetF4806Paid07Null()
            Me(Me.tabletblSummary.F4806Paid07Column) = Global.System.Convert.DBNull
        End Sub
        Public Property F4806Paid08() As Decimal
            Get
                Try
                    Return CType(Me(Me.tabletblSummary.F4806Paid08Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806Paid08' in table 'tblSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSummary.F4806Paid08Column) = value
            End Set
        End Property
        Public Function IsF4806Paid08Null() As Boolean
            Return Me.IsNull(Me.tabletblSummary.F4806Paid08Column)
        End Function
        Public Sub SetF4806Paid08Null()
            Me(Me.tabletblSummary.F4806Paid08Column) = Global.System.Convert.DBNull
        End Sub
        Public Property F4806Paid09() As Decimal
            Get
                Try
                    Return CType(Me(Me.tabletblSummary.F4806Paid09Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806Paid09' in table 'tblSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSummary.F4806Paid09Column) = value
            End Set
        End Property
        Public Function IsF4806Paid09Null() As Boolean
            Return Me.IsNull(Me.tabletblSummary.F4806Paid09Column)
        End Function
        Public Sub SetF4806Paid09Null()
            Me(Me.tabletblSummary.F4806Paid09Column) = Global.System.Convert.DBNull
        End Sub
        Public Property F4806Paid10() As Decimal
            Get
                Try
                    Return CType(Me(Me.tabletblSummary.F4806Paid10Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806Paid10' in table 'tblSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSummary.F4806Paid10Column) = value
            End Set
        End Property
        Public Function IsF4806Paid10Null() As Boolean
            Return Me.IsNull(Me.tabletblSummary.F4806Paid10Column)
        End Function
        Public Sub SetF4806Paid10Null()
            Me(Me.tabletblSummary.F4806Paid10Column) = Global.System.Convert.DBNull
        End Sub
        Public Property F4806Paid11() As Decimal
            Get
                Try
                    Return CType(Me(Me.tabletblSummary.F4806Paid11Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806Paid11' in table 'tblSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSummary.F4806Paid11Column) = value
            End Set
        End Property
        Public Function IsF4806Paid11Null() As Boolean
            Return Me.IsNull(Me.tabletblSummary.F4806Paid11Column)
        End Function
        Public Sub SetF4806Paid11Null()
            Me(Me.tabletblSummary.F4806Paid11Column) = Global.System.Convert.DBNull
        End Sub
        Public Property F4806With01() As Decimal
            Get
                Try
                    Return CType(Me(Me.tabletblSummary.F4806With01Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806With01' in table 'tblSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSummary.F4806With01Column) = value
            End Set
        End Property
        Public Function IsF4806With01Null() As Boolean
            Return Me.IsNull(Me.tabletblSummary.F4806With01Column)
        End Function
        Public Sub SetF4806With01Null()
            Me(Me.tabletblSummary.F4806With01Column) = Global.System.Convert.DBNull
        End Sub
        Public Property F4806With02() As Decimal
            Get
                Try
                    Return CType(Me(Me.tabletblSummary.F4806With02Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806With02' in table 'tblSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSummary.F4806With02Column) = value
            End Set
        End Property
        Public Function IsF4806With02Null() As Boolean
            Return Me.IsNull(Me.tabletblSummary.F4806With02Column)
        End Function
        Public Sub SetF4806With02Null()
            Me(Me.tabletblSummary.F4806With02Column) = Global.System.Convert.DBNull
        End Sub
        Public Property F4806With03() As Decimal
            Get
                Try
                    Return CType(Me(Me.tabletblSummary.F4806With03Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806With03' in table 'tblSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSummary.F4806With03Column) = value
            End Set
        End Property
        Public Function IsF4806With03Null() As Boolean
            Return Me.IsNull(Me.tabletblSummary.F4806With03Column)
        End Function
        Public Sub SetF4806With03Null()
            Me(Me.tabletblSummary.F4806With03Column) = Global.System.Convert.DBNull
        End Sub
        Public Property F4806With04() As Decimal
            Get
                Try
                    Return CType(Me(Me.tabletblSummary.F4806With04Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806With04' in table 'tblSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSummary.F4806With04Column) = value
            End Set
        End Property
        Public Function IsF4806With04Null() As Boolean
            Return Me.IsNull(Me.tabletblSummary.F4806With04Column)
        End Function
        Public Sub SetF4806With04Null()
            Me(Me.tabletblSummary.F4806With04Column) = Global.System.Convert.DBNull
        End Sub
        Public Property F4806With05() As Decimal
            Get
                Try
                    Return CType(Me(Me.tabletblSummary.F4806With05Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806With05' in table 'tblSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSummary.F4806With05Column) = value
            End Set
        End Property
        Public Function IsF4806With05Null() As Boolean
            Return Me.IsNull(Me.tabletblSummary.F4806With05Column)
        End Function
        Public Sub SetF4806With05Null()
            Me(Me.tabletblSummary.F4806With05Column) = Global.System.Convert.DBNull
        End Sub
        Public Property F4806With06() As Decimal
            Get
                Try
                    Return CType(Me(Me.tabletblSummary.F4806With06Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806With06' in table 'tblSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSummary.F4806With06Column) = value
            End Set
        End Property
        Public Function IsF4806With06Null() As Boolean
            Return Me.IsNull(Me.tabletblSummary.F4806With06Column)
        End Function
        Public Sub SetF4806With06Null()
            Me(Me.tabletblSummary.F4806With06Column) = Global.System.Convert.DBNull
        End Sub
        Public Property F4806With07() As Decimal
            Get
                Try
                    Return CType(Me(Me.tabletblSummary.F4806With07Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806With07' in table 'tblSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSummary.F4806With07Column) = value
            End Set
        End Property
        Public Function IsF4806With07Null() As Boolean
            Return Me.IsNull(Me.tabletblSummary.F4806With07Column)
        End Function
        Public Sub SetF4806With07Null()
            Me(Me.tabletblSummary.F4806With07Column) = Global.System.Convert.DBNull
        End Sub
        Public Property F4806With08() As Decimal
            Get
                Try
                    Return CType(Me(Me.tabletblSummary.F4806With08Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806With08' in table 'tblSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSummary.F4806With08Column) = value
            End Set
        End Property
        Public Function IsF4806With08Null() As Boolean
            Return Me.IsNull(Me.tabletblSummary.F4806With08Column)
        End Function
        Public Sub SetF4806With08Null()
            Me(Me.tabletblSummary.F4806With08Column) = Global.System.Convert.DBNull
        End Sub
        Public Property F4806With09() As Decimal
            Get
                Try
                    Return CType(Me(Me.tabletblSummary.F4806With09Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806With09' in table 'tblSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSummary.F4806With09Column) = value
            End Set
        End Property
        Public Function IsF4806With09Null() As Boolean
            Return Me.IsNull(Me.tabletblSummary.F4806With09Column)
        End Function
        Public Sub SetF4806With09Null()
            Me(Me.tabletblSummary.F4806With09Column) = Global.System.Convert.DBNull
        End Sub
        Public Property F4806With10() As Decimal
            Get
                Try
                    Return CType(Me(Me.tabletblSummary.F4806With10Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806With10' in table 'tblSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSummary.F4806With10Column) = value
            End Set
        End Property
        Public Function IsF4806With10Null() As Boolean
            Return Me.IsNull(Me.tabletblSummary.F4806With10Column)
        End Function
        Public Sub SetF4806With10Null()
            Me(Me.tabletblSummary.F4806With10Column) = Global.System.Convert.DBNull
        End Sub
        Public Property F4806With11() As Decimal
            Get
                Try
                    Return CType(Me(Me.tabletblSummary.F4806With11Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806With11' in table 'tblSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSummary.F4806With11Column) = value
            End Set
        End Property
        Public Function IsF4806With11Null() As Boolean
            Return Me.IsNull(Me.tabletblSummary.F4806With11Column)
        End Function
        Public Sub SetF4806With11Null()
            Me(Me.tabletblSummary.F4806With11Column) = Global.System.Convert.DBNull
        End Sub
        Public Property FormsCount() As Integer
            Get
                Try
                    Return CType(Me(Me.tabletblSummary.FormsCountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FormsCount' in table 'tblSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSummary.FormsCountColumn) = value
            End Set
        End Property
        Public Function IsFormsCountNull() As Boolean
            Return Me.IsNull(Me.tabletblSummary.FormsCountColumn)
        End Function
        Public Sub SetFormsCountNull()
            Me(Me.tabletblSummary.FormsCountColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property F4806XType() As String
            Get
                If Me.IsF4806XTypeNull Then
                    Return String.Empty
                End If
                Return CType(Me(Me.tabletblSummary.F4806XTypeColumn),String)
            End Get
            Set
                Me(Me.tabletblSummary.F4806XTypeColumn) = value
            End Set
        End Property
        Public Function IsF4806XTypeNull() As Boolean
            Return Me.IsNull(Me.tabletblSummary.F4806XTypeColumn)
        End Function
        Public Sub SetF4806XTypeNull()
            Me(Me.tabletblSummary.F4806XTypeColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property CompanyTypeofBusiness() As Integer
            Get
                Try
                    Return CType(Me(Me.tabletblSummary.CompanyTypeofBusinessColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompanyTypeofBusiness' in table 'tblSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSummary.CompanyTypeofBusinessColumn) = value
            End Set
        End Property
        Public Function IsCompanyTypeofBusinessNull() As Boolean
            Return Me.IsNull(Me.tabletblSummary.CompanyTypeofBusinessColumn)
        End Function
        Public Sub SetCompanyTypeofBusinessNull()
            Me(Me.tabletblSummary.CompanyTypeofBusinessColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    Public Delegate Sub tblSummaryRowChangeEventHandler(ByVal sender As Object, ByVal e As tblSummaryRowChangeEvent)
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
    Partial Public Class tblElectronicFilingDataTable
        Private columnCompanyName As Global.System.Data.DataColumn
        Private columnCompanyIDNumber As Global.System.Data.DataColumn
        Private columnCompanyPostalAddress1 As Global.System.Data.DataColumn
        Private columnCompanyPostalAddress2 As Global.System.Data.DataColumn
        Private columnCompanyPostalCity As Global.System.Data.DataColumn
        Private columnCompanyPostalState As Global.System.Data.DataColumn
        Private columnCompanyPostalZip As Global.System.Data.DataColumn
        Private columnCompanyPhysicalAddress1 As Global.System.Data.DataColumn
        Private columnCompanyPhysicalAddress2 As Global.System.Data.DataColumn
        Private columnCompanyPhysicalCity As Global.System.Data.DataColumn
        Private columnCompanyPhysicalState As Global.System.Data.DataColumn
        Private columnCompanyPhysicalZip As Global.System.Data.DataColumn
        Private columnCompanyPhone As Global.System.Data.DataColumn
        Private columnCompanyTypeofBusiness As Global.System.Data.DataColumn
        Private columnCompanyTaxYear As Global.System.Data.DataColumn
        Private columnCompanyBankAcct As Global.System.Data.DataColumn
        Private columnContactPerson As Global.System.Data.DataColumn
        Private columnContactPhone As Global.System.Data.DataColumn
        Private columnContactEmail As Global.System.Data.DataColumn
        Private columnCompanyPIN As Global.System.Data.DataColumn
        Private columnCompanyIndustrialCode As Global.System.Data.DataColumn
        Private columnF4806XID As Global.System.Data.DataColumn
        Private columnEntityID As Global.System.Data.DataColumn
        Private columnF4806XType As Global.System.Data.DataColumn
        Private columnName As Global.System.Data.DataColumn
        Private columnSocialSecurityNo As Global.System.Data.DataColumn
        Private columnPayeeCode As Global.System.Data.DataColumn
        Private columnPayeeAddress1 As Global.System.Data.DataColumn
        Private columnPayeeAddress2 As Global.System.Data.DataColumn
        Private columnPayeeCity As Global.System.Data.DataColumn
        Private columnPayeeState As Global.System.Data.DataColumn
        Private columnPayeeZip As Global.System.Data.DataColumn
        Private columnTypeOfBusiness As Global.System.Data.DataColumn
        Private columnBankAcctNumber As Global.System.Data.DataColumn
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
        Private columnF4806Paid11 As Global.System.Data.DataColumn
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
        Private columnF4806With11 As Global.System.Data.DataColumn
        Private columnF4806DLine8A As Global.System.Data.DataColumn
        Private columnF4806DLine8B As Global.System.Data.DataColumn
        Private columnF4806DLine8C As Global.System.Data.DataColumn
        Private columnF4806DLine8D As Global.System.Data.DataColumn
        Private columnF4806DLine9A As Global.System.Data.DataColumn
        Private columnF4806DLine9B As Global.System.Data.DataColumn
        Private columnF4806DLine9C As Global.System.Data.DataColumn
        Private columnF4806DLine9D As Global.System.Data.DataColumn
        Private columnControlNumber As Global.System.Data.DataColumn
        Private columnF4806XAmended As Global.System.Data.DataColumn
        Private columnAmendedDate As Global.System.Data.DataColumn
        Public Sub New()
            MyBase.New
            Me.TableName = "tblElectronicFiling"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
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
        Public ReadOnly Property CompanyPhysicalAddress1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyPhysicalAddress1
            End Get
        End Property
        Public ReadOnly Property CompanyPhysicalAddress2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyPhysicalAddress2
            End Get
        End Property
        Public ReadOnly Property CompanyPhysicalCityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyPhysicalCity
            End Get
        End Property
        Public ReadOnly Property CompanyPhysicalStateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyPhysicalState
            End Get
        End Property
        Public ReadOnly Property CompanyPhysicalZipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyPhysicalZip
            End Get
        End Property
        Public ReadOnly Property CompanyPhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyPhone
            End Get
        End Property
        Public ReadOnly Property CompanyTypeofBusinessColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyTypeofBusiness
            End Get
        End Property
        Public ReadOnly Property CompanyTaxYearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyTaxYear
            End Get
        End Property
        Public ReadOnly Property CompanyBankAcctColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyBankAcct
            End Get
        End Property
        Public ReadOnly Property ContactPersonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContactPerson
            End Get
        End Property
        Public ReadOnly Property ContactPhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContactPhone
            End Get
        End Property
        Public ReadOnly Property ContactEmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContactEmail
            End Get
        End Property
        Public ReadOnly Property CompanyPINColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyPIN
            End Get
        End Property
        Public ReadOnly Property CompanyIndustrialCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyIndustrialCode
            End Get
        End Property
        Public ReadOnly Property F4806XIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806XID
            End Get
        End Property
        Public ReadOnly Property EntityIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEntityID
            End Get
        End Property
        Public ReadOnly Property F4806XTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806XType
            End Get
        End Property
        Public ReadOnly Property NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnName
            End Get
        End Property
        Public ReadOnly Property SocialSecurityNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSocialSecurityNo
            End Get
        End Property
        Public ReadOnly Property PayeeCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayeeCode
            End Get
        End Property
        Public ReadOnly Property PayeeAddress1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayeeAddress1
            End Get
        End Property
        Public ReadOnly Property PayeeAddress2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayeeAddress2
            End Get
        End Property
        Public ReadOnly Property PayeeCityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayeeCity
            End Get
        End Property
        Public ReadOnly Property PayeeStateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayeeState
            End Get
        End Property
        Public ReadOnly Property PayeeZipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayeeZip
            End Get
        End Property
        Public ReadOnly Property TypeOfBusinessColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTypeOfBusiness
            End Get
        End Property
        Public ReadOnly Property BankAcctNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBankAcctNumber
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
        Public ReadOnly Property F4806Paid11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806Paid11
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
        Public ReadOnly Property F4806With11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806With11
            End Get
        End Property
        Public ReadOnly Property F4806DLine8AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806DLine8A
            End Get
        End Property
        Public ReadOnly Property F4806DLine8BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806DLine8B
            End Get
        End Property
        Public ReadOnly Property F4806DLine8CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806DLine8C
            End Get
        End Property
        Public ReadOnly Property F4806DLine8DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806DLine8D
            End Get
        End Property
        Public ReadOnly Property F4806DLine9AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806DLine9A
            End Get
        End Property
        Public ReadOnly Property F4806DLine9BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806DLine9B
            End Get
        End Property
        Public ReadOnly Property F4806DLine9CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806DLine9C
            End Get
        End Property
        Public ReadOnly Property F4806DLine9DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806DLine9D
            End Get
        End Property
        Public ReadOnly Property ControlNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnControlNumber
            End Get
        End Property
        Public ReadOnly Property F4806XAmendedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806XAmended
            End Get
        End Property
        Public ReadOnly Property AmendedDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmendedDate
            End Get
        End Property
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblElectronicFilingRow
            Get
                Return CType(Me.Rows(index),tblElectronicFilingRow)
            End Get
        End Property
        Public Sub RemovetblElectronicFilingRow(ByVal row As tblElectronicFilingRow)
            Me.Rows.Remove(row)
        End Sub
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblElectronicFilingRowDeleting(Me, New tblElectronicFilingRowChangeEvent(CType(e.Row,tblElectronicFilingRow), e.Action))
        End Sub
    End Class
    Partial Public Class tblElectronicFilingRow
        Public Function IsCompanyPINNull() As Boolean
            Return Me.IsNull(Me.tabletblElectronicFiling.CompanyPINColumn)
        End Function
        Public Sub SetCompanyPINNull()
            Me(Me.tabletblElectronicFiling.CompanyPINColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsCompanyIndustrialCodeNull() As Boolean
            Return Me.IsNull(Me.tabletblElectronicFiling.CompanyIndustrialCodeColumn)
        End Function
        Public Sub SetCompanyIndustrialCodeNull()
            Me(Me.tabletblElectronicFiling.CompanyIndustrialCodeColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806XIDNull() As Boolean
            Return Me.IsNull(Me.tabletblElectronicFiling.F4806XIDColumn)
        End Function
        Public Sub SetF4806XIDNull()
            Me(Me.tabletblElectronicFiling.F4806XIDColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsEntityIDNull() As Boolean
            Return Me.IsNull(Me.tabletblElectronicFiling.EntityIDColumn)
        End Function
        Public Sub SetEntityIDNull()
            Me(Me.tabletblElectronicFiling.EntityIDColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806XTypeNull() As Boolean
            Return Me.IsNull(Me.tabletblElectronicFiling.F4806XTypeColumn)
        End Function
        Public Sub SetF4806XTypeNull()
            Me(Me.tabletblElectronicFiling.F4806XTypeColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsNameNull() As Boolean
            Return Me.IsNull(Me.tabletblElectronicFiling.NameColumn)
        End Function
        Public Sub SetNameNull()
            Me(Me.tabletblElectronicFiling.NameColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsSocialSecurityNoNull() As Boolean
            Return Me.IsNull(Me.tabletblElectronicFiling.SocialSecurityNoColumn)
        End Function
        Public Sub SetSocialSecurityNoNull()
            Me(Me.tabletblElectronicFiling.SocialSecurityNoColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsPayeeCodeNull() As Boolean
            Return Me.IsNull(Me.tabletblElectronicFiling.PayeeCodeColumn)
        End Function
        Public Sub SetPayeeCodeNull()
            Me(Me.tabletblElectronicFiling.PayeeCodeColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsPayeeAddress1Null() As Boolean
            Return Me.IsNull(Me.tabletblElectronicFiling.PayeeAddress1Column)
        End Function
        Public Sub SetPayeeAddress1Null()
            Me(Me.tabletblElectronicFiling.PayeeAddress1Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsPayeeAddress2Null() As Boolean
            Return Me.IsNull(Me.tabletblElectronicFiling.PayeeAddress2Column)
        End Function
        Public Sub SetPayeeAddress2Null()
            Me(Me.tabletblElectronicFiling.PayeeAddress2Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsPayeeCityNull() As Boolean
            Return Me.IsNull(Me.tabletblElectronicFiling.PayeeCityColumn)
        End Function
        Public Sub SetPayeeCityNull()
            Me(Me.tabletblElectronicFiling.PayeeCityColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsPayeeStateNull() As Boolean
            Return Me.IsNull(Me.tabletblElectronicFiling.PayeeStateColumn)
        End Function
        Public Sub SetPayeeStateNull()
            Me(Me.tabletblElectronicFiling.PayeeStateColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsPayeeZipNull() As Boolean
            Return Me.IsNull(Me.tabletblElectronicFiling.PayeeZipColumn)
        End Function
        Public Sub SetPayeeZipNull()
            Me(Me.tabletblElectronicFiling.PayeeZipColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsTypeOfBusinessNull() As Boolean
            Return Me.IsNull(Me.tabletblElectronicFiling.TypeOfBusinessColumn)
        End Function
        Public Sub SetTypeOfBusinessNull()
            Me(Me.tabletblElectronicFiling.TypeOfBusinessColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsBankAcctNumberNull() As Boolean
            Return Me.IsNull(Me.tabletblElectronicFiling.BankAcctNumberColumn)
        End Function
        Public Sub SetBankAcctNumberNull()
            Me(Me.tabletblElectronicFiling.BankAcctNumberColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806Paid01Null() As Boolean
            Return Me.IsNull(Me.tabletblElectronicFiling.F4806Paid01Column)
        End Function
        Public Sub SetF4806Paid01Null()
            Me(Me.tabletblElectronicFiling.F4806Paid01Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806Paid02Null() As Boolean
            Return Me.IsNull(Me.tabletblElectronicFiling.F4806Paid02Column)
        End Function
        Public Sub SetF4806Paid02Null()
            Me(Me.tabletblElectronicFiling.F4806Paid02Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806Paid03Null() As Boolean
            Return Me.IsNull(Me.tabletblElectronicFiling.F4806Paid03Column)
        End Function
        Public Sub SetF4806Paid03Null()
            Me(Me.tabletblElectronicFiling.F4806Paid03Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806Paid04Null() As Boolean
            Return Me.IsNull(Me.tabletblElectronicFiling.F4806Paid04Column)
        End Function
        Public Sub SetF4806Paid04Null()
            Me(Me.tabletblElectronicFiling.F4806Paid04Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806Paid05Null() As Boolean
            Return Me.IsNull(Me.tabletblElectronicFiling.F4806Paid05Column)
        End Function
        Public Sub SetF4806Paid05Null()
            Me(Me.tabletblElectronicFiling.F4806Paid05Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806Paid06Null() As Boolean
            Return Me.IsNull(Me.tabletblElectronicFiling.F4806Paid06Column)
        End Function
        Public Sub SetF4806Paid06Null()
            Me(Me.tabletblElectronicFiling.F4806Paid06Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806Paid07Null() As Boolean
            Return Me.IsNull(Me.tabletblElectronicFiling.F4806Paid07Column)
        End Function
        Public Sub SetF4806Paid07Null()
            Me(Me.tabletblElectronicFiling.F4806Paid07Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806Paid08Null() As Boolean
            Return Me.IsNull(Me.tabletblElectronicFiling.F4806Paid08Column)
        End Function
        Public Sub SetF4806Paid08Null()
            Me(Me.tabletblElectronicFiling.F4806Paid08Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806Paid09Null() As Boolean
            Return Me.IsNull(Me.tabletblElectronicFiling.F4806Paid09Column)
        End Function
        Public Sub SetF4806Paid09Null()
            Me(Me.tabletblElectronicFiling.F4806Paid09Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806Paid10Null() As Boolean
            Return Me.IsNull(Me.tabletblElectronicFiling.F4806Paid10Column)
        End Function
        Public Sub SetF4806Paid10Null()
            Me(Me.tabletblElectronicFiling.F4806Paid10Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806Paid11Null() As Boolean
            Return Me.IsNull(Me.tabletblElectronicFiling.F4806Paid11Column)
        End Function
        Public Sub SetF4806Paid11Null()
            Me(Me.tabletblElectronicFiling.F4806Paid11Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806With01Null() As Boolean
            Return Me.IsNull(Me.tabletblElectronicFiling.F4806With01Column)
        End Function
        Public Sub SetF4806With01Null()
            Me(Me.tabletblElectronicFiling.F4806With01Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806With02Null() As Boolean
            Return Me.IsNull(Me.tabletblElectronicFiling.F4806With02Column)
        End Function
        Public Sub SetF4806With02Null()
            Me(Me.tabletblElectronicFiling.F4806With02Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806With03Null() As Boolean
            Return Me.IsNull(Me.tabletblElectronicFiling.F4806With03Column)
        End Function
        Public Sub SetF4806With03Null()
            Me(Me.tabletblElectronicFiling.F4806With03Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806With04Null() As Boolean
            Return Me.IsNull(Me.tabletblElectronicFiling.F4806With04Column)
        End Function
        Public Sub SetF4806With04Null()
            Me(Me.tabletblElectronicFiling.F4806With04Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806With05Null() As Boolean
            Return Me.IsNull(Me.tabletblElectronicFiling.F4806With05Column)
        End Function
        Public Sub SetF4806With05Null()
            Me(Me.tabletblElectronicFiling.F4806With05Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806With06Null() As Boolean
            Return Me.IsNull(Me.tabletblElectronicFiling.F4806With06Column)
        End Function
        Public Sub SetF4806With06Null()
            Me(Me.tabletblElectronicFiling.F4806With06Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806With07Null() As Boolean
            Return Me.IsNull(Me.tabletblElectronicFiling.F4806With07Column)
        End Function
        Public Sub SetF4806With07Null()
            Me(Me.tabletblElectronicFiling.F4806With07Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806With08Null() As Boolean
            Return Me.IsNull(Me.tabletblElectronicFiling.F4806With08Column)
        End Function
        Public Sub SetF4806With08Null()
            Me(Me.tabletblElectronicFiling.F4806With08Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806With09Null() As Boolean
            Return Me.IsNull(Me.tabletblElectronicFiling.F4806With09Column)
        End Function
        Public Sub SetF4806With09Null()
            Me(Me.tabletblElectronicFiling.F4806With09Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806With10Null() As Boolean
            Return Me.IsNull(Me.tabletblElectronicFiling.F4806With10Column)
        End Function
        Public Sub SetF4806With10Null()
            Me(Me.tabletblElectronicFiling.F4806With10Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806With11Null() As Boolean
            Return Me.IsNull(Me.tabletblElectronicFiling.F4806With11Column)
        End Function
        Public Sub SetF4806With11Null()
            Me(Me.tabletblElectronicFiling.F4806With11Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806DLine8ANull() As Boolean
            Return Me.IsNull(Me.tabletblElectronicFiling.F4806DLine8AColumn)
        End Function
        Public Sub SetF4806DLine8ANull()
            Me(Me.tabletblElectronicFiling.F4806DLine8AColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806DLine8BNull() As Boolean
            Return Me.IsNull(Me.tabletblElectronicFiling.F4806DLine8BColumn)
        End Function
        Public Sub SetF4806DLine8BNull()
            Me(Me.tabletblElectronicFiling.F4806DLine8BColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806DLine8CNull() As Boolean
            Return Me.IsNull(Me.tabletblElectronicFiling.F4806DLine8CColumn)
        End Function
        Public Sub SetF4806DLine8CNull()
            Me(Me.tabletblElectronicFiling.F4806DLine8CColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806DLine8DNull() As Boolean
            Return Me.IsNull(Me.tabletblElectronicFiling.F4806DLine8DColumn)
        End Function
        Public Sub SetF4806DLine8DNull()
            Me(Me.tabletblElectronicFiling.F4806DLine8DColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806DLine9ANull() As Boolean
            Return Me.IsNull(Me.tabletblElectronicFiling.F4806DLine9AColumn)
        End Function
        Public Sub SetF4806DLine9ANull()
            Me(Me.tabletblElectronicFiling.F4806DLine9AColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806DLine9BNull() As Boolean
            Return Me.IsNull(Me.tabletblElectronicFiling.F4806DLine9BColumn)
        End Function
        Public Sub SetF4806DLine9BNull()
            Me(Me.tabletblElectronicFiling.F4806DLine9BColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806DLine9CNull() As Boolean
            Return Me.IsNull(Me.tabletblElectronicFiling.F4806DLine9CColumn)
        End Function
        Public Sub SetF4806DLine9CNull()
            Me(Me.tabletblElectronicFiling.F4806DLine9CColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806DLine9DNull() As Boolean
            Return Me.IsNull(Me.tabletblElectronicFiling.F4806DLine9DColumn)
        End Function
        Public Sub SetF4806DLine9DNull()
            Me(Me.tabletblElectronicFiling.F4806DLine9DColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsControlNumberNull() As Boolean
            Return Me.IsNull(Me.tabletblElectronicFiling.ControlNumberColumn)
        End Function
        Public Sub SetControlNumberNull()
            Me(Me.tabletblElectronicFiling.ControlNumberColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806XAmendedNull() As Boolean
            Return Me.IsNull(Me.tabletblElectronicFiling.F4806XAmendedColumn)
        End Function
        Public Sub SetF4806XAmendedNull()
            Me(Me.tabletblElectronicFiling.F4806XAmendedColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsAmendedDateNull() As Boolean
            Return Me.IsNull(Me.tabletblElectronicFiling.AmendedDateColumn)
        End Function
        Public Sub SetAmendedDateNull()
            Me(Me.tabletblElectronicFiling.AmendedDateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    Public Delegate Sub tblElectronicFilingRowChangeEventHandler(ByVal sender As Object, ByVal e As tblElectronicFilingRowChangeEvent)
    Public Class tblElectronicFilingRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblElectronicFilingRow
        Private eventAction As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As tblElectronicFilingRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblElectronicFilingRow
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
    Partial Public Class FormTypesDataTable
        Inherits Global.System.Data.TypedTableBase(Of FormTypesRow)
        Private columnFormType As Global.System.Data.DataColumn
        Private columnDescription As Global.System.Data.DataColumn
        Public Overloads Function AddFormTypesRow(ByVal FormType As String, ByVal Description As String) As FormTypesRow
            Dim row As FormTypesRow = CType(Me.NewRow,FormTypesRow)
            row.ItemArray = New Object() {FormType, Description}
            Me.Rows.Add(row)
            Return row
        End Function
        Public Sub New()
            MyBase.New
            Me.TableName = "FormTypes"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        Public ReadOnly Property FormTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFormType
            End Get
        End Property
        Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As FormTypesRow
            Get
                Return CType(Me.Rows(index),FormTypesRow)
            End Get
        End Property
        Public Event FormTypesRowChanging As FormTypesRowChangeEventHandler
        Public Event FormTypesRowChanged As FormTypesRowChangeEventHandler
        Public Event FormTypesRowDeleting As FormTypesRowChangeEventHandler
        Public Event FormTypesRowDeleted As FormTypesRowChangeEventHandler
        Public Overloads Sub AddFormTypesRow(ByVal row As FormTypesRow)
            Me.Rows.Add(row)
        End Sub
        Public Sub RemoveFormTypesRow(ByVal row As FormTypesRow)
            Me.Rows.Remove(row)
        End Sub
        Public Function NewFormTypesRow() As FormTypesRow
            Return CType(Me.NewRow,FormTypesRow)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FormTypesRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FormTypesRow)
        End Function
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As FormTypesDataTable = CType(MyBase.Clone,FormTypesDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FormTypesDataTable()
        End Function
        Friend Sub InitVars()
            Me.columnFormType = MyBase.Columns("FormType")
            Me.columnDescription = MyBase.Columns("Description")
        End Sub
        Private Sub InitClass()
            Me.columnFormType = New Global.System.Data.DataColumn("FormType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFormType)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
        End Sub
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent FormTypesRowChanged(Me, New FormTypesRowChangeEvent(CType(e.Row,FormTypesRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent FormTypesRowChanging(Me, New FormTypesRowChangeEvent(CType(e.Row,FormTypesRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent FormTypesRowDeleted(Me, New FormTypesRowChangeEvent(CType(e.Row,FormTypesRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent FormTypesRowDeleting(Me, New FormTypesRowChangeEvent(CType(e.Row,FormTypesRow), e.Action))
        End Sub
    End Class
    Partial Public Class FormTypesRow
        Inherits Global.System.Data.DataRow
        Private tableFormTypes As FormTypesDataTable
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFormTypes = CType(Me.Table,FormTypesDataTable)
        End Sub
        Public Property FormType() As String
            Get
                If Me.IsFormTypeNull Then
                    Return String.Empty
                End If
                Return CType(Me(Me.tableFormTypes.FormTypeColumn),String)
            End Get
            Set
                Me(Me.tableFormTypes.FormTypeColumn) = value
            End Set
        End Property
        Public Function IsFormTypeNull() As Boolean
            Return Me.IsNull(Me.tableFormTypes.FormTypeColumn)
        End Function
        Public Sub SetFormTypeNull()
            Me(Me.tableFormTypes.FormTypeColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property Description() As String
            Get
                If Me.IsDescriptionNull Then
                    Return String.Empty
                End If
                Return CType(Me(Me.tableFormTypes.DescriptionColumn),String)
            End Get
            Set
                Me(Me.tableFormTypes.DescriptionColumn) = value
            End Set
        End Property
        Public Function IsDescriptionNull() As Boolean
            Return Me.IsNull(Me.tableFormTypes.DescriptionColumn)
        End Function
        Public Sub SetDescriptionNull()
            Me(Me.tableFormTypes.DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    Public Delegate Sub FormTypesRowChangeEventHandler(ByVal sender As Object, ByVal e As FormTypesRowChangeEvent)
    Public Class FormTypesRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As FormTypesRow
        Private eventAction As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As FormTypesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As FormTypesRow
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
    Partial Public Class CNtoAssignDTDataTable
        Inherits Global.System.Data.TypedTableBase(Of CNtoAssignDTRow)
        Private columnControlNumber As Global.System.Data.DataColumn
        Private columnCNRangeID As Global.System.Data.DataColumn
        Public Overloads Function AddCNtoAssignDTRow(ByVal ControlNumber As String, ByVal CNRangeID As String) As CNtoAssignDTRow
            Dim row As CNtoAssignDTRow = CType(Me.NewRow,CNtoAssignDTRow)
            row.ItemArray = New Object() {ControlNumber, CNRangeID}
            Me.Rows.Add(row)
            Return row
        End Function
        Public Sub New()
            MyBase.New
            Me.TableName = "CNtoAssignDT"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        Public ReadOnly Property ControlNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnControlNumber
            End Get
        End Property
        Public ReadOnly Property CNRangeIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCNRangeID
            End Get
        End Property
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As CNtoAssignDTRow
            Get
                Return CType(Me.Rows(index),CNtoAssignDTRow)
            End Get
        End Property
        Public Event CNtoAssignDTRowChanging As CNtoAssignDTRowChangeEventHandler
        Public Event CNtoAssignDTRowChanged As CNtoAssignDTRowChangeEventHandler
        Public Event CNtoAssignDTRowDeleting As CNtoAssignDTRowChangeEventHandler
        Public Event CNtoAssignDTRowDeleted As CNtoAssignDTRowChangeEventHandler
        Public Overloads Sub AddCNtoAssignDTRow(ByVal row As CNtoAssignDTRow)
            Me.Rows.Add(row)
        End Sub
        Public Sub RemoveCNtoAssignDTRow(ByVal row As CNtoAssignDTRow)
            Me.Rows.Remove(row)
        End Sub
        Public Function NewCNtoAssignDTRow() As CNtoAssignDTRow
            Return CType(Me.NewRow,CNtoAssignDTRow)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CNtoAssignDTRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CNtoAssignDTRow)
        End Function
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CNtoAssignDTDataTable = CType(MyBase.Clone,CNtoAssignDTDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CNtoAssignDTDataTable()
        End Function
        Friend Sub InitVars()
            Me.columnControlNumber = MyBase.Columns("ControlNumber")
            Me.columnCNRangeID = MyBase.Columns("CNRangeID")
        End Sub
        Private Sub InitClass()
            Me.columnControlNumber = New Global.System.Data.DataColumn("ControlNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControlNumber)
            Me.columnCNRangeID = New Global.System.Data.DataColumn("CNRangeID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCNRangeID)
        End Sub
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent CNtoAssignDTRowChanged(Me, New CNtoAssignDTRowChangeEvent(CType(e.Row,CNtoAssignDTRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent CNtoAssignDTRowChanging(Me, New CNtoAssignDTRowChangeEvent(CType(e.Row,CNtoAssignDTRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent CNtoAssignDTRowDeleted(Me, New CNtoAssignDTRowChangeEvent(CType(e.Row,CNtoAssignDTRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent CNtoAssignDTRowDeleting(Me, New CNtoAssignDTRowChangeEvent(CType(e.Row,CNtoAssignDTRow), e.Action))
        End Sub
    End Class
    Partial Public Class CNtoAssignDTRow
        Inherits Global.System.Data.DataRow
        Private tableCNtoAssignDT As CNtoAssignDTDataTable
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCNtoAssignDT = CType(Me.Table,CNtoAssignDTDataTable)
        End Sub
        Public Property ControlNumber() As String
            Get
                If Me.IsControlNumberNull Then
                    Return String.Empty
                End If
                Return CType(Me(Me.tableCNtoAssignDT.ControlNumberColumn),String)
            End Get
            Set
                Me(Me.tableCNtoAssignDT.ControlNumberColumn) = value
            End Set
        End Property
        Public Function IsControlNumberNull() As Boolean
            Return Me.IsNull(Me.tableCNtoAssignDT.ControlNumberColumn)
        End Function
        Public Sub SetControlNumberNull()
            Me(Me.tableCNtoAssignDT.ControlNumberColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property CNRangeID() As String
            Get
                If Me.IsCNRangeIDNull Then
                    Return String.Empty
                End If
                Return CType(Me(Me.tableCNtoAssignDT.CNRangeIDColumn),String)
            End Get
            Set
                Me(Me.tableCNtoAssignDT.CNRangeIDColumn) = value
            End Set
        End Property
        Public Function IsCNRangeIDNull() As Boolean
            Return Me.IsNull(Me.tableCNtoAssignDT.CNRangeIDColumn)
        End Function
        Public Sub SetCNRangeIDNull()
            Me(Me.tableCNtoAssignDT.CNRangeIDColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    Public Delegate Sub CNtoAssignDTRowChangeEventHandler(ByVal sender As Object, ByVal e As CNtoAssignDTRowChangeEvent)
    Public Class CNtoAssignDTRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As CNtoAssignDTRow
        Private eventAction As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As CNtoAssignDTRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As CNtoAssignDTRow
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
    Partial Public Class tblSortSettingsTempDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblSortSettingsTempRow)
        Private columnSortSettingID As Global.System.Data.DataColumn
        Private columnTableName As Global.System.Data.DataColumn
        Private columnFieldName As Global.System.Data.DataColumn
        Private columnSortOrder As Global.System.Data.DataColumn
        Private columnDescription As Global.System.Data.DataColumn
        Public Overloads Function AddtblSortSettingsTempRow(ByVal SortSettingID As String, ByVal TableName As String, ByVal FieldName As String, ByVal SortOrder As String, ByVal Description As String) As tblSortSettingsTempRow
            Dim row As tblSortSettingsTempRow = CType(Me.NewRow,tblSortSettingsTempRow)
            row.ItemArray = New Object() {SortSettingID, TableName, FieldName, SortOrder, Description}
            Me.Rows.Add(row)
            Return row
        End Function
        Public Sub New()
            MyBase.New
            Me.TableName = "tblSortSettingsTemp"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        Public ReadOnly Property SortSettingIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSortSettingID
            End Get
        End Property
        Public ReadOnly Property TableNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTableName
            End Get
        End Property
        Public ReadOnly Property FieldNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFieldName
            End Get
        End Property
        Public ReadOnly Property SortOrderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSortOrder
            End Get
        End Property
        Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblSortSettingsTempRow
            Get
                Return CType(Me.Rows(index),tblSortSettingsTempRow)
            End Get
        End Property
        Public Event tblSortSettingsTempRowChanging As tblSortSettingsTempRowChangeEventHandler
        Public Event tblSortSettingsTempRowChanged As tblSortSettingsTempRowChangeEventHandler
        Public Event tblSortSettingsTempRowDeleting As tblSortSettingsTempRowChangeEventHandler
        Public Event tblSortSettingsTempRowDeleted As tblSortSettingsTempRowChangeEventHandler
        Public Overloads Sub AddtblSortSettingsTempRow(ByVal row As tblSortSettingsTempRow)
            Me.Rows.Add(row)
        End Sub
        Public Sub RemovetblSortSettingsTempRow(ByVal row As tblSortSettingsTempRow)
            Me.Rows.Remove(row)
        End Sub
        Public Function NewtblSortSettingsTempRow() As tblSortSettingsTempRow
            Return CType(Me.NewRow,tblSortSettingsTempRow)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblSortSettingsTempRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblSortSettingsTempRow)
        End Function
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblSortSettingsTempDataTable = CType(MyBase.Clone,tblSortSettingsTempDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblSortSettingsTempDataTable()
        End Function
        Friend Sub InitVars()
            Me.columnSortSettingID = MyBase.Columns("SortSettingID")
            Me.columnTableName = MyBase.Columns("TableName")
            Me.columnFieldName = MyBase.Columns("FieldName")
            Me.columnSortOrder = MyBase.Columns("SortOrder")
            Me.columnDescription = MyBase.Columns("Description")
        End Sub
        Private Sub InitClass()
            Me.columnSortSettingID = New Global.System.Data.DataColumn("SortSettingID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSortSettingID)
            Me.columnTableName = New Global.System.Data.DataColumn("TableName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTableName)
            Me.columnFieldName = New Global.System.Data.DataColumn("FieldName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFieldName)
            Me.columnSortOrder = New Global.System.Data.DataColumn("SortOrder", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSortOrder)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
        End Sub
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblSortSettingsTempRowChanged(Me, New tblSortSettingsTempRowChangeEvent(CType(e.Row,tblSortSettingsTempRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblSortSettingsTempRowChanging(Me, New tblSortSettingsTempRowChangeEvent(CType(e.Row,tblSortSettingsTempRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblSortSettingsTempRowDeleted(Me, New tblSortSettingsTempRowChangeEvent(CType(e.Row,tblSortSettingsTempRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblSortSettingsTempRowDeleting(Me, New tblSortSettingsTempRowChangeEvent(CType(e.Row,tblSortSettingsTempRow), e.Action))
        End Sub
    End Class
    Partial Public Class tblSortSettingsTempRow
        Inherits Global.System.Data.DataRow
        Private tabletblSortSettingsTemp As tblSortSettingsTempDataTable
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblSortSettingsTemp = CType(Me.Table,tblSortSettingsTempDataTable)
        End Sub
        Public Property SortSettingID() As String
            Get
                If Me.IsSortSettingIDNull Then
                    Return String.Empty
                End If
                Return CType(Me(Me.tabletblSortSettingsTemp.SortSettingIDColumn),String)
            End Get
            Set
                Me(Me.tabletblSortSettingsTemp.SortSettingIDColumn) = value
            End Set
        End Property
        Public Function IsSortSettingIDNull() As Boolean
            Return Me.IsNull(Me.tabletblSortSettingsTemp.SortSettingIDColumn)
        End Function
        Public Sub SetSortSettingIDNull()
            Me(Me.tabletblSortSettingsTemp.SortSettingIDColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property TableName() As String
            Get
                If Me.IsTableNameNull Then
                    Return String.Empty
                End If
                Return CType(Me(Me.tabletblSortSettingsTemp.TableNameColumn),String)
            End Get
            Set
                Me(Me.tabletblSortSettingsTemp.TableNameColumn) = value
            End Set
        End Property
        Public Function IsTableNameNull() As Boolean
            Return Me.IsNull(Me.tabletblSortSettingsTemp.TableNameColumn)
        End Function
        Public Sub SetTableNameNull()
            Me(Me.tabletblSortSettingsTemp.TableNameColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property FieldName() As String
            Get
                If Me.IsFieldNameNull Then
                    Return String.Empty
                End If
                Return CType(Me(Me.tabletblSortSettingsTemp.FieldNameColumn),String)
            End Get
            Set
                Me(Me.tabletblSortSettingsTemp.FieldNameColumn) = value
            End Set
        End Property
        Public Function IsFieldNameNull() As Boolean
            Return Me.IsNull(Me.tabletblSortSettingsTemp.FieldNameColumn)
        End Function
        Public Sub SetFieldNameNull()
            Me(Me.tabletblSortSettingsTemp.FieldNameColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property SortOrder() As String
            Get
                If Me.IsSortOrderNull Then
                    Return String.Empty
                End If
                Return CType(Me(Me.tabletblSortSettingsTemp.SortOrderColumn),String)
            End Get
            Set
                Me(Me.tabletblSortSettingsTemp.SortOrderColumn) = value
            End Set
        End Property
        Public Function IsSortOrderNull() As Boolean
            Return Me.IsNull(Me.tabletblSortSettingsTemp.SortOrderColumn)
        End Function
        Public Sub SetSortOrderNull()
            Me(Me.tabletblSortSettingsTemp.SortOrderColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property Description() As String
            Get
                If Me.IsDescriptionNull Then
                    Return String.Empty
                End If
                Return CType(Me(Me.tabletblSortSettingsTemp.DescriptionColumn),String)
            End Get
            Set
                Me(Me.tabletblSortSettingsTemp.DescriptionColumn) = value
            End Set
        End Property
        Public Function IsDescriptionNull() As Boolean
            Return Me.IsNull(Me.tabletblSortSettingsTemp.DescriptionColumn)
        End Function
        Public Sub SetDescriptionNull()
            Me(Me.tabletblSortSettingsTemp.DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    Public Delegate Sub tblSortSettingsTempRowChangeEventHandler(ByVal sender As Object, ByVal e As tblSortSettingsTempRowChangeEvent)
    Public Class tblSortSettingsTempRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblSortSettingsTempRow
        Private eventAction As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As tblSortSettingsTempRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblSortSettingsTempRow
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
    Partial Public Class tblTypeOfBusinessDataTable
        Public Sub New()
            MyBase.New
            Me.TableName = "tblTypeOfBusiness"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        Public ReadOnly Property TypeOfBusinessIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTypeOfBusinessID
            End Get
        End Property
        Public ReadOnly Property TypeOfBusinessDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTypeOfBusinessDesc
            End Get
        End Property
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblTypeOfBusinessRow
            Get
                Return CType(Me.Rows(index),tblTypeOfBusinessRow)
            End Get
        End Property
        Public Event tblTypeOfBusinessRowChanging As tblTypeOfBusinessRowChangeEventHandler
        Public Event tblTypeOfBusinessRowChanged As tblTypeOfBusinessRowChangeEventHandler
    End Class
    Partial Public Class tblTypeOfBusinessRow
        Inherits Global.System.Data.DataRow
        Private tabletblTypeOfBusiness As tblTypeOfBusinessDataTable
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblTypeOfBusiness = CType(Me.Table,tblTypeOfBusinessDataTable)
        End Sub
        Public Property TypeOfBusinessID() As Integer
            Get
                Try
                    Return CType(Me(Me.tabletblTypeOfBusiness.TypeOfBusinessIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TypeOfBusinessID' in table 'tblTypeOfBusiness' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTypeOfBusiness.TypeOfBusinessIDColumn) = value
            End Set
        End Property
        Public Function IsTypeOfBusinessIDNull() As Boolean
            Return Me.IsNull(Me.tabletblTypeOfBusiness.TypeOfBusinessIDColumn)
        End Function
        Public Sub SetTypeOfBusinessIDNull()
            Me(Me.tabletblTypeOfBusiness.TypeOfBusinessIDColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property TypeOfBusinessDesc() As String
            Get
                If Me.IsTypeOfBusinessDescNull Then
                    Return String.Empty
                End If
                Return CType(Me(Me.tabletblTypeOfBusiness.TypeOfBusinessDescColumn),String)
            End Get
            Set
                Me(Me.tabletblTypeOfBusiness.TypeOfBusinessDescColumn) = value
            End Set
        End Property
        Public Function IsTypeOfBusinessDescNull() As Boolean
            Return Me.IsNull(Me.tabletblTypeOfBusiness.TypeOfBusinessDescColumn)
        End Function
        Public Sub SetTypeOfBusinessDescNull()
            Me(Me.tabletblTypeOfBusiness.TypeOfBusinessDescColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    Public Delegate Sub tblTypeOfBusinessRowChangeEventHandler(ByVal sender As Object, ByVal e As tblTypeOfBusinessRowChangeEvent)
    Public Class tblTypeOfBusinessRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblTypeOfBusinessRow
        Private eventAction As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As tblTypeOfBusinessRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblTypeOfBusinessRow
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
End Class
Partial Public Class dsClientData
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
End Class
