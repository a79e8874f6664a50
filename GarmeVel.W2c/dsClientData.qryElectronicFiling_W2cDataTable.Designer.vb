Partial Public Class dsClientData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class qryElectronicFiling_W2cDataTable
        Inherits Global.System.Data.TypedTableBase(Of qryElectronicFiling_W2cRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ReimbursedExpensesCorrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReimbursedExpensesCorr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RetirementFundCorrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRetirementFundCorr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ContCODAPlansCorrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContCODAPlansCorr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SalActNo324CorrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSalActNo324Corr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CostPensionAnnuityCorrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCostPensionAnnuityCorr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SocSecWagesCorrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSocSecWagesCorr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SocSecTaxWithheldCorrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSocSecTaxWithheldCorr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MedWagesTipsCorrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMedWagesTipsCorr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MedTaxWithheldCorrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMedTaxWithheldCorr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SocSecTipsCorrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSocSecTipsCorr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UncSocSecTaxTipsCorrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUncSocSecTaxTipsCorr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UncMedTaxTipsCorrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUncMedTaxTipsCorr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EntityIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEntityID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property F499R2W2HIREFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF499R2W2HIREFlag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property F499R2W2HIREColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF499R2W2HIRE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property F499R2W2HIRECorrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF499R2W2HIRECorr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property B2010Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnB2010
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As qryElectronicFiling_W2cRow
            Get
                Return CType(Me.Rows(index),qryElectronicFiling_W2cRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event qryElectronicFiling_W2cRowChanging As qryElectronicFiling_W2cRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event qryElectronicFiling_W2cRowChanged As qryElectronicFiling_W2cRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event qryElectronicFiling_W2cRowDeleting As qryElectronicFiling_W2cRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event qryElectronicFiling_W2cRowDeleted As qryElectronicFiling_W2cRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddqryElectronicFiling_W2cRow(ByVal row As qryElectronicFiling_W2cRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddqryElectronicFiling_W2cRow( _
                    ByVal NumberOfRecords As Integer,  _
                    ByVal WagesFlag As Double,  _
                    ByVal CommissionsFlag As Double,  _
                    ByVal AllowancesFlag As Double,  _
                    ByVal TipsFlag As Double,  _
                    ByVal TaxWithheldFlag As Double,  _
                    ByVal ReimbursedExpensesFlag As Double,  _
                    ByVal RetirementFundFlag As Double,  _
                    ByVal ContCODAPlansFlag As Double,  _
                    ByVal SalActNo324Flag As Double,  _
                    ByVal CostPensionAnnuityFlag As Double,  _
                    ByVal SocSecWagesFlag As Double,  _
                    ByVal SocSecTaxWithheldFlag As Double,  _
                    ByVal MedWagesTipsFlag As Double,  _
                    ByVal MedTaxWithheldFlag As Double,  _
                    ByVal SocSecTipsFlag As Double,  _
                    ByVal UncFlag As Double,  _
                    ByVal Wages As Decimal,  _
                    ByVal Commissions As Decimal,  _
                    ByVal Allowances As Decimal,  _
                    ByVal Tips As Decimal,  _
                    ByVal TaxWithheld As Decimal,  _
                    ByVal ReimbursedExpenses As Decimal,  _
                    ByVal RetirementFund As Decimal,  _
                    ByVal ContCODAPlans As Decimal,  _
                    ByVal SalActNo324 As Decimal,  _
                    ByVal CostPensionAnnuity As Decimal,  _
                    ByVal SocSecWages As Decimal,  _
                    ByVal SocSecTaxWithheld As Decimal,  _
                    ByVal MedWagesTips As Decimal,  _
                    ByVal MedTaxWithheld As Decimal,  _
                    ByVal SocSecTips As Decimal,  _
                    ByVal UncSocSecTaxTips As Decimal,  _
                    ByVal UncMedTaxTips As Decimal,  _
                    ByVal WagesCorr As Decimal,  _
                    ByVal CommissionsCorr As Decimal,  _
                    ByVal AllowancesCorr As Decimal,  _
                    ByVal TipsCorr As Decimal,  _
                    ByVal TaxWithheldCorr As Decimal,  _
                    ByVal ReimbursedExpensesCorr As Decimal,  _
                    ByVal RetirementFundCorr As Decimal,  _
                    ByVal ContCODAPlansCorr As Decimal,  _
                    ByVal SalActNo324Corr As Decimal,  _
                    ByVal CostPensionAnnuityCorr As Decimal,  _
                    ByVal SocSecWagesCorr As Decimal,  _
                    ByVal SocSecTaxWithheldCorr As Decimal,  _
                    ByVal MedWagesTipsCorr As Decimal,  _
                    ByVal MedTaxWithheldCorr As Decimal,  _
                    ByVal SocSecTipsCorr As Decimal,  _
                    ByVal UncSocSecTaxTipsCorr As Decimal,  _
                    ByVal UncMedTaxTipsCorr As Decimal,  _
                    ByVal EntityID As Integer,  _
                    ByVal F499R2W2HIREFlag As Double,  _
                    ByVal F499R2W2HIRE As Decimal,  _
                    ByVal F499R2W2HIRECorr As Decimal,  _
                    ByVal B2010 As Integer) As qryElectronicFiling_W2cRow
            Dim qryElectronicFiling_W2cRowInstance As qryElectronicFiling_W2cRow = CType(Me.NewRow,qryElectronicFiling_W2cRow)
            Dim columnValuesArray() As Object = New Object() {NumberOfRecords, WagesFlag, CommissionsFlag, AllowancesFlag, TipsFlag, TaxWithheldFlag, ReimbursedExpensesFlag, RetirementFundFlag, ContCODAPlansFlag, SalActNo324Flag, CostPensionAnnuityFlag, SocSecWagesFlag, SocSecTaxWithheldFlag, MedWagesTipsFlag, MedTaxWithheldFlag, SocSecTipsFlag, UncFlag, Wages, Commissions, Allowances, Tips, TaxWithheld, ReimbursedExpenses, RetirementFund, ContCODAPlans, SalActNo324, CostPensionAnnuity, SocSecWages, SocSecTaxWithheld, MedWagesTips, MedTaxWithheld, SocSecTips, UncSocSecTaxTips, UncMedTaxTips, WagesCorr, CommissionsCorr, AllowancesCorr, TipsCorr, TaxWithheldCorr, ReimbursedExpensesCorr, RetirementFundCorr, ContCODAPlansCorr, SalActNo324Corr, CostPensionAnnuityCorr, SocSecWagesCorr, SocSecTaxWithheldCorr, MedWagesTipsCorr, MedTaxWithheldCorr, SocSecTipsCorr, UncSocSecTaxTipsCorr, UncMedTaxTipsCorr, EntityID, F499R2W2HIREFlag, F499R2W2HIRE, F499R2W2HIRECorr, B2010}
            qryElectronicFiling_W2cRowInstance.ItemArray = columnValuesArray
            Me.Rows.Add(qryElectronicFiling_W2cRowInstance)
            Return qryElectronicFiling_W2cRowInstance
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As qryElectronicFiling_W2cDataTable = CType(MyBase.Clone,qryElectronicFiling_W2cDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New qryElectronicFiling_W2cDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnNumberOfRecords = MyBase.Columns("NumberOfRecords")
            Me.columnWagesFlag = MyBase.Columns("WagesFlag")
            Me.columnCommissionsFlag = MyBase.Columns("CommissionsFlag")
            Me.columnAllowancesFlag = MyBase.Columns("AllowancesFlag")
            Me.columnTipsFlag = MyBase.Columns("TipsFlag")
            Me.columnTaxWithheldFlag = MyBase.Columns("TaxWithheldFlag")
            Me.columnReimbursedExpensesFlag = MyBase.Columns("ReimbursedExpensesFlag")
            Me.columnRetirementFundFlag = MyBase.Columns("RetirementFundFlag")
            Me.columnContCODAPlansFlag = MyBase.Columns("ContCODAPlansFlag")
            Me.columnSalActNo324Flag = MyBase.Columns("SalActNo324Flag")
            Me.columnCostPensionAnnuityFlag = MyBase.Columns("CostPensionAnnuityFlag")
            Me.columnSocSecWagesFlag = MyBase.Columns("SocSecWagesFlag")
            Me.columnSocSecTaxWithheldFlag = MyBase.Columns("SocSecTaxWithheldFlag")
            Me.columnMedWagesTipsFlag = MyBase.Columns("MedWagesTipsFlag")
            Me.columnMedTaxWithheldFlag = MyBase.Columns("MedTaxWithheldFlag")
            Me.columnSocSecTipsFlag = MyBase.Columns("SocSecTipsFlag")
            Me.columnUncFlag = MyBase.Columns("UncFlag")
            Me.columnWages = MyBase.Columns("Wages")
            Me.columnCommissions = MyBase.Columns("Commissions")
            Me.columnAllowances = MyBase.Columns("Allowances")
            Me.columnTips = MyBase.Columns("Tips")
            Me.columnTaxWithheld = MyBase.Columns("TaxWithheld")
            Me.columnReimbursedExpenses = MyBase.Columns("ReimbursedExpenses")
            Me.columnRetirementFund = MyBase.Columns("RetirementFund")
            Me.columnContCODAPlans = MyBase.Columns("ContCODAPlans")
            Me.columnSalActNo324 = MyBase.Columns("SalActNo324")
            Me.columnCostPensionAnnuity = MyBase.Columns("CostPensionAnnuity")
            Me.columnSocSecWages = MyBase.Columns("SocSecWages")
            Me.columnSocSecTaxWithheld = MyBase.Columns("SocSecTaxWithheld")
            Me.columnMedWagesTips = MyBase.Columns("MedWagesTips")
            Me.columnMedTaxWithheld = MyBase.Columns("MedTaxWithheld")
            Me.columnSocSecTips = MyBase.Columns("SocSecTips")
            Me.columnUncSocSecTaxTips = MyBase.Columns("UncSocSecTaxTips")
            Me.columnUncMedTaxTips = MyBase.Columns("UncMedTaxTips")
            Me.columnWagesCorr = MyBase.Columns("WagesCorr")
            Me.columnCommissionsCorr = MyBase.Columns("CommissionsCorr")
            Me.columnAllowancesCorr = MyBase.Columns("AllowancesCorr")
            Me.columnTipsCorr = MyBase.Columns("TipsCorr")
            Me.columnTaxWithheldCorr = MyBase.Columns("TaxWithheldCorr")
            Me.columnReimbursedExpensesCorr = MyBase.Columns("ReimbursedExpensesCorr")
            Me.columnRetirementFundCorr = MyBase.Columns("RetirementFundCorr")
            Me.columnContCODAPlansCorr = MyBase.Columns("ContCODAPlansCorr")
            Me.columnSalActNo324Corr = MyBase.Columns("SalActNo324Corr")
            Me.columnCostPensionAnnuityCorr = MyBase.Columns("CostPensionAnnuityCorr")
            Me.columnSocSecWagesCorr = MyBase.Columns("SocSecWagesCorr")
            Me.columnSocSecTaxWithheldCorr = MyBase.Columns("SocSecTaxWithheldCorr")
            Me.columnMedWagesTipsCorr = MyBase.Columns("MedWagesTipsCorr")
            Me.columnMedTaxWithheldCorr = MyBase.Columns("MedTaxWithheldCorr")
            Me.columnSocSecTipsCorr = MyBase.Columns("SocSecTipsCorr")
            Me.columnUncSocSecTaxTipsCorr = MyBase.Columns("UncSocSecTaxTipsCorr")
            Me.columnUncMedTaxTipsCorr = MyBase.Columns("UncMedTaxTipsCorr")
            Me.columnEntityID = MyBase.Columns("EntityID")
            Me.columnF499R2W2HIREFlag = MyBase.Columns("F499R2W2HIREFlag")
            Me.columnF499R2W2HIRE = MyBase.Columns("F499R2W2HIRE")
            Me.columnF499R2W2HIRECorr = MyBase.Columns("F499R2W2HIRECorr")
            Me.columnB2010 = MyBase.Columns("B2010")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnNumberOfRecords = New Global.System.Data.DataColumn("NumberOfRecords", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumberOfRecords)
            Me.columnWagesFlag = New Global.System.Data.DataColumn("WagesFlag", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWagesFlag)
            Me.columnCommissionsFlag = New Global.System.Data.DataColumn("CommissionsFlag", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCommissionsFlag)
            Me.columnAllowancesFlag = New Global.System.Data.DataColumn("AllowancesFlag", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAllowancesFlag)
            Me.columnTipsFlag = New Global.System.Data.DataColumn("TipsFlag", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipsFlag)
            Me.columnTaxWithheldFlag = New Global.System.Data.DataColumn("TaxWithheldFlag", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxWithheldFlag)
            Me.columnReimbursedExpensesFlag = New Global.System.Data.DataColumn("ReimbursedExpensesFlag", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReimbursedExpensesFlag)
            Me.columnRetirementFundFlag = New Global.System.Data.DataColumn("RetirementFundFlag", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRetirementFundFlag)
            Me.columnContCODAPlansFlag = New Global.System.Data.DataColumn("ContCODAPlansFlag", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContCODAPlansFlag)
            Me.columnSalActNo324Flag = New Global.System.Data.DataColumn("SalActNo324Flag", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSalActNo324Flag)
            Me.columnCostPensionAnnuityFlag = New Global.System.Data.DataColumn("CostPensionAnnuityFlag", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCostPensionAnnuityFlag)
            Me.columnSocSecWagesFlag = New Global.System.Data.DataColumn("SocSecWagesFlag", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSocSecWagesFlag)
            Me.columnSocSecTaxWithheldFlag = New Global.System.Data.DataColumn("SocSecTaxWithheldFlag", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSocSecTaxWithheldFlag)
            Me.columnMedWagesTipsFlag = New Global.System.Data.DataColumn("MedWagesTipsFlag", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMedWagesTipsFlag)
            Me.columnMedTaxWithheldFlag = New Global.System.Data.DataColumn("MedTaxWithheldFlag", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMedTaxWithheldFlag)
            Me.columnSocSecTipsFlag = New Global.System.Data.DataColumn("SocSecTipsFlag", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSocSecTipsFlag)
            Me.columnUncFlag = New Global.System.Data.DataColumn("UncFlag", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUncFlag)
            Me.columnWages = New Global.System.Data.DataColumn("Wages", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWages)
            Me.columnCommissions = New Global.System.Data.DataColumn("Commissions", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCommissions)
            Me.columnAllowances = New Global.System.Data.DataColumn("Allowances", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAllowances)
            Me.columnTips = New Global.System.Data.DataColumn("Tips", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTips)
            Me.columnTaxWithheld = New Global.System.Data.DataColumn("TaxWithheld", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxWithheld)
            Me.columnReimbursedExpenses = New Global.System.Data.DataColumn("ReimbursedExpenses", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReimbursedExpenses)
            Me.columnRetirementFund = New Global.System.Data.DataColumn("RetirementFund", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRetirementFund)
            Me.columnContCODAPlans = New Global.System.Data.DataColumn("ContCODAPlans", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContCODAPlans)
            Me.columnSalActNo324 = New Global.System.Data.DataColumn("SalActNo324", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSalActNo324)
            Me.columnCostPensionAnnuity = New Global.System.Data.DataColumn("CostPensionAnnuity", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCostPensionAnnuity)
            Me.columnSocSecWages = New Global.System.Data.DataColumn("SocSecWages", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSocSecWages)
            Me.columnSocSecTaxWithheld = New Global.System.Data.DataColumn("SocSecTaxWithheld", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSocSecTaxWithheld)
            Me.columnMedWagesTips = New Global.System.Data.DataColumn("MedWagesTips", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMedWagesTips)
            Me.columnMedTaxWithheld = New Global.System.Data.DataColumn("MedTaxWithheld", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMedTaxWithheld)
            Me.columnSocSecTips = New Global.System.Data.DataColumn("SocSecTips", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSocSecTips)
            Me.columnUncSocSecTaxTips = New Global.System.Data.DataColumn("UncSocSecTaxTips", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUncSocSecTaxTips)
            Me.columnUncMedTaxTips = New Global.System.Data.DataColumn("UncMedTaxTips", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUncMedTaxTips)
            Me.columnWagesCorr = New Global.System.Data.DataColumn("WagesCorr", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWagesCorr)
            Me.columnCommissionsCorr = New Global.System.Data.DataColumn("CommissionsCorr", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCommissionsCorr)
            Me.columnAllowancesCorr = New Global.System.Data.DataColumn("AllowancesCorr", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAllowancesCorr)
            Me.columnTipsCorr = New Global.System.Data.DataColumn("TipsCorr", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipsCorr)
            Me.columnTaxWithheldCorr = New Global.System.Data.DataColumn("TaxWithheldCorr", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxWithheldCorr)
            Me.columnReimbursedExpensesCorr = New Global.System.Data.DataColumn("ReimbursedExpensesCorr", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReimbursedExpensesCorr)
            Me.columnRetirementFundCorr = New Global.System.Data.DataColumn("RetirementFundCorr", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRetirementFundCorr)
            Me.columnContCODAPlansCorr = New Global.System.Data.DataColumn("ContCODAPlansCorr", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContCODAPlansCorr)
            Me.columnSalActNo324Corr = New Global.System.Data.DataColumn("SalActNo324Corr", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSalActNo324Corr)
            Me.columnCostPensionAnnuityCorr = New Global.System.Data.DataColumn("CostPensionAnnuityCorr", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCostPensionAnnuityCorr)
            Me.columnSocSecWagesCorr = New Global.System.Data.DataColumn("SocSecWagesCorr", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSocSecWagesCorr)
            Me.columnSocSecTaxWithheldCorr = New Global.System.Data.DataColumn("SocSecTaxWithheldCorr", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSocSecTaxWithheldCorr)
            Me.columnMedWagesTipsCorr = New Global.System.Data.DataColumn("MedWagesTipsCorr", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMedWagesTipsCorr)
            Me.columnMedTaxWithheldCorr = New Global.System.Data.DataColumn("MedTaxWithheldCorr", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMedTaxWithheldCorr)
            Me.columnSocSecTipsCorr = New Global.System.Data.DataColumn("SocSecTipsCorr", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSocSecTipsCorr)
            Me.columnUncSocSecTaxTipsCorr = New Global.System.Data.DataColumn("UncSocSecTaxTipsCorr", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUncSocSecTaxTipsCorr)
            Me.columnUncMedTaxTipsCorr = New Global.System.Data.DataColumn("UncMedTaxTipsCorr", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUncMedTaxTipsCorr)
            Me.columnEntityID = New Global.System.Data.DataColumn("EntityID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEntityID)
            Me.columnF499R2W2HIREFlag = New Global.System.Data.DataColumn("F499R2W2HIREFlag", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF499R2W2HIREFlag)
            Me.columnF499R2W2HIRE = New Global.System.Data.DataColumn("F499R2W2HIRE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF499R2W2HIRE)
            Me.columnF499R2W2HIRECorr = New Global.System.Data.DataColumn("F499R2W2HIRECorr", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF499R2W2HIRECorr)
            Me.columnB2010 = New Global.System.Data.DataColumn("B2010", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB2010)
            Me.columnB2010.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewqryElectronicFiling_W2cRow() As qryElectronicFiling_W2cRow
            Return CType(Me.NewRow,qryElectronicFiling_W2cRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New qryElectronicFiling_W2cRow(builder)
        End Function
        
    End Class
    
End Class
