Partial Public Class dsClientData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblF4806B1Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetF4806B1_C3_L10Null()
            Me(Me.tabletblF4806B1.F4806B1_C3_L10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsF4806B1_C4_L10Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806B1.F4806B1_C4_L10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetF4806B1_C4_L10Null()
            Me(Me.tabletblF4806B1.F4806B1_C4_L10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsF4806B1_C5_L10Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806B1.F4806B1_C5_L10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetF4806B1_C5_L10Null()
            Me(Me.tabletblF4806B1.F4806B1_C5_L10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsF4806B1_C6_L10Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806B1.F4806B1_C6_L10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetF4806B1_C6_L10Null()
            Me(Me.tabletblF4806B1.F4806B1_C6_L10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsF4806B1_C7_L10Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806B1.F4806B1_C7_L10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetF4806B1_C7_L10Null()
            Me(Me.tabletblF4806B1.F4806B1_C7_L10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsF4806B1_C1_L10Null() As Boolean
            Return Me.IsNull(Me.tabletblF4806B1.F4806B1_C1_L10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetF4806B1_C1_L10Null()
            Me(Me.tabletblF4806B1.F4806B1_C1_L10Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class tblFormsRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblForms As tblFormsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblForms = CType(Me.Table,tblFormsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EntityID() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblForms.EntityIDColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EntityID' in table 'tblForms' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblForms.EntityIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806B1ID() As Integer
            Get
                Return CType(Me(Me.tabletblForms.F4806B1IDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblForms.F4806B1IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEntityIDNull() As Boolean
            Return Me.IsNull(Me.tabletblForms.EntityIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEntityIDNull()
            Me(Me.tabletblForms.EntityIDColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblRptF4806B1Row
        Inherits Global.System.Data.DataRow
        
        Private tabletblRptF4806B1 As tblRptF4806B1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblRptF4806B1 = CType(Me.Table,tblRptF4806B1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CompanyName() As String
            Get
                If Me.IsCompanyNameNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblRptF4806B1.CompanyNameColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblRptF4806B1.CompanyNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CompanyIDNumber() As String
            Get
                If Me.IsCompanyIDNumberNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblRptF4806B1.CompanyIDNumberColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblRptF4806B1.CompanyIDNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ContactPerson() As String
            Get
                If Me.IsContactPersonNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblRptF4806B1.ContactPersonColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblRptF4806B1.ContactPersonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ContactPhone() As String
            Get
                If Me.IsContactPhoneNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblRptF4806B1.ContactPhoneColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblRptF4806B1.ContactPhoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ContactEmail() As String
            Get
                If Me.IsContactEmailNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblRptF4806B1.ContactEmailColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblRptF4806B1.ContactEmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CompanyPostalAddress1() As String
            Get
                If Me.IsCompanyPostalAddress1Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblRptF4806B1.CompanyPostalAddress1Column),String)
                End If
            End Get
            Set
                Me(Me.tabletblRptF4806B1.CompanyPostalAddress1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CompanyPostalAddress2() As String
            Get
                If Me.IsCompanyPostalAddress2Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblRptF4806B1.CompanyPostalAddress2Column),String)
                End If
            End Get
            Set
                Me(Me.tabletblRptF4806B1.CompanyPostalAddress2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CompanyPostalCity() As String
            Get
                If Me.IsCompanyPostalCityNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblRptF4806B1.CompanyPostalCityColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblRptF4806B1.CompanyPostalCityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CompanyPostalState() As String
            Get
                If Me.IsCompanyPostalStateNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblRptF4806B1.CompanyPostalStateColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblRptF4806B1.CompanyPostalStateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CompanyPostalZip() As String
            Get
                If Me.IsCompanyPostalZipNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblRptF4806B1.CompanyPostalZipColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblRptF4806B1.CompanyPostalZipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CompanyPhysicalAddress1() As String
            Get
                If Me.IsCompanyPhysicalAddress1Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblRptF4806B1.CompanyPhysicalAddress1Column),String)
                End If
            End Get
            Set
                Me(Me.tabletblRptF4806B1.CompanyPhysicalAddress1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CompanyPhysicalAddress2() As String
            Get
                If Me.IsCompanyPhysicalAddress2Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblRptF4806B1.CompanyPhysicalAddress2Column),String)
                End If
            End Get
            Set
                Me(Me.tabletblRptF4806B1.CompanyPhysicalAddress2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CompanyPhysicalCity() As String
            Get
                If Me.IsCompanyPhysicalCityNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblRptF4806B1.CompanyPhysicalCityColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblRptF4806B1.CompanyPhysicalCityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CompanyPhysicalState() As String
            Get
                If Me.IsCompanyPhysicalStateNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblRptF4806B1.CompanyPhysicalStateColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblRptF4806B1.CompanyPhysicalStateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CompanyPhysicalZip() As String
            Get
                If Me.IsCompanyPhysicalZipNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblRptF4806B1.CompanyPhysicalZipColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblRptF4806B1.CompanyPhysicalZipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CompanyPhone() As String
            Get
                If Me.IsCompanyPhoneNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblRptF4806B1.CompanyPhoneColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblRptF4806B1.CompanyPhoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CompanyTypeofBusiness() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF4806B1.CompanyTypeofBusinessColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompanyTypeofBusiness' in table 'tblRptF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF4806B1.CompanyTypeofBusinessColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CompanyTaxYear() As String
            Get
                If Me.IsCompanyTaxYearNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblRptF4806B1.CompanyTaxYearColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblRptF4806B1.CompanyTaxYearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CompanyBankAcct() As String
            Get
                If Me.IsCompanyBankAcctNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblRptF4806B1.CompanyBankAcctColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblRptF4806B1.CompanyBankAcctColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CreatedBy() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF4806B1.CreatedByColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreatedBy' in table 'tblRptF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF4806B1.CreatedByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CreatedDateTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF4806B1.CreatedDateTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreatedDateTime' in table 'tblRptF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF4806B1.CreatedDateTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CompanyPIN() As String
            Get
                If Me.IsCompanyPINNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblRptF4806B1.CompanyPINColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblRptF4806B1.CompanyPINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CompanyMuninID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF4806B1.CompanyMuninIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompanyMuninID' in table 'tblRptF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF4806B1.CompanyMuninIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CompanyIndustrialCode() As String
            Get
                If Me.IsCompanyIndustrialCodeNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblRptF4806B1.CompanyIndustrialCodeColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblRptF4806B1.CompanyIndustrialCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806B1ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF4806B1.F4806B1IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806B1ID' in table 'tblRptF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF4806B1.F4806B1IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806B1_C1_L01() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF4806B1.F4806B1_C1_L01Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806B1_C1_L01' in table 'tblRptF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF4806B1.F4806B1_C1_L01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806B1_C1_L02() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF4806B1.F4806B1_C1_L02Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806B1_C1_L02' in table 'tblRptF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF4806B1.F4806B1_C1_L02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806B1_C1_L03() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF4806B1.F4806B1_C1_L03Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806B1_C1_L03' in table 'tblRptF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF4806B1.F4806B1_C1_L03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806B1_C1_L04() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF4806B1.F4806B1_C1_L04Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806B1_C1_L04' in table 'tblRptF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF4806B1.F4806B1_C1_L04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806B1_C1_L05() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF4806B1.F4806B1_C1_L05Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806B1_C1_L05' in table 'tblRptF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF4806B1.F4806B1_C1_L05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806B1_C1_L06() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF4806B1.F4806B1_C1_L06Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806B1_C1_L06' in table 'tblRptF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF4806B1.F4806B1_C1_L06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806B1_C1_L07() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF4806B1.F4806B1_C1_L07Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806B1_C1_L07' in table 'tblRptF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF4806B1.F4806B1_C1_L07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806B1_C1_L08() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF4806B1.F4806B1_C1_L08Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806B1_C1_L08' in table 'tblRptF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF4806B1.F4806B1_C1_L08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806B1_C1_L09() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblRptF4806B1.F4806B1_C1_L09Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806B1_C1_L09' in table 'tblRptF4806B1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRptF4806B1.F4806B1_C1_L09Column) = value
            End Set
        End Property
        
    End Class
    
End Class
