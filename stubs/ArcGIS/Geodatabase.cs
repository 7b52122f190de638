// Stand-in for ArcGIS's geometry, geodatabase and personal geodatabase libraries. A personal
// geodatabase (.mdb) is here a plain file holding an XML DataSet with its schema, read and written
// whole; a feature class is a table with a Shape column ("x y") whose table properties name the
// spatial reference (SpatialReference) and, when not points, the geometry type (GeometryType).
using System;
using System.Collections.Generic;
using System.Data;
using System.Globalization;
using System.Linq;
using System.Runtime.CompilerServices;
using ESRI.ArcGIS.Geodatabase;
using ESRI.ArcGIS.Geometry;

namespace ESRI.ArcGIS.Geometry
{
    public enum esriGeometryType { esriGeometryNull = 0, esriGeometryPoint = 1, esriGeometryMultipoint = 2, esriGeometryPolyline = 3, esriGeometryPolygon = 4 }

    public interface ISpatialReference
    {
        string Name { get; }
    }

    public interface IGeometry
    {
        ISpatialReference SpatialReference { get; set; }
    }

    public interface IPoint : IGeometry
    {
        double X { get; set; }
        double Y { get; set; }
    }

    public class SpatialReference : ISpatialReference
    {
        public SpatialReference(string name) { Name = name; }
        public string Name { get; private set; }
    }

    public class Point : IPoint
    {
        public double X { get; set; }
        public double Y { get; set; }
        public ISpatialReference SpatialReference { get; set; }
    }
}

namespace ESRI.ArcGIS.Geodatabase
{
    public enum esriFieldType
    {
        esriFieldTypeSmallInteger = 0, esriFieldTypeInteger = 1, esriFieldTypeSingle = 2, esriFieldTypeDouble = 3,
        esriFieldTypeString = 4, esriFieldTypeDate = 5, esriFieldTypeOID = 6, esriFieldTypeGeometry = 7
    }

    public interface IField
    {
        string Name { get; }
        esriFieldType Type { get; }
    }

    public interface IFields
    {
        int FieldCount { get; }
        IField Field(int index);
        int FindField(string name);
    }

    public interface IQueryFilter
    {
        string WhereClause { get; set; }
    }

    public class QueryFilter : IQueryFilter
    {
        public string WhereClause { get; set; }
    }

    public interface IRowBuffer
    {
        IFields Fields { get; }
        [IndexerName("Value")]
        object this[int index] { get; set; }
    }

    public interface IRow : IRowBuffer { }

    public interface IFeature : IRow
    {
        IGeometry Shape { get; }
    }

    public interface ICursor
    {
        IRow NextRow();
        object InsertRow(IRowBuffer buffer);
        void Flush();
    }

    public interface IFeatureCursor
    {
        IFeature NextFeature();
    }

    public interface ISelectionSet
    {
        int Count { get; }
        void Search(IQueryFilter filter, bool recycling, out ICursor cursor);
    }

    public interface ITable
    {
        IFields Fields { get; }
        ICursor Update(IQueryFilter filter, bool recycling);
        ICursor Insert(bool useBuffering);
        IRowBuffer CreateRowBuffer();
        void DeleteSearchedRows(IQueryFilter filter);
        int RowCount(IQueryFilter filter);
    }

    public interface IFeatureClass
    {
        esriGeometryType ShapeType { get; }
        IFields Fields { get; }
        IFeatureCursor Search(IQueryFilter filter, bool recycling);
        int FeatureCount(IQueryFilter filter);
    }

    public interface IWorkspace { }

    public interface IFeatureWorkspace
    {
        ITable OpenTable(string name);
        IFeatureClass OpenFeatureClass(string name);
    }

    public interface IWorkspaceFactory
    {
        IWorkspace OpenFromFile(string fileName, int hWnd);
    }

    class Field : IField
    {
        public string Name { get; set; }
        public esriFieldType Type { get; set; }
    }

    class Fields : IFields
    {
        readonly List<IField> fields;

        public Fields(DataTable table)
        {
            fields = table.Columns.Cast<DataColumn>().Select(c => (IField)new Field { Name = c.ColumnName, Type = TypeOf(c) }).ToList();
        }

        static esriFieldType TypeOf(DataColumn column)
        {
            // Field types follow only the column names OBJECTID and Shape and the few CLR types
            // below; any other type, such as Boolean, reports as a string field.
            if (column.ColumnName == "OBJECTID") return esriFieldType.esriFieldTypeOID;
            if (column.ColumnName == "Shape") return esriFieldType.esriFieldTypeGeometry;
            switch (Type.GetTypeCode(column.DataType))
            {
                case TypeCode.Int16: return esriFieldType.esriFieldTypeSmallInteger;
                case TypeCode.Int32: return esriFieldType.esriFieldTypeInteger;
                case TypeCode.Single: return esriFieldType.esriFieldTypeSingle;
                case TypeCode.Double: return esriFieldType.esriFieldTypeDouble;
                case TypeCode.DateTime: return esriFieldType.esriFieldTypeDate;
                default: return esriFieldType.esriFieldTypeString;
            }
        }

        public int FieldCount { get { return fields.Count; } }
        public IField Field(int index) { return fields[index]; }
        public int FindField(string name) { return fields.FindIndex(f => string.Equals(f.Name, name, StringComparison.OrdinalIgnoreCase)); }
    }

    /// <summary>A buffer of values for one row, DBNull until set.</summary>
    class RowBuffer : IRowBuffer
    {
        readonly object[] values;

        public RowBuffer(IFields fields)
        {
            Fields = fields;
            values = Enumerable.Repeat((object)DBNull.Value, fields.FieldCount).ToArray();
        }

        public IFields Fields { get; private set; }
        public object this[int index] { get { return values[index]; } set { values[index] = value ?? DBNull.Value; } }
    }

    /// <summary>A stored row; the Shape column gives a point in the table's spatial reference.</summary>
    class Row : IFeature
    {
        readonly Table table;
        readonly DataRow row;

        public Row(Table table, DataRow row) { this.table = table; this.row = row; }

        public IFields Fields { get { return table.Fields; } }

        public object this[int index]
        {
            get { return table.Data.Columns[index].ColumnName == "Shape" ? Shape : row[index]; }
            // Setting a value writes the whole file at once, so an edit persists without the Store
            // or UpdateRow call that ArcGIS needs; rows from Update cursors are edited the same
            // way.
            set { row[index] = value ?? DBNull.Value; table.Workspace.Save(); }
        }

        public IGeometry Shape
        {
            get
            {
                // A missing or empty Shape gives a point at 0 0 here, where ArcGIS gives a null
                // shape; each call builds a new point.
                string[] xy = (row["Shape"] as string ?? "").Split(new[] { ' ' }, StringSplitOptions.RemoveEmptyEntries);
                var point = new Point { SpatialReference = new SpatialReference(table.Data.ExtendedProperties["SpatialReference"] as string ?? "Unknown") };
                if (xy.Length == 2)
                {
                    point.X = double.Parse(xy[0], CultureInfo.InvariantCulture);
                    point.Y = double.Parse(xy[1], CultureInfo.InvariantCulture);
                }
                return point;
            }
        }
    }

    /// <summary>Walks the rows it was given; an insert cursor adds a copy of each buffer to its table.</summary>
    class Cursor : ICursor, IFeatureCursor
    {
        readonly Table table;
        readonly IList<IRow> rows;
        readonly bool buffered;
        int next;

        public Cursor(Table table, IList<IRow> rows, bool buffered = false) { this.table = table; this.rows = rows; this.buffered = buffered; }

        /// <summary>
        /// The recycling flag is ignored: each row is its own object, where an ArcGIS recycling
        /// cursor hands back one reused row.
        /// </summary>
        public IRow NextRow() { return next < rows.Count ? rows[next++] : null; }
        public IFeature NextFeature() { return (IFeature)NextRow(); }

        public object InsertRow(IRowBuffer buffer)
        {
            DataTable data = table.Data;
            DataRow row = data.NewRow();
            for (int i = 0; i < data.Columns.Count; i++)
                if (data.Columns[i].ColumnName != "OBJECTID") row[i] = buffer[i];
            int id = 1 + data.Rows.Cast<DataRow>().Select(r => Convert.ToInt32(r["OBJECTID"])).DefaultIfEmpty(0).Max();
            row["OBJECTID"] = id;
            data.Rows.Add(row);
            if (!buffered) Flush();
            return id;
        }

        /// <summary>Writes the rows that a buffered insert cursor holds.</summary>
        public void Flush() { table.Workspace.Save(); }
    }

    public class SelectionSet : ISelectionSet
    {
        readonly List<IRow> rows;
        public SelectionSet(List<IRow> rows) { this.rows = rows; }
        public int Count { get { return rows.Count; } }
        /// <summary>
        /// The filter and recycling flag are ignored and every selected row is returned, where
        /// ArcGIS applies the filter within the selection.
        /// </summary>
        public void Search(IQueryFilter filter, bool recycling, out ICursor cursor) { cursor = new Cursor(null, rows); }
    }

    /// <summary>A table or feature class of the workspace; a where clause is a DataColumn expression.</summary>
    class Table : ITable, IFeatureClass
    {
        public readonly Workspace Workspace;
        public readonly DataTable Data;

        public Table(Workspace workspace, DataTable data)
        {
            Workspace = workspace;
            Data = data;
            Fields = new Fields(data);
        }

        public IFields Fields { get; private set; }

        public esriGeometryType ShapeType
        {
            get
            {
                if (!Data.Columns.Contains("Shape")) return esriGeometryType.esriGeometryNull;
                string type = Data.ExtendedProperties["GeometryType"] as string;
                return type == null ? esriGeometryType.esriGeometryPoint : (esriGeometryType)Enum.Parse(typeof(esriGeometryType), type);
            }
        }

        DataRow[] Rows(IQueryFilter filter)
        {
            string where = filter == null ? null : filter.WhereClause;
            return Data.Select(string.IsNullOrEmpty(where) ? null : where, "OBJECTID");
        }

        List<IRow> Select(IQueryFilter filter) { return Rows(filter).Select(r => (IRow)new Row(this, r)).ToList(); }

        public IFeatureCursor Search(IQueryFilter filter, bool recycling) { return new Cursor(this, Select(filter)); }
        public int FeatureCount(IQueryFilter filter) { return Select(filter).Count; }
        public int RowCount(IQueryFilter filter) { return Select(filter).Count; }
        public ICursor Update(IQueryFilter filter, bool recycling) { return new Cursor(this, Select(filter)); }
        public ICursor Insert(bool useBuffering) { return new Cursor(this, new List<IRow>(), useBuffering); }
        public IRowBuffer CreateRowBuffer() { return new RowBuffer(Fields); }

        public void DeleteSearchedRows(IQueryFilter filter)
        {
            foreach (DataRow row in Rows(filter)) row.Delete();
            Workspace.Save();
        }
    }

    /// <summary>A personal geodatabase file, read whole when opened and written whole on each change.</summary>
    class Workspace : IWorkspace, IFeatureWorkspace
    {
        readonly string path;
        readonly DataSet data = new DataSet();

        public Workspace(string path)
        {
            this.path = path;
            data.ReadXml(path, XmlReadMode.ReadSchema);
        }

        public void Save()
        {
            data.AcceptChanges();
            data.WriteXml(path, XmlWriteMode.WriteSchema);
        }

        public ITable OpenTable(string name)
        {
            // A missing table throws ArgumentException here, where ArcGIS raises a COMException.
            if (!data.Tables.Contains(name)) throw new ArgumentException("Table not found: " + name);
            return new Table(this, data.Tables[name]);
        }

        /// <summary>
        /// Any table opens as a feature class here, even one without a Shape column, whose
        /// ShapeType is then esriGeometryNull; ArcGIS refuses a plain table.
        /// </summary>
        public IFeatureClass OpenFeatureClass(string name) { return (IFeatureClass)OpenTable(name); }
    }
}

namespace ESRI.ArcGIS.DataSourcesGDB
{
    using System.IO;

    /// <summary>Opens a personal geodatabase file (an XML DataSet with its schema).</summary>
    public class AccessWorkspaceFactory : IWorkspaceFactory
    {
        public IWorkspace OpenFromFile(string fileName, int hWnd)
        {
            // A missing file throws FileNotFoundException here, where ArcGIS raises a
            // COMException; hWnd is not used.
            if (!File.Exists(fileName)) throw new FileNotFoundException("Personal geodatabase not found", fileName);
            return new Workspace(fileName);
        }
    }

    public class AccessWorkspaceFactoryClass : AccessWorkspaceFactory { }
}
