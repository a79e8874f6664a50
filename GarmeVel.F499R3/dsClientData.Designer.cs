namespace GarmeVel {
    using System;
    
    
    /// <summary>
    ///Represents a strongly typed in-memory cache of data.
    ///</summary>
    public partial class dsClientData : global::System.Data.DataSet {
        /// <summary>
        ///Represents the strongly named DataTable class.
        ///</summary>
        public partial class tblF499R3_rptDataTable : global::System.Data.TypedTableBase<tblF499R3_rptRow> {
            [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public event tblF499R3_rptRowChangeEventHandler tblF499R3_rptRowChanging {
                [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
                add {
                    this.tblF499R3_rptRowChangingEvent += value;
                }
                [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
                remove {
                    this.tblF499R3_rptRowChangingEvent -= value;
                }
            }
            
            [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public event tblF499R3_rptRowChangeEventHandler tblF499R3_rptRowChanged {
                [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
                add {
                    this.tblF499R3_rptRowChangedEvent += value;
                }
                [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
                remove {
                    this.tblF499R3_rptRowChangedEvent -= value;
                }
            }
            
            [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public event tblF499R3_rptRowChangeEventHandler tblF499R3_rptRowDeleting {
                [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
                add {
                    this.tblF499R3_rptRowDeletingEvent += value;
                }
                [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
                remove {
                    this.tblF499R3_rptRowDeletingEvent -= value;
                }
            }
            
            [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public event tblF499R3_rptRowChangeEventHandler tblF499R3_rptRowDeleted {
                [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
                add {
                    this.tblF499R3_rptRowDeletedEvent += value;
                }
                [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
                remove {
                    this.tblF499R3_rptRowDeletedEvent -= value;
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public void AddtblF499R3_rptRow(tblF499R3_rptRow row) {
                this.Rows.Add(row);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public tblF499R3_rptRow AddtblF499R3_rptRow(int EntityID, string CompanyName, string BusinessName, string CompanyIDNumber, string PostalAddress1, string PostalAddress2, string PostalCity, string PostalState, string PostalZipCode, string PhysicalAddress1, string PhysicalAddress2, string PhysicalCity, string PhysicalState, string PhysicalZipCode, string PhoneNumber, bool F499R3Amended, string F499R3Title, string F499R3Date, decimal F499R310, decimal F499R309, decimal F499R308, decimal F499R307, decimal F499R306, decimal F499R305, decimal F499R304, decimal F499R303, decimal F499R302, decimal F499R301, string F499R3OperStartingDate, int F499R3NumberStatements, string PostalAddress, string EmployerAccountNum, string ChofferAccountNum, int TypeofBusiness, string IndustrialCode, string ContactPerson, string ContactPhone, string ContactEmail, string SpecialistNumber, int TypeOfDepositor, string OperClosingDate, bool ClosingBussInd, int MethodOfNotification, int ResubIndicator, string ResubWFID, int ResubIndicatorCorr, string ResubWFIDCorr, string TaxYear, int PayrollType, string PreparerCode, string EmployerCode, string AccessCode, string PINSocSec, decimal F499R311) {
                tblF499R3_rptRow rowtblF499R3_rptRow = ((tblF499R3_rptRow)(this.NewRow()));
                object[] columnValuesArray = new object[] {
                        EntityID,
                        CompanyName,
                        BusinessName,
                        CompanyIDNumber,
                        PostalAddress1,
                        PostalAddress2,
                        PostalCity,
                        PostalState,
                        PostalZipCode,
                        PhysicalAddress1,
                        PhysicalAddress2,
                        PhysicalCity,
                        PhysicalState,
                        PhysicalZipCode,
                        PhoneNumber,
                        F499R3Amended,
                        F499R3Title,
                        F499R3Date,
                        F499R310,
                        F499R309,
                        F499R308,
                        F499R307,
                        F499R306,
                        F499R305,
                        F499R304,
                        F499R303,
                        F499R302,
                        F499R301,
                        F499R3OperStartingDate,
                        F499R3NumberStatements,
                        PostalAddress,
                        null,
                        EmployerAccountNum,
                        ChofferAccountNum,
                        TypeofBusiness,
                        IndustrialCode,
                        ContactPerson,
                        ContactPhone,
                        ContactEmail,
                        SpecialistNumber,
                        TypeOfDepositor,
                        OperClosingDate,
                        ClosingBussInd,
                        MethodOfNotification,
                        ResubIndicator,
                        ResubWFID,
                        ResubIndicatorCorr,
                        ResubWFIDCorr,
                        TaxYear,
                        PayrollType,
                        PreparerCode,
                        EmployerCode,
                        AccessCode,
                        PINSocSec,
                        F499R311};
                rowtblF499R3_rptRow.ItemArray = columnValuesArray;
                this.Rows.Add(rowtblF499R3_rptRow);
                return rowtblF499R3_rptRow;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public tblF499R3_rptRow FindByF499R3ID(int F499R3ID) {
                return ((tblF499R3_rptRow)(this.Rows.Find(new object[] {
                            F499R3ID})));
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public override global::System.Data.DataTable Clone() {
                tblF499R3_rptDataTable cln = ((tblF499R3_rptDataTable)(base.Clone()));
                cln.InitVars();
                return cln;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            protected override global::System.Data.DataTable CreateInstance() {
                return new tblF499R3_rptDataTable();
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            internal void InitVars() {
                this.columnEntityID = base.Columns["EntityID"];
                this.columnCompanyName = base.Columns["CompanyName"];
                this.columnBusinessName = base.Columns["BusinessName"];
                this.columnCompanyIDNumber = base.Columns["CompanyIDNumber"];
                this.columnPostalAddress1 = base.Columns["PostalAddress1"];
                this.columnPostalAddress2 = base.Columns["PostalAddress2"];
                this.columnPostalCity = base.Columns["PostalCity"];
                this.columnPostalState = base.Columns["PostalState"];
                this.columnPostalZipCode = base.Columns["PostalZipCode"];
                this.columnPhysicalAddress1 = base.Columns["PhysicalAddress1"];
                this.columnPhysicalAddress2 = base.Columns["PhysicalAddress2"];
                this.columnPhysicalCity = base.Columns["PhysicalCity"];
                this.columnPhysicalState = base.Columns["PhysicalState"];
                this.columnPhysicalZipCode = base.Columns["PhysicalZipCode"];
                this.columnPhoneNumber = base.Columns["PhoneNumber"];
                this.columnF499R3Amended = base.Columns["F499R3Amended"];
                this.columnF499R3Title = base.Columns["F499R3Title"];
                this.columnF499R3Date = base.Columns["F499R3Date"];
                this.columnF499R310 = base.Columns["F499R310"];
                this.columnF499R309 = base.Columns["F499R309"];
                this.columnF499R308 = base.Columns["F499R308"];
                this.columnF499R307 = base.Columns["F499R307"];
                this.columnF499R306 = base.Columns["F499R306"];
                this.columnF499R305 = base.Columns["F499R305"];
                this.columnF499R304 = base.Columns["F499R304"];
                this.columnF499R303 = base.Columns["F499R303"];
                this.columnF499R302 = base.Columns["F499R302"];
                this.columnF499R301 = base.Columns["F499R301"];
                this.columnF499R3OperStartingDate = base.Columns["F499R3OperStartingDate"];
                this.columnF499R3NumberStatements = base.Columns["F499R3NumberStatements"];
                this.columnPostalAddress = base.Columns["PostalAddress"];
                this.columnF499R3ID = base.Columns["F499R3ID"];
                this.columnEmployerAccountNum = base.Columns["EmployerAccountNum"];
                this.columnChofferAccountNum = base.Columns["ChofferAccountNum"];
                this.columnTypeofBusiness = base.Columns["TypeofBusiness"];
                this.columnIndustrialCode = base.Columns["IndustrialCode"];
                this.columnContactPerson = base.Columns["ContactPerson"];
                this.columnContactPhone = base.Columns["ContactPhone"];
                this.columnContactEmail = base.Columns["ContactEmail"];
                this.columnSpecialistNumber = base.Columns["SpecialistNumber"];
                this.columnTypeOfDepositor = base.Columns["TypeOfDepositor"];
                this.columnOperClosingDate = base.Columns["OperClosingDate"];
                this.columnClosingBussInd = base.Columns["ClosingBussInd"];
                this.columnMethodOfNotification = base.Columns["MethodOfNotification"];
                this.columnResubIndicator = base.Columns["ResubIndicator"];
                this.columnResubWFID = base.Columns["ResubWFID"];
                this.columnResubIndicatorCorr = base.Columns["ResubIndicatorCorr"];
                this.columnResubWFIDCorr = base.Columns["ResubWFIDCorr"];
                this.columnTaxYear = base.Columns["TaxYear"];
                this.columnPayrollType = base.Columns["PayrollType"];
                this.columnPreparerCode = base.Columns["PreparerCode"];
                this.columnEmployerCode = base.Columns["EmployerCode"];
                this.columnAccessCode = base.Columns["AccessCode"];
                this.columnPINSocSec = base.Columns["PINSocSec"];
                this.columnF499R311 = base.Columns["F499R311"];
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            private void InitClass() {
                this.columnEntityID = new global::System.Data.DataColumn("EntityID", typeof(int), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnEntityID);
                this.columnCompanyName = new global::System.Data.DataColumn("CompanyName", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnCompanyName);
                this.columnBusinessName = new global::System.Data.DataColumn("BusinessName", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnBusinessName);
                this.columnCompanyIDNumber = new global::System.Data.DataColumn("CompanyIDNumber", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnCompanyIDNumber);
                this.columnPostalAddress1 = new global::System.Data.DataColumn("PostalAddress1", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnPostalAddress1);
                this.columnPostalAddress2 = new global::System.Data.DataColumn("PostalAddress2", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnPostalAddress2);
                this.columnPostalCity = new global::System.Data.DataColumn("PostalCity", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnPostalCity);
                this.columnPostalState = new global::System.Data.DataColumn("PostalState", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnPostalState);
                this.columnPostalZipCode = new global::System.Data.DataColumn("PostalZipCode", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnPostalZipCode);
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
                this.columnPhoneNumber = new global::System.Data.DataColumn("PhoneNumber", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnPhoneNumber);
                this.columnF499R3Amended = new global::System.Data.DataColumn("F499R3Amended", typeof(bool), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnF499R3Amended);
                this.columnF499R3Title = new global::System.Data.DataColumn("F499R3Title", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnF499R3Title);
                this.columnF499R3Date = new global::System.Data.DataColumn("F499R3Date", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnF499R3Date);
                this.columnF499R310 = new global::System.Data.DataColumn("F499R310", typeof(decimal), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnF499R310);
                this.columnF499R309 = new global::System.Data.DataColumn("F499R309", typeof(decimal), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnF499R309);
                this.columnF499R308 = new global::System.Data.DataColumn("F499R308", typeof(decimal), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnF499R308);
                this.columnF499R307 = new global::System.Data.DataColumn("F499R307", typeof(decimal), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnF499R307);
                this.columnF499R306 = new global::System.Data.DataColumn("F499R306", typeof(decimal), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnF499R306);
                this.columnF499R305 = new global::System.Data.DataColumn("F499R305", typeof(decimal), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnF499R305);
                this.columnF499R304 = new global::System.Data.DataColumn("F499R304", typeof(decimal), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnF499R304);
                this.columnF499R303 = new global::System.Data.DataColumn("F499R303", typeof(decimal), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnF499R303);
                this.columnF499R302 = new global::System.Data.DataColumn("F499R302", typeof(decimal), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnF499R302);
                this.columnF499R301 = new global::System.Data.DataColumn("F499R301", typeof(decimal), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnF499R301);
                this.columnF499R3OperStartingDate = new global::System.Data.DataColumn("F499R3OperStartingDate", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnF499R3OperStartingDate);
                this.columnF499R3NumberStatements = new global::System.Data.DataColumn("F499R3NumberStatements", typeof(int), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnF499R3NumberStatements);
                this.columnPostalAddress = new global::System.Data.DataColumn("PostalAddress", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnPostalAddress);
                this.columnF499R3ID = new global::System.Data.DataColumn("F499R3ID", typeof(int), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnF499R3ID);
                this.columnEmployerAccountNum = new global::System.Data.DataColumn("EmployerAccountNum", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnEmployerAccountNum);
                this.columnChofferAccountNum = new global::System.Data.DataColumn("ChofferAccountNum", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnChofferAccountNum);
                this.columnTypeofBusiness = new global::System.Data.DataColumn("TypeofBusiness", typeof(int), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnTypeofBusiness);
                this.columnIndustrialCode = new global::System.Data.DataColumn("IndustrialCode", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnIndustrialCode);
                this.columnContactPerson = new global::System.Data.DataColumn("ContactPerson", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnContactPerson);
                this.columnContactPhone = new global::System.Data.DataColumn("ContactPhone", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnContactPhone);
                this.columnContactEmail = new global::System.Data.DataColumn("ContactEmail", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnContactEmail);
                this.columnSpecialistNumber = new global::System.Data.DataColumn("SpecialistNumber", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnSpecialistNumber);
                this.columnTypeOfDepositor = new global::System.Data.DataColumn("TypeOfDepositor", typeof(int), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnTypeOfDepositor);
                this.columnOperClosingDate = new global::System.Data.DataColumn("OperClosingDate", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnOperClosingDate);
                this.columnClosingBussInd = new global::System.Data.DataColumn("ClosingBussInd", typeof(bool), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnClosingBussInd);
                this.columnMethodOfNotification = new global::System.Data.DataColumn("MethodOfNotification", typeof(int), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnMethodOfNotification);
                this.columnResubIndicator = new global::System.Data.DataColumn("ResubIndicator", typeof(int), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnResubIndicator);
                this.columnResubWFID = new global::System.Data.DataColumn("ResubWFID", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnResubWFID);
                this.columnResubIndicatorCorr = new global::System.Data.DataColumn("ResubIndicatorCorr", typeof(int), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnResubIndicatorCorr);
                this.columnResubWFIDCorr = new global::System.Data.DataColumn("ResubWFIDCorr", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnResubWFIDCorr);
                this.columnTaxYear = new global::System.Data.DataColumn("TaxYear", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnTaxYear);
                this.columnPayrollType = new global::System.Data.DataColumn("PayrollType", typeof(int), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnPayrollType);
                this.columnPreparerCode = new global::System.Data.DataColumn("PreparerCode", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnPreparerCode);
                this.columnEmployerCode = new global::System.Data.DataColumn("EmployerCode", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnEmployerCode);
                this.columnAccessCode = new global::System.Data.DataColumn("AccessCode", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnAccessCode);
                this.columnPINSocSec = new global::System.Data.DataColumn("PINSocSec", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnPINSocSec);
                this.columnF499R311 = new global::System.Data.DataColumn("F499R311", typeof(decimal), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnF499R311);
                this.Constraints.Add(new global::System.Data.UniqueConstraint("Constraint1", new global::System.Data.DataColumn[] {
                                this.columnF499R3ID}, true));
                this.columnF499R3Title.MaxLength = 25;
                this.columnF499R3Date.MaxLength = 10;
                this.columnF499R3OperStartingDate.MaxLength = 10;
                this.columnF499R3ID.AutoIncrement = true;
                this.columnF499R3ID.AllowDBNull = false;
                this.columnF499R3ID.Unique = true;
                this.columnEmployerAccountNum.MaxLength = 10;
                this.columnChofferAccountNum.MaxLength = 10;
                this.columnIndustrialCode.MaxLength = 4;
                this.columnContactPerson.MaxLength = 50;
                this.columnContactPhone.MaxLength = 10;
                this.columnContactEmail.MaxLength = 255;
                this.columnSpecialistNumber.MaxLength = 5;
                this.columnOperClosingDate.MaxLength = 10;
                this.columnResubWFID.MaxLength = 6;
                this.columnResubWFIDCorr.MaxLength = 6;
                this.columnTaxYear.MaxLength = 4;
                this.columnPreparerCode.MaxLength = 1;
                this.columnEmployerCode.MaxLength = 1;
                this.columnAccessCode.MaxLength = 5;
                this.columnPINSocSec.MaxLength = 17;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public tblF499R3_rptRow NewtblF499R3_rptRow() {
                return ((tblF499R3_rptRow)(this.NewRow()));
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            protected override global::System.Data.DataRow NewRowFromBuilder(global::System.Data.DataRowBuilder builder) {
                return new tblF499R3_rptRow(builder);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            protected override global::System.Type GetRowType() {
                return typeof(tblF499R3_rptRow);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            protected override void OnRowChanged(global::System.Data.DataRowChangeEventArgs  e) {
                base.OnRowChanged(e);
                if ((this.tblF499R3_rptRowChangedEvent != null)) {
                    this.tblF499R3_rptRowChangedEvent(this, new tblF499R3_rptRowChangeEvent(((tblF499R3_rptRow)(e.Row)), e.Action));
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            protected override void OnRowChanging(global::System.Data.DataRowChangeEventArgs  e) {
                base.OnRowChanging(e);
                if ((this.tblF499R3_rptRowChangingEvent != null)) {
                    this.tblF499R3_rptRowChangingEvent(this, new tblF499R3_rptRowChangeEvent(((tblF499R3_rptRow)(e.Row)), e.Action));
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            protected override void OnRowDeleted(global::System.Data.DataRowChangeEventArgs  e) {
                base.OnRowDeleted(e);
                if ((this.tblF499R3_rptRowDeletedEvent != null)) {
                    this.tblF499R3_rptRowDeletedEvent(this, new tblF499R3_rptRowChangeEvent(((tblF499R3_rptRow)(e.Row)), e.Action));
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            protected override void OnRowDeleting(global::System.Data.DataRowChangeEventArgs  e) {
                base.OnRowDeleting(e);
                if ((this.tblF499R3_rptRowDeletingEvent != null)) {
                    this.tblF499R3_rptRowDeletingEvent(this, new tblF499R3_rptRowChangeEvent(((tblF499R3_rptRow)(e.Row)), e.Action));
                }
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public void RemovetblF499R3_rptRow(tblF499R3_rptRow row) {
                this.Rows.Remove(row);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
            public static global::System.Xml.Schema.XmlSchemaComplexType GetTypedTableSchema(global::System.Xml.Schema.XmlSchemaSet xs) {
                global::System.Xml.Schema.XmlSchemaComplexType type = new global::System.Xml.Schema.XmlSchemaComplexType();
                global::System.Xml.Schema.XmlSchemaSequence sequence = new global::System.Xml.Schema.XmlSchemaSequence();
                dsClientData ds = new dsClientData();
                global::System.Xml.Schema.XmlSchemaAny any1 = new global::System.Xml.Schema.XmlSchemaAny();
                any1.Namespace = "http://www.w3.org/2001/XMLSchema";
                any1.MinOccurs = new decimal(0);
                any1.MaxOccurs = decimal.MaxValue;
                any1.ProcessContents = global::System.Xml.Schema.XmlSchemaContentProcessing.Lax;
                sequence.Items.Add(any1);
                global::System.Xml.Schema.XmlSchemaAny any2 = new global::System.Xml.Schema.XmlSchemaAny();
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1";
                any2.MinOccurs = new decimal(1);
                any2.ProcessContents = global::System.Xml.Schema.XmlSchemaContentProcessing.Lax;
                sequence.Items.Add(any2);
                global::System.Xml.Schema.XmlSchemaAttribute attribute1 = new global::System.Xml.Schema.XmlSchemaAttribute();
                attribute1.Name = "namespace";
                attribute1.FixedValue = ds.Namespace;
                type.Attributes.Add(attribute1);
                global::System.Xml.Schema.XmlSchemaAttribute attribute2 = new global::System.Xml.Schema.XmlSchemaAttribute();
                attribute2.Name = "tableTypeName";
                attribute2.FixedValue = "tblF499R3_rptDataTable";
                type.Attributes.Add(attribute2);
                type.Particle = sequence;
                global::System.Xml.Schema.XmlSchema dsSchema = ds.GetSchemaSerializable();
                if (xs.Contains(dsSchema.TargetNamespace)) {
                    global::System.IO.MemoryStream s1 = new global::System.IO.MemoryStream();
                    global::System.IO.MemoryStream s2 = new global::System.IO.MemoryStream();
                    try {
                        global::System.Xml.Schema.XmlSchema schema = null;
                        dsSchema.Write(s1);
                        for (global::System.Collections.IEnumerator schemas = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator(); schemas.MoveNext(); ) {
                            schema = ((global::System.Xml.Schema.XmlSchema)(schemas.Current));
                            s2.SetLength(0);
                            schema.Write(s2);
                            if ((s1.Length == s2.Length)) {
                                s1.Position = 0;
                                s2.Position = 0;
                                for (; ((s1.Position != s1.Length) 
                                            && (s1.ReadByte() == s2.ReadByte())); ) {
                                    ;
                                }
                                if ((s1.Position == s1.Length)) {
                                    return type;
                                }
                            }
                        }
                    }
                    finally {
                        if ((s1 != null)) {
                            s1.Close();
                        }
                        if ((s2 != null)) {
                            s2.Close();
                        }
                    }
                }
                xs.Add(dsSchema);
                return type;
            }
        }
    }
}

#pragma warning restore 1591
