Option Strict Off
Option Explicit On

Partial Public Class dsClientData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblControlNumbersRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblControlNumbers As tblControlNumbersDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsControlMaxNull() As Boolean
            Return Me.IsNull(Me.tabletblControlNumbers.ControlMaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetControlMaxNull()
            Me(Me.tabletblControlNumbers.ControlMaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsControlFormNull() As Boolean
            Return Me.IsNull(Me.tabletblControlNumbers.ControlFormColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetControlFormNull()
            Me(Me.tabletblControlNumbers.ControlFormColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class tblSortSettingsRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblSortSettings As tblSortSettingsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblSortSettings = CType(Me.Table,tblSortSettingsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SortSettingID() As Integer
            Get
                Return CType(Me(Me.tabletblSortSettings.SortSettingIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblSortSettings.SortSettingIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TableName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSortSettings.TableNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TableName' in table 'tblSortSettings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSortSettings.TableNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FieldName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSortSettings.FieldNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FieldName' in table 'tblSortSettings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSortSettings.FieldNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Description() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSortSettings.DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'tblSortSettings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSortSettings.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTableNameNull() As Boolean
            Return Me.IsNull(Me.tabletblSortSettings.TableNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTableNameNull()
            Me(Me.tabletblSortSettings.TableNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFieldNameNull() As Boolean
            Return Me.IsNull(Me.tabletblSortSettings.FieldNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFieldNameNull()
            Me(Me.tabletblSortSettings.FieldNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSortOrderNull() As Boolean
            Return Me.IsNull(Me.tabletblSortSettings.SortOrderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSortOrderNull()
            Me(Me.tabletblSortSettings.SortOrderColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDescriptionNull() As Boolean
            Return Me.IsNull(Me.tabletblSortSettings.DescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDescriptionNull()
            Me(Me.tabletblSortSettings.DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblF48030PartIRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblF48030PartI As tblF48030PartIDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblF48030PartI = CType(Me.Table,tblF48030PartIDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F48030ID() As Integer
            Get
                Return CType(Me(Me.tabletblF48030PartI.F48030IDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblF48030PartI.F48030IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EntityID() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030PartI.EntityIDColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EntityID' in table 'tblF48030PartI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030PartI.EntityIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SameAsPostal() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030PartI.SameAsPostalColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SameAsPostal' in table 'tblF48030PartI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030PartI.SameAsPostalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F48030_C1_L01() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030PartI.F48030_C1_L01Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F48030_C1_L01' in table 'tblF48030PartI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030PartI.F48030_C1_L01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F48030_C1_L02() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030PartI.F48030_C1_L02Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F48030_C1_L02' in table 'tblF48030PartI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030PartI.F48030_C1_L02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F48030_C1_L03() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030PartI.F48030_C1_L03Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F48030_C1_L03' in table 'tblF48030PartI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030PartI.F48030_C1_L03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F48030_C1_L04() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030PartI.F48030_C1_L04Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F48030_C1_L04' in table 'tblF48030PartI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030PartI.F48030_C1_L04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F48030_C1_L05() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030PartI.F48030_C1_L05Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F48030_C1_L05' in table 'tblF48030PartI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030PartI.F48030_C1_L05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F48030_C1_L06() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030PartI.F48030_C1_L06Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F48030_C1_L06' in table 'tblF48030PartI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030PartI.F48030_C1_L06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F48030_C1_L07() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030PartI.F48030_C1_L07Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F48030_C1_L07' in table 'tblF48030PartI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030PartI.F48030_C1_L07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F48030_C1_L08() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030PartI.F48030_C1_L08Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F48030_C1_L08' in table 'tblF48030PartI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030PartI.F48030_C1_L08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F48030_C1_L09() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030PartI.F48030_C1_L09Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F48030_C1_L09' in table 'tblF48030PartI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030PartI.F48030_C1_L09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F48030_C1_L10() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030PartI.F48030_C1_L10Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F48030_C1_L10' in table 'tblF48030PartI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030PartI.F48030_C1_L10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F48030_C1_Total() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030PartI.F48030_C1_TotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F48030_C1_Total' in table 'tblF48030PartI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030PartI.F48030_C1_TotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F48030_C2_L01() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030PartI.F48030_C2_L01Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F48030_C2_L01' in table 'tblF48030PartI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030PartI.F48030_C2_L01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F48030_C2_L03() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030PartI.F48030_C2_L03Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F48030_C2_L03' in table 'tblF48030PartI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030PartI.F48030_C2_L03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F48030_C2_L02() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030PartI.F48030_C2_L02Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F48030_C2_L02' in table 'tblF48030PartI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030PartI.F48030_C2_L02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F48030_C2_L04() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030PartI.F48030_C2_L04Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F48030_C2_L04' in table 'tblF48030PartI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030PartI.F48030_C2_L04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F48030_C2_L05() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030PartI.F48030_C2_L05Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F48030_C2_L05' in table 'tblF48030PartI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030PartI.F48030_C2_L05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F48030_C2_L06() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030PartI.F48030_C2_L06Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F48030_C2_L06' in table 'tblF48030PartI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030PartI.F48030_C2_L06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F48030_C2_L07() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030PartI.F48030_C2_L07Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F48030_C2_L07' in table 'tblF48030PartI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030PartI.F48030_C2_L07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F48030_C2_L08() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030PartI.F48030_C2_L08Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F48030_C2_L08' in table 'tblF48030PartI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030PartI.F48030_C2_L08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F48030_C2_L09() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030PartI.F48030_C2_L09Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F48030_C2_L09' in table 'tblF48030PartI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030PartI.F48030_C2_L09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F48030_C2_L10() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030PartI.F48030_C2_L10Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F48030_C2_L10' in table 'tblF48030PartI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030PartI.F48030_C2_L10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F48030_C2_Total() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030PartI.F48030_C2_TotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F48030_C2_Total' in table 'tblF48030PartI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030PartI.F48030_C2_TotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F48030_C3_L01() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblF48030PartI.F48030_C3_L01Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F48030_C3_L01' in table 'tblF48030PartI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblF48030PartI.F48030_C3_L01Column) = value
            End Set
        End Property
        
    End Class
    
End Class
