Option Strict Off
Option Explicit On

Partial Public Class dsImport
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblImportErrorDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblImportErrorRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property F4806With01FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806With01Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property F4806Paid10FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806Paid10Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property F4806Paid09FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806Paid09Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property F4806Paid08FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806Paid08Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property F4806Paid07FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806Paid07Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LineNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLineNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SocialSecurityNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSocialSecurityNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AmountsFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmountsFlag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DuplicateFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDuplicateFlag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CompanyInformationFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyInformationFlag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AmendedDateFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmendedDateFlag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property F4806Line8AFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806Line8AFlag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property F4806Line8BFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806Line8BFlag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property F4806Line8CFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806Line8CFlag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property F4806Line8DFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806Line8DFlag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property F4806Line9AFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806Line9AFlag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property F4806Line9BFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806Line9BFlag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property F4806Line9CFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806Line9CFlag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property F4806Line9DFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806Line9DFlag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property F4806Paid11FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806Paid11Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property F4806With11FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4806With11Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblImportErrorRow
            Get
                Return CType(Me.Rows(index),tblImportErrorRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblImportErrorRowChanging As tblImportErrorRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblImportErrorRowChanged As tblImportErrorRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblImportErrorRowDeleting As tblImportErrorRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblImportErrorRowDeleted As tblImportErrorRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddtblImportErrorRow(ByVal row As tblImportErrorRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddtblImportErrorRow( _
                    ByVal TypeOfWithhldingsFlag As Boolean,  _
                    ByVal TypeOfBusinessFlag As Boolean,  _
                    ByVal SocialSecurityNoFlag As Boolean,  _
                    ByVal PayeeCodeFlag As Boolean,  _
                    ByVal NameFlag As Boolean,  _
                    ByVal PayeeAddress1Flag As Boolean,  _
                    ByVal PayeeAddress2Flag As Boolean,  _
                    ByVal PayeeCityFlag As Boolean,  _
                    ByVal PayeeStateFlag As Boolean,  _
                    ByVal PayeeZipCodeFlag As Boolean,  _
                    ByVal BankAccountNumberFlag As Boolean,  _
                    ByVal F4806Paid06Flag As Boolean,  _
                    ByVal F4806Paid05Flag As Boolean,  _
                    ByVal F4806Paid04Flag As Boolean,  _
                    ByVal F4806Paid03Flag As Boolean,  _
                    ByVal F4806Paid02Flag As Boolean,  _
                    ByVal F4806Paid01Flag As Boolean,  _
                    ByVal F4806With10Flag As Boolean,  _
                    ByVal F4806With09Flag As Boolean,  _
                    ByVal F4806With08Flag As Boolean,  _
                    ByVal F4806With07Flag As Boolean,  _
                    ByVal F4806With06Flag As Boolean,  _
                    ByVal F4806With05Flag As Boolean,  _
                    ByVal F4806With04Flag As Boolean,  _
                    ByVal F4806With03Flag As Boolean,  _
                    ByVal F4806With02Flag As Boolean,  _
                    ByVal F4806With01Flag As Boolean,  _
                    ByVal F4806Paid10Flag As Boolean,  _
                    ByVal F4806Paid09Flag As Boolean,  _
                    ByVal F4806Paid08Flag As Boolean,  _
                    ByVal F4806Paid07Flag As Boolean,  _
                    ByVal LineNumber As Short,  _
                    ByVal SocialSecurityNo As String,  _
                    ByVal AmountsFlag As Boolean,  _
                    ByVal DuplicateFlag As Boolean,  _
                    ByVal CompanyInformationFlag As Boolean,  _
                    ByVal AmendedDateFlag As Boolean,  _
                    ByVal F4806Line8AFlag As Boolean,  _
                    ByVal F4806Line8BFlag As Boolean,  _
                    ByVal F4806Line8CFlag As Boolean,  _
                    ByVal F4806Line8DFlag As Boolean,  _
                    ByVal F4806Line9AFlag As Boolean,  _
                    ByVal F4806Line9BFlag As Boolean,  _
                    ByVal F4806Line9CFlag As Boolean,  _
                    ByVal F4806Line9DFlag As Boolean,  _
                    ByVal F4806Paid11Flag As Boolean,  _
                    ByVal F4806With11Flag As Boolean) As tblImportErrorRow
            Dim rowtblImportErrorRow As tblImportErrorRow = CType(Me.NewRow,tblImportErrorRow)
            Dim columnValuesArray() As Object = New Object() {TypeOfWithhldingsFlag, TypeOfBusinessFlag, SocialSecurityNoFlag, PayeeCodeFlag, NameFlag, PayeeAddress1Flag, PayeeAddress2Flag, PayeeCityFlag, PayeeStateFlag, PayeeZipCodeFlag, BankAccountNumberFlag, F4806Paid06Flag, F4806Paid05Flag, F4806Paid04Flag, F4806Paid03Flag, F4806Paid02Flag, F4806Paid01Flag, F4806With10Flag, F4806With09Flag, F4806With08Flag, F4806With07Flag, F4806With06Flag, F4806With05Flag, F4806With04Flag, F4806With03Flag, F4806With02Flag, F4806With01Flag, F4806Paid10Flag, F4806Paid09Flag, F4806Paid08Flag, F4806Paid07Flag, LineNumber, SocialSecurityNo, AmountsFlag, DuplicateFlag, CompanyInformationFlag, AmendedDateFlag, F4806Line8AFlag, F4806Line8BFlag, F4806Line8CFlag, F4806Line8DFlag, F4806Line9AFlag, F4806Line9BFlag, F4806Line9CFlag, F4806Line9DFlag, F4806Paid11Flag, F4806With11Flag}
            rowtblImportErrorRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblImportErrorRow)
            Return rowtblImportErrorRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblImportErrorDataTable = CType(MyBase.Clone,tblImportErrorDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblImportErrorDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnTypeOfWithhldingsFlag = MyBase.Columns("TypeOfWithhldingsFlag")
            Me.columnTypeOfBusinessFlag = MyBase.Columns("TypeOfBusinessFlag")
            Me.columnSocialSecurityNoFlag = MyBase.Columns("SocialSecurityNoFlag")
            Me.columnPayeeCodeFlag = MyBase.Columns("PayeeCodeFlag")
            Me.columnNameFlag = MyBase.Columns("NameFlag")
            Me.columnPayeeAddress1Flag = MyBase.Columns("PayeeAddress1Flag")
            Me.columnPayeeAddress2Flag = MyBase.Columns("PayeeAddress2Flag")
            Me.columnPayeeCityFlag = MyBase.Columns("PayeeCityFlag")
            Me.columnPayeeStateFlag = MyBase.Columns("PayeeStateFlag")
            Me.columnPayeeZipCodeFlag = MyBase.Columns("PayeeZipCodeFlag")
            Me.columnBankAccountNumberFlag = MyBase.Columns("BankAccountNumberFlag")
            Me.columnF4806Paid06Flag = MyBase.Columns("F4806Paid06Flag")
            Me.columnF4806Paid05Flag = MyBase.Columns("F4806Paid05Flag")
            Me.columnF4806Paid04Flag = MyBase.Columns("F4806Paid04Flag")
            Me.columnF4806Paid03Flag = MyBase.Columns("F4806Paid03Flag")
            Me.columnF4806Paid02Flag = MyBase.Columns("F4806Paid02Flag")
            Me.columnF4806Paid01Flag = MyBase.Columns("F4806Paid01Flag")
            Me.columnF4806With10Flag = MyBase.Columns("F4806With10Flag")
            Me.columnF4806With09Flag = MyBase.Columns("F4806With09Flag")
            Me.columnF4806With08Flag = MyBase.Columns("F4806With08Flag")
            Me.columnF4806With07Flag = MyBase.Columns("F4806With07Flag")
            Me.columnF4806With06Flag = MyBase.Columns("F4806With06Flag")
            Me.columnF4806With05Flag = MyBase.Columns("F4806With05Flag")
            Me.columnF4806With04Flag = MyBase.Columns("F4806With04Flag")
            Me.columnF4806With03Flag = MyBase.Columns("F4806With03Flag")
            Me.columnF4806With02Flag = MyBase.Columns("F4806With02Flag")
            Me.columnF4806With01Flag = MyBase.Columns("F4806With01Flag")
            Me.columnF4806Paid10Flag = MyBase.Columns("F4806Paid10Flag")
            Me.columnF4806Paid09Flag = MyBase.Columns("F4806Paid09Flag")
            Me.columnF4806Paid08Flag = MyBase.Columns("F4806Paid08Flag")
            Me.columnF4806Paid07Flag = MyBase.Columns("F4806Paid07Flag")
            Me.columnLineNumber = MyBase.Columns("LineNumber")
            Me.columnSocialSecurityNo = MyBase.Columns("SocialSecurityNo")
            Me.columnAmountsFlag = MyBase.Columns("AmountsFlag")
            Me.columnDuplicateFlag = MyBase.Columns("DuplicateFlag")
            Me.columnCompanyInformationFlag = MyBase.Columns("CompanyInformationFlag")
            Me.columnAmendedDateFlag = MyBase.Columns("AmendedDateFlag")
            Me.columnF4806Line8AFlag = MyBase.Columns("F4806Line8AFlag")
            Me.columnF4806Line8BFlag = MyBase.Columns("F4806Line8BFlag")
            Me.columnF4806Line8CFlag = MyBase.Columns("F4806Line8CFlag")
            Me.columnF4806Line8DFlag = MyBase.Columns("F4806Line8DFlag")
            Me.columnF4806Line9AFlag = MyBase.Columns("F4806Line9AFlag")
            Me.columnF4806Line9BFlag = MyBase.Columns("F4806Line9BFlag")
            Me.columnF4806Line9CFlag = MyBase.Columns("F4806Line9CFlag")
            Me.columnF4806Line9DFlag = MyBase.Columns("F4806Line9DFlag")
            Me.columnF4806Paid11Flag = MyBase.Columns("F4806Paid11Flag")
            Me.columnF4806With11Flag = MyBase.Columns("F4806With11Flag")
        End Sub
        
    End Class
    
End Class
