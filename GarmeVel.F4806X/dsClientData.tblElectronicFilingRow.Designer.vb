Option Strict Off
Option Explicit On

Partial Public Class dsClientData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblElectronicFilingRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblElectronicFiling As tblElectronicFilingDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblElectronicFiling = CType(Me.Table,tblElectronicFilingDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CompanyName() As String
            Get
                If Me.IsCompanyNameNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblElectronicFiling.CompanyNameColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblElectronicFiling.CompanyNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CompanyIDNumber() As String
            Get
                If Me.IsCompanyIDNumberNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblElectronicFiling.CompanyIDNumberColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblElectronicFiling.CompanyIDNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CompanyPostalAddress1() As String
            Get
                If Me.IsCompanyPostalAddress1Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblElectronicFiling.CompanyPostalAddress1Column),String)
                End If
            End Get
            Set
                Me(Me.tabletblElectronicFiling.CompanyPostalAddress1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CompanyPostalAddress2() As String
            Get
                If Me.IsCompanyPostalAddress2Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblElectronicFiling.CompanyPostalAddress2Column),String)
                End If
            End Get
            Set
                Me(Me.tabletblElectronicFiling.CompanyPostalAddress2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CompanyPostalCity() As String
            Get
                If Me.IsCompanyPostalCityNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblElectronicFiling.CompanyPostalCityColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblElectronicFiling.CompanyPostalCityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CompanyPostalState() As String
            Get
                If Me.IsCompanyPostalStateNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblElectronicFiling.CompanyPostalStateColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblElectronicFiling.CompanyPostalStateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CompanyPostalZip() As String
            Get
                If Me.IsCompanyPostalZipNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblElectronicFiling.CompanyPostalZipColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblElectronicFiling.CompanyPostalZipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CompanyPhysicalAddress1() As String
            Get
                If Me.IsCompanyPhysicalAddress1Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblElectronicFiling.CompanyPhysicalAddress1Column),String)
                End If
            End Get
            Set
                Me(Me.tabletblElectronicFiling.CompanyPhysicalAddress1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CompanyPhysicalAddress2() As String
            Get
                If Me.IsCompanyPhysicalAddress2Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblElectronicFiling.CompanyPhysicalAddress2Column),String)
                End If
            End Get
            Set
                Me(Me.tabletblElectronicFiling.CompanyPhysicalAddress2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CompanyPhysicalCity() As String
            Get
                If Me.IsCompanyPhysicalCityNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblElectronicFiling.CompanyPhysicalCityColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblElectronicFiling.CompanyPhysicalCityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CompanyPhysicalState() As String
            Get
                If Me.IsCompanyPhysicalStateNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblElectronicFiling.CompanyPhysicalStateColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblElectronicFiling.CompanyPhysicalStateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CompanyPhysicalZip() As String
            Get
                If Me.IsCompanyPhysicalZipNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblElectronicFiling.CompanyPhysicalZipColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblElectronicFiling.CompanyPhysicalZipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CompanyPhone() As String
            Get
                If Me.IsCompanyPhoneNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblElectronicFiling.CompanyPhoneColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblElectronicFiling.CompanyPhoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CompanyTypeofBusiness() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblElectronicFiling.CompanyTypeofBusinessColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompanyTypeofBusiness' in table 'tblElectronicFiling' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblElectronicFiling.CompanyTypeofBusinessColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CompanyTaxYear() As String
            Get
                If Me.IsCompanyTaxYearNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblElectronicFiling.CompanyTaxYearColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblElectronicFiling.CompanyTaxYearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CompanyBankAcct() As String
            Get
                If Me.IsCompanyBankAcctNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblElectronicFiling.CompanyBankAcctColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblElectronicFiling.CompanyBankAcctColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ContactPerson() As String
            Get
                If Me.IsContactPersonNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblElectronicFiling.ContactPersonColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblElectronicFiling.ContactPersonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ContactPhone() As String
            Get
                If Me.IsContactPhoneNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblElectronicFiling.ContactPhoneColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblElectronicFiling.ContactPhoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ContactEmail() As String
            Get
                If Me.IsContactEmailNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblElectronicFiling.ContactEmailColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblElectronicFiling.ContactEmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CompanyPIN() As String
            Get
                If Me.IsCompanyPINNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblElectronicFiling.CompanyPINColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblElectronicFiling.CompanyPINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CompanyIndustrialCode() As String
            Get
                If Me.IsCompanyIndustrialCodeNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblElectronicFiling.CompanyIndustrialCodeColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblElectronicFiling.CompanyIndustrialCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806XID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblElectronicFiling.F4806XIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806XID' in table 'tblElectronicFiling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblElectronicFiling.F4806XIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EntityID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblElectronicFiling.EntityIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EntityID' in table 'tblElectronicFiling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblElectronicFiling.EntityIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806XType() As String
            Get
                If Me.IsF4806XTypeNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblElectronicFiling.F4806XTypeColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblElectronicFiling.F4806XTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Name() As String
            Get
                If Me.IsNameNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblElectronicFiling.NameColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblElectronicFiling.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SocialSecurityNo() As String
            Get
                If Me.IsSocialSecurityNoNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblElectronicFiling.SocialSecurityNoColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblElectronicFiling.SocialSecurityNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PayeeCode() As String
            Get
                If Me.IsPayeeCodeNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblElectronicFiling.PayeeCodeColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblElectronicFiling.PayeeCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PayeeAddress1() As String
            Get
                If Me.IsPayeeAddress1Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblElectronicFiling.PayeeAddress1Column),String)
                End If
            End Get
            Set
                Me(Me.tabletblElectronicFiling.PayeeAddress1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PayeeAddress2() As String
            Get
                If Me.IsPayeeAddress2Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblElectronicFiling.PayeeAddress2Column),String)
                End If
            End Get
            Set
                Me(Me.tabletblElectronicFiling.PayeeAddress2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PayeeCity() As String
            Get
                If Me.IsPayeeCityNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblElectronicFiling.PayeeCityColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblElectronicFiling.PayeeCityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PayeeState() As String
            Get
                If Me.IsPayeeStateNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblElectronicFiling.PayeeStateColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblElectronicFiling.PayeeStateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PayeeZip() As String
            Get
                If Me.IsPayeeZipNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblElectronicFiling.PayeeZipColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblElectronicFiling.PayeeZipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TypeOfBusiness() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblElectronicFiling.TypeOfBusinessColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TypeOfBusiness' in table 'tblElectronicFiling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblElectronicFiling.TypeOfBusinessColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BankAcctNumber() As String
            Get
                If Me.IsBankAcctNumberNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblElectronicFiling.BankAcctNumberColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblElectronicFiling.BankAcctNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806Paid01() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblElectronicFiling.F4806Paid01Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806Paid01' in table 'tblElectronicFiling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblElectronicFiling.F4806Paid01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806Paid02() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblElectronicFiling.F4806Paid02Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806Paid02' in table 'tblElectronicFiling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblElectronicFiling.F4806Paid02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806Paid03() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblElectronicFiling.F4806Paid03Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806Paid03' in table 'tblElectronicFiling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblElectronicFiling.F4806Paid03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806Paid04() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblElectronicFiling.F4806Paid04Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806Paid04' in table 'tblElectronicFiling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblElectronicFiling.F4806Paid04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806Paid05() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblElectronicFiling.F4806Paid05Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806Paid05' in table 'tblElectronicFiling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblElectronicFiling.F4806Paid05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806Paid06() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblElectronicFiling.F4806Paid06Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806Paid06' in table 'tblElectronicFiling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblElectronicFiling.F4806Paid06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806Paid07() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblElectronicFiling.F4806Paid07Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806Paid07' in table 'tblElectronicFiling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblElectronicFiling.F4806Paid07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806Paid08() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblElectronicFiling.F4806Paid08Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806Paid08' in table 'tblElectronicFiling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblElectronicFiling.F4806Paid08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806Paid09() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblElectronicFiling.F4806Paid09Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806Paid09' in table 'tblElectronicFiling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblElectronicFiling.F4806Paid09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806Paid10() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblElectronicFiling.F4806Paid10Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806Paid10' in table 'tblElectronicFiling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblElectronicFiling.F4806Paid10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806Paid11() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblElectronicFiling.F4806Paid11Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806Paid11' in table 'tblElectronicFiling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblElectronicFiling.F4806Paid11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806With01() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblElectronicFiling.F4806With01Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806With01' in table 'tblElectronicFiling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblElectronicFiling.F4806With01Column) = value
            End Set
        End Property
        
    End Class
    
End Class
