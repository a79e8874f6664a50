#pragma warning disable 1591

namespace GarmeVel {


    /// <summary>
    ///Represents a strongly typed in-memory cache of data.
    ///</summary>
    [global::System.Serializable()]
    [global::System.ComponentModel.DesignerCategoryAttribute("code")]
    [global::System.ComponentModel.ToolboxItem(true)]
    [global::System.Xml.Serialization.XmlRootAttribute("dsTransferToReturn")]
    public partial class dsTransferToReturn : global::System.Data.DataSet {

        private tblSum499W2DataTable tabletblSum499W2;
        private qrySummary_F499R3DataTable tableqrySummary_F499R3;

        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        public dsTransferToReturn() {
            this.BeginInit();
            this.InitClass();
            this.EndInit();
        }

        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.ComponentModel.Browsable(false)]
        [global::System.ComponentModel.DesignerSerializationVisibility(global::System.ComponentModel.DesignerSerializationVisibility.Content)]
        public tblSum499W2DataTable tblSum499W2 {
            get {
                return this.tabletblSum499W2;
            }
        }

        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.ComponentModel.Browsable(false)]
        [global::System.ComponentModel.DesignerSerializationVisibility(global::System.ComponentModel.DesignerSerializationVisibility.Content)]
        public qrySummary_F499R3DataTable qrySummary_F499R3 {
            get {
                return this.tableqrySummary_F499R3;
            }
        }

        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        public override global::System.Data.DataSet Clone() {
            dsTransferToReturn cln = ((dsTransferToReturn)(base.Clone()));
            cln.InitVars();
            return cln;
        }

        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        internal void InitVars() {
            this.tabletblSum499W2 = ((tblSum499W2DataTable)(base.Tables["tblSum499W2"]));
            if ((this.tabletblSum499W2 != null)) {
                this.tabletblSum499W2.InitVars();
            }
            this.tableqrySummary_F499R3 = ((qrySummary_F499R3DataTable)(base.Tables["qrySummary_F499R3"]));
            if ((this.tableqrySummary_F499R3 != null)) {
                this.tableqrySummary_F499R3.InitVars();
            }
        }

        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void InitClass() {
            this.DataSetName = "dsTransferToReturn";
            this.Prefix = "";
            this.Namespace = "http://tempuri.org/dsTransferToReturn.xsd";
            this.EnforceConstraints = true;
            this.SchemaSerializationMode = global::System.Data.SchemaSerializationMode.IncludeSchema;
            this.tabletblSum499W2 = new tblSum499W2DataTable();
            base.Tables.Add(this.tabletblSum499W2);
            this.tableqrySummary_F499R3 = new qrySummary_F499R3DataTable();
            base.Tables.Add(this.tableqrySummary_F499R3);
        }
                /// <summary>
        ///Represents the strongly named DataTable class.
        ///</summary>
        [global::System.Serializable()]
        public partial class tblSum499W2DataTable : global::System.Data.TypedTableBase<tblSum499W2Row> {

            private global::System.Data.DataColumn columnEntityID;
            private global::System.Data.DataColumn columnTotalStatements;
            private global::System.Data.DataColumn columnSumWages;
            private global::System.Data.DataColumn columnSumCommissions;
            private global::System.Data.DataColumn columnSumAllowances;
            private global::System.Data.DataColumn columnSumTips;
            private global::System.Data.DataColumn columnSumReimbursedExpenses;
            private global::System.Data.DataColumn columnSumTaxWithheld;
            private global::System.Data.DataColumn columnSumRetirementFund;
            private global::System.Data.DataColumn columnSumContCODAPlans;
            private global::System.Data.DataColumn columnSumSalActNO324;
            private global::System.Data.DataColumn columnSumSaveDuplicate;

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public tblSum499W2DataTable() {
                this.TableName = "tblSum499W2";
                this.BeginInit();
                this.InitClass();
                this.EndInit();
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn TotalStatementsColumn {
                get {
                    return this.columnTotalStatements;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn SumWagesColumn {
                get {
                    return this.columnSumWages;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn SumCommissionsColumn {
                get {
                    return this.columnSumCommissions;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn SumAllowancesColumn {
                get {
                    return this.columnSumAllowances;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn SumTipsColumn {
                get {
                    return this.columnSumTips;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn SumReimbursedExpensesColumn {
                get {
                    return this.columnSumReimbursedExpenses;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn SumTaxWithheldColumn {
                get {
                    return this.columnSumTaxWithheld;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn SumRetirementFundColumn {
                get {
                    return this.columnSumRetirementFund;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn SumContCODAPlansColumn {
                get {
                    return this.columnSumContCODAPlans;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn SumSalActNO324Column {
                get {
                    return this.columnSumSalActNO324;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn SumSaveDuplicateColumn {
                get {
                    return this.columnSumSaveDuplicate;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            [global::System.ComponentModel.Browsable(false)]
            public int Count {
                get {
                    return this.Rows.Count;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public tblSum499W2Row this[int index] {
                get {
                    return ((tblSum499W2Row)(this.Rows[index]));
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public override global::System.Data.DataTable Clone() {
                tblSum499W2DataTable cln = ((tblSum499W2DataTable)(base.Clone()));
                cln.InitVars();
                return cln;
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            protected override global::System.Data.DataTable CreateInstance() {
                return new tblSum499W2DataTable();
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            internal void InitVars() {
                this.columnEntityID = base.Columns["EntityID"];
                this.columnTotalStatements = base.Columns["TotalStatements"];
                this.columnSumWages = base.Columns["SumWages"];
                this.columnSumCommissions = base.Columns["SumCommissions"];
                this.columnSumAllowances = base.Columns["SumAllowances"];
                this.columnSumTips = base.Columns["SumTips"];
                this.columnSumReimbursedExpenses = base.Columns["SumReimbursedExpenses"];
                this.columnSumTaxWithheld = base.Columns["SumTaxWithheld"];
                this.columnSumRetirementFund = base.Columns["SumRetirementFund"];
                this.columnSumContCODAPlans = base.Columns["SumContCODAPlans"];
                this.columnSumSalActNO324 = base.Columns["SumSalActNO324"];
                this.columnSumSaveDuplicate = base.Columns["SumSaveDuplicate"];
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            private void InitClass() {
                this.columnEntityID = new global::System.Data.DataColumn("EntityID", typeof(int), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnEntityID);
                this.columnTotalStatements = new global::System.Data.DataColumn("TotalStatements", typeof(int), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnTotalStatements);
                this.columnSumWages = new global::System.Data.DataColumn("SumWages", typeof(decimal), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnSumWages);
                this.columnSumCommissions = new global::System.Data.DataColumn("SumCommissions", typeof(decimal), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnSumCommissions);
                this.columnSumAllowances = new global::System.Data.DataColumn("SumAllowances", typeof(decimal), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnSumAllowances);
                this.columnSumTips = new global::System.Data.DataColumn("SumTips", typeof(decimal), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnSumTips);
                this.columnSumReimbursedExpenses = new global::System.Data.DataColumn("SumReimbursedExpenses", typeof(decimal), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnSumReimbursedExpenses);
                this.columnSumTaxWithheld = new global::System.Data.DataColumn("SumTaxWithheld", typeof(decimal), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnSumTaxWithheld);
                this.columnSumRetirementFund = new global::System.Data.DataColumn("SumRetirementFund", typeof(decimal), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnSumRetirementFund);
                this.columnSumContCODAPlans = new global::System.Data.DataColumn("SumContCODAPlans", typeof(decimal), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnSumContCODAPlans);
                this.columnSumSalActNO324 = new global::System.Data.DataColumn("SumSalActNO324", typeof(decimal), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnSumSalActNO324);
                this.columnSumSaveDuplicate = new global::System.Data.DataColumn("SumSaveDuplicate", typeof(decimal), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnSumSaveDuplicate);
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            protected override global::System.Data.DataRow NewRowFromBuilder(global::System.Data.DataRowBuilder builder) {
                return new tblSum499W2Row(builder);
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            protected override global::System.Type GetRowType() {
                return typeof(tblSum499W2Row);
            }
        }

        /// <summary>
        ///Represents strongly named DataRow class.
        ///</summary>
        public partial class tblSum499W2Row : global::System.Data.DataRow {

            private tblSum499W2DataTable tabletblSum499W2;

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            internal tblSum499W2Row(global::System.Data.DataRowBuilder rb) :
                    base(rb) {
                this.tabletblSum499W2 = ((tblSum499W2DataTable)(this.Table));
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int TotalStatements {
                get {
                    try {
                        return ((int)(this[this.tabletblSum499W2.TotalStatementsColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'TotalStatements\' in table \'tblSum499W2\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tabletblSum499W2.TotalStatementsColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public decimal SumWages {
                get {
                    try {
                        return ((decimal)(this[this.tabletblSum499W2.SumWagesColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'SumWages\' in table \'tblSum499W2\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tabletblSum499W2.SumWagesColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public decimal SumCommissions {
                get {
                    try {
                        return ((decimal)(this[this.tabletblSum499W2.SumCommissionsColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'SumCommissions\' in table \'tblSum499W2\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tabletblSum499W2.SumCommissionsColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public decimal SumAllowances {
                get {
                    try {
                        return ((decimal)(this[this.tabletblSum499W2.SumAllowancesColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'SumAllowances\' in table \'tblSum499W2\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tabletblSum499W2.SumAllowancesColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public decimal SumTips {
                get {
                    try {
                        return ((decimal)(this[this.tabletblSum499W2.SumTipsColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'SumTips\' in table \'tblSum499W2\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tabletblSum499W2.SumTipsColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public decimal SumReimbursedExpenses {
                get {
                    try {
                        return ((decimal)(this[this.tabletblSum499W2.SumReimbursedExpensesColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'SumReimbursedExpenses\' in table \'tblSum499W2\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tabletblSum499W2.SumReimbursedExpensesColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public decimal SumTaxWithheld {
                get {
                    try {
                        return ((decimal)(this[this.tabletblSum499W2.SumTaxWithheldColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'SumTaxWithheld\' in table \'tblSum499W2\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tabletblSum499W2.SumTaxWithheldColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public decimal SumRetirementFund {
                get {
                    try {
                        return ((decimal)(this[this.tabletblSum499W2.SumRetirementFundColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'SumRetirementFund\' in table \'tblSum499W2\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tabletblSum499W2.SumRetirementFundColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public decimal SumContCODAPlans {
                get {
                    try {
                        return ((decimal)(this[this.tabletblSum499W2.SumContCODAPlansColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'SumContCODAPlans\' in table \'tblSum499W2\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tabletblSum499W2.SumContCODAPlansColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public decimal SumSalActNO324 {
                get {
                    try {
                        return ((decimal)(this[this.tabletblSum499W2.SumSalActNO324Column]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'SumSalActNO324\' in table \'tblSum499W2\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tabletblSum499W2.SumSalActNO324Column] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public decimal SumSaveDuplicate {
                get {
                    try {
                        return ((decimal)(this[this.tabletblSum499W2.SumSaveDuplicateColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'SumSaveDuplicate\' in table \'tblSum499W2\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tabletblSum499W2.SumSaveDuplicateColumn] = value;
                }
            }

        }
                /// <summary>
        ///Represents the strongly named DataTable class.
        ///</summary>
        [global::System.Serializable()]
        public partial class qrySummary_F499R3DataTable : global::System.Data.TypedTableBase<qrySummary_F499R3Row> {

            private global::System.Data.DataColumn columnTotalW2;
            private global::System.Data.DataColumn columnTotalWages;
            private global::System.Data.DataColumn columnTotalCommissions;
            private global::System.Data.DataColumn columnTotalAllowances;
            private global::System.Data.DataColumn columnTotalTips;
            private global::System.Data.DataColumn columnTotalReimbursedExpenses;
            private global::System.Data.DataColumn columnTotalTaxWithheld;
            private global::System.Data.DataColumn columnTotalRetirementFund;
            private global::System.Data.DataColumn columnTotalContCODAPlans;
            private global::System.Data.DataColumn columnTotalSalActNo324;
            private global::System.Data.DataColumn columnTotalCostPensionAnnuity;
            private global::System.Data.DataColumn columnTotalSaveDuplicate;

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public qrySummary_F499R3DataTable() {
                this.TableName = "qrySummary_F499R3";
                this.BeginInit();
                this.InitClass();
                this.EndInit();
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn TotalW2Column {
                get {
                    return this.columnTotalW2;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn TotalWagesColumn {
                get {
                    return this.columnTotalWages;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn TotalCommissionsColumn {
                get {
                    return this.columnTotalCommissions;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn TotalAllowancesColumn {
                get {
                    return this.columnTotalAllowances;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn TotalTipsColumn {
                get {
                    return this.columnTotalTips;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn TotalReimbursedExpensesColumn {
                get {
                    return this.columnTotalReimbursedExpenses;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn TotalTaxWithheldColumn {
                get {
                    return this.columnTotalTaxWithheld;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn TotalRetirementFundColumn {
                get {
                    return this.columnTotalRetirementFund;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn TotalContCODAPlansColumn {
                get {
                    return this.columnTotalContCODAPlans;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn TotalSalActNo324Column {
                get {
                    return this.columnTotalSalActNo324;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn TotalSaveDuplicateColumn {
                get {
                    return this.columnTotalSaveDuplicate;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            [global::System.ComponentModel.Browsable(false)]
            public int Count {
                get {
                    return this.Rows.Count;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public qrySummary_F499R3Row this[int index] {
                get {
                    return ((qrySummary_F499R3Row)(this.Rows[index]));
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public override global::System.Data.DataTable Clone() {
                qrySummary_F499R3DataTable cln = ((qrySummary_F499R3DataTable)(base.Clone()));
                cln.InitVars();
                return cln;
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            protected override global::System.Data.DataTable CreateInstance() {
                return new qrySummary_F499R3DataTable();
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            internal void InitVars() {
                this.columnTotalW2 = base.Columns["TotalW2"];
                this.columnTotalWages = base.Columns["TotalWages"];
                this.columnTotalCommissions = base.Columns["TotalCommissions"];
                this.columnTotalAllowances = base.Columns["TotalAllowances"];
                this.columnTotalTips = base.Columns["TotalTips"];
                this.columnTotalReimbursedExpenses = base.Columns["TotalReimbursedExpenses"];
                this.columnTotalTaxWithheld = base.Columns["TotalTaxWithheld"];
                this.columnTotalRetirementFund = base.Columns["TotalRetirementFund"];
                this.columnTotalContCODAPlans = base.Columns["TotalContCODAPlans"];
                this.columnTotalSalActNo324 = base.Columns["TotalSalActNo324"];
                this.columnTotalCostPensionAnnuity = base.Columns["TotalCostPensionAnnuity"];
                this.columnTotalSaveDuplicate = base.Columns["TotalSaveDuplicate"];
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            private void InitClass() {
                this.columnTotalW2 = new global::System.Data.DataColumn("TotalW2", typeof(double), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnTotalW2);
                this.columnTotalWages = new global::System.Data.DataColumn("TotalWages", typeof(decimal), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnTotalWages);
                this.columnTotalCommissions = new global::System.Data.DataColumn("TotalCommissions", typeof(decimal), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnTotalCommissions);
                this.columnTotalAllowances = new global::System.Data.DataColumn("TotalAllowances", typeof(decimal), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnTotalAllowances);
                this.columnTotalTips = new global::System.Data.DataColumn("TotalTips", typeof(decimal), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnTotalTips);
                this.columnTotalReimbursedExpenses = new global::System.Data.DataColumn("TotalReimbursedExpenses", typeof(decimal), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnTotalReimbursedExpenses);
                this.columnTotalTaxWithheld = new global::System.Data.DataColumn("TotalTaxWithheld", typeof(decimal), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnTotalTaxWithheld);
                this.columnTotalRetirementFund = new global::System.Data.DataColumn("TotalRetirementFund", typeof(decimal), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnTotalRetirementFund);
                this.columnTotalContCODAPlans = new global::System.Data.DataColumn("TotalContCODAPlans", typeof(decimal), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnTotalContCODAPlans);
                this.columnTotalSalActNo324 = new global::System.Data.DataColumn("TotalSalActNo324", typeof(decimal), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnTotalSalActNo324);
                this.columnTotalCostPensionAnnuity = new global::System.Data.DataColumn("TotalCostPensionAnnuity", typeof(decimal), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnTotalCostPensionAnnuity);
                this.columnTotalSaveDuplicate = new global::System.Data.DataColumn("TotalSaveDuplicate", typeof(decimal), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnTotalSaveDuplicate);
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            protected override global::System.Data.DataRow NewRowFromBuilder(global::System.Data.DataRowBuilder builder) {
                return new qrySummary_F499R3Row(builder);
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            protected override global::System.Type GetRowType() {
                return typeof(qrySummary_F499R3Row);
            }
        }

        /// <summary>
        ///Represents strongly named DataRow class.
        ///</summary>
        public partial class qrySummary_F499R3Row : global::System.Data.DataRow {

            private qrySummary_F499R3DataTable tableqrySummary_F499R3;

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            internal qrySummary_F499R3Row(global::System.Data.DataRowBuilder rb) :
                    base(rb) {
                this.tableqrySummary_F499R3 = ((qrySummary_F499R3DataTable)(this.Table));
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public double TotalW2 {
                get {
                    try {
                        return ((double)(this[this.tableqrySummary_F499R3.TotalW2Column]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'TotalW2\' in table \'qrySummary_F499R3\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableqrySummary_F499R3.TotalW2Column] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public decimal TotalWages {
                get {
                    try {
                        return ((decimal)(this[this.tableqrySummary_F499R3.TotalWagesColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'TotalWages\' in table \'qrySummary_F499R3\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableqrySummary_F499R3.TotalWagesColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public decimal TotalCommissions {
                get {
                    try {
                        return ((decimal)(this[this.tableqrySummary_F499R3.TotalCommissionsColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'TotalCommissions\' in table \'qrySummary_F499R3\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableqrySummary_F499R3.TotalCommissionsColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public decimal TotalAllowances {
                get {
                    try {
                        return ((decimal)(this[this.tableqrySummary_F499R3.TotalAllowancesColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'TotalAllowances\' in table \'qrySummary_F499R3\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableqrySummary_F499R3.TotalAllowancesColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public decimal TotalTips {
                get {
                    try {
                        return ((decimal)(this[this.tableqrySummary_F499R3.TotalTipsColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'TotalTips\' in table \'qrySummary_F499R3\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableqrySummary_F499R3.TotalTipsColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public decimal TotalReimbursedExpenses {
                get {
                    try {
                        return ((decimal)(this[this.tableqrySummary_F499R3.TotalReimbursedExpensesColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'TotalReimbursedExpenses\' in table \'qrySummary_F499R3\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableqrySummary_F499R3.TotalReimbursedExpensesColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public decimal TotalTaxWithheld {
                get {
                    try {
                        return ((decimal)(this[this.tableqrySummary_F499R3.TotalTaxWithheldColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'TotalTaxWithheld\' in table \'qrySummary_F499R3\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableqrySummary_F499R3.TotalTaxWithheldColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public decimal TotalRetirementFund {
                get {
                    try {
                        return ((decimal)(this[this.tableqrySummary_F499R3.TotalRetirementFundColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'TotalRetirementFund\' in table \'qrySummary_F499R3\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableqrySummary_F499R3.TotalRetirementFundColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public decimal TotalContCODAPlans {
                get {
                    try {
                        return ((decimal)(this[this.tableqrySummary_F499R3.TotalContCODAPlansColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'TotalContCODAPlans\' in table \'qrySummary_F499R3\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableqrySummary_F499R3.TotalContCODAPlansColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public decimal TotalSalActNo324 {
                get {
                    try {
                        return ((decimal)(this[this.tableqrySummary_F499R3.TotalSalActNo324Column]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'TotalSalActNo324\' in table \'qrySummary_F499R3\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableqrySummary_F499R3.TotalSalActNo324Column] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public decimal TotalSaveDuplicate {
                get {
                    try {
                        return ((decimal)(this[this.tableqrySummary_F499R3.TotalSaveDuplicateColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'TotalSaveDuplicate\' in table \'qrySummary_F499R3\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tableqrySummary_F499R3.TotalSaveDuplicateColumn] = value;
                }
            }

        }
            }
}

namespace GarmeVel.dsTransferToReturnTableAdapters {


    /// <summary>
    ///Represents the connection and commands used to retrieve and save data.
    ///</summary>
    [global::System.ComponentModel.DesignerCategoryAttribute("code")]
    [global::System.ComponentModel.ToolboxItem(true)]
    public partial class tblSum499W2TableAdapter : global::System.ComponentModel.Component {

        private global::System.Data.OleDb.OleDbDataAdapter _adapter;

        private global::System.Data.OleDb.OleDbConnection _connection;

        private global::System.Data.OleDb.OleDbCommand[] _commandCollection;

        private bool _clearBeforeFill;

        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        public tblSum499W2TableAdapter() {
            this.ClearBeforeFill = true;
        }

        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        protected internal global::System.Data.OleDb.OleDbDataAdapter Adapter {
            get {
                if ((this._adapter == null)) {
                    this.InitAdapter();
                }
                return this._adapter;
            }
        }

        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        internal global::System.Data.OleDb.OleDbConnection Connection {
            get {
                return this._connection;
            }
            set {
                this._connection = value;
                for (int i = 0; (i < this.CommandCollection.Length); i = (i + 1)) {
                    if ((this.CommandCollection[i] != null)) {
                        this.CommandCollection[i].Connection = value;
                    }
                }
            }
        }

        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        protected global::System.Data.OleDb.OleDbCommand[] CommandCollection {
            get {
                if ((this._commandCollection == null)) {
                    this.InitCommandCollection();
                }
                return this._commandCollection;
            }
        }

        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        public bool ClearBeforeFill {
            get {
                return this._clearBeforeFill;
            }
            set {
                this._clearBeforeFill = value;
            }
        }

        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void InitAdapter() {
            this._adapter = new global::System.Data.OleDb.OleDbDataAdapter();
        }

        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void InitCommandCollection() {
            this._commandCollection = new global::System.Data.OleDb.OleDbCommand[1];
            this._commandCollection[0] = new global::System.Data.OleDb.OleDbCommand();
            this._commandCollection[0].Connection = this.Connection;
            this._commandCollection[0].CommandText = "SELECT EntityID, TotalStatements, SumWages, SumCommissions, SumAllowances, SumTips, SumReimbursedExpenses, SumTaxWithheld, SumRetirementFund, SumContCODAPlans, SumSalActNO324, SumSaveDuplicate FROM tblSum499W2 WHERE (EntityID = ?)";
            this._commandCollection[0].CommandType = global::System.Data.CommandType.Text;
            this._commandCollection[0].Parameters.Add(new global::System.Data.OleDb.OleDbParameter("EntityID", global::System.Data.OleDb.OleDbType.Integer, 0, global::System.Data.ParameterDirection.Input, ((byte)(0)), ((byte)(0)), "EntityID", global::System.Data.DataRowVersion.Current, false, null));
        }

        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        public virtual int Fill(dsTransferToReturn.tblSum499W2DataTable dataTable, int EntityID) {
            this.Adapter.SelectCommand = this.CommandCollection[0];
            this.Adapter.SelectCommand.Parameters[0].Value = ((int)(EntityID));
            if ((this.ClearBeforeFill == true)) {
                dataTable.Clear();
            }
            int returnValue = this.Adapter.Fill(dataTable);
            return returnValue;
        }

    }

    /// <summary>
    ///Represents the connection and commands used to retrieve and save data.
    ///</summary>
    [global::System.ComponentModel.DesignerCategoryAttribute("code")]
    [global::System.ComponentModel.ToolboxItem(true)]
    public partial class qrySummary_F499R3TableAdapter : global::System.ComponentModel.Component {

        private global::System.Data.OleDb.OleDbDataAdapter _adapter;

        private global::System.Data.OleDb.OleDbConnection _connection;

        private global::System.Data.OleDb.OleDbCommand[] _commandCollection;

        private bool _clearBeforeFill;

        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        public qrySummary_F499R3TableAdapter() {
            this.ClearBeforeFill = true;
        }

        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        protected internal global::System.Data.OleDb.OleDbDataAdapter Adapter {
            get {
                if ((this._adapter == null)) {
                    this.InitAdapter();
                }
                return this._adapter;
            }
        }

        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        internal global::System.Data.OleDb.OleDbConnection Connection {
            get {
                return this._connection;
            }
            set {
                this._connection = value;
                for (int i = 0; (i < this.CommandCollection.Length); i = (i + 1)) {
                    if ((this.CommandCollection[i] != null)) {
                        this.CommandCollection[i].Connection = value;
                    }
                }
            }
        }

        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        protected global::System.Data.OleDb.OleDbCommand[] CommandCollection {
            get {
                if ((this._commandCollection == null)) {
                    this.InitCommandCollection();
                }
                return this._commandCollection;
            }
        }

        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        public bool ClearBeforeFill {
            get {
                return this._clearBeforeFill;
            }
            set {
                this._clearBeforeFill = value;
            }
        }

        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void InitAdapter() {
            this._adapter = new global::System.Data.OleDb.OleDbDataAdapter();
        }

        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void InitCommandCollection() {
            this._commandCollection = new global::System.Data.OleDb.OleDbCommand[1];
            this._commandCollection[0] = new global::System.Data.OleDb.OleDbCommand();
            this._commandCollection[0].Connection = this.Connection;
            this._commandCollection[0].CommandText = "SELECT TotalW2, TotalWages, TotalCommissions, TotalAllowances, TotalTips, TotalReimbursedExpenses, TotalTaxWithheld, TotalRetirementFund, TotalContCODAPlans, TotalSalActNo324, TotalCostPensionAnnuity, TotalSaveDuplicate FROM qrySummary_F499R3";
            this._commandCollection[0].CommandType = global::System.Data.CommandType.Text;
        }

        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        public virtual int Fill(dsTransferToReturn.qrySummary_F499R3DataTable dataTable) {
            this.Adapter.SelectCommand = this.CommandCollection[0];
            if ((this.ClearBeforeFill == true)) {
                dataTable.Clear();
            }
            int returnValue = this.Adapter.Fill(dataTable);
            return returnValue;
        }

    }
}

#pragma warning restore 1591
