Option Strict Off
Option Explicit On

Partial Public Class dsTransferToReturn
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblSummaryRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblSummary As tblSummaryDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CompanyPostalAddress1() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSummary.CompanyPostalAddress1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompanyPostalAddress1' in table 'tblSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSummary.CompanyPostalAddress1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CompanyPostalAddress2() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSummary.CompanyPostalAddress2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompanyPostalAddress2' in table 'tblSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSummary.CompanyPostalAddress2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CompanyPostalCity() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSummary.CompanyPostalCityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompanyPostalCity' in table 'tblSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSummary.CompanyPostalCityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CompanyPostalState() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSummary.CompanyPostalStateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompanyPostalState' in table 'tblSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSummary.CompanyPostalStateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CompanyPostalZip() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSummary.CompanyPostalZipColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompanyPostalZip' in table 'tblSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSummary.CompanyPostalZipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CompanyTaxYear() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSummary.CompanyTaxYearColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompanyTaxYear' in table 'tblSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSummary.CompanyTaxYearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806XType() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSummary.F4806XTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806XType' in table 'tblSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSummary.F4806XTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCompanyNameNull() As Boolean
            Return Me.IsNull(Me.tabletblSummary.CompanyNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCompanyNameNull()
            Me(Me.tabletblSummary.CompanyNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCompanyIDNumberNull() As Boolean
            Return Me.IsNull(Me.tabletblSummary.CompanyIDNumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCompanyIDNumberNull()
            Me(Me.tabletblSummary.CompanyIDNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCompanyPostalAddress1Null() As Boolean
            Return Me.IsNull(Me.tabletblSummary.CompanyPostalAddress1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCompanyPostalAddress1Null()
            Me(Me.tabletblSummary.CompanyPostalAddress1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCompanyPostalAddress2Null() As Boolean
            Return Me.IsNull(Me.tabletblSummary.CompanyPostalAddress2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCompanyPostalAddress2Null()
            Me(Me.tabletblSummary.CompanyPostalAddress2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCompanyPostalCityNull() As Boolean
            Return Me.IsNull(Me.tabletblSummary.CompanyPostalCityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCompanyPostalCityNull()
            Me(Me.tabletblSummary.CompanyPostalCityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCompanyPostalStateNull() As Boolean
            Return Me.IsNull(Me.tabletblSummary.CompanyPostalStateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCompanyPostalStateNull()
            Me(Me.tabletblSummary.CompanyPostalStateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCompanyPostalZipNull() As Boolean
            Return Me.IsNull(Me.tabletblSummary.CompanyPostalZipColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCompanyPostalZipNull()
            Me(Me.tabletblSummary.CompanyPostalZipColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCompanyTaxYearNull() As Boolean
            Return Me.IsNull(Me.tabletblSummary.CompanyTaxYearColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCompanyTaxYearNull()
            Me(Me.tabletblSummary.CompanyTaxYearColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
