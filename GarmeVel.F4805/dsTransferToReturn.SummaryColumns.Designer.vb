Option Strict Off
Option Explicit On

' The summary tables' column plumbing and typed row members the designer pieces lack.
Partial Public Class dsTransferToReturn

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
        Public Event tblSummaryRowChanging As tblSummaryRowChangeEventHandler
        Public Event tblSummaryRowChanged As tblSummaryRowChangeEventHandler
        Public Event tblSummaryRowDeleting As tblSummaryRowChangeEventHandler
        Public Event tblSummaryRowDeleted As tblSummaryRowChangeEventHandler
        Public Sub New()
            MyBase.New()
            Me.TableName = "tblSummary"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub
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
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Default Public ReadOnly Property Item(ByVal index As Integer) As tblSummaryRow
            Get
                Return CType(Me.Rows(index), tblSummaryRow)
            End Get
        End Property
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblSummaryDataTable = CType(MyBase.Clone, tblSummaryDataTable)
            cln.InitVars()
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblSummaryDataTable()
        End Function
    End Class

    Partial Public Class tblSummaryRow
        Public Function IsFormsCountNull() As Boolean
            Return Me.IsNull(Me.tabletblSummary.FormsCountColumn)
        End Function
        Public Function IsF4806Paid11Null() As Boolean
            Return Me.IsNull(Me.tabletblSummary.F4806Paid11Column)
        End Function
        Public Function IsF4806With11Null() As Boolean
            Return Me.IsNull(Me.tabletblSummary.F4806With11Column)
        End Function
    End Class

    Partial Public Class tblSummary7DDataTable
        Public Sub New()
            MyBase.New()
            Me.TableName = "tblSummary7D"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub
        Public ReadOnly Property FormCountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFormCount
            End Get
        End Property
        Public ReadOnly Property Line01TotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine01Tot
            End Get
        End Property
        Public ReadOnly Property Line01IntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine01Int
            End Get
        End Property
        Public ReadOnly Property Line02TotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine02Tot
            End Get
        End Property
        Public ReadOnly Property Line02IntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine02Int
            End Get
        End Property
        Public ReadOnly Property Line03TotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine03Tot
            End Get
        End Property
        Public ReadOnly Property Line03IntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine03Int
            End Get
        End Property
        Public ReadOnly Property Line04TotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine04Tot
            End Get
        End Property
        Public ReadOnly Property Line04IntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine04Int
            End Get
        End Property
        Public ReadOnly Property Line05TotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine05Tot
            End Get
        End Property
        Public ReadOnly Property Line05IntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine05Int
            End Get
        End Property
        Public ReadOnly Property Line06TotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine06Tot
            End Get
        End Property
        Public ReadOnly Property Line06IntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine06Int
            End Get
        End Property
        Public ReadOnly Property Line07TotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine07Tot
            End Get
        End Property
        Public ReadOnly Property Line07IntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine07Int
            End Get
        End Property
        Public ReadOnly Property Line08TotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine08Tot
            End Get
        End Property
        Public ReadOnly Property Line08IntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine08Int
            End Get
        End Property
        Public ReadOnly Property Line09TotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine09Tot
            End Get
        End Property
        Public ReadOnly Property Line09IntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine09Int
            End Get
        End Property
        Public ReadOnly Property Line10TotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine10Tot
            End Get
        End Property
        Public ReadOnly Property Line10IntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine10Int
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
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Default Public ReadOnly Property Item(ByVal index As Integer) As tblSummary7DRow
            Get
                Return CType(Me.Rows(index), tblSummary7DRow)
            End Get
        End Property
    End Class

    Partial Public Class tblSummary7DRow
        Public Function IsFormCountNull() As Boolean
            Return Me.IsNull(Me.tabletblSummary7D.FormCountColumn)
        End Function
    End Class

    Partial Public Class tblSummary7CDataTable
        Private Sub InitClass()
            Me.columnFormCount = New Global.System.Data.DataColumn("FormCount", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFormCount)
            Me.columnCompanyName = New Global.System.Data.DataColumn("CompanyName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyName)
            Me.columnCompanyIDNumber = New Global.System.Data.DataColumn("CompanyIDNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyIDNumber)
            Me.columnCompanyPostalAddress1 = New Global.System.Data.DataColumn("CompanyPostalAddress1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyPostalAddress1)
            Me.columnCompanyPostalAddress2 = New Global.System.Data.DataColumn("CompanyPostalAddress2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyPostalAddress2)
            Me.columnCompanyPostalCity = New Global.System.Data.DataColumn("CompanyPostalCity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyPostalCity)
            Me.columnCompanyPostalState = New Global.System.Data.DataColumn("CompanyPostalState", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyPostalState)
            Me.columnCompanyPostalZip = New Global.System.Data.DataColumn("CompanyPostalZip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyPostalZip)
            Me.columnCompanyTypeofBusiness = New Global.System.Data.DataColumn("CompanyTypeofBusiness", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyTypeofBusiness)
            Me.columnCompanyTaxYear = New Global.System.Data.DataColumn("CompanyTaxYear", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyTaxYear)
            Me.columnPaid4 = New Global.System.Data.DataColumn("Paid4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaid4)
            Me.columnPaid5 = New Global.System.Data.DataColumn("Paid5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaid5)
            Me.columnPaid6 = New Global.System.Data.DataColumn("Paid6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaid6)
            Me.columnPaid8 = New Global.System.Data.DataColumn("Paid8", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaid8)
            Me.columnPaid11 = New Global.System.Data.DataColumn("Paid11", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaid11)
            Me.columnPaid9 = New Global.System.Data.DataColumn("Paid9", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaid9)
            Me.columnPaid7 = New Global.System.Data.DataColumn("Paid7", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaid7)
            Me.columnPaid10 = New Global.System.Data.DataColumn("Paid10", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaid10)
            Me.columnPaid13 = New Global.System.Data.DataColumn("Paid13", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaid13)
        End Sub
        Public Function NewtblSummary7CRow() As tblSummary7CRow
            Return CType(Me.NewRow, tblSummary7CRow)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblSummary7CRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblSummary7CRow)
        End Function
    End Class

    Partial Public Class tblSummary7CRow
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblSummary7C = CType(Me.Table, tblSummary7CDataTable)
        End Sub
        Public Property FormCount() As Integer
            Get
                Try
                    Return CType(Me(Me.tabletblSummary7C.FormCountColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FormCount' in table 'tblSummary7C' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tabletblSummary7C.FormCountColumn) = value
            End Set
        End Property
        Public Function IsFormCountNull() As Boolean
            Return Me.IsNull(Me.tabletblSummary7C.FormCountColumn)
        End Function
        Public Property Paid4() As Decimal
            Get
                Try
                    Return CType(Me(Me.tabletblSummary7C.Paid4Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Paid4' in table 'tblSummary7C' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tabletblSummary7C.Paid4Column) = value
            End Set
        End Property
        Public Property Paid5() As Decimal
            Get
                Try
                    Return CType(Me(Me.tabletblSummary7C.Paid5Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Paid5' in table 'tblSummary7C' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tabletblSummary7C.Paid5Column) = value
            End Set
        End Property
        Public Property Paid6() As Decimal
            Get
                Try
                    Return CType(Me(Me.tabletblSummary7C.Paid6Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Paid6' in table 'tblSummary7C' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tabletblSummary7C.Paid6Column) = value
            End Set
        End Property
        Public Property Paid8() As Decimal
            Get
                Try
                    Return CType(Me(Me.tabletblSummary7C.Paid8Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Paid8' in table 'tblSummary7C' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tabletblSummary7C.Paid8Column) = value
            End Set
        End Property
        Public Property Paid11() As Decimal
            Get
                Try
                    Return CType(Me(Me.tabletblSummary7C.Paid11Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Paid11' in table 'tblSummary7C' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tabletblSummary7C.Paid11Column) = value
            End Set
        End Property
        Public Property Paid9() As Decimal
            Get
                Try
                    Return CType(Me(Me.tabletblSummary7C.Paid9Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Paid9' in table 'tblSummary7C' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tabletblSummary7C.Paid9Column) = value
            End Set
        End Property
        Public Property Paid7() As Decimal
            Get
                Try
                    Return CType(Me(Me.tabletblSummary7C.Paid7Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Paid7' in table 'tblSummary7C' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tabletblSummary7C.Paid7Column) = value
            End Set
        End Property
        Public Property Paid10() As Decimal
            Get
                Try
                    Return CType(Me(Me.tabletblSummary7C.Paid10Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Paid10' in table 'tblSummary7C' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tabletblSummary7C.Paid10Column) = value
            End Set
        End Property
        Public Property Paid13() As Decimal
            Get
                Try
                    Return CType(Me(Me.tabletblSummary7C.Paid13Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Paid13' in table 'tblSummary7C' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tabletblSummary7C.Paid13Column) = value
            End Set
        End Property
    End Class

End Class
