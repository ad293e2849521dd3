// Stand-in for Telerik WinControls (about 2009): grid columns (GridViewColumn, GridViewDataColumn and the text box, decimal,
// date, check box, combo box and command columns), their collection, sort fields, conditional formatting objects and the
// enums the designer files set, as 007_InsurancePro uses them. Each column is shown by a DataGridView column (GridView.cs).
using System;
using System.Collections.Generic;
using System.Collections.ObjectModel;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;

namespace Telerik.WinControls.UI.Export
{
    /// <summary>How a column's values are typed when the grid is exported to Excel.</summary>
    public enum DisplayFormatType
    {
        None = 0, Text = 1, MediumTime = 7, Currency = 10
    }
}

namespace Telerik.WinControls.UI
{
    public enum RadSortOrder { Ascending, None }

    public enum GridViewAutoSizeColumnsMode { None, Fill }

    public enum GridViewSelectionMode { FullRowSelect }

    public enum PinnedRowPosition { Top, Bottom }

    public enum TabPositions { Top }

    public enum ConditionTypes { None }

    [Flags]
    public enum CustomDataOperation { None = 0, Sorting = 1 }

    public class ConditionalFormattingObject
    {
        public string Name { get; set; }
        public ConditionTypes ConditionType { get; set; }
        public Color CellBackColor { get; set; }
        public Color CellForeColor { get; set; }
        public Color RowBackColor { get; set; }
        public Color RowForeColor { get; set; }
    }

    public class ConditionalFormattingObjectCollection : Collection<ConditionalFormattingObject>
    {
    }

    public class GridSortField
    {
        public GridSortField() { }

        public GridSortField(string fieldName, RadSortOrder sortOrder)
        {
            FieldName = fieldName;
            SortOrder = sortOrder;
        }

        public string FieldName { get; set; }
        public string FieldAlias { get; set; }
        public RadSortOrder SortOrder { get; set; } = RadSortOrder.Ascending;
    }

    public class GridSortFieldCollection : Collection<GridSortField>
    {
        internal GridViewTemplate Owner;

        protected override void InsertItem(int index, GridSortField item) { base.InsertItem(index, item); Owner?.OnRowsChanged(); }
        protected override void RemoveItem(int index) { base.RemoveItem(index); Owner?.OnRowsChanged(); }
        protected override void ClearItems() { base.ClearItems(); Owner?.OnRowsChanged(); }
        protected override void SetItem(int index, GridSortField item) { base.SetItem(index, item); Owner?.OnRowsChanged(); }
    }

    /// <summary>The base of all grid columns: what the header and the cells show.</summary>
    public abstract class GridViewColumn
    {
        private string uniqueName, headerText;
        private int width = 100, minWidth = 20;
        private bool isVisible = true, readOnly, wrapText;
        private ContentAlignment textAlignment = ContentAlignment.MiddleLeft, headerTextAlignment = ContentAlignment.MiddleCenter;

        internal GridViewTemplate OwnerTemplate { get; set; }

        internal int Index => OwnerTemplate == null ? -1 : OwnerTemplate.Columns.IndexOf((GridViewDataColumn)this);

        public string UniqueName
        {
            get => uniqueName ?? string.Empty;
            set { uniqueName = value; Changed(); }
        }

        public string HeaderText
        {
            get => headerText ?? UniqueName;
            set { headerText = value; Changed(); }
        }

        public int Width
        {
            get => width;
            set { width = value; Changed(); }
        }

        public int MinWidth
        {
            get => minWidth;
            set { minWidth = value; Changed(); }
        }

        public bool IsVisible
        {
            get => isVisible;
            set { isVisible = value; Changed(); }
        }

        /// <summary>Checked when an edit starts, so a handler may change it while cells are formatted.</summary>
        public bool ReadOnly
        {
            get => readOnly;
            set => readOnly = value;
        }

        public ContentAlignment TextAlignment
        {
            get => textAlignment;
            set { textAlignment = value; Changed(); }
        }

        public ContentAlignment HeaderTextAlignment
        {
            get => headerTextAlignment;
            set { headerTextAlignment = value; Changed(); }
        }

        public bool WrapText
        {
            get => wrapText;
            set { wrapText = value; Changed(); }
        }

        public bool AllowGroup { get; set; } = true;
        public bool AllowResize { get; set; } = true;
        public bool AllowSort { get; set; } = true;
        public bool AllowHide { get; set; } = true;
        public bool AllowFiltering { get; set; } = true;
        public bool VisibleInColumnChooser { get; set; } = true;
        public bool StretchVertically { get; set; }
        public int RowSpan { get; set; } = 1;

        /// <summary>Setting it makes this the column of the grid's current cell.</summary>
        public bool IsCurrent
        {
            get => OwnerTemplate?.Owner?.CurrentColumnIs(this) ?? false;
            set { if (value) OwnerTemplate?.Owner?.MakeCurrentColumn(this); }
        }

        /// <summary>Tells the grid to show the column's new settings; values=True when the cells' values change too.</summary>
        protected void Changed(bool values = false)
        {
            OwnerTemplate?.OnColumnChanged(this);
            if (values) OwnerTemplate?.OnRowsChanged();
        }

        public override string ToString() => UniqueName;
    }

    public class GridViewDataColumn : GridViewColumn
    {
        private string fieldName, fieldAlias, formatString;
        private Type dataType;

        /// <summary>The field of the data item (or reader column) the cells show.</summary>
        public string FieldName
        {
            get => fieldName ?? string.Empty;
            set
            {
                fieldName = value;
                if (string.IsNullOrEmpty(UniqueName)) UniqueName = value;
                Changed(true);
            }
        }

        public string FieldAlias
        {
            get => fieldAlias ?? FieldName;
            set => fieldAlias = value;
        }

        /// <summary>FieldName, else FieldAlias, else UniqueName: the designer sometimes sets only the latter two.</summary>
        internal string BindingName =>
            !string.IsNullOrEmpty(fieldName) ? fieldName : !string.IsNullOrEmpty(fieldAlias) ? fieldAlias : UniqueName;

        public Type DataType
        {
            get => dataType ?? DefaultDataType;
            set { dataType = value; Changed(true); }
        }

        internal bool DataTypeSet => dataType != null;

        protected virtual Type DefaultDataType => typeof(string);

        /// <summary>A String.Format pattern such as "{0:C}" applied to the shown value.</summary>
        public string FormatString
        {
            get => formatString ?? string.Empty;
            set { formatString = value; OwnerTemplate?.OnRowsRepaint(); }
        }

        public string DataEditFormatString { get; set; }
        public Export.DisplayFormatType ExcelExportType { get; set; }
        public CustomDataOperation CustomDataOperation { get; set; }
        public bool DisableHTMLRendering { get; set; }
        public ConditionalFormattingObjectCollection ConditionalFormattingObjectList { get; } = new ConditionalFormattingObjectCollection();

        /// <summary>Reads and sets the column's entry in its template's SortExpressions.</summary>
        public RadSortOrder SortOrder
        {
            get
            {
                if (OwnerTemplate == null) return pendingSort;
                foreach (GridSortField f in OwnerTemplate.SortExpressions)
                    if (string.Equals(f.FieldName, BindingName, StringComparison.OrdinalIgnoreCase)) return f.SortOrder;
                return RadSortOrder.None;
            }
            set
            {
                if (OwnerTemplate == null) { pendingSort = value; return; }
                OwnerTemplate.SetSort(this, value);
            }
        }

        internal RadSortOrder pendingSort = RadSortOrder.None;
    }

    public class GridViewTextBoxColumn : GridViewDataColumn
    {
        public bool Multiline { get; set; }
        public CharacterCasing ColumnCharacterCasing { get; set; } = CharacterCasing.Normal;
    }

    public class GridViewDecimalColumn : GridViewDataColumn
    {
        protected override Type DefaultDataType => typeof(decimal);
        public bool ShowUpDownButtons { get; set; } = true;
    }

    public class GridViewDateTimeColumn : GridViewDataColumn
    {
        protected override Type DefaultDataType => typeof(DateTime);
    }

    public class GridViewCheckBoxColumn : GridViewDataColumn
    {
        protected override Type DefaultDataType => typeof(bool);
    }

    public class GridViewComboBoxColumn : GridViewDataColumn
    {
        private object dataSource;
        private string displayMember, valueMember;

        /// <summary>The list the editor offers; a new list replaces the choices of every row.</summary>
        public object DataSource
        {
            get => dataSource;
            set { dataSource = value; Changed(); }
        }

        public string DisplayMember
        {
            get => displayMember ?? string.Empty;
            set { displayMember = value; Changed(); }
        }

        public string ValueMember
        {
            get => valueMember ?? string.Empty;
            set { valueMember = value; Changed(); }
        }
    }

    /// <summary>A column of buttons; a click raises the grid's CommandCellClick.</summary>
    public class GridViewCommandColumn : GridViewDataColumn
    {
        private string defaultText;
        private bool useDefaultText;

        public string DefaultText
        {
            get => defaultText ?? string.Empty;
            set { defaultText = value; Changed(); OwnerTemplate?.OnRowsRepaint(); }
        }

        /// <summary>True: every button shows DefaultText instead of its cell's value.</summary>
        public bool UseDefaultText
        {
            get => useDefaultText;
            set { useDefaultText = value; Changed(); OwnerTemplate?.OnRowsRepaint(); }
        }
    }

    public class GridViewColumnCollection : Collection<GridViewDataColumn>
    {
        internal GridViewTemplate Owner;

        public GridViewDataColumn this[string name] =>
            Find(name) ?? throw new ArgumentException("The grid has no column named '" + name + "'.", nameof(name));

        public bool Contains(string name) => Find(name) != null;

        /// <summary>By UniqueName, then FieldName; exact case first.</summary>
        internal GridViewDataColumn Find(string name)
        {
            if (name == null) return null;
            foreach (var c in this) if (c.UniqueName == name) return c;
            foreach (var c in this) if (string.Equals(c.UniqueName, name, StringComparison.OrdinalIgnoreCase)) return c;
            foreach (var c in this) if (string.Equals(c.FieldName, name, StringComparison.OrdinalIgnoreCase)) return c;
            return null;
        }

        protected override void InsertItem(int index, GridViewDataColumn item)
        {
            item.OwnerTemplate = Owner;
            base.InsertItem(index, item);
            if (item.pendingSort != RadSortOrder.None) Owner?.SetSort(item, item.pendingSort);
            Owner?.OnColumnsChanged();
        }

        protected override void RemoveItem(int index)
        {
            this[index].OwnerTemplate = null;
            base.RemoveItem(index);
            Owner?.OnColumnsChanged();
        }

        protected override void SetItem(int index, GridViewDataColumn item)
        {
            item.OwnerTemplate = Owner;
            base.SetItem(index, item);
            Owner?.OnColumnsChanged();
        }

        protected override void ClearItems()
        {
            foreach (var c in this) c.OwnerTemplate = null;
            base.ClearItems();
            Owner?.OnColumnsChanged();
        }
    }
}
