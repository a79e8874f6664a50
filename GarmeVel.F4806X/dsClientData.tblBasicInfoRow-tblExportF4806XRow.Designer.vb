Partial Public Class dsClientData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblBasicInfoRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblBasicInfo As tblBasicInfoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCreatedByNull()
            Me(Me.tabletblBasicInfo.CreatedByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCreatedDateTimeNull() As Boolean
            Return Me.IsNull(Me.tabletblBasicInfo.CreatedDateTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCreatedDateTimeNull()
            Me(Me.tabletblBasicInfo.CreatedDateTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsContactEmailNull() As Boolean
            Return Me.IsNull(Me.tabletblBasicInfo.ContactEmailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetContactEmailNull()
            Me(Me.tabletblBasicInfo.ContactEmailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCompanyPINNull() As Boolean
            Return Me.IsNull(Me.tabletblBasicInfo.CompanyPINColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCompanyPINNull()
            Me(Me.tabletblBasicInfo.CompanyPINColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCompanyMuninIDNull() As Boolean
            Return Me.IsNull(Me.tabletblBasicInfo.CompanyMuninIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCompanyMuninIDNull()
            Me(Me.tabletblBasicInfo.CompanyMuninIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCompanyIndustrialCodeNull() As Boolean
            Return Me.IsNull(Me.tabletblBasicInfo.CompanyIndustrialCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCompanyIndustrialCodeNull()
            Me(Me.tabletblBasicInfo.CompanyIndustrialCodeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblExportF4806XRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblExportF4806X As tblExportF4806XDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblExportF4806X = CType(Me.Table,tblExportF4806XDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TypeOfBusiness() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblExportF4806X.TypeOfBusinessColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TypeOfBusiness' in table 'tblExportF4806X' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExportF4806X.TypeOfBusinessColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SocialSecurityNo() As String
            Get
                If Me.IsSocialSecurityNoNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblExportF4806X.SocialSecurityNoColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblExportF4806X.SocialSecurityNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PayeeCode() As String
            Get
                If Me.IsPayeeCodeNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblExportF4806X.PayeeCodeColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblExportF4806X.PayeeCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Name() As String
            Get
                If Me.IsNameNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblExportF4806X.NameColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblExportF4806X.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PayeeAddress1() As String
            Get
                If Me.IsPayeeAddress1Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblExportF4806X.PayeeAddress1Column),String)
                End If
            End Get
            Set
                Me(Me.tabletblExportF4806X.PayeeAddress1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PayeeAddress2() As String
            Get
                If Me.IsPayeeAddress2Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblExportF4806X.PayeeAddress2Column),String)
                End If
            End Get
            Set
                Me(Me.tabletblExportF4806X.PayeeAddress2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PayeeCity() As String
            Get
                If Me.IsPayeeCityNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblExportF4806X.PayeeCityColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblExportF4806X.PayeeCityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PayeeState() As String
            Get
                If Me.IsPayeeStateNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblExportF4806X.PayeeStateColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblExportF4806X.PayeeStateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806Paid01() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblExportF4806X.F4806Paid01Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806Paid01' in table 'tblExportF4806X' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExportF4806X.F4806Paid01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806Paid02() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblExportF4806X.F4806Paid02Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806Paid02' in table 'tblExportF4806X' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExportF4806X.F4806Paid02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806Paid03() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblExportF4806X.F4806Paid03Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806Paid03' in table 'tblExportF4806X' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExportF4806X.F4806Paid03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806Paid04() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblExportF4806X.F4806Paid04Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806Paid04' in table 'tblExportF4806X' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExportF4806X.F4806Paid04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806Paid05() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblExportF4806X.F4806Paid05Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806Paid05' in table 'tblExportF4806X' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExportF4806X.F4806Paid05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806Paid06() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblExportF4806X.F4806Paid06Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806Paid06' in table 'tblExportF4806X' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExportF4806X.F4806Paid06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806Paid07() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblExportF4806X.F4806Paid07Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806Paid07' in table 'tblExportF4806X' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExportF4806X.F4806Paid07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806Paid08() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblExportF4806X.F4806Paid08Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806Paid08' in table 'tblExportF4806X' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExportF4806X.F4806Paid08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806Paid09() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblExportF4806X.F4806Paid09Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806Paid09' in table 'tblExportF4806X' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExportF4806X.F4806Paid09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806Paid10() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblExportF4806X.F4806Paid10Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806Paid10' in table 'tblExportF4806X' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExportF4806X.F4806Paid10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806Paid11() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblExportF4806X.F4806Paid11Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806Paid11' in table 'tblExportF4806X' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExportF4806X.F4806Paid11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806With01() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblExportF4806X.F4806With01Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806With01' in table 'tblExportF4806X' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExportF4806X.F4806With01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806With02() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblExportF4806X.F4806With02Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806With02' in table 'tblExportF4806X' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExportF4806X.F4806With02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806With03() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblExportF4806X.F4806With03Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806With03' in table 'tblExportF4806X' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExportF4806X.F4806With03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806With04() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblExportF4806X.F4806With04Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806With04' in table 'tblExportF4806X' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExportF4806X.F4806With04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806With05() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblExportF4806X.F4806With05Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806With05' in table 'tblExportF4806X' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExportF4806X.F4806With05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806With06() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblExportF4806X.F4806With06Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806With06' in table 'tblExportF4806X' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExportF4806X.F4806With06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806With07() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblExportF4806X.F4806With07Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806With07' in table 'tblExportF4806X' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExportF4806X.F4806With07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806With08() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblExportF4806X.F4806With08Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806With08' in table 'tblExportF4806X' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExportF4806X.F4806With08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806With09() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblExportF4806X.F4806With09Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806With09' in table 'tblExportF4806X' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExportF4806X.F4806With09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806With10() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblExportF4806X.F4806With10Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806With10' in table 'tblExportF4806X' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExportF4806X.F4806With10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806With11() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblExportF4806X.F4806With11Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806With11' in table 'tblExportF4806X' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExportF4806X.F4806With11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TypeOfWithholding() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblExportF4806X.TypeOfWithholdingColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TypeOfWithholding' in table 'tblExportF4806X' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExportF4806X.TypeOfWithholdingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PayeeZipCode() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblExportF4806X.PayeeZipCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PayeeZipCode' in table 'tblExportF4806X' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExportF4806X.PayeeZipCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BankAccountNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblExportF4806X.BankAccountNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BankAccountNumber' in table 'tblExportF4806X' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblExportF4806X.BankAccountNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTypeOfBusinessNull() As Boolean
            Return Me.IsNull(Me.tabletblExportF4806X.TypeOfBusinessColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTypeOfBusinessNull()
            Me(Me.tabletblExportF4806X.TypeOfBusinessColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
