#pragma warning disable 1591

namespace GarmeVel {


    /// <summary>
    ///Represents a strongly typed in-memory cache of data.
    ///</summary>
    [global::System.Serializable()]
    [global::System.ComponentModel.DesignerCategoryAttribute("code")]
    [global::System.ComponentModel.ToolboxItem(true)]
    [global::System.Xml.Serialization.XmlRootAttribute("dsClientData")]
    public partial class dsClientData {

        private tblF499R3DataTable tabletblF499R3;
        private tblBasicInfoDataTable tabletblBasicInfo;
        private tblFormsDataTable tabletblForms;
        private tblF499R3_rptDataTable tabletblF499R3_rpt;
        private tblW2FormsDataTable tabletblW2Forms;
        private tblW2EFDataTable tabletblW2EF;
        private tblW2cFormsDataTable tabletblW2cForms;
        private tblW2cEFDataTable tabletblW2cEF;
        private tblW2EFDateDataTable tabletblW2EFDate;
        private tblW2cEFDateDataTable tabletblW2cEFDate;

        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        public dsClientData() {
            this.BeginInit();
            this.InitClass();
            this.EndInit();
        }

        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.ComponentModel.Browsable(false)]
        [global::System.ComponentModel.DesignerSerializationVisibility(global::System.ComponentModel.DesignerSerializationVisibility.Content)]
        public tblF499R3DataTable tblF499R3 {
            get {
                return this.tabletblF499R3;
            }
        }

        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.ComponentModel.Browsable(false)]
        [global::System.ComponentModel.DesignerSerializationVisibility(global::System.ComponentModel.DesignerSerializationVisibility.Content)]
        public tblBasicInfoDataTable tblBasicInfo {
            get {
                return this.tabletblBasicInfo;
            }
        }

        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.ComponentModel.Browsable(false)]
        [global::System.ComponentModel.DesignerSerializationVisibility(global::System.ComponentModel.DesignerSerializationVisibility.Content)]
        public tblFormsDataTable tblForms {
            get {
                return this.tabletblForms;
            }
        }

        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.ComponentModel.Browsable(false)]
        [global::System.ComponentModel.DesignerSerializationVisibility(global::System.ComponentModel.DesignerSerializationVisibility.Content)]
        public tblF499R3_rptDataTable tblF499R3_rpt {
            get {
                return this.tabletblF499R3_rpt;
            }
        }

        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.ComponentModel.Browsable(false)]
        [global::System.ComponentModel.DesignerSerializationVisibility(global::System.ComponentModel.DesignerSerializationVisibility.Content)]
        public tblW2FormsDataTable tblW2Forms {
            get {
                return this.tabletblW2Forms;
            }
        }

        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.ComponentModel.Browsable(false)]
        [global::System.ComponentModel.DesignerSerializationVisibility(global::System.ComponentModel.DesignerSerializationVisibility.Content)]
        public tblW2EFDataTable tblW2EF {
            get {
                return this.tabletblW2EF;
            }
        }

        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.ComponentModel.Browsable(false)]
        [global::System.ComponentModel.DesignerSerializationVisibility(global::System.ComponentModel.DesignerSerializationVisibility.Content)]
        public tblW2cFormsDataTable tblW2cForms {
            get {
                return this.tabletblW2cForms;
            }
        }

        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.ComponentModel.Browsable(false)]
        [global::System.ComponentModel.DesignerSerializationVisibility(global::System.ComponentModel.DesignerSerializationVisibility.Content)]
        public tblW2cEFDataTable tblW2cEF {
            get {
                return this.tabletblW2cEF;
            }
        }

        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.ComponentModel.Browsable(false)]
        [global::System.ComponentModel.DesignerSerializationVisibility(global::System.ComponentModel.DesignerSerializationVisibility.Content)]
        public tblW2EFDateDataTable tblW2EFDate {
            get {
                return this.tabletblW2EFDate;
            }
        }

        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.ComponentModel.Browsable(false)]
        [global::System.ComponentModel.DesignerSerializationVisibility(global::System.ComponentModel.DesignerSerializationVisibility.Content)]
        public tblW2cEFDateDataTable tblW2cEFDate {
            get {
                return this.tabletblW2cEFDate;
            }
        }

        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        public override global::System.Data.DataSet Clone() {
            dsClientData cln = ((dsClientData)(base.Clone()));
            cln.InitVars();
            return cln;
        }

        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        protected override global::System.Xml.Schema.XmlSchema GetSchemaSerializable() {
            global::System.IO.MemoryStream stream = new global::System.IO.MemoryStream();
            this.WriteXmlSchema(new global::System.Xml.XmlTextWriter(stream, null));
            stream.Position = 0;
            return global::System.Xml.Schema.XmlSchema.Read(new global::System.Xml.XmlTextReader(stream), null);
        }

        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        internal void InitVars() {
            this.tabletblF499R3 = ((tblF499R3DataTable)(base.Tables["tblF499R3"]));
            if ((this.tabletblF499R3 != null)) {
                this.tabletblF499R3.InitVars();
            }
            this.tabletblBasicInfo = ((tblBasicInfoDataTable)(base.Tables["tblBasicInfo"]));
            if ((this.tabletblBasicInfo != null)) {
                this.tabletblBasicInfo.InitVars();
            }
            this.tabletblForms = ((tblFormsDataTable)(base.Tables["tblForms"]));
            if ((this.tabletblForms != null)) {
                this.tabletblForms.InitVars();
            }
            this.tabletblF499R3_rpt = ((tblF499R3_rptDataTable)(base.Tables["tblF499R3_rpt"]));
            if ((this.tabletblF499R3_rpt != null)) {
                this.tabletblF499R3_rpt.InitVars();
            }
            this.tabletblW2Forms = ((tblW2FormsDataTable)(base.Tables["tblW2Forms"]));
            if ((this.tabletblW2Forms != null)) {
                this.tabletblW2Forms.InitVars();
            }
            this.tabletblW2EF = ((tblW2EFDataTable)(base.Tables["tblW2EF"]));
            if ((this.tabletblW2EF != null)) {
                this.tabletblW2EF.InitVars();
            }
            this.tabletblW2cForms = ((tblW2cFormsDataTable)(base.Tables["tblW2cForms"]));
            if ((this.tabletblW2cForms != null)) {
                this.tabletblW2cForms.InitVars();
            }
            this.tabletblW2cEF = ((tblW2cEFDataTable)(base.Tables["tblW2cEF"]));
            if ((this.tabletblW2cEF != null)) {
                this.tabletblW2cEF.InitVars();
            }
            this.tabletblW2EFDate = ((tblW2EFDateDataTable)(base.Tables["tblW2EFDate"]));
            if ((this.tabletblW2EFDate != null)) {
                this.tabletblW2EFDate.InitVars();
            }
            this.tabletblW2cEFDate = ((tblW2cEFDateDataTable)(base.Tables["tblW2cEFDate"]));
            if ((this.tabletblW2cEFDate != null)) {
                this.tabletblW2cEFDate.InitVars();
            }
        }

        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void InitClass() {
            this.DataSetName = "dsClientData";
            this.Prefix = "";
            this.Namespace = "http://tempuri.org/dsClientData.xsd";
            this.EnforceConstraints = true;
            this.SchemaSerializationMode = global::System.Data.SchemaSerializationMode.IncludeSchema;
            this.tabletblF499R3 = new tblF499R3DataTable();
            base.Tables.Add(this.tabletblF499R3);
            this.tabletblBasicInfo = new tblBasicInfoDataTable();
            base.Tables.Add(this.tabletblBasicInfo);
            this.tabletblForms = new tblFormsDataTable();
            base.Tables.Add(this.tabletblForms);
            this.tabletblF499R3_rpt = new tblF499R3_rptDataTable();
            base.Tables.Add(this.tabletblF499R3_rpt);
            this.tabletblW2Forms = new tblW2FormsDataTable();
            base.Tables.Add(this.tabletblW2Forms);
            this.tabletblW2EF = new tblW2EFDataTable();
            base.Tables.Add(this.tabletblW2EF);
            this.tabletblW2cForms = new tblW2cFormsDataTable();
            base.Tables.Add(this.tabletblW2cForms);
            this.tabletblW2cEF = new tblW2cEFDataTable();
            base.Tables.Add(this.tabletblW2cEF);
            this.tabletblW2EFDate = new tblW2EFDateDataTable();
            base.Tables.Add(this.tabletblW2EFDate);
            this.tabletblW2cEFDate = new tblW2cEFDateDataTable();
            base.Tables.Add(this.tabletblW2cEFDate);
        }

        public delegate void tblF499R3_rptRowChangeEventHandler(object sender, tblF499R3_rptRowChangeEvent e);
                /// <summary>
        ///Represents the strongly named DataTable class.
        ///</summary>
        [global::System.Serializable()]
        public partial class tblF499R3DataTable : global::System.Data.TypedTableBase<tblF499R3Row> {

            private global::System.Data.DataColumn columnF499R3ID;
            private global::System.Data.DataColumn columnEntityID;
            private global::System.Data.DataColumn columnF499R3NumberStatements;
            private global::System.Data.DataColumn columnF499R3OperStartingDate;
            private global::System.Data.DataColumn columnF499R301;
            private global::System.Data.DataColumn columnF499R302;
            private global::System.Data.DataColumn columnF499R303;
            private global::System.Data.DataColumn columnF499R304;
            private global::System.Data.DataColumn columnF499R305;
            private global::System.Data.DataColumn columnF499R306;
            private global::System.Data.DataColumn columnF499R307;
            private global::System.Data.DataColumn columnF499R308;
            private global::System.Data.DataColumn columnF499R309;
            private global::System.Data.DataColumn columnF499R310;
            private global::System.Data.DataColumn columnF499R311;
            private global::System.Data.DataColumn columnF499R3Amended;
            private global::System.Data.DataColumn columnF499R3Date;
            private global::System.Data.DataColumn columnF499R3Title;

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public tblF499R3DataTable() {
                this.TableName = "tblF499R3";
                this.BeginInit();
                this.InitClass();
                this.EndInit();
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn F499R3NumberStatementsColumn {
                get {
                    return this.columnF499R3NumberStatements;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn F499R301Column {
                get {
                    return this.columnF499R301;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn F499R302Column {
                get {
                    return this.columnF499R302;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn F499R303Column {
                get {
                    return this.columnF499R303;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn F499R304Column {
                get {
                    return this.columnF499R304;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn F499R305Column {
                get {
                    return this.columnF499R305;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn F499R306Column {
                get {
                    return this.columnF499R306;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn F499R307Column {
                get {
                    return this.columnF499R307;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn F499R308Column {
                get {
                    return this.columnF499R308;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn F499R309Column {
                get {
                    return this.columnF499R309;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn F499R310Column {
                get {
                    return this.columnF499R310;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn F499R311Column {
                get {
                    return this.columnF499R311;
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
            public tblF499R3Row this[int index] {
                get {
                    return ((tblF499R3Row)(this.Rows[index]));
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public override global::System.Data.DataTable Clone() {
                tblF499R3DataTable cln = ((tblF499R3DataTable)(base.Clone()));
                cln.InitVars();
                return cln;
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            protected override global::System.Data.DataTable CreateInstance() {
                return new tblF499R3DataTable();
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            internal void InitVars() {
                this.columnF499R3ID = base.Columns["F499R3ID"];
                this.columnEntityID = base.Columns["EntityID"];
                this.columnF499R3NumberStatements = base.Columns["F499R3NumberStatements"];
                this.columnF499R3OperStartingDate = base.Columns["F499R3OperStartingDate"];
                this.columnF499R301 = base.Columns["F499R301"];
                this.columnF499R302 = base.Columns["F499R302"];
                this.columnF499R303 = base.Columns["F499R303"];
                this.columnF499R304 = base.Columns["F499R304"];
                this.columnF499R305 = base.Columns["F499R305"];
                this.columnF499R306 = base.Columns["F499R306"];
                this.columnF499R307 = base.Columns["F499R307"];
                this.columnF499R308 = base.Columns["F499R308"];
                this.columnF499R309 = base.Columns["F499R309"];
                this.columnF499R310 = base.Columns["F499R310"];
                this.columnF499R311 = base.Columns["F499R311"];
                this.columnF499R3Amended = base.Columns["F499R3Amended"];
                this.columnF499R3Date = base.Columns["F499R3Date"];
                this.columnF499R3Title = base.Columns["F499R3Title"];
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            private void InitClass() {
                this.columnF499R3ID = new global::System.Data.DataColumn("F499R3ID", typeof(int), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnF499R3ID);
                this.columnEntityID = new global::System.Data.DataColumn("EntityID", typeof(int), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnEntityID);
                this.columnF499R3NumberStatements = new global::System.Data.DataColumn("F499R3NumberStatements", typeof(int), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnF499R3NumberStatements);
                this.columnF499R3OperStartingDate = new global::System.Data.DataColumn("F499R3OperStartingDate", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnF499R3OperStartingDate);
                this.columnF499R301 = new global::System.Data.DataColumn("F499R301", typeof(decimal), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnF499R301);
                this.columnF499R302 = new global::System.Data.DataColumn("F499R302", typeof(decimal), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnF499R302);
                this.columnF499R303 = new global::System.Data.DataColumn("F499R303", typeof(decimal), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnF499R303);
                this.columnF499R304 = new global::System.Data.DataColumn("F499R304", typeof(decimal), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnF499R304);
                this.columnF499R305 = new global::System.Data.DataColumn("F499R305", typeof(decimal), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnF499R305);
                this.columnF499R306 = new global::System.Data.DataColumn("F499R306", typeof(decimal), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnF499R306);
                this.columnF499R307 = new global::System.Data.DataColumn("F499R307", typeof(decimal), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnF499R307);
                this.columnF499R308 = new global::System.Data.DataColumn("F499R308", typeof(decimal), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnF499R308);
                this.columnF499R309 = new global::System.Data.DataColumn("F499R309", typeof(decimal), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnF499R309);
                this.columnF499R310 = new global::System.Data.DataColumn("F499R310", typeof(decimal), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnF499R310);
                this.columnF499R311 = new global::System.Data.DataColumn("F499R311", typeof(decimal), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnF499R311);
                this.columnF499R3Amended = new global::System.Data.DataColumn("F499R3Amended", typeof(bool), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnF499R3Amended);
                this.columnF499R3Date = new global::System.Data.DataColumn("F499R3Date", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnF499R3Date);
                this.columnF499R3Title = new global::System.Data.DataColumn("F499R3Title", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnF499R3Title);
                this.Constraints.Add(new global::System.Data.UniqueConstraint("Constraint1", new global::System.Data.DataColumn[] {
                                this.columnF499R3ID}, true));
                this.columnF499R3ID.AutoIncrement = true;
                this.columnF499R3ID.AutoIncrementSeed = -1;
                this.columnF499R3ID.AutoIncrementStep = -1;
                this.columnF499R3ID.AllowDBNull = false;
                this.columnF499R3ID.Unique = true;
                this.columnF499R3OperStartingDate.MaxLength = 10;
                this.columnF499R3Date.MaxLength = 10;
                this.columnF499R3Title.MaxLength = 25;
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            protected override global::System.Data.DataRow NewRowFromBuilder(global::System.Data.DataRowBuilder builder) {
                return new tblF499R3Row(builder);
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            protected override global::System.Type GetRowType() {
                return typeof(tblF499R3Row);
            }
        }

        /// <summary>
        ///Represents strongly named DataRow class.
        ///</summary>
        public partial class tblF499R3Row : global::System.Data.DataRow {

            private tblF499R3DataTable tabletblF499R3;

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            internal tblF499R3Row(global::System.Data.DataRowBuilder rb) :
                    base(rb) {
                this.tabletblF499R3 = ((tblF499R3DataTable)(this.Table));
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int F499R3NumberStatements {
                get {
                    try {
                        return ((int)(this[this.tabletblF499R3.F499R3NumberStatementsColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'F499R3NumberStatements\' in table \'tblF499R3\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tabletblF499R3.F499R3NumberStatementsColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public decimal F499R301 {
                get {
                    try {
                        return ((decimal)(this[this.tabletblF499R3.F499R301Column]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'F499R301\' in table \'tblF499R3\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tabletblF499R3.F499R301Column] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public decimal F499R302 {
                get {
                    try {
                        return ((decimal)(this[this.tabletblF499R3.F499R302Column]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'F499R302\' in table \'tblF499R3\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tabletblF499R3.F499R302Column] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public decimal F499R303 {
                get {
                    try {
                        return ((decimal)(this[this.tabletblF499R3.F499R303Column]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'F499R303\' in table \'tblF499R3\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tabletblF499R3.F499R303Column] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public decimal F499R304 {
                get {
                    try {
                        return ((decimal)(this[this.tabletblF499R3.F499R304Column]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'F499R304\' in table \'tblF499R3\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tabletblF499R3.F499R304Column] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public decimal F499R305 {
                get {
                    try {
                        return ((decimal)(this[this.tabletblF499R3.F499R305Column]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'F499R305\' in table \'tblF499R3\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tabletblF499R3.F499R305Column] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public decimal F499R306 {
                get {
                    try {
                        return ((decimal)(this[this.tabletblF499R3.F499R306Column]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'F499R306\' in table \'tblF499R3\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tabletblF499R3.F499R306Column] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public decimal F499R307 {
                get {
                    try {
                        return ((decimal)(this[this.tabletblF499R3.F499R307Column]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'F499R307\' in table \'tblF499R3\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tabletblF499R3.F499R307Column] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public decimal F499R308 {
                get {
                    try {
                        return ((decimal)(this[this.tabletblF499R3.F499R308Column]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'F499R308\' in table \'tblF499R3\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tabletblF499R3.F499R308Column] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public decimal F499R309 {
                get {
                    try {
                        return ((decimal)(this[this.tabletblF499R3.F499R309Column]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'F499R309\' in table \'tblF499R3\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tabletblF499R3.F499R309Column] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public decimal F499R310 {
                get {
                    try {
                        return ((decimal)(this[this.tabletblF499R3.F499R310Column]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'F499R310\' in table \'tblF499R3\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tabletblF499R3.F499R310Column] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public decimal F499R311 {
                get {
                    try {
                        return ((decimal)(this[this.tabletblF499R3.F499R311Column]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'F499R311\' in table \'tblF499R3\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tabletblF499R3.F499R311Column] = value;
                }
            }

        }
                /// <summary>
        ///Represents the strongly named DataTable class.
        ///</summary>
        [global::System.Serializable()]
        public partial class tblBasicInfoDataTable : global::System.Data.TypedTableBase<tblBasicInfoRow> {

            private global::System.Data.DataColumn columnEntityID;
            private global::System.Data.DataColumn columnPhysicalAddress1;
            private global::System.Data.DataColumn columnPhysicalAddress2;
            private global::System.Data.DataColumn columnPhysicalCity;
            private global::System.Data.DataColumn columnPhysicalState;
            private global::System.Data.DataColumn columnPhysicalZipCode;

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public tblBasicInfoDataTable() {
                this.TableName = "tblBasicInfo";
                this.BeginInit();
                this.InitClass();
                this.EndInit();
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            [global::System.ComponentModel.Browsable(false)]
            public int Count {
                get {
                    return this.Rows.Count;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public tblBasicInfoRow this[int index] {
                get {
                    return ((tblBasicInfoRow)(this.Rows[index]));
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public override global::System.Data.DataTable Clone() {
                tblBasicInfoDataTable cln = ((tblBasicInfoDataTable)(base.Clone()));
                cln.InitVars();
                return cln;
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            protected override global::System.Data.DataTable CreateInstance() {
                return new tblBasicInfoDataTable();
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            internal void InitVars() {
                this.columnEntityID = base.Columns["EntityID"];
                this.columnPhysicalAddress1 = base.Columns["PhysicalAddress1"];
                this.columnPhysicalAddress2 = base.Columns["PhysicalAddress2"];
                this.columnPhysicalCity = base.Columns["PhysicalCity"];
                this.columnPhysicalState = base.Columns["PhysicalState"];
                this.columnPhysicalZipCode = base.Columns["PhysicalZipCode"];
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            private void InitClass() {
                this.columnEntityID = new global::System.Data.DataColumn("EntityID", typeof(int), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnEntityID);
                this.columnPhysicalAddress1 = new global::System.Data.DataColumn("PhysicalAddress1", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnPhysicalAddress1);
                this.columnPhysicalAddress2 = new global::System.Data.DataColumn("PhysicalAddress2", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnPhysicalAddress2);
                this.columnPhysicalCity = new global::System.Data.DataColumn("PhysicalCity", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnPhysicalCity);
                this.columnPhysicalState = new global::System.Data.DataColumn("PhysicalState", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnPhysicalState);
                this.columnPhysicalZipCode = new global::System.Data.DataColumn("PhysicalZipCode", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnPhysicalZipCode);
                this.columnPhysicalState.MaxLength = 2;
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            protected override global::System.Data.DataRow NewRowFromBuilder(global::System.Data.DataRowBuilder builder) {
                return new tblBasicInfoRow(builder);
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            protected override global::System.Type GetRowType() {
                return typeof(tblBasicInfoRow);
            }
        }

        /// <summary>
        ///Represents strongly named DataRow class.
        ///</summary>
        public partial class tblBasicInfoRow : global::System.Data.DataRow {

            private tblBasicInfoDataTable tabletblBasicInfo;

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            internal tblBasicInfoRow(global::System.Data.DataRowBuilder rb) :
                    base(rb) {
                this.tabletblBasicInfo = ((tblBasicInfoDataTable)(this.Table));
            }

        }
                /// <summary>
        ///Represents the strongly named DataTable class.
        ///</summary>
        [global::System.Serializable()]
        public partial class tblFormsDataTable : global::System.Data.TypedTableBase<tblFormsRow> {

            private global::System.Data.DataColumn columnF499R3ID;
            private global::System.Data.DataColumn columnEntityID;

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public tblFormsDataTable() {
                this.TableName = "tblForms";
                this.BeginInit();
                this.InitClass();
                this.EndInit();
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn EntityIDColumn {
                get {
                    return this.columnEntityID;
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
            public tblFormsRow this[int index] {
                get {
                    return ((tblFormsRow)(this.Rows[index]));
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public override global::System.Data.DataTable Clone() {
                tblFormsDataTable cln = ((tblFormsDataTable)(base.Clone()));
                cln.InitVars();
                return cln;
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            protected override global::System.Data.DataTable CreateInstance() {
                return new tblFormsDataTable();
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            internal void InitVars() {
                this.columnF499R3ID = base.Columns["F499R3ID"];
                this.columnEntityID = base.Columns["EntityID"];
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            private void InitClass() {
                this.columnF499R3ID = new global::System.Data.DataColumn("F499R3ID", typeof(int), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnF499R3ID);
                this.columnEntityID = new global::System.Data.DataColumn("EntityID", typeof(int), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnEntityID);
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            protected override global::System.Data.DataRow NewRowFromBuilder(global::System.Data.DataRowBuilder builder) {
                return new tblFormsRow(builder);
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            protected override global::System.Type GetRowType() {
                return typeof(tblFormsRow);
            }
        }

        /// <summary>
        ///Represents strongly named DataRow class.
        ///</summary>
        public partial class tblFormsRow : global::System.Data.DataRow {

            private tblFormsDataTable tabletblForms;

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            internal tblFormsRow(global::System.Data.DataRowBuilder rb) :
                    base(rb) {
                this.tabletblForms = ((tblFormsDataTable)(this.Table));
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public int EntityID {
                get {
                    try {
                        return ((int)(this[this.tabletblForms.EntityIDColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'EntityID\' in table \'tblForms\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tabletblForms.EntityIDColumn] = value;
                }
            }

        }
                /// <summary>
        ///Represents the strongly named DataTable class.
        ///</summary>
        [global::System.Serializable()]
        public partial class tblW2FormsDataTable : global::System.Data.TypedTableBase<tblW2FormsRow> {

            private global::System.Data.DataColumn columnW2Count;

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public tblW2FormsDataTable() {
                this.TableName = "tblW2Forms";
                this.BeginInit();
                this.InitClass();
                this.EndInit();
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            [global::System.ComponentModel.Browsable(false)]
            public int Count {
                get {
                    return this.Rows.Count;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public tblW2FormsRow this[int index] {
                get {
                    return ((tblW2FormsRow)(this.Rows[index]));
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public override global::System.Data.DataTable Clone() {
                tblW2FormsDataTable cln = ((tblW2FormsDataTable)(base.Clone()));
                cln.InitVars();
                return cln;
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            protected override global::System.Data.DataTable CreateInstance() {
                return new tblW2FormsDataTable();
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            internal void InitVars() {
                this.columnW2Count = base.Columns["W2Count"];
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            private void InitClass() {
                this.columnW2Count = new global::System.Data.DataColumn("W2Count", typeof(int), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnW2Count);
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            protected override global::System.Data.DataRow NewRowFromBuilder(global::System.Data.DataRowBuilder builder) {
                return new tblW2FormsRow(builder);
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            protected override global::System.Type GetRowType() {
                return typeof(tblW2FormsRow);
            }
        }

        /// <summary>
        ///Represents strongly named DataRow class.
        ///</summary>
        public partial class tblW2FormsRow : global::System.Data.DataRow {

            private tblW2FormsDataTable tabletblW2Forms;

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            internal tblW2FormsRow(global::System.Data.DataRowBuilder rb) :
                    base(rb) {
                this.tabletblW2Forms = ((tblW2FormsDataTable)(this.Table));
            }

        }
                /// <summary>
        ///Represents the strongly named DataTable class.
        ///</summary>
        [global::System.Serializable()]
        public partial class tblW2EFDataTable : global::System.Data.TypedTableBase<tblW2EFRow> {

            private global::System.Data.DataColumn columnW2EFCount;

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public tblW2EFDataTable() {
                this.TableName = "tblW2EF";
                this.BeginInit();
                this.InitClass();
                this.EndInit();
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            [global::System.ComponentModel.Browsable(false)]
            public int Count {
                get {
                    return this.Rows.Count;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public tblW2EFRow this[int index] {
                get {
                    return ((tblW2EFRow)(this.Rows[index]));
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public override global::System.Data.DataTable Clone() {
                tblW2EFDataTable cln = ((tblW2EFDataTable)(base.Clone()));
                cln.InitVars();
                return cln;
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            protected override global::System.Data.DataTable CreateInstance() {
                return new tblW2EFDataTable();
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            internal void InitVars() {
                this.columnW2EFCount = base.Columns["W2EFCount"];
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            private void InitClass() {
                this.columnW2EFCount = new global::System.Data.DataColumn("W2EFCount", typeof(int), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnW2EFCount);
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            protected override global::System.Data.DataRow NewRowFromBuilder(global::System.Data.DataRowBuilder builder) {
                return new tblW2EFRow(builder);
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            protected override global::System.Type GetRowType() {
                return typeof(tblW2EFRow);
            }
        }

        /// <summary>
        ///Represents strongly named DataRow class.
        ///</summary>
        public partial class tblW2EFRow : global::System.Data.DataRow {

            private tblW2EFDataTable tabletblW2EF;

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            internal tblW2EFRow(global::System.Data.DataRowBuilder rb) :
                    base(rb) {
                this.tabletblW2EF = ((tblW2EFDataTable)(this.Table));
            }

        }
                /// <summary>
        ///Represents the strongly named DataTable class.
        ///</summary>
        [global::System.Serializable()]
        public partial class tblW2cFormsDataTable : global::System.Data.TypedTableBase<tblW2cFormsRow> {

            private global::System.Data.DataColumn columnW2cCount;

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public tblW2cFormsDataTable() {
                this.TableName = "tblW2cForms";
                this.BeginInit();
                this.InitClass();
                this.EndInit();
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            [global::System.ComponentModel.Browsable(false)]
            public int Count {
                get {
                    return this.Rows.Count;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public tblW2cFormsRow this[int index] {
                get {
                    return ((tblW2cFormsRow)(this.Rows[index]));
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public override global::System.Data.DataTable Clone() {
                tblW2cFormsDataTable cln = ((tblW2cFormsDataTable)(base.Clone()));
                cln.InitVars();
                return cln;
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            protected override global::System.Data.DataTable CreateInstance() {
                return new tblW2cFormsDataTable();
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            internal void InitVars() {
                this.columnW2cCount = base.Columns["W2cCount"];
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            private void InitClass() {
                this.columnW2cCount = new global::System.Data.DataColumn("W2cCount", typeof(int), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnW2cCount);
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            protected override global::System.Data.DataRow NewRowFromBuilder(global::System.Data.DataRowBuilder builder) {
                return new tblW2cFormsRow(builder);
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            protected override global::System.Type GetRowType() {
                return typeof(tblW2cFormsRow);
            }
        }

        /// <summary>
        ///Represents strongly named DataRow class.
        ///</summary>
        public partial class tblW2cFormsRow : global::System.Data.DataRow {

            private tblW2cFormsDataTable tabletblW2cForms;

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            internal tblW2cFormsRow(global::System.Data.DataRowBuilder rb) :
                    base(rb) {
                this.tabletblW2cForms = ((tblW2cFormsDataTable)(this.Table));
            }

        }
                /// <summary>
        ///Represents the strongly named DataTable class.
        ///</summary>
        [global::System.Serializable()]
        public partial class tblW2cEFDataTable : global::System.Data.TypedTableBase<tblW2cEFRow> {

            private global::System.Data.DataColumn columnW2cEFCount;

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public tblW2cEFDataTable() {
                this.TableName = "tblW2cEF";
                this.BeginInit();
                this.InitClass();
                this.EndInit();
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            [global::System.ComponentModel.Browsable(false)]
            public int Count {
                get {
                    return this.Rows.Count;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public tblW2cEFRow this[int index] {
                get {
                    return ((tblW2cEFRow)(this.Rows[index]));
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public override global::System.Data.DataTable Clone() {
                tblW2cEFDataTable cln = ((tblW2cEFDataTable)(base.Clone()));
                cln.InitVars();
                return cln;
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            protected override global::System.Data.DataTable CreateInstance() {
                return new tblW2cEFDataTable();
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            internal void InitVars() {
                this.columnW2cEFCount = base.Columns["W2cEFCount"];
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            private void InitClass() {
                this.columnW2cEFCount = new global::System.Data.DataColumn("W2cEFCount", typeof(int), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnW2cEFCount);
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            protected override global::System.Data.DataRow NewRowFromBuilder(global::System.Data.DataRowBuilder builder) {
                return new tblW2cEFRow(builder);
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            protected override global::System.Type GetRowType() {
                return typeof(tblW2cEFRow);
            }
        }

        /// <summary>
        ///Represents strongly named DataRow class.
        ///</summary>
        public partial class tblW2cEFRow : global::System.Data.DataRow {

            private tblW2cEFDataTable tabletblW2cEF;

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            internal tblW2cEFRow(global::System.Data.DataRowBuilder rb) :
                    base(rb) {
                this.tabletblW2cEF = ((tblW2cEFDataTable)(this.Table));
            }

        }
                /// <summary>
        ///Represents the strongly named DataTable class.
        ///</summary>
        [global::System.Serializable()]
        public partial class tblW2EFDateDataTable : global::System.Data.TypedTableBase<tblW2EFDateRow> {

            private global::System.Data.DataColumn columnW2EFDate;

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public tblW2EFDateDataTable() {
                this.TableName = "tblW2EFDate";
                this.BeginInit();
                this.InitClass();
                this.EndInit();
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            [global::System.ComponentModel.Browsable(false)]
            public int Count {
                get {
                    return this.Rows.Count;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public tblW2EFDateRow this[int index] {
                get {
                    return ((tblW2EFDateRow)(this.Rows[index]));
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public override global::System.Data.DataTable Clone() {
                tblW2EFDateDataTable cln = ((tblW2EFDateDataTable)(base.Clone()));
                cln.InitVars();
                return cln;
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            protected override global::System.Data.DataTable CreateInstance() {
                return new tblW2EFDateDataTable();
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            internal void InitVars() {
                this.columnW2EFDate = base.Columns["W2EFDate"];
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            private void InitClass() {
                this.columnW2EFDate = new global::System.Data.DataColumn("W2EFDate", typeof(global::System.DateTime), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnW2EFDate);
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            protected override global::System.Data.DataRow NewRowFromBuilder(global::System.Data.DataRowBuilder builder) {
                return new tblW2EFDateRow(builder);
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            protected override global::System.Type GetRowType() {
                return typeof(tblW2EFDateRow);
            }
        }

        /// <summary>
        ///Represents strongly named DataRow class.
        ///</summary>
        public partial class tblW2EFDateRow : global::System.Data.DataRow {

            private tblW2EFDateDataTable tabletblW2EFDate;

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            internal tblW2EFDateRow(global::System.Data.DataRowBuilder rb) :
                    base(rb) {
                this.tabletblW2EFDate = ((tblW2EFDateDataTable)(this.Table));
            }

        }
                /// <summary>
        ///Represents the strongly named DataTable class.
        ///</summary>
        [global::System.Serializable()]
        public partial class tblW2cEFDateDataTable : global::System.Data.TypedTableBase<tblW2cEFDateRow> {

            private global::System.Data.DataColumn columnW2cEFDate;

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public tblW2cEFDateDataTable() {
                this.TableName = "tblW2cEFDate";
                this.BeginInit();
                this.InitClass();
                this.EndInit();
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            [global::System.ComponentModel.Browsable(false)]
            public int Count {
                get {
                    return this.Rows.Count;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public tblW2cEFDateRow this[int index] {
                get {
                    return ((tblW2cEFDateRow)(this.Rows[index]));
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public override global::System.Data.DataTable Clone() {
                tblW2cEFDateDataTable cln = ((tblW2cEFDateDataTable)(base.Clone()));
                cln.InitVars();
                return cln;
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            protected override global::System.Data.DataTable CreateInstance() {
                return new tblW2cEFDateDataTable();
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            internal void InitVars() {
                this.columnW2cEFDate = base.Columns["W2cEFDate"];
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            private void InitClass() {
                this.columnW2cEFDate = new global::System.Data.DataColumn("W2cEFDate", typeof(global::System.DateTime), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnW2cEFDate);
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            protected override global::System.Data.DataRow NewRowFromBuilder(global::System.Data.DataRowBuilder builder) {
                return new tblW2cEFDateRow(builder);
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            protected override global::System.Type GetRowType() {
                return typeof(tblW2cEFDateRow);
            }
        }

        /// <summary>
        ///Represents strongly named DataRow class.
        ///</summary>
        public partial class tblW2cEFDateRow : global::System.Data.DataRow {

            private tblW2cEFDateDataTable tabletblW2cEFDate;

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            internal tblW2cEFDateRow(global::System.Data.DataRowBuilder rb) :
                    base(rb) {
                this.tabletblW2cEFDate = ((tblW2cEFDateDataTable)(this.Table));
            }

        }

        public partial class tblF499R3_rptDataTable {

            private global::System.Data.DataColumn columnEntityID;
            private global::System.Data.DataColumn columnCompanyName;
            private global::System.Data.DataColumn columnBusinessName;
            private global::System.Data.DataColumn columnCompanyIDNumber;
            private global::System.Data.DataColumn columnPostalAddress1;
            private global::System.Data.DataColumn columnPostalAddress2;
            private global::System.Data.DataColumn columnPostalCity;
            private global::System.Data.DataColumn columnPostalState;
            private global::System.Data.DataColumn columnPostalZipCode;
            private global::System.Data.DataColumn columnPhysicalAddress1;
            private global::System.Data.DataColumn columnPhysicalAddress2;
            private global::System.Data.DataColumn columnPhysicalCity;
            private global::System.Data.DataColumn columnPhysicalState;
            private global::System.Data.DataColumn columnPhysicalZipCode;
            private global::System.Data.DataColumn columnPhoneNumber;
            private global::System.Data.DataColumn columnF499R3Amended;
            private global::System.Data.DataColumn columnF499R3Title;
            private global::System.Data.DataColumn columnF499R3Date;
            private global::System.Data.DataColumn columnF499R310;
            private global::System.Data.DataColumn columnF499R309;
            private global::System.Data.DataColumn columnF499R308;
            private global::System.Data.DataColumn columnF499R307;
            private global::System.Data.DataColumn columnF499R306;
            private global::System.Data.DataColumn columnF499R305;
            private global::System.Data.DataColumn columnF499R304;
            private global::System.Data.DataColumn columnF499R303;
            private global::System.Data.DataColumn columnF499R302;
            private global::System.Data.DataColumn columnF499R301;
            private global::System.Data.DataColumn columnF499R3OperStartingDate;
            private global::System.Data.DataColumn columnF499R3NumberStatements;
            private global::System.Data.DataColumn columnPostalAddress;
            private global::System.Data.DataColumn columnF499R3ID;
            private global::System.Data.DataColumn columnEmployerAccountNum;
            private global::System.Data.DataColumn columnChofferAccountNum;
            private global::System.Data.DataColumn columnTypeofBusiness;
            private global::System.Data.DataColumn columnIndustrialCode;
            private global::System.Data.DataColumn columnContactPerson;
            private global::System.Data.DataColumn columnContactPhone;
            private global::System.Data.DataColumn columnContactEmail;
            private global::System.Data.DataColumn columnSpecialistNumber;
            private global::System.Data.DataColumn columnTypeOfDepositor;
            private global::System.Data.DataColumn columnOperClosingDate;
            private global::System.Data.DataColumn columnClosingBussInd;
            private global::System.Data.DataColumn columnMethodOfNotification;
            private global::System.Data.DataColumn columnResubIndicator;
            private global::System.Data.DataColumn columnResubWFID;
            private global::System.Data.DataColumn columnResubIndicatorCorr;
            private global::System.Data.DataColumn columnResubWFIDCorr;
            private global::System.Data.DataColumn columnTaxYear;
            private global::System.Data.DataColumn columnPayrollType;
            private global::System.Data.DataColumn columnPreparerCode;
            private global::System.Data.DataColumn columnEmployerCode;
            private global::System.Data.DataColumn columnAccessCode;
            private global::System.Data.DataColumn columnPINSocSec;
            private global::System.Data.DataColumn columnF499R311;

            private tblF499R3_rptRowChangeEventHandler tblF499R3_rptRowChangingEvent;

            private tblF499R3_rptRowChangeEventHandler tblF499R3_rptRowChangedEvent;

            private tblF499R3_rptRowChangeEventHandler tblF499R3_rptRowDeletingEvent;

            private tblF499R3_rptRowChangeEventHandler tblF499R3_rptRowDeletedEvent;

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public tblF499R3_rptDataTable() {
                this.TableName = "tblF499R3_rpt";
                this.BeginInit();
                this.InitClass();
                this.EndInit();
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn PostalAddress1Column {
                get {
                    return this.columnPostalAddress1;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn PostalAddress2Column {
                get {
                    return this.columnPostalAddress2;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn PostalAddressColumn {
                get {
                    return this.columnPostalAddress;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataColumn F499R3AmendedColumn {
                get {
                    return this.columnF499R3Amended;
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
            public tblF499R3_rptRow this[int index] {
                get {
                    return ((tblF499R3_rptRow)(this.Rows[index]));
                }
            }
        }

        /// <summary>
        ///Represents strongly named DataRow class.
        ///</summary>
        public partial class tblF499R3_rptRow : global::System.Data.DataRow {

            private tblF499R3_rptDataTable tabletblF499R3_rpt;

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            internal tblF499R3_rptRow(global::System.Data.DataRowBuilder rb) :
                    base(rb) {
                this.tabletblF499R3_rpt = ((tblF499R3_rptDataTable)(this.Table));
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string PostalAddress1 {
                get {
                    try {
                        return ((string)(this[this.tabletblF499R3_rpt.PostalAddress1Column]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'PostalAddress1\' in table \'tblF499R3_rpt\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tabletblF499R3_rpt.PostalAddress1Column] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string PostalAddress2 {
                get {
                    try {
                        return ((string)(this[this.tabletblF499R3_rpt.PostalAddress2Column]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'PostalAddress2\' in table \'tblF499R3_rpt\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tabletblF499R3_rpt.PostalAddress2Column] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public bool F499R3Amended {
                get {
                    try {
                        return ((bool)(this[this.tabletblF499R3_rpt.F499R3AmendedColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'F499R3Amended\' in table \'tblF499R3_rpt\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tabletblF499R3_rpt.F499R3AmendedColumn] = value;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public string PostalAddress {
                get {
                    try {
                        return ((string)(this[this.tabletblF499R3_rpt.PostalAddressColumn]));
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column \'PostalAddress\' in table \'tblF499R3_rpt\' is DBNull.", e);
                    }
                }
                set {
                    this[this.tabletblF499R3_rpt.PostalAddressColumn] = value;
                }
            }

        }

        /// <summary>
        ///Row event argument class
        ///</summary>
        public class tblF499R3_rptRowChangeEvent : global::System.EventArgs {

            private tblF499R3_rptRow eventRow;

            private global::System.Data.DataRowAction eventAction;

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public tblF499R3_rptRowChangeEvent(tblF499R3_rptRow row, global::System.Data.DataRowAction action) {
                this.eventRow = row;
                this.eventAction = action;
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public tblF499R3_rptRow Row {
                get {
                    return this.eventRow;
                }
            }

            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            public global::System.Data.DataRowAction Action {
                get {
                    return this.eventAction;
                }
            }
        }
    }
}

#pragma warning restore 1591
