Option Strict Off
Option Explicit On

Partial Public Class dsImport
    Inherits Global.System.Data.DataSet
    
    Partial Public Class F4806XImportLayoutRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetF4806Paid10Null()
            Me(Me.tableF4806XImportLayout.F4806Paid10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsF4806Paid11Null() As Boolean
            Return Me.IsNull(Me.tableF4806XImportLayout.F4806Paid11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetF4806Paid11Null()
            Me(Me.tableF4806XImportLayout.F4806Paid11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsF4806With01Null() As Boolean
            Return Me.IsNull(Me.tableF4806XImportLayout.F4806With01Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetF4806With01Null()
            Me(Me.tableF4806XImportLayout.F4806With01Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsF4806With02Null() As Boolean
            Return Me.IsNull(Me.tableF4806XImportLayout.F4806With02Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetF4806With02Null()
            Me(Me.tableF4806XImportLayout.F4806With02Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsF4806With03Null() As Boolean
            Return Me.IsNull(Me.tableF4806XImportLayout.F4806With03Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetF4806With03Null()
            Me(Me.tableF4806XImportLayout.F4806With03Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsF4806With04Null() As Boolean
            Return Me.IsNull(Me.tableF4806XImportLayout.F4806With04Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetF4806With04Null()
            Me(Me.tableF4806XImportLayout.F4806With04Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsF4806With05Null() As Boolean
            Return Me.IsNull(Me.tableF4806XImportLayout.F4806With05Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetF4806With05Null()
            Me(Me.tableF4806XImportLayout.F4806With05Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsF4806With06Null() As Boolean
            Return Me.IsNull(Me.tableF4806XImportLayout.F4806With06Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetF4806With06Null()
            Me(Me.tableF4806XImportLayout.F4806With06Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsF4806With07Null() As Boolean
            Return Me.IsNull(Me.tableF4806XImportLayout.F4806With07Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetF4806With07Null()
            Me(Me.tableF4806XImportLayout.F4806With07Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsF4806With08Null() As Boolean
            Return Me.IsNull(Me.tableF4806XImportLayout.F4806With08Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetF4806With08Null()
            Me(Me.tableF4806XImportLayout.F4806With08Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsF4806With09Null() As Boolean
            Return Me.IsNull(Me.tableF4806XImportLayout.F4806With09Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetF4806With09Null()
            Me(Me.tableF4806XImportLayout.F4806With09Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsF4806With10Null() As Boolean
            Return Me.IsNull(Me.tableF4806XImportLayout.F4806With10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetF4806With10Null()
            Me(Me.tableF4806XImportLayout.F4806With10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsF4806With11Null() As Boolean
            Return Me.IsNull(Me.tableF4806XImportLayout.F4806With11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetF4806With11Null()
            Me(Me.tableF4806XImportLayout.F4806With11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsF4806Line8Null() As Boolean
            Return Me.IsNull(Me.tableF4806XImportLayout.F4806Line8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetF4806Line8Null()
            Me(Me.tableF4806XImportLayout.F4806Line8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsF4806Line9Null() As Boolean
            Return Me.IsNull(Me.tableF4806XImportLayout.F4806Line9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetF4806Line9Null()
            Me(Me.tableF4806XImportLayout.F4806Line9Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblImportErrorRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblImportError As tblImportErrorDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblImportError = CType(Me.Table,tblImportErrorDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TypeOfWithhldingsFlag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblImportError.TypeOfWithhldingsFlagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TypeOfWithhldingsFlag' in table 'tblImportError' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblImportError.TypeOfWithhldingsFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TypeOfBusinessFlag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblImportError.TypeOfBusinessFlagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TypeOfBusinessFlag' in table 'tblImportError' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblImportError.TypeOfBusinessFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SocialSecurityNoFlag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblImportError.SocialSecurityNoFlagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SocialSecurityNoFlag' in table 'tblImportError' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tabletblImportError.SocialSecurityNoFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PayeeCodeFlag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblImportError.PayeeCodeFlagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PayeeCodeFlag' in table 'tblImportError' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblImportError.PayeeCodeFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NameFlag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblImportError.NameFlagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NameFlag' in table 'tblImportError' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblImportError.NameFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PayeeAddress1Flag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblImportError.PayeeAddress1FlagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PayeeAddress1Flag' in table 'tblImportError' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblImportError.PayeeAddress1FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PayeeAddress2Flag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblImportError.PayeeAddress2FlagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PayeeAddress2Flag' in table 'tblImportError' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblImportError.PayeeAddress2FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PayeeCityFlag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblImportError.PayeeCityFlagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PayeeCityFlag' in table 'tblImportError' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblImportError.PayeeCityFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PayeeStateFlag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblImportError.PayeeStateFlagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PayeeStateFlag' in table 'tblImportError' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblImportError.PayeeStateFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PayeeZipCodeFlag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblImportError.PayeeZipCodeFlagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PayeeZipCodeFlag' in table 'tblImportError' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblImportError.PayeeZipCodeFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BankAccountNumberFlag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblImportError.BankAccountNumberFlagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BankAccountNumberFlag' in table 'tblImportError' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblImportError.BankAccountNumberFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806Paid06Flag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblImportError.F4806Paid06FlagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806Paid06Flag' in table 'tblImportError' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblImportError.F4806Paid06FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806Paid05Flag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblImportError.F4806Paid05FlagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806Paid05Flag' in table 'tblImportError' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblImportError.F4806Paid05FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806Paid04Flag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblImportError.F4806Paid04FlagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806Paid04Flag' in table 'tblImportError' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblImportError.F4806Paid04FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806Paid03Flag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblImportError.F4806Paid03FlagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806Paid03Flag' in table 'tblImportError' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tabletblImportError.F4806Paid03FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806Paid02Flag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblImportError.F4806Paid02FlagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806Paid02Flag' in table 'tblImportError' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblImportError.F4806Paid02FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806Paid01Flag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblImportError.F4806Paid01FlagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806Paid01Flag' in table 'tblImportError' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblImportError.F4806Paid01FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806With10Flag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblImportError.F4806With10FlagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806With10Flag' in table 'tblImportError' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblImportError.F4806With10FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806With09Flag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblImportError.F4806With09FlagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806With09Flag' in table 'tblImportError' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblImportError.F4806With09FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806With08Flag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblImportError.F4806With08FlagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806With08Flag' in table 'tblImportError' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblImportError.F4806With08FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806With07Flag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblImportError.F4806With07FlagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806With07Flag' in table 'tblImportError' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblImportError.F4806With07FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806With06Flag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblImportError.F4806With06FlagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806With06Flag' in table 'tblImportError' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblImportError.F4806With06FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806With05Flag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblImportError.F4806With05FlagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806With05Flag' in table 'tblImportError' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblImportError.F4806With05FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4806With04Flag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblImportError.F4806With04FlagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4806With04Flag' in table 'tblImportError' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblImportError.F4806With04FlagColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
