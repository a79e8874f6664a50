Option Strict Off
Option Explicit On

Partial Public Class dsClientData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblElectronicFilingRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblElectronicFiling As tblElectronicFilingDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Line02Int() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblElectronicFiling.Line02IntColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Line02Int' in table 'tblElectronicFiling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblElectronicFiling.Line02IntColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Line03Acc() As String
            Get
                If Me.IsLine03AccNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblElectronicFiling.Line03AccColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblElectronicFiling.Line03AccColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Line03Tot() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblElectronicFiling.Line03TotColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Line03Tot' in table 'tblElectronicFiling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblElectronicFiling.Line03TotColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Line03Int() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblElectronicFiling.Line03IntColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Line03Int' in table 'tblElectronicFiling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblElectronicFiling.Line03IntColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Line04Acc() As String
            Get
                If Me.IsLine04AccNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblElectronicFiling.Line04AccColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblElectronicFiling.Line04AccColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Line04Tot() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblElectronicFiling.Line04TotColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Line04Tot' in table 'tblElectronicFiling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblElectronicFiling.Line04TotColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Line04Int() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblElectronicFiling.Line04IntColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Line04Int' in table 'tblElectronicFiling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblElectronicFiling.Line04IntColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Line05Acc() As String
            Get
                If Me.IsLine05AccNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblElectronicFiling.Line05AccColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblElectronicFiling.Line05AccColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Line05Tot() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblElectronicFiling.Line05TotColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Line05Tot' in table 'tblElectronicFiling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblElectronicFiling.Line05TotColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Line05Int() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblElectronicFiling.Line05IntColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Line05Int' in table 'tblElectronicFiling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblElectronicFiling.Line05IntColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Line06Acc() As String
            Get
                If Me.IsLine06AccNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblElectronicFiling.Line06AccColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblElectronicFiling.Line06AccColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Line06Tot() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblElectronicFiling.Line06TotColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Line06Tot' in table 'tblElectronicFiling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblElectronicFiling.Line06TotColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Line06Int() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblElectronicFiling.Line06IntColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Line06Int' in table 'tblElectronicFiling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblElectronicFiling.Line06IntColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Line07Acc() As String
            Get
                If Me.IsLine07AccNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblElectronicFiling.Line07AccColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblElectronicFiling.Line07AccColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Line07Tot() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblElectronicFiling.Line07TotColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Line07Tot' in table 'tblElectronicFiling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblElectronicFiling.Line07TotColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Line07Int() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblElectronicFiling.Line07IntColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Line07Int' in table 'tblElectronicFiling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblElectronicFiling.Line07IntColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Line08Acc() As String
            Get
                If Me.IsLine08AccNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblElectronicFiling.Line08AccColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblElectronicFiling.Line08AccColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Line08Tot() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblElectronicFiling.Line08TotColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Line08Tot' in table 'tblElectronicFiling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblElectronicFiling.Line08TotColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Line08Int() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblElectronicFiling.Line08IntColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Line08Int' in table 'tblElectronicFiling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblElectronicFiling.Line08IntColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Line09Acc() As String
            Get
                If Me.IsLine09AccNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblElectronicFiling.Line09AccColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblElectronicFiling.Line09AccColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Line09Tot() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblElectronicFiling.Line09TotColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Line09Tot' in table 'tblElectronicFiling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblElectronicFiling.Line09TotColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Line09Int() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblElectronicFiling.Line09IntColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Line09Int' in table 'tblElectronicFiling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblElectronicFiling.Line09IntColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Line10Acc() As String
            Get
                If Me.IsLine10AccNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblElectronicFiling.Line10AccColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblElectronicFiling.Line10AccColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Line10Tot() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblElectronicFiling.Line10TotColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Line10Tot' in table 'tblElectronicFiling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblElectronicFiling.Line10TotColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Line10Int() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblElectronicFiling.Line10IntColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Line10Int' in table 'tblElectronicFiling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblElectronicFiling.Line10IntColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ControlNo() As String
            Get
                If Me.IsControlNoNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblElectronicFiling.ControlNoColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblElectronicFiling.ControlNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EFiled() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblElectronicFiling.EFiledColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EFiled' in table 'tblElectronicFiling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblElectronicFiling.EFiledColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EfiledDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblElectronicFiling.EfiledDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EfiledDate' in table 'tblElectronicFiling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblElectronicFiling.EfiledDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AmendedDate() As String
            Get
                If Me.IsAmendedDateNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblElectronicFiling.AmendedDateColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblElectronicFiling.AmendedDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property F4807DDup() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblElectronicFiling.F4807DDupColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4807DDup' in table 'tblElectronicFiling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblElectronicFiling.F4807DDupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Amended() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblElectronicFiling.AmendedColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Amended' in table 'tblElectronicFiling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblElectronicFiling.AmendedColumn) = value
            End Set
        End Property
        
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
        
    End Class
    
End Class
