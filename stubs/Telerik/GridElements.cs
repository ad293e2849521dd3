// Stand-in for Telerik WinControls (about 2009): the grid's visual elements (cell, row and table elements), the event
// argument classes of RadGridView's events, the cell editors and the "HTML view" row layout (HtmlViewDefinition), as
// 007_InsurancePro uses them. The styles set on cell and row elements are what the DataGridView paints (GridView.cs).
using System;
using System.Collections.Generic;
using System.Collections.ObjectModel;
using System.ComponentModel;
using System.Drawing;
using System.Linq;
using System.Windows.Forms;

namespace Telerik.WinControls.UI
{
    public class GridCellElement : LightVisualElement
    {
        private GridViewCellInfo cell;
        private GridViewColumn column;

        internal void Attach(GridViewCellInfo cellInfo)
        {
            cell = cellInfo;
            column = cellInfo.ColumnInfo;
            Changed = e => cell.RowInfo.ViewTemplate?.Owner?.InvalidateCell(cell);
        }

        internal void AttachColumn(GridViewColumn columnInfo) { column = columnInfo; }

        internal GridViewCellInfo CellInfo => cell;

        public GridViewColumn ColumnInfo => column;
        public GridViewRowInfo RowInfo => cell?.RowInfo;
        public virtual int RowIndex => cell == null ? -1 : cell.RowInfo.Index;
        public int ColumnIndex => column?.Index ?? -1;

        public object Value
        {
            get => cell?.Value;
            set { if (cell != null) cell.Value = value; }
        }

        /// <summary>True for the cell that holds the grid's current cell.</summary>
        public bool IsCurrent
        {
            get
            {
                var grid = cell?.RowInfo.ViewTemplate?.Owner;
                return grid != null && grid.CurrentCellInfo == cell;
            }
        }

        /// <summary>The text the cell shows: a text set on the element, else the value through the column's FormatString.</summary>
        public override string Text
        {
            get => IsLocalValue(TextProperty) ? base.Text : FormatValue(column as GridViewDataColumn, Value);
            set => base.Text = value;
        }

        internal static string FormatValue(GridViewDataColumn column, object value)
        {
            if (value == null || value is DBNull) return string.Empty;
            if (column != null && !string.IsNullOrEmpty(column.FormatString))
            {
                // Text in a number or date column (rows added by value) is formatted as the number or date it holds.
                if (value is string s)
                {
                    var type = column.DataType;
                    if ((type == typeof(decimal) || type == typeof(double)) && decimal.TryParse(s, System.Globalization.NumberStyles.Any, null, out var d)) value = d;
                    else if (type == typeof(DateTime) && DateTime.TryParse(s, out var t)) value = t;
                }
                try
                {
                    // "{0:C}" is a composite format; "MM/dd/yyyy" or "$#.##" is the value's own format.
                    if (column.FormatString.Contains("{0")) return string.Format(column.FormatString, value);
                    if (value is IFormattable f) return f.ToString(column.FormatString, null);
                }
                catch (FormatException) { }
            }
            return Convert.ToString(value);
        }

        protected override SizeF MeasureOverride(SizeF availableSize)
        {
            var font = Font ?? RowInfo?.ViewTemplate?.Owner?.Font ?? Control.DefaultFont;
            var width = column?.Width ?? availableSize.Width;
            var text = TextRenderer.MeasureText(Text ?? string.Empty, font, new Size((int)Math.Max(1, width), int.MaxValue),
                TextFormatFlags.WordBreak);
            return new SizeF(width, text.Height + Padding.Vertical + 4);
        }
    }

    public class GridDataCellElement : GridCellElement
    {
    }

    public class GridCheckBoxCellElement : GridDataCellElement
    {
    }

    public class GridFilterCellElement : GridCellElement
    {
        public override int RowIndex => -1;
    }

    public class GridHeaderCellElement : GridCellElement
    {
        internal GridHeaderCellElement(GridViewColumn column) { AttachColumn(column); }

        public override int RowIndex => -1;

        public override string Text
        {
            get => IsLocalValue(TextProperty) ? base.Text : ColumnInfo?.HeaderText;
            set => base.Text = value;
        }
    }

    /// <summary>A command cell; Children(0) is its button, whose Image, Text and alignment the cell paints.</summary>
    public class GridCommandCellElement : GridDataCellElement
    {
        public GridCommandCellElement()
        {
            Children.Add(new RadButtonElement());
        }

        internal RadButtonElement Button => (RadButtonElement)Children[0];
    }

    public class GridRowElement : LightVisualElement
    {
        private GridViewRowInfo rowInfo;

        internal void SetRowInfo(GridViewRowInfo row)
        {
            rowInfo = row;
            Changed = e => row.ViewTemplate?.Owner?.InvalidateRow(row);
        }

        public GridViewRowInfo RowInfo => rowInfo;

        /// <summary>True for every second row on screen (the first row is even).</summary>
        public bool IsOdd { get; internal set; }
    }

    public class GridDataRowElement : GridRowElement
    {
        /// <summary>Binds the element to a row and makes one cell element per visible column as its children.</summary>
        public virtual void Initialize(GridViewRowInfo rowInfo)
        {
            SetRowInfo(rowInfo);
            Children.Clear();
            if (rowInfo?.ViewTemplate == null) return;
            foreach (var column in rowInfo.ViewTemplate.Columns)
                if (column.IsVisible) Children.Add(rowInfo.Cells[column].CellElement);
        }

        /// <summary>Measures each cell; the row is as wide as its cells and as high as the highest.</summary>
        protected override SizeF MeasureOverride(SizeF availableSize)
        {
            float width = 0, height = 0;
            foreach (RadElement child in Children)
            {
                child.Measure(availableSize);
                width += child.DesiredSize.Width;
                height = Math.Max(height, child.DesiredSize.Height);
            }
            return new SizeF(width, height);
        }

        /// <summary>Places the cells from left to right at their measured widths.</summary>
        protected override SizeF ArrangeOverride(SizeF finalSize)
        {
            float x = 0;
            foreach (RadElement child in Children)
            {
                child.Arrange(new RectangleF(x, 0, child.DesiredSize.Width, finalSize.Height));
                x += child.DesiredSize.Width;
            }
            return finalSize;
        }
    }

    /// <summary>The table part of a grid (RadGridView.GridElement, GetChildAt(0)): header and row heights.</summary>
    public class GridTableElement : LightVisualElement
    {
        private readonly RadGridView grid;
        private int updateCount;
        private int tableHeaderHeight = 23, rowHeight = 20;

        internal GridTableElement(RadGridView grid) { this.grid = grid; }

        public int TableHeaderHeight
        {
            get => tableHeaderHeight;
            set { tableHeaderHeight = value; grid.ApplyTableSettings(); }
        }

        public int RowHeight
        {
            get => rowHeight;
            set { rowHeight = value; grid.ApplyTableSettings(); }
        }

        public int GroupHeaderHeight { get; set; } = 20;
        public bool EnableHotTracking { get; set; }
        public Color BorderBottomColor { get; set; }

        public void BeginUpdate()
        {
            updateCount++;
            grid.SuspendView();
        }

        public void EndUpdate(bool performUpdate)
        {
            if (updateCount == 0) return;
            updateCount--;
            grid.ResumeView(performUpdate);
        }
    }

    // ---- event arguments ----

    public class CellFormattingEventArgs : EventArgs
    {
        public CellFormattingEventArgs(GridCellElement cellElement) { CellElement = cellElement; }
        public GridCellElement CellElement { get; }
    }

    public class RowFormattingEventArgs : EventArgs
    {
        public RowFormattingEventArgs(GridRowElement rowElement) { RowElement = rowElement; }
        public GridRowElement RowElement { get; }
    }

    public class GridViewCellEventArgs : EventArgs
    {
        public GridViewCellEventArgs(GridViewRowInfo row, GridViewColumn column)
        {
            Row = row;
            Column = column;
        }

        public GridViewRowInfo Row { get; }
        public GridViewColumn Column { get; }
        public int RowIndex => Row?.Index ?? newRowIndex;
        public int ColumnIndex => Column?.Index ?? -1;
        internal int newRowIndex = -1;

        public object Value
        {
            get => Row != null && Column is GridViewDataColumn c ? Row.Cells[c].Value : null;
            set { if (Row != null && Column is GridViewDataColumn c) Row.Cells[c].Value = value; }
        }
    }

    public class GridViewCellCancelEventArgs : CancelEventArgs
    {
        public GridViewCellCancelEventArgs(GridViewRowInfo row, GridViewColumn column)
        {
            Row = row;
            Column = column;
        }

        public GridViewRowInfo Row { get; }
        public GridViewColumn Column { get; }
        public int RowIndex => Row?.Index ?? newRowIndex;
        public int ColumnIndex => Column?.Index ?? -1;

        /// <summary>For the new row (not yet in Rows): the index it will take.</summary>
        internal int newRowIndex = -1;
    }

    public class ContextMenuOpeningEventArgs : CancelEventArgs
    {
        public RadDropDownMenu ContextMenu { get; set; }
    }

    // ---- editors ----

    /// <summary>Base of the editors RadGridView.ActiveEditor returns while a cell is edited.</summary>
    public abstract class BaseGridEditor : IValueEditor
    {
        internal RadGridView Grid;

        public virtual object Value
        {
            get => Grid?.EditorValue();
            set => Grid?.SetEditorValue(value);
        }

        public bool EndEdit() => Grid?.EndEditor() ?? false;
    }

    public class GridSpinEditor : BaseGridEditor
    {
        /// <summary>The number being typed (0 when the text is not a number).</summary>
        public new decimal Value
        {
            get
            {
                object v = base.Value;
                if (v == null || v is DBNull) return 0m;
                if (v is decimal d) return d;
                return decimal.TryParse(Convert.ToString(v), System.Globalization.NumberStyles.Any, null, out d) ? d : 0m;
            }
            set => base.Value = value;
        }
    }

    public class RadCheckBoxEditor : BaseGridEditor
    {
    }

    internal sealed class GridTextEditor : BaseGridEditor
    {
    }

    // ---- "HTML view": rows of cells laid out as a small table ----

    public class CellDefinition
    {
        public string UniqueName { get; set; }
        public int Width { get; set; }
        public int RowSpan { get; set; } = 1;

        /// <summary>The row definition that holds the cell, and its index in the template.</summary>
        public RowDefinition Row { get; internal set; }
        public int RowIndex => Row?.Owner?.Rows.IndexOf(Row) ?? -1;

        internal RectangleF Bounds;
    }

    public class CellDefinitionsCollection : Collection<CellDefinition>
    {
        private readonly RowDefinition row;
        internal CellDefinitionsCollection(RowDefinition row) { this.row = row; }

        protected override void InsertItem(int index, CellDefinition item)
        {
            item.Row = row;
            base.InsertItem(index, item);
        }
    }

    public class RowDefinition
    {
        public RowDefinition() { Cells = new CellDefinitionsCollection(this); }

        public CellDefinitionsCollection Cells { get; }
        public int Height { get; set; }
        internal HtmlViewRowTemplate Owner;
    }

    public class RowDefinitionsCollection : Collection<RowDefinition>
    {
        private readonly HtmlViewRowTemplate owner;
        internal RowDefinitionsCollection(HtmlViewRowTemplate owner) { this.owner = owner; }

        protected override void InsertItem(int index, RowDefinition item)
        {
            item.Owner = owner;
            base.InsertItem(index, item);
        }
    }

    public class HtmlViewRowTemplate
    {
        public HtmlViewRowTemplate() { Rows = new RowDefinitionsCollection(this); }
        public RowDefinitionsCollection Rows { get; }
    }

    /// <summary>Lays a grid row out as several lines of cells: each RowDefinition is a line, each CellDefinition
    /// names the column shown there.</summary>
    public class HtmlViewDefinition
    {
        public GridViewTemplate Owner { get; set; }
        public HtmlViewRowTemplate RowTemplate { get; } = new HtmlViewRowTemplate();

        /// <summary>Gives each cell definition its place: lines stacked at their heights, cells across a line at
        /// their widths, the cells without a width sharing what is left.</summary>
        public void UpdateLayout(SizeF size)
        {
            float y = 0;
            foreach (RowDefinition row in RowTemplate.Rows)
            {
                float fixedWidth = row.Cells.Where(c => c.Width > 0).Sum(c => (float)c.Width);
                int free = row.Cells.Count(c => c.Width <= 0);
                float share = free == 0 ? 0 : Math.Max(0, size.Width - fixedWidth) / free;
                float x = 0;
                foreach (CellDefinition cell in row.Cells)
                {
                    float w = cell.Width > 0 ? cell.Width : share;
                    float h = row.Height;
                    if (cell.RowSpan > 1)
                    {
                        int start = RowTemplate.Rows.IndexOf(row);
                        for (int i = start + 1; i < start + cell.RowSpan && i < RowTemplate.Rows.Count; i++) h += RowTemplate.Rows[i].Height;
                    }
                    cell.Bounds = new RectangleF(x, y, w, h);
                    x += w;
                }
                y += row.Height;
            }
        }

        /// <summary>Places the row element's cells where their definitions lie; cells without one are hidden (zero size).</summary>
        public void Arrange(GridRowElement element, SizeF finalSize)
        {
            foreach (RadElement child in element.Children)
            {
                var cell = child as GridCellElement;
                var column = cell?.ColumnInfo;
                CellDefinition def = column == null ? null :
                    RowTemplate.Rows.SelectMany(r => r.Cells).FirstOrDefault(c => c.UniqueName == column.UniqueName);
                child.Arrange(def == null ? RectangleF.Empty : def.Bounds);
            }
        }
    }
}
