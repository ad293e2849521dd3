// Stand-in for Telerik WinControls (about 2009): the grid's data side as 007_InsurancePro uses it: GridViewTemplate
// (columns, rows, child templates, sort expressions, LoadFrom a data reader, binding to DataTables and lists),
// GridViewRelation, rows (GridViewRowInfo, GridViewDataRowInfo) and cells (GridViewCellInfo).
using System;
using System.Collections;
using System.Collections.Generic;
using System.Collections.ObjectModel;
using System.Collections.Specialized;
using System.ComponentModel;
using System.Data;
using System.Linq;

namespace Telerik.WinControls.UI
{
    /// <summary>Columns, rows and settings of one level of a grid (the master level or a child level).</summary>
    public class GridViewTemplate : ISupportInitialize
    {
        private bool allowAddNewRow = true, allowEditRow = true, allowDeleteRow = true, allowColumnReorder = true,
            allowColumnResize = true, allowRowResize = true, enableSorting = true, showColumnHeaders = true,
            showRowHeaderColumn = true;
        private GridViewAutoSizeColumnsMode autoSizeColumnsMode;
        private int initCount;
        private object dataSource;
        private IBindingList boundList;
        internal bool WritingToSource;

        public GridViewTemplate()
        {
            Columns = new GridViewColumnCollection { Owner = this };
            Rows = new GridViewRowCollection(this);
            ChildGridViewTemplates = new GridViewTemplateCollection(this);
            SortExpressions = new GridSortFieldCollection { Owner = this };
        }

        /// <summary>The grid that shows this template (for a child template, its parent's grid).</summary>
        internal RadGridView Owner => ownerGrid ?? Parent?.Owner;
        internal RadGridView ownerGrid;

        internal GridViewTemplate Parent { get; set; }

        public GridViewColumnCollection Columns { get; }
        public GridViewRowCollection Rows { get; }
        public GridViewTemplateCollection ChildGridViewTemplates { get; }
        public GridSortFieldCollection SortExpressions { get; }

        /// <summary>Raised when columns or settings change (the view rebuilds its columns).</summary>
        internal event EventHandler LayoutChanged;
        /// <summary>Raised when rows are added, removed or reordered (the view refills its rows).</summary>
        internal event EventHandler RowsChanged;
        /// <summary>Raised when something the cells show changes but rows stay (the view repaints).</summary>
        internal event EventHandler RepaintNeeded;
        /// <summary>Raised when one cell's value changes through the API.</summary>
        internal event Action<GridViewRowInfo, GridViewDataColumn> CellChanged;

        /// <summary>Raised when one column's settings change (the view updates that column in place).</summary>
        internal event Action<GridViewColumn> ColumnChanged;
        /// <summary>Raised when a template setting (Allow..., Show..., EnableSorting) changes.</summary>
        internal event EventHandler SettingsChanged;

        internal void OnColumnsChanged() { if (initCount == 0) LayoutChanged?.Invoke(this, EventArgs.Empty); }
        internal void OnColumnChanged(GridViewColumn column) { if (initCount == 0) ColumnChanged?.Invoke(column); }
        internal void OnSettingsChanged() { if (initCount == 0) SettingsChanged?.Invoke(this, EventArgs.Empty); }
        internal void OnRowsChanged() { if (initCount == 0) RowsChanged?.Invoke(this, EventArgs.Empty); }
        internal void OnRowsRepaint() { if (initCount == 0) RepaintNeeded?.Invoke(this, EventArgs.Empty); }
        internal void OnCellChanged(GridViewRowInfo row, GridViewDataColumn column) { if (initCount == 0) CellChanged?.Invoke(row, column); }

        private bool Set(ref bool field, bool value)
        {
            if (field != value) { field = value; OnSettingsChanged(); }
            return value;
        }

        public bool AllowAddNewRow { get => allowAddNewRow; set => Set(ref allowAddNewRow, value); }
        public bool AllowEditRow { get => allowEditRow; set => Set(ref allowEditRow, value); }
        public bool AllowDeleteRow { get => allowDeleteRow; set => Set(ref allowDeleteRow, value); }
        public bool AllowColumnReorder { get => allowColumnReorder; set => Set(ref allowColumnReorder, value); }
        public bool AllowColumnResize { get => allowColumnResize; set => Set(ref allowColumnResize, value); }
        public bool AllowRowResize { get => allowRowResize; set => Set(ref allowRowResize, value); }
        public bool EnableSorting { get => enableSorting; set => Set(ref enableSorting, value); }
        public bool ShowColumnHeaders { get => showColumnHeaders; set => Set(ref showColumnHeaders, value); }
        public bool ShowRowHeaderColumn { get => showRowHeaderColumn; set => Set(ref showRowHeaderColumn, value); }

        public GridViewAutoSizeColumnsMode AutoSizeColumnsMode
        {
            get => autoSizeColumnsMode;
            set { autoSizeColumnsMode = value; OnSettingsChanged(); }
        }

        public bool AllowCellContextMenu { get; set; } = true;
        public bool AllowColumnHeaderContextMenu { get; set; } = true;
        public bool AllowColumnChooser { get; set; } = true;
        public bool AllowDragToGroup { get; set; } = true;
        public bool AllowNaturalSort { get; set; } = true;
        public bool EnableGrouping { get; set; } = true;
        public bool EnableFiltering { get; set; }
        public bool ShowFilteringRow { get; set; } = true;
        public bool AutoExpandGroups { get; set; }
        public bool AutoGenerateColumns { get; set; } = true;
        public PinnedRowPosition AddNewRowPosition { get; set; } = PinnedRowPosition.Top;
        public TabPositions ChildViewTabsPosition { get; set; }

        public void BeginInit() { initCount++; }

        public void EndInit()
        {
            if (initCount > 0) initCount--;
            if (initCount == 0) { OnColumnsChanged(); OnRowsChanged(); }
        }

        /// <summary>Adds a row per record of the reader; values go to the columns whose FieldName matches a field.
        /// Fields without a column get one, AutoGenerateColumns or not (frmBridge sets the reader's own columns after it).</summary>
        public void LoadFrom(IDataReader reader)
        {
            if (reader == null) throw new ArgumentNullException(nameof(reader));
            initCount++;
            try
            {
                var map = new GridViewDataColumn[reader.FieldCount];
                for (int i = 0; i < reader.FieldCount; i++)
                {
                    string name = reader.GetName(i);
                    GridViewDataColumn column = FindByField(name);
                    if (column == null)
                    {
                        column = CreateColumn(name, reader.GetFieldType(i));
                        Columns.Add(column);
                    }
                    map[i] = column;
                }
                var values = new object[reader.FieldCount];
                while (reader.Read())
                {
                    reader.GetValues(values);
                    var row = new GridViewDataRowInfo(this);
                    for (int i = 0; i < map.Length; i++)
                        if (map[i] != null) row.SetStoredValue(map[i], values[i]);
                    Rows.Add(row);
                }
            }
            finally
            {
                initCount--;
            }
            OnColumnsChanged();
            OnRowsChanged();
        }

        internal GridViewDataColumn FindByField(string name)
        {
            foreach (var c in Columns) if (string.Equals(c.BindingName, name, StringComparison.OrdinalIgnoreCase)) return c;
            foreach (var c in Columns) if (string.Equals(c.UniqueName, name, StringComparison.OrdinalIgnoreCase)) return c;
            return null;
        }

        internal static GridViewDataColumn CreateColumn(string name, Type type)
        {
            GridViewDataColumn c;
            type = Nullable.GetUnderlyingType(type) ?? type;
            if (type == typeof(bool)) c = new GridViewCheckBoxColumn();
            else if (type == typeof(DateTime)) c = new GridViewDateTimeColumn();
            else if (type == typeof(decimal) || type == typeof(double) || type == typeof(float)) c = new GridViewDecimalColumn();
            else c = new GridViewTextBoxColumn();
            c.UniqueName = name;
            c.FieldName = name;
            c.HeaderText = name;
            if (type != null) c.DataType = type;
            return c;
        }

        internal void SetSort(GridViewDataColumn column, RadSortOrder order)
        {
            initCount++;
            try
            {
                for (int i = SortExpressions.Count - 1; i >= 0; i--)
                    if (string.Equals(SortExpressions[i].FieldName, column.BindingName, StringComparison.OrdinalIgnoreCase))
                        SortExpressions.RemoveAt(i);
                if (order != RadSortOrder.None)
                    SortExpressions.Add(new GridSortField(column.BindingName, order));
            }
            finally { initCount--; }
            OnRowsChanged();
        }

        /// <summary>The rows in the order SortExpressions give (the stored order when there are none).</summary>
        internal List<GridViewDataRowInfo> OrderedRows()
        {
            var list = Rows.ToList();
            if (SortExpressions.Count == 0) return list;
            var fields = new List<GridViewDataColumn>();
            foreach (GridSortField f in SortExpressions)
            {
                var c = FindByField(f.FieldName) ?? Columns.Find(f.FieldAlias);
                if (c != null && f.SortOrder != RadSortOrder.None) fields.Add(c);
            }
            if (fields.Count == 0) return list;
            var indexed = list.Select((r, i) => new { r, i }).ToList();
            indexed.Sort((a, b) =>
            {
                foreach (var f in fields)
                {
                    int cmp = CompareValues(a.r.Cells[f].Value, b.r.Cells[f].Value);
                    if (cmp != 0) return cmp;
                }
                return a.i.CompareTo(b.i);
            });
            return indexed.Select(x => x.r).ToList();
        }

        internal static int CompareValues(object a, object b)
        {
            bool an = a == null || a is DBNull, bn = b == null || b is DBNull;
            if (an || bn) return an == bn ? 0 : an ? -1 : 1;
            if (a.GetType() == b.GetType() && a is IComparable ca) return ca.CompareTo(b);
            if (IsNumber(a) && IsNumber(b)) return Convert.ToDecimal(a).CompareTo(Convert.ToDecimal(b));
            return string.Compare(Convert.ToString(a), Convert.ToString(b), StringComparison.CurrentCultureIgnoreCase);
        }

        private static bool IsNumber(object o) =>
            o is int || o is long || o is short || o is byte || o is decimal || o is double || o is float;

        // ---- binding ----

        internal object DataSource
        {
            get => dataSource;
            set
            {
                if (boundList != null) boundList.ListChanged -= BoundListChanged;
                boundList = null;
                dataSource = value;
                Rebind();
            }
        }

        private IList ResolveList()
        {
            object src = dataSource;
            if (src == null) return null;
            if (src is DataSet ds) src = ds.Tables.Count > 0 ? ds.Tables[0] : null;
            if (src is IListSource ls) return ls.GetList();
            if (src is IList l) return l;
            if (src is IEnumerable e) return e.Cast<object>().ToList();
            return null;
        }

        internal void Rebind()
        {
            if (dataSource == null)
            {
                Rows.Clear();
                return;
            }
            IList list = ResolveList();
            if (boundList == null && list is IBindingList bl)
            {
                boundList = bl;
                boundList.ListChanged += BoundListChanged;
            }
            initCount++;
            try
            {
                if (AutoGenerateColumns && list != null)
                {
                    PropertyDescriptorCollection props = ItemProperties(list);
                    if (props != null)
                        foreach (PropertyDescriptor p in props)
                            if (FindByField(p.Name) == null) Columns.Add(CreateColumn(p.Name, p.PropertyType));
                }
                if (list != null)
                {
                    PropertyDescriptorCollection props = ItemProperties(list);
                    if (props != null)
                        foreach (var c in Columns)
                        {
                            var p = props.Find(c.BindingName, true);
                            if (p != null && !c.DataTypeSet) c.DataType = Nullable.GetUnderlyingType(p.PropertyType) ?? p.PropertyType;
                        }
                }
                Rows.Clear();
                if (list != null)
                    foreach (object item in list)
                        Rows.Add(new GridViewDataRowInfo(this) { DataBoundItem = item });
            }
            finally { initCount--; }
            OnColumnsChanged();
            OnRowsChanged();
        }

        private static PropertyDescriptorCollection ItemProperties(IList list)
        {
            if (list is ITypedList tl) return tl.GetItemProperties(null);
            if (list.Count > 0 && list[0] != null) return TypeDescriptor.GetProperties(list[0]);
            var itemType = list.GetType().GetInterfaces()
                .Where(i => i.IsGenericType && i.GetGenericTypeDefinition() == typeof(IList<>))
                .Select(i => i.GetGenericArguments()[0]).FirstOrDefault();
            return itemType == null ? null : TypeDescriptor.GetProperties(itemType);
        }

        private void BoundListChanged(object sender, ListChangedEventArgs e)
        {
            if (WritingToSource) return;
            if (e.ListChangedType == ListChangedType.ItemChanged) OnRowsRepaint();
            else if (e.ListChangedType != ListChangedType.PropertyDescriptorChanged) Rebind();
        }
    }

    public class GridViewTemplateCollection : Collection<GridViewTemplate>
    {
        private readonly GridViewTemplate owner;
        internal GridViewTemplateCollection(GridViewTemplate owner) { this.owner = owner; }

        public void AddRange(params GridViewTemplate[] templates)
        {
            foreach (var t in templates)
                if (!Contains(t)) Add(t);
        }

        protected override void InsertItem(int index, GridViewTemplate item)
        {
            item.Parent = owner;
            base.InsertItem(index, item);
            owner.OnColumnsChanged();
        }

        protected override void RemoveItem(int index)
        {
            this[index].Parent = null;
            base.RemoveItem(index);
            owner.OnColumnsChanged();
        }
    }

    /// <summary>Joins child rows to a parent row: ChildColumnNames values equal the parent's ParentColumnNames values.</summary>
    public class GridViewRelation
    {
        public string RelationName { get; set; }
        public GridViewTemplate ParentTemplate { get; set; }
        public GridViewTemplate ChildTemplate { get; set; }
        public StringCollection ParentColumnNames { get; set; } = new StringCollection();
        public StringCollection ChildColumnNames { get; set; } = new StringCollection();

        internal bool Matches(GridViewRowInfo parent, GridViewRowInfo child)
        {
            int n = Math.Min(ParentColumnNames?.Count ?? 0, ChildColumnNames?.Count ?? 0);
            if (parent == null || n == 0) return false;
            for (int i = 0; i < n; i++)
            {
                var pc = parent.ViewTemplate.Columns.Find(ParentColumnNames[i]) ?? parent.ViewTemplate.FindByField(ParentColumnNames[i]);
                var cc = child.ViewTemplate.Columns.Find(ChildColumnNames[i]) ?? child.ViewTemplate.FindByField(ChildColumnNames[i]);
                if (pc == null || cc == null) return false;
                if (!string.Equals(Convert.ToString(parent.Cells[pc].Value), Convert.ToString(child.Cells[cc].Value), StringComparison.OrdinalIgnoreCase))
                    return false;
            }
            return true;
        }
    }

    public class GridViewRelationCollection : Collection<GridViewRelation>
    {
        internal RadGridView Owner;
        protected override void InsertItem(int index, GridViewRelation item) { base.InsertItem(index, item); Owner?.OnRelationsChanged(); }
    }

    /// <summary>The rows a view of a template holds (GridCellElement.RowInfo.ViewInfo).</summary>
    public class GridViewInfo
    {
        internal GridViewInfo(GridViewTemplate template) { ViewTemplate = template; }
        internal GridViewTemplate ViewTemplate { get; }
        public GridViewRowCollection Rows => ViewTemplate.Rows;
    }

    public class GridViewRowInfo
    {
        private readonly Dictionary<GridViewDataColumn, object> stored = new Dictionary<GridViewDataColumn, object>();
        internal readonly Dictionary<GridViewDataColumn, GridViewCellInfo> cellInfos = new Dictionary<GridViewDataColumn, GridViewCellInfo>();
        private GridViewCellInfoCollection cells;
        private GridRowElement rowElement;

        public GridViewRowInfo(GridViewTemplate owner) { ViewTemplate = owner; }

        public GridViewTemplate ViewTemplate { get; internal set; }

        public GridViewInfo ViewInfo => ViewTemplate == null ? null : new GridViewInfo(ViewTemplate);

        /// <summary>The list item (DataRowView, object) this row shows; Nothing for rows added by value.</summary>
        public object DataBoundItem { get; internal set; }

        public GridViewCellInfoCollection Cells => cells ?? (cells = new GridViewCellInfoCollection(this));

        internal int Index => ViewTemplate?.Rows.IndexOf(this as GridViewDataRowInfo) ?? -1;

        public bool IsCurrent
        {
            get => ViewTemplate?.Owner?.CurrentRow == this;
            set { if (value) ViewTemplate?.Owner?.MakeCurrentRow(this); }
        }

        public bool IsSelected
        {
            get => ViewTemplate?.Owner?.IsRowSelected(this) ?? false;
            set => ViewTemplate?.Owner?.SelectRow(this, value);
        }

        internal bool RowElementCreated => rowElement != null;

        /// <summary>The element the grid formats for this row (RowFormatting hands it out).</summary>
        internal GridRowElement RowElement
        {
            get
            {
                if (rowElement == null)
                {
                    rowElement = new GridDataRowElement();
                    rowElement.SetRowInfo(this);
                }
                return rowElement;
            }
        }

        internal object GetValue(GridViewDataColumn column)
        {
            object item = DataBoundItem;
            if (item != null)
            {
                string field = column.BindingName;
                if (item is DataRowView drv)
                {
                    if (drv.Row.Table.Columns.Contains(field))
                        return drv.Row.RowState == DataRowState.Deleted ? null : drv[field];
                }
                else if (item is DataRow dr)
                {
                    if (dr.Table.Columns.Contains(field)) return dr.RowState == DataRowState.Deleted ? null : dr[field];
                }
                else
                {
                    var p = TypeDescriptor.GetProperties(item).Find(field, true);
                    if (p != null) return p.GetValue(item);
                }
            }
            return stored.TryGetValue(column, out var v) ? v : null;
        }

        internal void SetValue(GridViewDataColumn column, object value, bool fromView)
        {
            object item = DataBoundItem;
            bool written = false;
            if (item != null)
            {
                string field = column.BindingName;
                var template = ViewTemplate;
                if (template != null) template.WritingToSource = true;
                try
                {
                    if (item is DataRowView drv && drv.DataView.Table.Columns.Contains(field))
                    {
                        drv.Row[field] = value ?? DBNull.Value;
                        written = true;
                    }
                    else if (item is DataRow dr && dr.Table.Columns.Contains(field))
                    {
                        dr[field] = value ?? DBNull.Value;
                        written = true;
                    }
                    else if (!(item is DataRowView) && !(item is DataRow))
                    {
                        var p = TypeDescriptor.GetProperties(item).Find(field, true);
                        if (p != null && !p.IsReadOnly)
                        {
                            var target = Nullable.GetUnderlyingType(p.PropertyType) ?? p.PropertyType;
                            object v = value is DBNull ? null : value;
                            if (v != null && !target.IsInstanceOfType(v)) v = Convert.ChangeType(v, target);
                            p.SetValue(item, v);
                            written = true;
                        }
                    }
                }
                finally
                {
                    if (template != null) template.WritingToSource = false;
                }
            }
            if (!written) stored[column] = value;
            if (!fromView) ViewTemplate?.OnCellChanged(this, column);
        }

        internal void SetStoredValue(GridViewDataColumn column, object value) => stored[column] = value;
    }

    public class GridViewDataRowInfo : GridViewRowInfo
    {
        public GridViewDataRowInfo(GridViewTemplate owner) : base(owner) { }
    }

    public class GridViewRowCollection : Collection<GridViewDataRowInfo>
    {
        private readonly GridViewTemplate owner;
        internal bool Silent;

        internal GridViewRowCollection(GridViewTemplate owner) { this.owner = owner; }

        /// <summary>Adds a row whose cells take the values in column order.</summary>
        public GridViewRowInfo Add(params object[] values)
        {
            var row = new GridViewDataRowInfo(owner);
            if (values != null)
                for (int i = 0; i < values.Length && i < owner.Columns.Count; i++)
                    row.SetStoredValue(owner.Columns[i], values[i]);
            base.Add(row);
            return row;
        }

        public new void Add(GridViewDataRowInfo row) => base.Add(row);

        /// <summary>A row of this template that is not yet in the collection.</summary>
        public GridViewDataRowInfo NewRow() => new GridViewDataRowInfo(owner);

        protected override void InsertItem(int index, GridViewDataRowInfo item)
        {
            item.ViewTemplate = owner;
            base.InsertItem(index, item);
            if (!Silent) owner.OnRowsChanged();
        }

        protected override void RemoveItem(int index)
        {
            base.RemoveItem(index);
            if (!Silent) owner.OnRowsChanged();
        }

        protected override void SetItem(int index, GridViewDataRowInfo item)
        {
            item.ViewTemplate = owner;
            base.SetItem(index, item);
            if (!Silent) owner.OnRowsChanged();
        }

        protected override void ClearItems()
        {
            base.ClearItems();
            if (!Silent) owner.OnRowsChanged();
        }
    }

    public class GridViewCellInfo
    {
        internal GridViewCellInfo(GridViewRowInfo row, GridViewDataColumn column)
        {
            RowInfo = row;
            ColumnInfo = column;
        }

        public GridViewRowInfo RowInfo { get; }
        public GridViewDataColumn ColumnInfo { get; }

        public object Value
        {
            get => RowInfo.GetValue(ColumnInfo);
            set => RowInfo.SetValue(ColumnInfo, value, false);
        }

        private GridCellElement element;

        internal bool ElementCreated => element != null;

        /// <summary>The element the grid formats for this cell; styles set on it show when the cell is drawn.</summary>
        public GridCellElement CellElement
        {
            get
            {
                if (element == null)
                {
                    if (ColumnInfo is GridViewCommandColumn) element = new GridCommandCellElement();
                    else if (ColumnInfo is GridViewCheckBoxColumn) element = new GridCheckBoxCellElement();
                    else element = new GridDataCellElement();
                    element.Attach(this);
                }
                return element;
            }
        }
    }

    public class GridViewCellInfoCollection : IEnumerable<GridViewCellInfo>
    {
        private readonly GridViewRowInfo row;
        internal GridViewCellInfoCollection(GridViewRowInfo row) { this.row = row; }

        private GridViewColumnCollection Columns => row.ViewTemplate.Columns;

        public GridViewCellInfo this[int index] => this[Columns[index]];

        public GridViewCellInfo this[string name] => this[Columns[name]];

        public GridViewCellInfo this[GridViewDataColumn column]
        {
            get
            {
                if (!row.cellInfos.TryGetValue(column, out var cell))
                    row.cellInfos[column] = cell = new GridViewCellInfo(row, column);
                return cell;
            }
        }

        public IEnumerator<GridViewCellInfo> GetEnumerator()
        {
            foreach (var c in Columns.ToList()) yield return this[c];
        }

        IEnumerator IEnumerable.GetEnumerator() => GetEnumerator();
    }

    public class GridViewSelectedRowsCollection
    {
        private readonly RadGridView grid;
        internal GridViewSelectedRowsCollection(RadGridView grid) { this.grid = grid; }

        private List<GridViewRowInfo> Current => grid.SelectedRowList();

        public int Count => Current.Count;

        public GridViewRowInfo this[int index] => Current[index];

        public void Clear() => grid.ClearSelection();
    }
}
