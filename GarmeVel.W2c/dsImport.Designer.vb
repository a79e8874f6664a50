Option Strict Off
Option Explicit On

''' <summary>
''' The validation error list (tblImportError) that ValidateW2c fills, one row per form with errors
''' and a flag per wrong field, shown by rptImportError.
''' </summary>
Partial Public Class dsImport
    Inherits Global.System.Data.DataSet

    Private tabletblImportError As tblImportErrorDataTable

    Public Sub New()
        MyBase.New
        Me.DataSetName = "dsImport"
        Me.tabletblImportError = New tblImportErrorDataTable()
        MyBase.Tables.Add(Me.tabletblImportError)
    End Sub

    Public ReadOnly Property tblImportError() As tblImportErrorDataTable
        Get
            Return Me.tabletblImportError
        End Get
    End Property

    Partial Public Class tblImportErrorDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblImportErrorRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "tblImportError"
            Me.Columns.Add("LineNumber", GetType(Integer))
            Me.Columns.Add("SocialSecurityNo", GetType(String))
            Me.Columns.Add("SocialSecurityNoFlag", GetType(Boolean))
            Me.Columns.Add("FirstNameFlag", GetType(Boolean))
            Me.Columns.Add("Address1Flag", GetType(Boolean))
            Me.Columns.Add("CityFlag", GetType(Boolean))
            Me.Columns.Add("StateFlag", GetType(Boolean))
            Me.Columns.Add("ZipCodeFlag", GetType(Boolean))
            Me.Columns.Add("TaxWithheldFlag", GetType(Boolean))
            Me.Columns.Add("RetirementFundFlag", GetType(Boolean))
            Me.Columns.Add("SocSecWagesFlag", GetType(Boolean))
            Me.Columns.Add("SocSecTaxWithheldFlag", GetType(Boolean))
            Me.Columns.Add("MedWagesTipsFlag", GetType(Boolean))
            Me.Columns.Add("SocSecTipsFlag", GetType(Boolean))
        End Sub

        Public Function NewtblImportErrorRow() As tblImportErrorRow
            Return CType(Me.NewRow,tblImportErrorRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblImportErrorRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblImportErrorRow)
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblImportErrorDataTable()
        End Function
    End Class

    Partial Public Class tblImportErrorRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub

        Public Property LineNumber() As Integer
            Get
                Return CType(Me("LineNumber"),Integer)
            End Get
            Set
                Me("LineNumber") = value
            End Set
        End Property

        Public Property SocialSecurityNo() As String
            Get
                Return CType(Me("SocialSecurityNo"),String)
            End Get
            Set
                Me("SocialSecurityNo") = value
            End Set
        End Property

        Public Property SocialSecurityNoFlag() As Boolean
            Get
                Return CType(Me("SocialSecurityNoFlag"),Boolean)
            End Get
            Set
                Me("SocialSecurityNoFlag") = value
            End Set
        End Property

        Public Property FirstNameFlag() As Boolean
            Get
                Return CType(Me("FirstNameFlag"),Boolean)
            End Get
            Set
                Me("FirstNameFlag") = value
            End Set
        End Property

        Public Property Address1Flag() As Boolean
            Get
                Return CType(Me("Address1Flag"),Boolean)
            End Get
            Set
                Me("Address1Flag") = value
            End Set
        End Property

        Public Property CityFlag() As Boolean
            Get
                Return CType(Me("CityFlag"),Boolean)
            End Get
            Set
                Me("CityFlag") = value
            End Set
        End Property

        Public Property StateFlag() As Boolean
            Get
                Return CType(Me("StateFlag"),Boolean)
            End Get
            Set
                Me("StateFlag") = value
            End Set
        End Property

        Public Property ZipCodeFlag() As Boolean
            Get
                Return CType(Me("ZipCodeFlag"),Boolean)
            End Get
            Set
                Me("ZipCodeFlag") = value
            End Set
        End Property

        Public Property TaxWithheldFlag() As Boolean
            Get
                Return CType(Me("TaxWithheldFlag"),Boolean)
            End Get
            Set
                Me("TaxWithheldFlag") = value
            End Set
        End Property

        Public Property RetirementFundFlag() As Boolean
            Get
                Return CType(Me("RetirementFundFlag"),Boolean)
            End Get
            Set
                Me("RetirementFundFlag") = value
            End Set
        End Property

        Public Property SocSecWagesFlag() As Boolean
            Get
                Return CType(Me("SocSecWagesFlag"),Boolean)
            End Get
            Set
                Me("SocSecWagesFlag") = value
            End Set
        End Property

        Public Property SocSecTaxWithheldFlag() As Boolean
            Get
                Return CType(Me("SocSecTaxWithheldFlag"),Boolean)
            End Get
            Set
                Me("SocSecTaxWithheldFlag") = value
            End Set
        End Property

        Public Property MedWagesTipsFlag() As Boolean
            Get
                Return CType(Me("MedWagesTipsFlag"),Boolean)
            End Get
            Set
                Me("MedWagesTipsFlag") = value
            End Set
        End Property

        Public Property SocSecTipsFlag() As Boolean
            Get
                Return CType(Me("SocSecTipsFlag"),Boolean)
            End Get
            Set
                Me("SocSecTipsFlag") = value
            End Set
        End Property
    End Class
End Class
