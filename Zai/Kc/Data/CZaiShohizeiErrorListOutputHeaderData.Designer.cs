//------------------------------------------------------------------------------
// Typed DataSet CZaiShohizeiErrorListOutputHeaderData, written from the tables and columns its callers use
//------------------------------------------------------------------------------
#pragma warning disable 1591
namespace Jalnorex.Ixvorio.Zai.Kc.Data {
    [global::System.Serializable()]
    [global::System.ComponentModel.DesignerCategoryAttribute("code")]
    [global::System.Xml.Serialization.XmlRootAttribute("CZaiShohizeiErrorListOutputHeaderData")]
    [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")]
    public partial class CZaiShohizeiErrorListOutputHeaderData : global::System.Data.DataSet {
        public const string TypeDataSetId = "CZaiShohizeiErrorListOutputHeaderData";
        private C_ZaiShohizeiErrorListOutputHeaderDataTable tableC_ZaiShohizeiErrorListOutputHeader;
        public CZaiShohizeiErrorListOutputHeaderData() {
            this.BeginInit();
            this.InitClass();
            global::System.ComponentModel.CollectionChangeEventHandler schemaChangedHandler = new global::System.ComponentModel.CollectionChangeEventHandler(this.SchemaChanged);
            base.Tables.CollectionChanged += schemaChangedHandler;
            base.Relations.CollectionChanged += schemaChangedHandler;
            this.EndInit();
        }
        protected CZaiShohizeiErrorListOutputHeaderData(global::System.Runtime.Serialization.SerializationInfo info, global::System.Runtime.Serialization.StreamingContext context) : base(info, context, false) {
            this.InitVars(false);
            global::System.ComponentModel.CollectionChangeEventHandler schemaChangedHandler = new global::System.ComponentModel.CollectionChangeEventHandler(this.SchemaChanged);
            this.Tables.CollectionChanged += schemaChangedHandler;
            this.Relations.CollectionChanged += schemaChangedHandler;
        }
        [global::System.ComponentModel.Browsable(false)]
        public C_ZaiShohizeiErrorListOutputHeaderDataTable C_ZaiShohizeiErrorListOutputHeader { get { return this.tableC_ZaiShohizeiErrorListOutputHeader; } }
        protected override void InitializeDerivedDataSet() {
            this.BeginInit();
            this.InitClass();
            this.EndInit();
        }
        public override global::System.Data.DataSet Clone() {
            CZaiShohizeiErrorListOutputHeaderData cln = ((CZaiShohizeiErrorListOutputHeaderData)(base.Clone()));
            cln.InitVars();
            return cln;
        }
        protected override bool ShouldSerializeTables() { return false; }
        protected override bool ShouldSerializeRelations() { return false; }
        internal void InitVars() { this.InitVars(true); }
        internal void InitVars(bool initTable) {
            this.tableC_ZaiShohizeiErrorListOutputHeader = ((C_ZaiShohizeiErrorListOutputHeaderDataTable)(base.Tables["C_ZaiShohizeiErrorListOutputHeader"]));
            if ((initTable == true) && (this.tableC_ZaiShohizeiErrorListOutputHeader != null)) { this.tableC_ZaiShohizeiErrorListOutputHeader.InitVars(); }
        }
        private void InitClass() {
            this.DataSetName = "CZaiShohizeiErrorListOutputHeaderData";
            this.Prefix = "";
            this.EnforceConstraints = true;
            this.tableC_ZaiShohizeiErrorListOutputHeader = new C_ZaiShohizeiErrorListOutputHeaderDataTable();
            base.Tables.Add(this.tableC_ZaiShohizeiErrorListOutputHeader);
        }
        private void SchemaChanged(object sender, global::System.ComponentModel.CollectionChangeEventArgs e) {
            if ((e.Action == global::System.ComponentModel.CollectionChangeAction.Remove)) { this.InitVars(); }
        }
        public delegate void C_ZaiShohizeiErrorListOutputHeaderRowChangeEventHandler(object sender, C_ZaiShohizeiErrorListOutputHeaderRowChangeEvent e);
        [global::System.Serializable()]
        public partial class C_ZaiShohizeiErrorListOutputHeaderDataTable : global::System.Data.TypedTableBase<C_ZaiShohizeiErrorListOutputHeaderRow> {
            private global::System.Data.DataColumn columnKomonsakiCode;
            private global::System.Data.DataColumn columnKomonsakiName;
            private global::System.Data.DataColumn columnErrorMaisu;
            private global::System.Data.DataColumn columnCheckKikanFromGengo;
            private global::System.Data.DataColumn columnCheckKikanFromNen;
            private global::System.Data.DataColumn columnCheckKikanFromTsuki;
            private global::System.Data.DataColumn columnCheckKikanFromHi;
            private global::System.Data.DataColumn columnCheckKikanToGengo;
            private global::System.Data.DataColumn columnCheckKikanToNen;
            private global::System.Data.DataColumn columnCheckKikanToTsuki;
            private global::System.Data.DataColumn columnCheckKikanToHi;
            private global::System.Data.DataColumn columnUserID;
            private global::System.Data.DataColumn columnUserName;
            private global::System.Data.DataColumn columnJissiNen;
            private global::System.Data.DataColumn columnJissiTsuki;
            private global::System.Data.DataColumn columnJissiHi;
            private global::System.Data.DataColumn columnJissiJi;
            private global::System.Data.DataColumn columnJissiFun;
            public C_ZaiShohizeiErrorListOutputHeaderDataTable() {
                this.TableName = "C_ZaiShohizeiErrorListOutputHeader";
                this.BeginInit();
                this.InitClass();
                this.EndInit();
            }
            internal C_ZaiShohizeiErrorListOutputHeaderDataTable(global::System.Data.DataTable table) {
                this.TableName = table.TableName;
                if ((table.CaseSensitive != table.DataSet.CaseSensitive)) { this.CaseSensitive = table.CaseSensitive; }
                if ((table.Locale.ToString() != table.DataSet.Locale.ToString())) { this.Locale = table.Locale; }
                if ((table.Namespace != table.DataSet.Namespace)) { this.Namespace = table.Namespace; }
                this.Prefix = table.Prefix;
                this.MinimumCapacity = table.MinimumCapacity;
            }
            protected C_ZaiShohizeiErrorListOutputHeaderDataTable(global::System.Runtime.Serialization.SerializationInfo info, global::System.Runtime.Serialization.StreamingContext context) : base(info, context) {
                this.InitVars();
            }
            public global::System.Data.DataColumn KomonsakiCodeColumn { get { return this.columnKomonsakiCode; } }
            public global::System.Data.DataColumn KomonsakiNameColumn { get { return this.columnKomonsakiName; } }
            public global::System.Data.DataColumn ErrorMaisuColumn { get { return this.columnErrorMaisu; } }
            public global::System.Data.DataColumn CheckKikanFromGengoColumn { get { return this.columnCheckKikanFromGengo; } }
            public global::System.Data.DataColumn CheckKikanFromNenColumn { get { return this.columnCheckKikanFromNen; } }
            public global::System.Data.DataColumn CheckKikanFromTsukiColumn { get { return this.columnCheckKikanFromTsuki; } }
            public global::System.Data.DataColumn CheckKikanFromHiColumn { get { return this.columnCheckKikanFromHi; } }
            public global::System.Data.DataColumn CheckKikanToGengoColumn { get { return this.columnCheckKikanToGengo; } }
            public global::System.Data.DataColumn CheckKikanToNenColumn { get { return this.columnCheckKikanToNen; } }
            public global::System.Data.DataColumn CheckKikanToTsukiColumn { get { return this.columnCheckKikanToTsuki; } }
            public global::System.Data.DataColumn CheckKikanToHiColumn { get { return this.columnCheckKikanToHi; } }
            public global::System.Data.DataColumn UserIDColumn { get { return this.columnUserID; } }
            public global::System.Data.DataColumn UserNameColumn { get { return this.columnUserName; } }
            public global::System.Data.DataColumn JissiNenColumn { get { return this.columnJissiNen; } }
            public global::System.Data.DataColumn JissiTsukiColumn { get { return this.columnJissiTsuki; } }
            public global::System.Data.DataColumn JissiHiColumn { get { return this.columnJissiHi; } }
            public global::System.Data.DataColumn JissiJiColumn { get { return this.columnJissiJi; } }
            public global::System.Data.DataColumn JissiFunColumn { get { return this.columnJissiFun; } }
            [global::System.ComponentModel.Browsable(false)]
            public int Count { get { return this.Rows.Count; } }
            public C_ZaiShohizeiErrorListOutputHeaderRow this[int index] { get { return ((C_ZaiShohizeiErrorListOutputHeaderRow)(this.Rows[index])); } }
            public event C_ZaiShohizeiErrorListOutputHeaderRowChangeEventHandler C_ZaiShohizeiErrorListOutputHeaderRowChanging;
            public event C_ZaiShohizeiErrorListOutputHeaderRowChangeEventHandler C_ZaiShohizeiErrorListOutputHeaderRowChanged;
            public event C_ZaiShohizeiErrorListOutputHeaderRowChangeEventHandler C_ZaiShohizeiErrorListOutputHeaderRowDeleting;
            public event C_ZaiShohizeiErrorListOutputHeaderRowChangeEventHandler C_ZaiShohizeiErrorListOutputHeaderRowDeleted;
            public void AddC_ZaiShohizeiErrorListOutputHeaderRow(C_ZaiShohizeiErrorListOutputHeaderRow row) { this.Rows.Add(row); }
            public C_ZaiShohizeiErrorListOutputHeaderRow AddC_ZaiShohizeiErrorListOutputHeaderRow(string KomonsakiCode, string KomonsakiName, int ErrorMaisu, string CheckKikanFromGengo, int CheckKikanFromNen, int CheckKikanFromTsuki, int CheckKikanFromHi, string CheckKikanToGengo, int CheckKikanToNen, int CheckKikanToTsuki, int CheckKikanToHi, string UserID, string UserName, int JissiNen, int JissiTsuki, int JissiHi, int JissiJi, int JissiFun) {
                C_ZaiShohizeiErrorListOutputHeaderRow rowC_ZaiShohizeiErrorListOutputHeaderRow = ((C_ZaiShohizeiErrorListOutputHeaderRow)(this.NewRow()));
                object[] columnValuesArray = new object[] {KomonsakiCode, KomonsakiName, ErrorMaisu, CheckKikanFromGengo, CheckKikanFromNen, CheckKikanFromTsuki, CheckKikanFromHi, CheckKikanToGengo, CheckKikanToNen, CheckKikanToTsuki, CheckKikanToHi, UserID, UserName, JissiNen, JissiTsuki, JissiHi, JissiJi, JissiFun};
                rowC_ZaiShohizeiErrorListOutputHeaderRow.ItemArray = columnValuesArray;
                this.Rows.Add(rowC_ZaiShohizeiErrorListOutputHeaderRow);
                return rowC_ZaiShohizeiErrorListOutputHeaderRow;
            }
            public override global::System.Data.DataTable Clone() {
                C_ZaiShohizeiErrorListOutputHeaderDataTable cln = ((C_ZaiShohizeiErrorListOutputHeaderDataTable)(base.Clone()));
                cln.InitVars();
                return cln;
            }
            protected override global::System.Data.DataTable CreateInstance() { return new C_ZaiShohizeiErrorListOutputHeaderDataTable(); }
            internal void InitVars() {
                this.columnKomonsakiCode = base.Columns["KomonsakiCode"];
                this.columnKomonsakiName = base.Columns["KomonsakiName"];
                this.columnErrorMaisu = base.Columns["ErrorMaisu"];
                this.columnCheckKikanFromGengo = base.Columns["CheckKikanFromGengo"];
                this.columnCheckKikanFromNen = base.Columns["CheckKikanFromNen"];
                this.columnCheckKikanFromTsuki = base.Columns["CheckKikanFromTsuki"];
                this.columnCheckKikanFromHi = base.Columns["CheckKikanFromHi"];
                this.columnCheckKikanToGengo = base.Columns["CheckKikanToGengo"];
                this.columnCheckKikanToNen = base.Columns["CheckKikanToNen"];
                this.columnCheckKikanToTsuki = base.Columns["CheckKikanToTsuki"];
                this.columnCheckKikanToHi = base.Columns["CheckKikanToHi"];
                this.columnUserID = base.Columns["UserID"];
                this.columnUserName = base.Columns["UserName"];
                this.columnJissiNen = base.Columns["JissiNen"];
                this.columnJissiTsuki = base.Columns["JissiTsuki"];
                this.columnJissiHi = base.Columns["JissiHi"];
                this.columnJissiJi = base.Columns["JissiJi"];
                this.columnJissiFun = base.Columns["JissiFun"];
            }
            private void InitClass() {
                this.columnKomonsakiCode = new global::System.Data.DataColumn("KomonsakiCode", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnKomonsakiCode);
                this.columnKomonsakiName = new global::System.Data.DataColumn("KomonsakiName", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnKomonsakiName);
                this.columnErrorMaisu = new global::System.Data.DataColumn("ErrorMaisu", typeof(int), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnErrorMaisu);
                this.columnCheckKikanFromGengo = new global::System.Data.DataColumn("CheckKikanFromGengo", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnCheckKikanFromGengo);
                this.columnCheckKikanFromNen = new global::System.Data.DataColumn("CheckKikanFromNen", typeof(int), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnCheckKikanFromNen);
                this.columnCheckKikanFromTsuki = new global::System.Data.DataColumn("CheckKikanFromTsuki", typeof(int), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnCheckKikanFromTsuki);
                this.columnCheckKikanFromHi = new global::System.Data.DataColumn("CheckKikanFromHi", typeof(int), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnCheckKikanFromHi);
                this.columnCheckKikanToGengo = new global::System.Data.DataColumn("CheckKikanToGengo", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnCheckKikanToGengo);
                this.columnCheckKikanToNen = new global::System.Data.DataColumn("CheckKikanToNen", typeof(int), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnCheckKikanToNen);
                this.columnCheckKikanToTsuki = new global::System.Data.DataColumn("CheckKikanToTsuki", typeof(int), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnCheckKikanToTsuki);
                this.columnCheckKikanToHi = new global::System.Data.DataColumn("CheckKikanToHi", typeof(int), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnCheckKikanToHi);
                this.columnUserID = new global::System.Data.DataColumn("UserID", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnUserID);
                this.columnUserName = new global::System.Data.DataColumn("UserName", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnUserName);
                this.columnJissiNen = new global::System.Data.DataColumn("JissiNen", typeof(int), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnJissiNen);
                this.columnJissiTsuki = new global::System.Data.DataColumn("JissiTsuki", typeof(int), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnJissiTsuki);
                this.columnJissiHi = new global::System.Data.DataColumn("JissiHi", typeof(int), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnJissiHi);
                this.columnJissiJi = new global::System.Data.DataColumn("JissiJi", typeof(int), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnJissiJi);
                this.columnJissiFun = new global::System.Data.DataColumn("JissiFun", typeof(int), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnJissiFun);
            }
            public C_ZaiShohizeiErrorListOutputHeaderRow NewC_ZaiShohizeiErrorListOutputHeaderRow() { return ((C_ZaiShohizeiErrorListOutputHeaderRow)(this.NewRow())); }
            protected override global::System.Data.DataRow NewRowFromBuilder(global::System.Data.DataRowBuilder builder) { return new C_ZaiShohizeiErrorListOutputHeaderRow(builder); }
            protected override global::System.Type GetRowType() { return typeof(C_ZaiShohizeiErrorListOutputHeaderRow); }
            protected override void OnRowChanged(global::System.Data.DataRowChangeEventArgs e) {
                base.OnRowChanged(e);
                if ((this.C_ZaiShohizeiErrorListOutputHeaderRowChanged != null)) { this.C_ZaiShohizeiErrorListOutputHeaderRowChanged(this, new C_ZaiShohizeiErrorListOutputHeaderRowChangeEvent(((C_ZaiShohizeiErrorListOutputHeaderRow)(e.Row)), e.Action)); }
            }
            protected override void OnRowChanging(global::System.Data.DataRowChangeEventArgs e) {
                base.OnRowChanging(e);
                if ((this.C_ZaiShohizeiErrorListOutputHeaderRowChanging != null)) { this.C_ZaiShohizeiErrorListOutputHeaderRowChanging(this, new C_ZaiShohizeiErrorListOutputHeaderRowChangeEvent(((C_ZaiShohizeiErrorListOutputHeaderRow)(e.Row)), e.Action)); }
            }
            protected override void OnRowDeleted(global::System.Data.DataRowChangeEventArgs e) {
                base.OnRowDeleted(e);
                if ((this.C_ZaiShohizeiErrorListOutputHeaderRowDeleted != null)) { this.C_ZaiShohizeiErrorListOutputHeaderRowDeleted(this, new C_ZaiShohizeiErrorListOutputHeaderRowChangeEvent(((C_ZaiShohizeiErrorListOutputHeaderRow)(e.Row)), e.Action)); }
            }
            protected override void OnRowDeleting(global::System.Data.DataRowChangeEventArgs e) {
                base.OnRowDeleting(e);
                if ((this.C_ZaiShohizeiErrorListOutputHeaderRowDeleting != null)) { this.C_ZaiShohizeiErrorListOutputHeaderRowDeleting(this, new C_ZaiShohizeiErrorListOutputHeaderRowChangeEvent(((C_ZaiShohizeiErrorListOutputHeaderRow)(e.Row)), e.Action)); }
            }
            public void RemoveC_ZaiShohizeiErrorListOutputHeaderRow(C_ZaiShohizeiErrorListOutputHeaderRow row) { this.Rows.Remove(row); }
        }
        public partial class C_ZaiShohizeiErrorListOutputHeaderRow : global::System.Data.DataRow {
            private C_ZaiShohizeiErrorListOutputHeaderDataTable tableC_ZaiShohizeiErrorListOutputHeader;
            internal C_ZaiShohizeiErrorListOutputHeaderRow(global::System.Data.DataRowBuilder rb) : base(rb) {
                this.tableC_ZaiShohizeiErrorListOutputHeader = ((C_ZaiShohizeiErrorListOutputHeaderDataTable)(this.Table));
            }
            public object NKomonsakiCode {
                get { return this[this.tableC_ZaiShohizeiErrorListOutputHeader.KomonsakiCodeColumn.ColumnName]; }
                set { this[this.tableC_ZaiShohizeiErrorListOutputHeader.KomonsakiCodeColumn.ColumnName] = value; }
            }
            public string KomonsakiCode {
                get {
                    try {
                        return global::Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(this[this.tableC_ZaiShohizeiErrorListOutputHeader.KomonsakiCodeColumn.ColumnName]);
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column 'KomonsakiCode' in table 'C_ZaiShohizeiErrorListOutputHeader' is DBNull.", e);
                    }
                }
                set { this[this.tableC_ZaiShohizeiErrorListOutputHeader.KomonsakiCodeColumn.ColumnName] = value; }
            }
            public object NKomonsakiName {
                get { return this[this.tableC_ZaiShohizeiErrorListOutputHeader.KomonsakiNameColumn.ColumnName]; }
                set { this[this.tableC_ZaiShohizeiErrorListOutputHeader.KomonsakiNameColumn.ColumnName] = value; }
            }
            public string KomonsakiName {
                get {
                    try {
                        return global::Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(this[this.tableC_ZaiShohizeiErrorListOutputHeader.KomonsakiNameColumn.ColumnName]);
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column 'KomonsakiName' in table 'C_ZaiShohizeiErrorListOutputHeader' is DBNull.", e);
                    }
                }
                set { this[this.tableC_ZaiShohizeiErrorListOutputHeader.KomonsakiNameColumn.ColumnName] = value; }
            }
            public object NErrorMaisu {
                get { return this[this.tableC_ZaiShohizeiErrorListOutputHeader.ErrorMaisuColumn.ColumnName]; }
                set { this[this.tableC_ZaiShohizeiErrorListOutputHeader.ErrorMaisuColumn.ColumnName] = value; }
            }
            public int ErrorMaisu {
                get {
                    try {
                        return global::Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(this[this.tableC_ZaiShohizeiErrorListOutputHeader.ErrorMaisuColumn.ColumnName]);
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column 'ErrorMaisu' in table 'C_ZaiShohizeiErrorListOutputHeader' is DBNull.", e);
                    }
                }
                set { this[this.tableC_ZaiShohizeiErrorListOutputHeader.ErrorMaisuColumn.ColumnName] = value; }
            }
            public object NCheckKikanFromGengo {
                get { return this[this.tableC_ZaiShohizeiErrorListOutputHeader.CheckKikanFromGengoColumn.ColumnName]; }
                set { this[this.tableC_ZaiShohizeiErrorListOutputHeader.CheckKikanFromGengoColumn.ColumnName] = value; }
            }
            public string CheckKikanFromGengo {
                get {
                    try {
                        return global::Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(this[this.tableC_ZaiShohizeiErrorListOutputHeader.CheckKikanFromGengoColumn.ColumnName]);
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column 'CheckKikanFromGengo' in table 'C_ZaiShohizeiErrorListOutputHeader' is DBNull.", e);
                    }
                }
                set { this[this.tableC_ZaiShohizeiErrorListOutputHeader.CheckKikanFromGengoColumn.ColumnName] = value; }
            }
            public object NCheckKikanFromNen {
                get { return this[this.tableC_ZaiShohizeiErrorListOutputHeader.CheckKikanFromNenColumn.ColumnName]; }
                set { this[this.tableC_ZaiShohizeiErrorListOutputHeader.CheckKikanFromNenColumn.ColumnName] = value; }
            }
            public int CheckKikanFromNen {
                get {
                    try {
                        return global::Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(this[this.tableC_ZaiShohizeiErrorListOutputHeader.CheckKikanFromNenColumn.ColumnName]);
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column 'CheckKikanFromNen' in table 'C_ZaiShohizeiErrorListOutputHeader' is DBNull.", e);
                    }
                }
                set { this[this.tableC_ZaiShohizeiErrorListOutputHeader.CheckKikanFromNenColumn.ColumnName] = value; }
            }
            public object NCheckKikanFromTsuki {
                get { return this[this.tableC_ZaiShohizeiErrorListOutputHeader.CheckKikanFromTsukiColumn.ColumnName]; }
                set { this[this.tableC_ZaiShohizeiErrorListOutputHeader.CheckKikanFromTsukiColumn.ColumnName] = value; }
            }
            public int CheckKikanFromTsuki {
                get {
                    try {
                        return global::Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(this[this.tableC_ZaiShohizeiErrorListOutputHeader.CheckKikanFromTsukiColumn.ColumnName]);
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column 'CheckKikanFromTsuki' in table 'C_ZaiShohizeiErrorListOutputHeader' is DBNull.", e);
                    }
                }
                set { this[this.tableC_ZaiShohizeiErrorListOutputHeader.CheckKikanFromTsukiColumn.ColumnName] = value; }
            }
            public object NCheckKikanFromHi {
                get { return this[this.tableC_ZaiShohizeiErrorListOutputHeader.CheckKikanFromHiColumn.ColumnName]; }
                set { this[this.tableC_ZaiShohizeiErrorListOutputHeader.CheckKikanFromHiColumn.ColumnName] = value; }
            }
            public int CheckKikanFromHi {
                get {
                    try {
                        return global::Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(this[this.tableC_ZaiShohizeiErrorListOutputHeader.CheckKikanFromHiColumn.ColumnName]);
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column 'CheckKikanFromHi' in table 'C_ZaiShohizeiErrorListOutputHeader' is DBNull.", e);
                    }
                }
                set { this[this.tableC_ZaiShohizeiErrorListOutputHeader.CheckKikanFromHiColumn.ColumnName] = value; }
            }
            public object NCheckKikanToGengo {
                get { return this[this.tableC_ZaiShohizeiErrorListOutputHeader.CheckKikanToGengoColumn.ColumnName]; }
                set { this[this.tableC_ZaiShohizeiErrorListOutputHeader.CheckKikanToGengoColumn.ColumnName] = value; }
            }
            public string CheckKikanToGengo {
                get {
                    try {
                        return global::Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(this[this.tableC_ZaiShohizeiErrorListOutputHeader.CheckKikanToGengoColumn.ColumnName]);
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column 'CheckKikanToGengo' in table 'C_ZaiShohizeiErrorListOutputHeader' is DBNull.", e);
                    }
                }
                set { this[this.tableC_ZaiShohizeiErrorListOutputHeader.CheckKikanToGengoColumn.ColumnName] = value; }
            }
            public object NCheckKikanToNen {
                get { return this[this.tableC_ZaiShohizeiErrorListOutputHeader.CheckKikanToNenColumn.ColumnName]; }
                set { this[this.tableC_ZaiShohizeiErrorListOutputHeader.CheckKikanToNenColumn.ColumnName] = value; }
            }
            public int CheckKikanToNen {
                get {
                    try {
                        return global::Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(this[this.tableC_ZaiShohizeiErrorListOutputHeader.CheckKikanToNenColumn.ColumnName]);
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column 'CheckKikanToNen' in table 'C_ZaiShohizeiErrorListOutputHeader' is DBNull.", e);
                    }
                }
                set { this[this.tableC_ZaiShohizeiErrorListOutputHeader.CheckKikanToNenColumn.ColumnName] = value; }
            }
            public object NCheckKikanToTsuki {
                get { return this[this.tableC_ZaiShohizeiErrorListOutputHeader.CheckKikanToTsukiColumn.ColumnName]; }
                set { this[this.tableC_ZaiShohizeiErrorListOutputHeader.CheckKikanToTsukiColumn.ColumnName] = value; }
            }
            public int CheckKikanToTsuki {
                get {
                    try {
                        return global::Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(this[this.tableC_ZaiShohizeiErrorListOutputHeader.CheckKikanToTsukiColumn.ColumnName]);
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column 'CheckKikanToTsuki' in table 'C_ZaiShohizeiErrorListOutputHeader' is DBNull.", e);
                    }
                }
                set { this[this.tableC_ZaiShohizeiErrorListOutputHeader.CheckKikanToTsukiColumn.ColumnName] = value; }
            }
            public object NCheckKikanToHi {
                get { return this[this.tableC_ZaiShohizeiErrorListOutputHeader.CheckKikanToHiColumn.ColumnName]; }
                set { this[this.tableC_ZaiShohizeiErrorListOutputHeader.CheckKikanToHiColumn.ColumnName] = value; }
            }
            public int CheckKikanToHi {
                get {
                    try {
                        return global::Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(this[this.tableC_ZaiShohizeiErrorListOutputHeader.CheckKikanToHiColumn.ColumnName]);
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column 'CheckKikanToHi' in table 'C_ZaiShohizeiErrorListOutputHeader' is DBNull.", e);
                    }
                }
                set { this[this.tableC_ZaiShohizeiErrorListOutputHeader.CheckKikanToHiColumn.ColumnName] = value; }
            }
            public object NUserID {
                get { return this[this.tableC_ZaiShohizeiErrorListOutputHeader.UserIDColumn.ColumnName]; }
                set { this[this.tableC_ZaiShohizeiErrorListOutputHeader.UserIDColumn.ColumnName] = value; }
            }
            public string UserID {
                get {
                    try {
                        return global::Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(this[this.tableC_ZaiShohizeiErrorListOutputHeader.UserIDColumn.ColumnName]);
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column 'UserID' in table 'C_ZaiShohizeiErrorListOutputHeader' is DBNull.", e);
                    }
                }
                set { this[this.tableC_ZaiShohizeiErrorListOutputHeader.UserIDColumn.ColumnName] = value; }
            }
            public object NUserName {
                get { return this[this.tableC_ZaiShohizeiErrorListOutputHeader.UserNameColumn.ColumnName]; }
                set { this[this.tableC_ZaiShohizeiErrorListOutputHeader.UserNameColumn.ColumnName] = value; }
            }
            public string UserName {
                get {
                    try {
                        return global::Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(this[this.tableC_ZaiShohizeiErrorListOutputHeader.UserNameColumn.ColumnName]);
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column 'UserName' in table 'C_ZaiShohizeiErrorListOutputHeader' is DBNull.", e);
                    }
                }
                set { this[this.tableC_ZaiShohizeiErrorListOutputHeader.UserNameColumn.ColumnName] = value; }
            }
            public object NJissiNen {
                get { return this[this.tableC_ZaiShohizeiErrorListOutputHeader.JissiNenColumn.ColumnName]; }
                set { this[this.tableC_ZaiShohizeiErrorListOutputHeader.JissiNenColumn.ColumnName] = value; }
            }
            public int JissiNen {
                get {
                    try {
                        return global::Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(this[this.tableC_ZaiShohizeiErrorListOutputHeader.JissiNenColumn.ColumnName]);
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column 'JissiNen' in table 'C_ZaiShohizeiErrorListOutputHeader' is DBNull.", e);
                    }
                }
                set { this[this.tableC_ZaiShohizeiErrorListOutputHeader.JissiNenColumn.ColumnName] = value; }
            }
            public object NJissiTsuki {
                get { return this[this.tableC_ZaiShohizeiErrorListOutputHeader.JissiTsukiColumn.ColumnName]; }
                set { this[this.tableC_ZaiShohizeiErrorListOutputHeader.JissiTsukiColumn.ColumnName] = value; }
            }
            public int JissiTsuki {
                get {
                    try {
                        return global::Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(this[this.tableC_ZaiShohizeiErrorListOutputHeader.JissiTsukiColumn.ColumnName]);
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column 'JissiTsuki' in table 'C_ZaiShohizeiErrorListOutputHeader' is DBNull.", e);
                    }
                }
                set { this[this.tableC_ZaiShohizeiErrorListOutputHeader.JissiTsukiColumn.ColumnName] = value; }
            }
            public object NJissiHi {
                get { return this[this.tableC_ZaiShohizeiErrorListOutputHeader.JissiHiColumn.ColumnName]; }
                set { this[this.tableC_ZaiShohizeiErrorListOutputHeader.JissiHiColumn.ColumnName] = value; }
            }
            public int JissiHi {
                get {
                    try {
                        return global::Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(this[this.tableC_ZaiShohizeiErrorListOutputHeader.JissiHiColumn.ColumnName]);
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column 'JissiHi' in table 'C_ZaiShohizeiErrorListOutputHeader' is DBNull.", e);
                    }
                }
                set { this[this.tableC_ZaiShohizeiErrorListOutputHeader.JissiHiColumn.ColumnName] = value; }
            }
            public object NJissiJi {
                get { return this[this.tableC_ZaiShohizeiErrorListOutputHeader.JissiJiColumn.ColumnName]; }
                set { this[this.tableC_ZaiShohizeiErrorListOutputHeader.JissiJiColumn.ColumnName] = value; }
            }
            public int JissiJi {
                get {
                    try {
                        return global::Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(this[this.tableC_ZaiShohizeiErrorListOutputHeader.JissiJiColumn.ColumnName]);
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column 'JissiJi' in table 'C_ZaiShohizeiErrorListOutputHeader' is DBNull.", e);
                    }
                }
                set { this[this.tableC_ZaiShohizeiErrorListOutputHeader.JissiJiColumn.ColumnName] = value; }
            }
            public object NJissiFun {
                get { return this[this.tableC_ZaiShohizeiErrorListOutputHeader.JissiFunColumn.ColumnName]; }
                set { this[this.tableC_ZaiShohizeiErrorListOutputHeader.JissiFunColumn.ColumnName] = value; }
            }
            public int JissiFun {
                get {
                    try {
                        return global::Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(this[this.tableC_ZaiShohizeiErrorListOutputHeader.JissiFunColumn.ColumnName]);
                    }
                    catch (global::System.InvalidCastException e) {
                        throw new global::System.Data.StrongTypingException("The value for column 'JissiFun' in table 'C_ZaiShohizeiErrorListOutputHeader' is DBNull.", e);
                    }
                }
                set { this[this.tableC_ZaiShohizeiErrorListOutputHeader.JissiFunColumn.ColumnName] = value; }
            }
            public bool IsKomonsakiCodeNull() { return this.IsNull(this.tableC_ZaiShohizeiErrorListOutputHeader.KomonsakiCodeColumn.ColumnName); }
            public void SetKomonsakiCodeNull() { this[this.tableC_ZaiShohizeiErrorListOutputHeader.KomonsakiCodeColumn.ColumnName] = global::System.Convert.DBNull; }
            public bool IsKomonsakiNameNull() { return this.IsNull(this.tableC_ZaiShohizeiErrorListOutputHeader.KomonsakiNameColumn.ColumnName); }
            public void SetKomonsakiNameNull() { this[this.tableC_ZaiShohizeiErrorListOutputHeader.KomonsakiNameColumn.ColumnName] = global::System.Convert.DBNull; }
            public bool IsErrorMaisuNull() { return this.IsNull(this.tableC_ZaiShohizeiErrorListOutputHeader.ErrorMaisuColumn.ColumnName); }
            public void SetErrorMaisuNull() { this[this.tableC_ZaiShohizeiErrorListOutputHeader.ErrorMaisuColumn.ColumnName] = global::System.Convert.DBNull; }
            public bool IsCheckKikanFromGengoNull() { return this.IsNull(this.tableC_ZaiShohizeiErrorListOutputHeader.CheckKikanFromGengoColumn.ColumnName); }
            public void SetCheckKikanFromGengoNull() { this[this.tableC_ZaiShohizeiErrorListOutputHeader.CheckKikanFromGengoColumn.ColumnName] = global::System.Convert.DBNull; }
            public bool IsCheckKikanFromNenNull() { return this.IsNull(this.tableC_ZaiShohizeiErrorListOutputHeader.CheckKikanFromNenColumn.ColumnName); }
            public void SetCheckKikanFromNenNull() { this[this.tableC_ZaiShohizeiErrorListOutputHeader.CheckKikanFromNenColumn.ColumnName] = global::System.Convert.DBNull; }
            public bool IsCheckKikanFromTsukiNull() { return this.IsNull(this.tableC_ZaiShohizeiErrorListOutputHeader.CheckKikanFromTsukiColumn.ColumnName); }
            public void SetCheckKikanFromTsukiNull() { this[this.tableC_ZaiShohizeiErrorListOutputHeader.CheckKikanFromTsukiColumn.ColumnName] = global::System.Convert.DBNull; }
            public bool IsCheckKikanFromHiNull() { return this.IsNull(this.tableC_ZaiShohizeiErrorListOutputHeader.CheckKikanFromHiColumn.ColumnName); }
            public void SetCheckKikanFromHiNull() { this[this.tableC_ZaiShohizeiErrorListOutputHeader.CheckKikanFromHiColumn.ColumnName] = global::System.Convert.DBNull; }
            public bool IsCheckKikanToGengoNull() { return this.IsNull(this.tableC_ZaiShohizeiErrorListOutputHeader.CheckKikanToGengoColumn.ColumnName); }
            public void SetCheckKikanToGengoNull() { this[this.tableC_ZaiShohizeiErrorListOutputHeader.CheckKikanToGengoColumn.ColumnName] = global::System.Convert.DBNull; }
            public bool IsCheckKikanToNenNull() { return this.IsNull(this.tableC_ZaiShohizeiErrorListOutputHeader.CheckKikanToNenColumn.ColumnName); }
            public void SetCheckKikanToNenNull() { this[this.tableC_ZaiShohizeiErrorListOutputHeader.CheckKikanToNenColumn.ColumnName] = global::System.Convert.DBNull; }
            public bool IsCheckKikanToTsukiNull() { return this.IsNull(this.tableC_ZaiShohizeiErrorListOutputHeader.CheckKikanToTsukiColumn.ColumnName); }
            public void SetCheckKikanToTsukiNull() { this[this.tableC_ZaiShohizeiErrorListOutputHeader.CheckKikanToTsukiColumn.ColumnName] = global::System.Convert.DBNull; }
            public bool IsCheckKikanToHiNull() { return this.IsNull(this.tableC_ZaiShohizeiErrorListOutputHeader.CheckKikanToHiColumn.ColumnName); }
            public void SetCheckKikanToHiNull() { this[this.tableC_ZaiShohizeiErrorListOutputHeader.CheckKikanToHiColumn.ColumnName] = global::System.Convert.DBNull; }
            public bool IsUserIDNull() { return this.IsNull(this.tableC_ZaiShohizeiErrorListOutputHeader.UserIDColumn.ColumnName); }
            public void SetUserIDNull() { this[this.tableC_ZaiShohizeiErrorListOutputHeader.UserIDColumn.ColumnName] = global::System.Convert.DBNull; }
            public bool IsUserNameNull() { return this.IsNull(this.tableC_ZaiShohizeiErrorListOutputHeader.UserNameColumn.ColumnName); }
            public void SetUserNameNull() { this[this.tableC_ZaiShohizeiErrorListOutputHeader.UserNameColumn.ColumnName] = global::System.Convert.DBNull; }
            public bool IsJissiNenNull() { return this.IsNull(this.tableC_ZaiShohizeiErrorListOutputHeader.JissiNenColumn.ColumnName); }
            public void SetJissiNenNull() { this[this.tableC_ZaiShohizeiErrorListOutputHeader.JissiNenColumn.ColumnName] = global::System.Convert.DBNull; }
            public bool IsJissiTsukiNull() { return this.IsNull(this.tableC_ZaiShohizeiErrorListOutputHeader.JissiTsukiColumn.ColumnName); }
            public void SetJissiTsukiNull() { this[this.tableC_ZaiShohizeiErrorListOutputHeader.JissiTsukiColumn.ColumnName] = global::System.Convert.DBNull; }
            public bool IsJissiHiNull() { return this.IsNull(this.tableC_ZaiShohizeiErrorListOutputHeader.JissiHiColumn.ColumnName); }
            public void SetJissiHiNull() { this[this.tableC_ZaiShohizeiErrorListOutputHeader.JissiHiColumn.ColumnName] = global::System.Convert.DBNull; }
            public bool IsJissiJiNull() { return this.IsNull(this.tableC_ZaiShohizeiErrorListOutputHeader.JissiJiColumn.ColumnName); }
            public void SetJissiJiNull() { this[this.tableC_ZaiShohizeiErrorListOutputHeader.JissiJiColumn.ColumnName] = global::System.Convert.DBNull; }
            public bool IsJissiFunNull() { return this.IsNull(this.tableC_ZaiShohizeiErrorListOutputHeader.JissiFunColumn.ColumnName); }
            public void SetJissiFunNull() { this[this.tableC_ZaiShohizeiErrorListOutputHeader.JissiFunColumn.ColumnName] = global::System.Convert.DBNull; }
        }
        public class C_ZaiShohizeiErrorListOutputHeaderRowChangeEvent : global::System.EventArgs {
            private C_ZaiShohizeiErrorListOutputHeaderRow eventRow;
            private global::System.Data.DataRowAction eventAction;
            public C_ZaiShohizeiErrorListOutputHeaderRowChangeEvent(C_ZaiShohizeiErrorListOutputHeaderRow row, global::System.Data.DataRowAction action) {
                this.eventRow = row;
                this.eventAction = action;
            }
            public C_ZaiShohizeiErrorListOutputHeaderRow Row { get { return this.eventRow; } }
            public global::System.Data.DataRowAction Action { get { return this.eventAction; } }
        }
    }
}
