// Stand-in for Stimulsoft Reports (not served by any registry here): written from what the report classes call; it stores layout and renders to plain text, nothing is drawn.
using System;
using System.Collections;
using System.Collections.Generic;
using System.Data;

namespace Stimulsoft.Report.Dictionary
{
    /// <summary>The report's variables, data sources and relations.</summary>
    public partial class StiDictionary
    {
        internal StiDictionary()
        {
            Variables = new StiVariablesCollection();
            DataSources = new StiDataSourcesCollection(this);
            Relations = new StiDataRelationsCollection();
        }

        public StiVariablesCollection Variables { get; private set; }
        public StiDataSourcesCollection DataSources { get; private set; }
        public StiDataRelationsCollection Relations { get; private set; }
    }

    public partial class StiVariable
    {
        /// <summary>The three flags are stored as given (the first is True only on the entries that name a category).</summary>
        public StiVariable(string category, string name, string alias, string description, Type type, string value, bool flag1, bool flag2, bool flag3)
        {
            Category = category;
            Name = name;
            Alias = alias;
            Description = description;
            Type = type;
            Value = value;
            Flag1 = flag1;
            Flag2 = flag2;
            Flag3 = flag3;
        }

        public string Category { get; set; }
        public string Name { get; set; }
        public string Alias { get; set; }
        public string Description { get; set; }
        public Type Type { get; set; }
        public string Value { get; set; }
        public bool Flag1 { get; set; }
        public bool Flag2 { get; set; }
        public bool Flag3 { get; set; }
    }

    public partial class StiVariablesCollection : CollectionBase
    {
        public int Add(StiVariable variable) { return List.Add(variable); }
    }

    public partial class StiDataColumn
    {
        public StiDataColumn(string nameInSource, string name, string alias, Type type)
        {
            NameInSource = nameInSource;
            Name = name;
            Alias = alias;
            Type = type;
        }

        public string NameInSource { get; set; }
        public string Name { get; set; }
        public string Alias { get; set; }
        public Type Type { get; set; }
    }

    public partial class StiDataColumnsCollection : CollectionBase
    {
        public StiDataColumn this[string name]
        {
            get
            {
                foreach (StiDataColumn c in List) if (string.Equals(c.Name, name, StringComparison.OrdinalIgnoreCase)) return c;
                return null;
            }
        }
        public int Add(StiDataColumn column) { return List.Add(column); }
        public void AddRange(StiDataColumn[] columns) { foreach (var c in columns) Add(c); }
    }

    /// <summary>Marks a typed source's property with its column type.</summary>
    [AttributeUsage(AttributeTargets.Property)]
    public partial class StiDataColumnAttribute : Attribute
    {
        public StiDataColumnAttribute(Type type) { Type = type; }
        public Type Type { get; private set; }
    }

    /// <summary>A row of a source, read by column name; a relation reaches its parent row.</summary>
    public partial class StiDataRow
    {
        internal DataRow Row;
        internal StiDictionary Dictionary;

        internal StiDataRow(DataRow row, StiDictionary dictionary)
        {
            Row = row;
            Dictionary = dictionary;
        }

        public StiDataRow(StiDataRow dataRow)
        {
            if (dataRow == null) return;
            Row = dataRow.Row;
            Dictionary = dataRow.Dictionary;
        }

        /// <summary>The column's value, DBNull when there is no row or no such column.</summary>
        public object this[string column]
        {
            get { return StiDataSource.ValueOf(Row, column); }
        }

        public StiDataRow GetParentData(string relationName)
        {
            return new StiDataRow(StiDataSource.ParentRow(Dictionary, relationName, Row), Dictionary);
        }
    }

    /// <summary>A named source; its current row is what Item(column) reads.</summary>
    public partial class StiDataSource
    {
        private List<DataRow> rows = new List<DataRow>();
        private int position;

        public StiDataSource(string name, string alias)
        {
            Name = name;
            Alias = alias;
            Columns = new StiDataColumnsCollection();
        }

        public string Name { get; set; }
        public string Alias { get; set; }
        public StiDataColumnsCollection Columns { get; private set; }
        public StiDictionary Dictionary { get; internal set; }
        internal DataTable DataTable;

        /// <summary>The bound table's rows.</summary>
        public int Count { get { return rows.Count; } }

        internal DataRow CurrentRow
        {
            get { return position >= 0 && position < rows.Count ? rows[position] : null; }
        }

        internal IList<DataRow> AllRows { get { return rows; } }

        internal void SetCurrent(DataRow row)
        {
            int i = rows.IndexOf(row);
            position = i;
        }

        internal void Rewind()
        {
            position = 0;
        }

        internal void Bind(DataTable table)
        {
            DataTable = table;
            rows = new List<DataRow>();
            if (table != null) foreach (DataRow r in table.Rows) rows.Add(r);
            position = 0;
        }

        /// <summary>The current row's value of the column.</summary>
        public object this[string column]
        {
            get { return ValueOf(CurrentRow, column); }
        }

        public StiDataRow GetParentData(string relationName)
        {
            return new StiDataRow(ParentRow(Dictionary, relationName, CurrentRow), Dictionary);
        }

        internal static object ValueOf(DataRow row, string column)
        {
            if (row == null || !row.Table.Columns.Contains(column)) return DBNull.Value;
            return row[column];
        }

        /// <summary>The parent source's row whose parent columns equal the child row's columns.</summary>
        internal static DataRow ParentRow(StiDictionary dictionary, string relationName, DataRow child)
        {
            if (dictionary == null || child == null) return null;
            var relation = dictionary.Relations[relationName];
            if (relation == null || relation.ParentSource == null) return null;
            foreach (var parent in relation.ParentSource.AllRows)
                if (relation.Joins(parent, child)) return parent;
            return null;
        }
    }

    /// <summary>A source over a DataTable (the typed sources of the reports derive from it).</summary>
    public partial class StiDataTableSource : StiDataSource
    {
        public StiDataTableSource(string name, string alias) : base(name, alias) { }
    }

    public partial class StiDataSourcesCollection : CollectionBase
    {
        private readonly StiDictionary dictionary;

        internal StiDataSourcesCollection(StiDictionary dictionary) { this.dictionary = dictionary; }

        public StiDataSource this[string name]
        {
            get
            {
                foreach (StiDataSource s in List) if (string.Equals(s.Name, name, StringComparison.OrdinalIgnoreCase)) return s;
                return null;
            }
        }
        public int Add(StiDataSource source)
        {
            source.Dictionary = dictionary;
            return List.Add(source);
        }
    }

    /// <summary>Joins a child source's rows to a parent source's row on equal column values.</summary>
    public partial class StiDataRelation
    {
        public StiDataRelation(string nameInSource, string name, string alias, StiDataSource parentSource, StiDataSource childSource, string[] parentColumns, string[] childColumns)
        {
            NameInSource = nameInSource;
            Name = name;
            Alias = alias;
            ParentSource = parentSource;
            ChildSource = childSource;
            ParentColumns = parentColumns;
            ChildColumns = childColumns;
        }

        public string NameInSource { get; set; }
        public string Name { get; set; }
        public string Alias { get; set; }
        public StiDataSource ParentSource { get; set; }
        public StiDataSource ChildSource { get; set; }
        public string[] ParentColumns { get; set; }
        public string[] ChildColumns { get; set; }

        internal bool Joins(DataRow parent, DataRow child)
        {
            for (int i = 0; i < ParentColumns.Length; i++)
            {
                var p = StiDataSource.ValueOf(parent, ParentColumns[i]);
                var c = StiDataSource.ValueOf(child, ChildColumns[i]);
                if (p == DBNull.Value || c == DBNull.Value) return false;
                if (!string.Equals(Convert.ToString(p, System.Globalization.CultureInfo.InvariantCulture),
                                   Convert.ToString(c, System.Globalization.CultureInfo.InvariantCulture))) return false;
            }
            return true;
        }
    }

    public partial class StiDataRelationsCollection : CollectionBase
    {
        public StiDataRelation this[string name]
        {
            get
            {
                foreach (StiDataRelation r in List) if (r.Name == name || r.NameInSource == name) return r;
                return null;
            }
        }
        public int Add(StiDataRelation relation) { return List.Add(relation); }
    }
}
