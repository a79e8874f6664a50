Partial Public Class dsImport
    Partial Public Class F4806XImportLayoutDataTable
        Private columnTypeOfWithholding As Global.System.Data.DataColumn
        Private columnTypeOfBusiness As Global.System.Data.DataColumn
        Private columnSocialSecurityNo As Global.System.Data.DataColumn
        Private columnPayeeCode As Global.System.Data.DataColumn
        Private columnName As Global.System.Data.DataColumn
        Private columnPayeeAddress1 As Global.System.Data.DataColumn
        Private columnPayeeAddress2 As Global.System.Data.DataColumn
        Private columnPayeeCity As Global.System.Data.DataColumn
        Private columnPayeeState As Global.System.Data.DataColumn
        Private columnPayeeZipCode As Global.System.Data.DataColumn
        Private columnBankAccountNumber As Global.System.Data.DataColumn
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
        Private columnF4806Line8 As Global.System.Data.DataColumn
        Private columnF4806Line9 As Global.System.Data.DataColumn
        Public Sub New()
            MyBase.New
            Me.TableName = "F4806XImportLayout"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        Public ReadOnly Property TypeOfWithholdingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTypeOfWithholding
            End Get
        End Property
        Public ReadOnly Property TypeOfBusinessColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTypeOfBusiness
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
        Public ReadOnly Property PayeeZipCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayeeZipCode
            End Get
        End Property
        Public ReadOnly Property BankAccountNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBankAccountNumber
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
        Public ReadOnly Property F4806Line8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806Line8
            End Get
        End Property
        Public ReadOnly Property F4806Line9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806Line9
            End Get
        End Property
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As F4806XImportLayoutRow
            Get
                Return CType(Me.Rows(index),F4806XImportLayoutRow)
            End Get
        End Property
        Public Event F4806XImportLayoutRowChanging As F4806XImportLayoutRowChangeEventHandler
        Public Event F4806XImportLayoutRowChanged As F4806XImportLayoutRowChangeEventHandler
        Public Event F4806XImportLayoutRowDeleting As F4806XImportLayoutRowChangeEventHandler
        Public Event F4806XImportLayoutRowDeleted As F4806XImportLayoutRowChangeEventHandler
        Public Overloads Sub AddF4806XImportLayoutRow(ByVal row As F4806XImportLayoutRow)
            Me.Rows.Add(row)
        End Sub
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As F4806XImportLayoutDataTable = CType(MyBase.Clone,F4806XImportLayoutDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New F4806XImportLayoutDataTable()
        End Function
        Friend Sub InitVars()
            Me.columnTypeOfWithholding = MyBase.Columns("TypeOfWithholding")
            Me.columnTypeOfBusiness = MyBase.Columns("TypeOfBusiness")
            Me.columnSocialSecurityNo = MyBase.Columns("SocialSecurityNo")
            Me.columnPayeeCode = MyBase.Columns("PayeeCode")
            Me.columnName = MyBase.Columns("Name")
            Me.columnPayeeAddress1 = MyBase.Columns("PayeeAddress1")
            Me.columnPayeeAddress2 = MyBase.Columns("PayeeAddress2")
            Me.columnPayeeCity = MyBase.Columns("PayeeCity")
            Me.columnPayeeState = MyBase.Columns("PayeeState")
            Me.columnPayeeZipCode = MyBase.Columns("PayeeZipCode")
            Me.columnBankAccountNumber = MyBase.Columns("BankAccountNumber")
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
            Me.columnF4806Paid11 = MyBase.Columns("F4806Paid11")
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
            Me.columnF4806With11 = MyBase.Columns("F4806With11")
            Me.columnF4806Line8 = MyBase.Columns("F4806Line8")
            Me.columnF4806Line9 = MyBase.Columns("F4806Line9")
        End Sub
    End Class
    Partial Public Class F4806XImportLayoutRow
        Public Function IsTypeOfWithholdingNull() As Boolean
            Return Me.IsNull(Me.tableF4806XImportLayout.TypeOfWithholdingColumn)
        End Function
        Public Sub SetTypeOfWithholdingNull()
            Me(Me.tableF4806XImportLayout.TypeOfWithholdingColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsTypeOfBusinessNull() As Boolean
            Return Me.IsNull(Me.tableF4806XImportLayout.TypeOfBusinessColumn)
        End Function
        Public Sub SetTypeOfBusinessNull()
            Me(Me.tableF4806XImportLayout.TypeOfBusinessColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsSocialSecurityNoNull() As Boolean
            Return Me.IsNull(Me.tableF4806XImportLayout.SocialSecurityNoColumn)
        End Function
        Public Sub SetSocialSecurityNoNull()
            Me(Me.tableF4806XImportLayout.SocialSecurityNoColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsPayeeCodeNull() As Boolean
            Return Me.IsNull(Me.tableF4806XImportLayout.PayeeCodeColumn)
        End Function
        Public Sub SetPayeeCodeNull()
            Me(Me.tableF4806XImportLayout.PayeeCodeColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsNameNull() As Boolean
            Return Me.IsNull(Me.tableF4806XImportLayout.NameColumn)
        End Function
        Public Sub SetNameNull()
            Me(Me.tableF4806XImportLayout.NameColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property PayeeAddress1() As String
            Get
                If Me.IsPayeeAddress1Null Then
                    Return String.Empty
                End If
                Return CType(Me(Me.tableF4806XImportLayout.PayeeAddress1Column),String)
            End Get
            Set
                Me(Me.tableF4806XImportLayout.PayeeAddress1Column) = value
            End Set
        End Property
        Public Function IsPayeeAddress1Null() As Boolean
            Return Me.IsNull(Me.tableF4806XImportLayout.PayeeAddress1Column)
        End Function
        Public Sub SetPayeeAddress1Null()
            Me(Me.tableF4806XImportLayout.PayeeAddress1Column) = Global.System.Convert.DBNull
        End Sub
        Public Property PayeeAddress2() As String
            Get
                If Me.IsPayeeAddress2Null Then
                    Return String.Empty
                End If
                Return CType(Me(Me.tableF4806XImportLayout.PayeeAddress2Column),String)
            End Get
            Set
                Me(Me.tableF4806XImportLayout.PayeeAddress2Column) = value
            End Set
        End Property
        Public Function IsPayeeAddress2Null() As Boolean
            Return Me.IsNull(Me.tableF4806XImportLayout.PayeeAddress2Column)
        End Function
        Public Sub SetPayeeAddress2Null()
            Me(Me.tableF4806XImportLayout.PayeeAddress2Column) = Global.System.Convert.DBNull
        End Sub
        Public Property PayeeCity() As String
            Get
                If Me.IsPayeeCityNull Then
                    Return String.Empty
                End If
                Return CType(Me(Me.tableF4806XImportLayout.PayeeCityColumn),String)
            End Get
            Set
                Me(Me.tableF4806XImportLayout.PayeeCityColumn) = value
            End Set
        End Property
        Public Function IsPayeeCityNull() As Boolean
            Return Me.IsNull(Me.tableF4806XImportLayout.PayeeCityColumn)
        End Function
        Public Sub SetPayeeCityNull()
            Me(Me.tableF4806XImportLayout.PayeeCityColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property PayeeState() As String
            Get
                If Me.IsPayeeStateNull Then
                    Return String.Empty
                End If
                Return CType(Me(Me.tableF4806XImportLayout.PayeeStateColumn),String)
            End Get
            Set
                Me(Me.tableF4806XImportLayout.PayeeStateColumn) = value
            End Set
        End Property
        Public Function IsPayeeStateNull() As Boolean
            Return Me.IsNull(Me.tableF4806XImportLayout.PayeeStateColumn)
        End Function
        Public Sub SetPayeeStateNull()
            Me(Me.tableF4806XImportLayout.PayeeStateColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property PayeeZipCode() As String
            Get
                If Me.IsPayeeZipCodeNull Then
                    Return String.Empty
                End If
                Return CType(Me(Me.tableF4806XImportLayout.PayeeZipCodeColumn),String)
            End Get
            Set
                Me(Me.tableF4806XImportLayout.PayeeZipCodeColumn) = value
            End Set
        End Property
        Public Function IsPayeeZipCodeNull() As Boolean
            Return Me.IsNull(Me.tableF4806XImportLayout.PayeeZipCodeColumn)
        End Function
        Public Sub SetPayeeZipCodeNull()
            Me(Me.tableF4806XImportLayout.PayeeZipCodeColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property BankAccountNumber() As String
            Get
                If Me.IsBankAccountNumberNull Then
                    Return String.Empty
                End If
                Return CType(Me(Me.tableF4806XImportLayout.BankAccountNumberColumn),String)
            End Get
            Set
                Me(Me.tableF4806XImportLayout.BankAccountNumberColumn) = value
            End Set
        End Property
        Public Function IsBankAccountNumberNull() As Boolean
            Return Me.IsNull(Me.tableF4806XImportLayout.BankAccountNumberColumn)
        End Function
        Public Sub SetBankAccountNumberNull()
            Me(Me.tableF4806XImportLayout.BankAccountNumberColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property F4806Paid01() As String
            Get
                If Me.IsF4806Paid01Null Then
                    Return String.Empty
                End If
                Return CType(Me(Me.tableF4806XImportLayout.F4806Paid01Column),String)
            End Get
            Set
                Me(Me.tableF4806XImportLayout.F4806Paid01Column) = value
            End Set
        End Property
        Public Function IsF4806Paid01Null() As Boolean
            Return Me.IsNull(Me.tableF4806XImportLayout.F4806Paid01Column)
        End Function
        Public Sub SetF4806Paid01Null()
            Me(Me.tableF4806XImportLayout.F4806Paid01Column) = Global.System.Convert.DBNull
        End Sub
        Public Property F4806Paid02() As String
            Get
                If Me.IsF4806Paid02Null Then
                    Return String.Empty
                End If
                Return CType(Me(Me.tableF4806XImportLayout.F4806Paid02Column),String)
            End Get
            Set
                Me(Me.tableF4806XImportLayout.F4806Paid02Column) = value
            End Set
        End Property
        Public Function IsF4806Paid02Null() As Boolean
            Return Me.IsNull(Me.tableF4806XImportLayout.F4806Paid02Column)
        End Function
        Public Sub SetF4806Paid02Null()
            Me(Me.tableF4806XImportLayout.F4806Paid02Column) = Global.System.Convert.DBNull
        End Sub
        Public Property F4806Paid03() As String
            Get
                If Me.IsF4806Paid03Null Then
                    Return String.Empty
                End If
                Return CType(Me(Me.tableF4806XImportLayout.F4806Paid03Column),String)
            End Get
            Set
                Me(Me.tableF4806XImportLayout.F4806Paid03Column) = value
            End Set
        End Property
        Public Function IsF4806Paid03Null() As Boolean
            Return Me.IsNull(Me.tableF4806XImportLayout.F4806Paid03Column)
        End Function
        Public Sub SetF4806Paid03Null()
            Me(Me.tableF4806XImportLayout.F4806Paid03Column) = Global.System.Convert.DBNull
        End Sub
        Public Property F4806Paid04() As String
            Get
                If Me.IsF4806Paid04Null Then
                    Return String.Empty
                End If
                Return CType(Me(Me.tableF4806XImportLayout.F4806Paid04Column),String)
            End Get
            Set
                Me(Me.tableF4806XImportLayout.F4806Paid04Column) = value
            End Set
        End Property
        Public Function IsF4806Paid04Null() As Boolean
            Return Me.IsNull(Me.tableF4806XImportLayout.F4806Paid04Column)
        End Function
        Public Sub SetF4806Paid04Null()
            Me(Me.tableF4806XImportLayout.F4806Paid04Column) = Global.System.Convert.DBNull
        End Sub
        Public Property F4806Paid05() As String
            Get
                If Me.IsF4806Paid05Null Then
                    Return String.Empty
                End If
                Return CType(Me(Me.tableF4806XImportLayout.F4806Paid05Column),String)
            End Get
            Set
                Me(Me.tableF4806XImportLayout.F4806Paid05Column) = value
            End Set
        End Property
        Public Function IsF4806Paid05Null() As Boolean
            Return Me.IsNull(Me.tableF4806XImportLayout.F4806Paid05Column)
        End Function
        Public Sub SetF4806Paid05Null()
            Me(Me.tableF4806XImportLayout.F4806Paid05Column) = Global.System.Convert.DBNull
        End Sub
        Public Property F4806Paid06() As String
            Get
                If Me.IsF4806Paid06Null Then
                    Return String.Empty
                End If
                Return CType(Me(Me.tableF4806XImportLayout.F4806Paid06Column),String)
            End Get
            Set
                Me(Me.tableF4806XImportLayout.F4806Paid06Column) = value
            End Set
        End Property
        Public Function IsF4806Paid06Null() As Boolean
            Return Me.IsNull(Me.tableF4806XImportLayout.F4806Paid06Column)
        End Function
        Public Sub SetF4806Paid06Null()
            Me(Me.tableF4806XImportLayout.F4806Paid06Column) = Global.System.Convert.DBNull
        End Sub
        Public Property F4806Paid07() As String
            Get
                If Me.IsF4806Paid07Null Then
                    Return String.Empty
                End If
                Return CType(Me(Me.tableF4806XImportLayout.F4806Paid07Column),String)
            End Get
            Set
                Me(Me.tableF4806XImportLayout.F4806Paid07Column) = value
            End Set
        End Property
        Public Function IsF4806Paid07Null() As Boolean
            Return Me.IsNull(Me.tableF4806XImportLayout.F4806Paid07Column)
        End Function
        Public Sub SetF4806Paid07Null()
            Me(Me.tableF4806XImportLayout.F4806Paid07Column) = Global.System.Convert.DBNull
        End Sub
        Public Property F4806Paid08() As String
            Get
                If Me.IsF4806Paid08Null Then
                    Return String.Empty
                End If
                Return CType(Me(Me.tableF4806XImportLayout.F4806Paid08Column),String)
            End Get
            Set
                Me(Me.tableF4806XImportLayout.F4806Paid08Column) = value
            End Set
        End Property
        Public Function IsF4806Paid08Null() As Boolean
            Return Me.IsNull(Me.tableF4806XImportLayout.F4806Paid08Column)
        End Function
        Public Sub SetF4806Paid08Null()
            Me(Me.tableF4806XImportLayout.F4806Paid08Column) = Global.System.Convert.DBNull
        End Sub
        Public Property F4806Paid09() As String
            Get
                If Me.IsF4806Paid09Null Then
                    Return String.Empty
                End If
                Return CType(Me(Me.tableF4806XImportLayout.F4806Paid09Column),String)
            End Get
            Set
                Me(Me.tableF4806XImportLayout.F4806Paid09Column) = value
            End Set
        End Property
        Public Function IsF4806Paid09Null() As Boolean
            Return Me.IsNull(Me.tableF4806XImportLayout.F4806Paid09Column)
        End Function
        Public Sub SetF4806Paid09Null()
            Me(Me.tableF4806XImportLayout.F4806Paid09Column) = Global.System.Convert.DBNull
        End Sub
        Public Property F4806Paid10() As String
            Get
                If Me.IsF4806Paid10Null Then
                    Return String.Empty
                End If
                Return CType(Me(Me.tableF4806XImportLayout.F4806Paid10Column),String)
            End Get
            Set
                Me(Me.tableF4806XImportLayout.F4806Paid10Column) = value
            End Set
        End Property
        Public Function IsF4806Paid10Null() As Boolean
            Return Me.IsNull(Me.tableF4806XImportLayout.F4806Paid10Column)
        End Function
        Public Property F4806Paid11() As String
            Get
                If Me.IsF4806Paid11Null Then
                    Return String.Empty
                End If
                Return CType(Me(Me.tableF4806XImportLayout.F4806Paid11Column),String)
            End Get
            Set
                Me(Me.tableF4806XImportLayout.F4806Paid11Column) = value
            End Set
        End Property
        Public Property F4806With01() As String
            Get
                If Me.IsF4806With01Null Then
                    Return String.Empty
                End If
                Return CType(Me(Me.tableF4806XImportLayout.F4806With01Column),String)
            End Get
            Set
                Me(Me.tableF4806XImportLayout.F4806With01Column) = value
            End Set
        End Property
        Public Property F4806With02() As String
            Get
                If Me.IsF4806With02Null Then
                    Return String.Empty
                End If
                Return CType(Me(Me.tableF4806XImportLayout.F4806With02Column),String)
            End Get
            Set
                Me(Me.tableF4806XImportLayout.F4806With02Column) = value
            End Set
        End Property
        Public Property F4806With03() As String
            Get
                If Me.IsF4806With03Null Then
                    Return String.Empty
                End If
                Return CType(Me(Me.tableF4806XImportLayout.F4806With03Column),String)
            End Get
            Set
                Me(Me.tableF4806XImportLayout.F4806With03Column) = value
            End Set
        End Property
        Public Property F4806With04() As String
            Get
                If Me.IsF4806With04Null Then
                    Return String.Empty
                End If
                Return CType(Me(Me.tableF4806XImportLayout.F4806With04Column),String)
            End Get
            Set
                Me(Me.tableF4806XImportLayout.F4806With04Column) = value
            End Set
        End Property
        Public Property F4806With05() As String
            Get
                If Me.IsF4806With05Null Then
                    Return String.Empty
                End If
                Return CType(Me(Me.tableF4806XImportLayout.F4806With05Column),String)
            End Get
            Set
                Me(Me.tableF4806XImportLayout.F4806With05Column) = value
            End Set
        End Property
        Public Property F4806With06() As String
            Get
                If Me.IsF4806With06Null Then
                    Return String.Empty
                End If
                Return CType(Me(Me.tableF4806XImportLayout.F4806With06Column),String)
            End Get
            Set
                Me(Me.tableF4806XImportLayout.F4806With06Column) = value
            End Set
        End Property
        Public Property F4806With07() As String
            Get
                If Me.IsF4806With07Null Then
                    Return String.Empty
                End If
                Return CType(Me(Me.tableF4806XImportLayout.F4806With07Column),String)
            End Get
            Set
                Me(Me.tableF4806XImportLayout.F4806With07Column) = value
            End Set
        End Property
        Public Property F4806With08() As String
            Get
                If Me.IsF4806With08Null Then
                    Return String.Empty
                End If
                Return CType(Me(Me.tableF4806XImportLayout.F4806With08Column),String)
            End Get
            Set
                Me(Me.tableF4806XImportLayout.F4806With08Column) = value
            End Set
        End Property
        Public Property F4806With09() As String
            Get
                If Me.IsF4806With09Null Then
                    Return String.Empty
                End If
                Return CType(Me(Me.tableF4806XImportLayout.F4806With09Column),String)
            End Get
            Set
                Me(Me.tableF4806XImportLayout.F4806With09Column) = value
            End Set
        End Property
        Public Property F4806With10() As String
            Get
                If Me.IsF4806With10Null Then
                    Return String.Empty
                End If
                Return CType(Me(Me.tableF4806XImportLayout.F4806With10Column),String)
            End Get
            Set
                Me(Me.tableF4806XImportLayout.F4806With10Column) = value
            End Set
        End Property
        Public Property F4806With11() As String
            Get
                If Me.IsF4806With11Null Then
                    Return String.Empty
                End If
                Return CType(Me(Me.tableF4806XImportLayout.F4806With11Column),String)
            End Get
            Set
                Me(Me.tableF4806XImportLayout.F4806With11Column) = value
            End Set
        End Property
        Public Property F4806Line8() As String
            Get
                If Me.IsF4806Line8Null Then
                    Return String.Empty
                End If
                Return CType(Me(Me.tableF4806XImportLayout.F4806Line8Column),String)
            End Get
            Set
                Me(Me.tableF4806XImportLayout.F4806Line8Column) = value
            End Set
        End Property
        Public Property F4806Line9() As String
            Get
                If Me.IsF4806Line9Null Then
                    Return String.Empty
                End If
                Return CType(Me(Me.tableF4806XImportLayout.F4806Line9Column),String)
            End Get
            Set
                Me(Me.tableF4806XImportLayout.F4806Line9Column) = value
            End Set
        End Property
    End Class
    Public Delegate Sub F4806XImportLayoutRowChangeEventHandler(ByVal sender As Object, ByVal e As F4806XImportLayoutRowChangeEvent)
    Public Class F4806XImportLayoutRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As F4806XImportLayoutRow
        Private eventAction As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As F4806XImportLayoutRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As F4806XImportLayoutRow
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
    Partial Public Class tblImportErrorDataTable
    End Class
    Partial Public Class tblImportErrorRow
        Public Sub SetF4806Paid01FlagNull()
            Me(Me.tabletblImportError.F4806Paid01FlagColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806With10FlagNull() As Boolean
            Return Me.IsNull(Me.tabletblImportError.F4806With10FlagColumn)
        End Function
        Public Sub SetF4806With10FlagNull()
            Me(Me.tabletblImportError.F4806With10FlagColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806With09FlagNull() As Boolean
            Return Me.IsNull(Me.tabletblImportError.F4806With09FlagColumn)
        End Function
        Public Sub SetF4806With09FlagNull()
            Me(Me.tabletblImportError.F4806With09FlagColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806With08FlagNull() As Boolean
            Return Me.IsNull(Me.tabletblImportError.F4806With08FlagColumn)
        End Function
        Public Sub SetF4806With08FlagNull()
            Me(Me.tabletblImportError.F4806With08FlagColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806With07FlagNull() As Boolean
            Return Me.IsNull(Me.tabletblImportError.F4806With07FlagColumn)
        End Function
        Public Sub SetF4806With07FlagNull()
            Me(Me.tabletblImportError.F4806With07FlagColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806With06FlagNull() As Boolean
            Return Me.IsNull(Me.tabletblImportError.F4806With06FlagColumn)
        End Function
        Public Sub SetF4806With06FlagNull()
            Me(Me.tabletblImportError.F4806With06FlagColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806With05FlagNull() As Boolean
            Return Me.IsNull(Me.tabletblImportError.F4806With05FlagColumn)
        End Function
        Public Sub SetF4806With05FlagNull()
            Me(Me.tabletblImportError.F4806With05FlagColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806With04FlagNull() As Boolean
            Return Me.IsNull(Me.tabletblImportError.F4806With04FlagColumn)
        End Function
        Public Sub SetF4806With04FlagNull()
            Me(Me.tabletblImportError.F4806With04FlagColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806With03FlagNull() As Boolean
            Return Me.IsNull(Me.tabletblImportError.F4806With03FlagColumn)
        End Function
        Public Sub SetF4806With03FlagNull()
            Me(Me.tabletblImportError.F4806With03FlagColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806With02FlagNull() As Boolean
            Return Me.IsNull(Me.tabletblImportError.F4806With02FlagColumn)
        End Function
        Public Sub SetF4806With02FlagNull()
            Me(Me.tabletblImportError.F4806With02FlagColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806With01FlagNull() As Boolean
            Return Me.IsNull(Me.tabletblImportError.F4806With01FlagColumn)
        End Function
        Public Sub SetF4806With01FlagNull()
            Me(Me.tabletblImportError.F4806With01FlagColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806Paid10FlagNull() As Boolean
            Return Me.IsNull(Me.tabletblImportError.F4806Paid10FlagColumn)
        End Function
        Public Sub SetF4806Paid10FlagNull()
            Me(Me.tabletblImportError.F4806Paid10FlagColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806Paid09FlagNull() As Boolean
            Return Me.IsNull(Me.tabletblImportError.F4806Paid09FlagColumn)
        End Function
        Public Sub SetF4806Paid09FlagNull()
            Me(Me.tabletblImportError.F4806Paid09FlagColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806Paid08FlagNull() As Boolean
            Return Me.IsNull(Me.tabletblImportError.F4806Paid08FlagColumn)
        End Function
        Public Sub SetF4806Paid08FlagNull()
            Me(Me.tabletblImportError.F4806Paid08FlagColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806Paid07FlagNull() As Boolean
            Return Me.IsNull(Me.tabletblImportError.F4806Paid07FlagColumn)
        End Function
        Public Sub SetF4806Paid07FlagNull()
            Me(Me.tabletblImportError.F4806Paid07FlagColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsLineNumberNull() As Boolean
            Return Me.IsNull(Me.tabletblImportError.LineNumberColumn)
        End Function
        Public Sub SetLineNumberNull()
            Me(Me.tabletblImportError.LineNumberColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsSocialSecurityNoNull() As Boolean
            Return Me.IsNull(Me.tabletblImportError.SocialSecurityNoColumn)
        End Function
        Public Sub SetSocialSecurityNoNull()
            Me(Me.tabletblImportError.SocialSecurityNoColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsAmountsFlagNull() As Boolean
            Return Me.IsNull(Me.tabletblImportError.AmountsFlagColumn)
        End Function
        Public Sub SetAmountsFlagNull()
            Me(Me.tabletblImportError.AmountsFlagColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsDuplicateFlagNull() As Boolean
            Return Me.IsNull(Me.tabletblImportError.DuplicateFlagColumn)
        End Function
        Public Sub SetDuplicateFlagNull()
            Me(Me.tabletblImportError.DuplicateFlagColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsCompanyInformationFlagNull() As Boolean
            Return Me.IsNull(Me.tabletblImportError.CompanyInformationFlagColumn)
        End Function
        Public Sub SetCompanyInformationFlagNull()
            Me(Me.tabletblImportError.CompanyInformationFlagColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsAmendedDateFlagNull() As Boolean
            Return Me.IsNull(Me.tabletblImportError.AmendedDateFlagColumn)
        End Function
        Public Sub SetAmendedDateFlagNull()
            Me(Me.tabletblImportError.AmendedDateFlagColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806Line8AFlagNull() As Boolean
            Return Me.IsNull(Me.tabletblImportError.F4806Line8AFlagColumn)
        End Function
        Public Sub SetF4806Line8AFlagNull()
            Me(Me.tabletblImportError.F4806Line8AFlagColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806Line8BFlagNull() As Boolean
            Return Me.IsNull(Me.tabletblImportError.F4806Line8BFlagColumn)
        End Function
        Public Sub SetF4806Line8BFlagNull()
            Me(Me.tabletblImportError.F4806Line8BFlagColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806Line8CFlagNull() As Boolean
            Return Me.IsNull(Me.tabletblImportError.F4806Line8CFlagColumn)
        End Function
        Public Sub SetF4806Line8CFlagNull()
            Me(Me.tabletblImportError.F4806Line8CFlagColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806Line8DFlagNull() As Boolean
            Return Me.IsNull(Me.tabletblImportError.F4806Line8DFlagColumn)
        End Function
        Public Sub SetF4806Line8DFlagNull()
            Me(Me.tabletblImportError.F4806Line8DFlagColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806Line9AFlagNull() As Boolean
            Return Me.IsNull(Me.tabletblImportError.F4806Line9AFlagColumn)
        End Function
        Public Sub SetF4806Line9AFlagNull()
            Me(Me.tabletblImportError.F4806Line9AFlagColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806Line9BFlagNull() As Boolean
            Return Me.IsNull(Me.tabletblImportError.F4806Line9BFlagColumn)
        End Function
        Public Sub SetF4806Line9BFlagNull()
            Me(Me.tabletblImportError.F4806Line9BFlagColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806Line9CFlagNull() As Boolean
            Return Me.IsNull(Me.tabletblImportError.F4806Line9CFlagColumn)
        End Function
        Public Sub SetF4806Line9CFlagNull()
            Me(Me.tabletblImportError.F4806Line9CFlagColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806Line9DFlagNull() As Boolean
            Return Me.IsNull(Me.tabletblImportError.F4806Line9DFlagColumn)
        End Function
        Public Sub SetF4806Line9DFlagNull()
            Me(Me.tabletblImportError.F4806Line9DFlagColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806Paid11FlagNull() As Boolean
            Return Me.IsNull(Me.tabletblImportError.F4806Paid11FlagColumn)
        End Function
        Public Sub SetF4806Paid11FlagNull()
            Me(Me.tabletblImportError.F4806Paid11FlagColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsF4806With11FlagNull() As Boolean
            Return Me.IsNull(Me.tabletblImportError.F4806With11FlagColumn)
        End Function
        Public Sub SetF4806With11FlagNull()
            Me(Me.tabletblImportError.F4806With11FlagColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    Public Delegate Sub tblImportErrorRowChangeEventHandler(ByVal sender As Object, ByVal e As tblImportErrorRowChangeEvent)
    Public Class tblImportErrorRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblImportErrorRow
        Private eventAction As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As tblImportErrorRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblImportErrorRow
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
    Partial Public Class tblImportLogDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblImportLogRow)
        Private columnImportID As Global.System.Data.DataColumn
        Private columnImportType As Global.System.Data.DataColumn
        Private columnImportCount As Global.System.Data.DataColumn
        Private columnImportDateTime As Global.System.Data.DataColumn
        Public Overloads Function AddtblImportLogRow(ByVal ImportID As Integer, ByVal ImportType As String, ByVal ImportCount As Integer, ByVal ImportDateTime As Date) As tblImportLogRow
            Dim row As tblImportLogRow = CType(Me.NewRow,tblImportLogRow)
            row.ItemArray = New Object() {ImportID, ImportType, ImportCount, ImportDateTime}
            Me.Rows.Add(row)
            Return row
        End Function
        Public Sub New()
            MyBase.New
            Me.TableName = "tblImportLog"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        Public ReadOnly Property ImportIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImportID
            End Get
        End Property
        Public ReadOnly Property ImportTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImportType
            End Get
        End Property
        Public ReadOnly Property ImportCountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImportCount
            End Get
        End Property
        Public ReadOnly Property ImportDateTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImportDateTime
            End Get
        End Property
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblImportLogRow
            Get
                Return CType(Me.Rows(index),tblImportLogRow)
            End Get
        End Property
        Public Event tblImportLogRowChanging As tblImportLogRowChangeEventHandler
        Public Event tblImportLogRowChanged As tblImportLogRowChangeEventHandler
        Public Event tblImportLogRowDeleting As tblImportLogRowChangeEventHandler
        Public Event tblImportLogRowDeleted As tblImportLogRowChangeEventHandler
        Public Overloads Sub AddtblImportLogRow(ByVal row As tblImportLogRow)
            Me.Rows.Add(row)
        End Sub
        Public Sub RemovetblImportLogRow(ByVal row As tblImportLogRow)
            Me.Rows.Remove(row)
        End Sub
        Public Function NewtblImportLogRow() As tblImportLogRow
            Return CType(Me.NewRow,tblImportLogRow)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblImportLogRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblImportLogRow)
        End Function
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblImportLogDataTable = CType(MyBase.Clone,tblImportLogDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblImportLogDataTable()
        End Function
        Friend Sub InitVars()
            Me.columnImportID = MyBase.Columns("ImportID")
            Me.columnImportType = MyBase.Columns("ImportType")
            Me.columnImportCount = MyBase.Columns("ImportCount")
            Me.columnImportDateTime = MyBase.Columns("ImportDateTime")
        End Sub
        Private Sub InitClass()
            Me.columnImportID = New Global.System.Data.DataColumn("ImportID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImportID)
            Me.columnImportType = New Global.System.Data.DataColumn("ImportType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImportType)
            Me.columnImportCount = New Global.System.Data.DataColumn("ImportCount", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImportCount)
            Me.columnImportDateTime = New Global.System.Data.DataColumn("ImportDateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImportDateTime)
            Me.columnImportID.AutoIncrement = true
            Me.columnImportID.AutoIncrementSeed = -1
            Me.columnImportID.AutoIncrementStep = -1
            Me.columnImportID.AllowDBNull = false
            Me.columnImportID.Unique = true
        End Sub
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblImportLogRowChanged(Me, New tblImportLogRowChangeEvent(CType(e.Row,tblImportLogRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblImportLogRowChanging(Me, New tblImportLogRowChangeEvent(CType(e.Row,tblImportLogRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblImportLogRowDeleted(Me, New tblImportLogRowChangeEvent(CType(e.Row,tblImportLogRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblImportLogRowDeleting(Me, New tblImportLogRowChangeEvent(CType(e.Row,tblImportLogRow), e.Action))
        End Sub
    End Class
    Partial Public Class tblImportLogRow
        Public Function IsImportIDNull() As Boolean
            Return Me.IsNull(Me.tabletblImportLog.ImportIDColumn)
        End Function
        Public Sub SetImportIDNull()
            Me(Me.tabletblImportLog.ImportIDColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    Public Delegate Sub tblImportLogRowChangeEventHandler(ByVal sender As Object, ByVal e As tblImportLogRowChangeEvent)
    Public Class tblImportLogRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As tblImportLogRow
        Private eventAction As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As tblImportLogRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As tblImportLogRow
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
