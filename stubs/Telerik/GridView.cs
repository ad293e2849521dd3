// Stand-in for Telerik WinControls (about 2009): RadGridView as 007_InsurancePro uses it, drawn by a Windows Forms
// DataGridView. The master template's rows fill the DataGridView; a child template (hierarchy) shows in a second
// DataGridView below it with the rows related to the current master row. Edits go back to the rows (and their bound
// DataRow or object); the grid raises CellFormatting, RowFormatting, CellClick, CommandCellClick and the other events the
// program handles, with the elements and arguments it reads.
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Data;
using System.Drawing;
using System.Globalization;
using System.Linq;
using System.Windows.Forms;
using System.Xml;

namespace Telerik.WinControls.UI
{
    public class RadGridView : UserControl, ISupportInitialize
    {
        private readonly GridTableElement gridElement;
        private readonly TemplateView masterView;
        private TemplateView childView;
        private Splitter childSplitter;
        private bool readOnly;
        private bool enableAlternatingRowColor;
        private bool autoSizeRows;
        private int initCount;
        private readonly Dictionary<Type, BaseGridEditor> editors = new Dictionary<Type, BaseGridEditor>();

        public RadGridView()
        {
            MasterGridViewTemplate = new GridViewTemplate { ownerGrid = this };
            Relations = new GridViewRelationCollection { Owner = this };
            gridElement = new GridTableElement(this);
            RootElement = new RootRadElement();
            RootElement.Children.Add(gridElement);
            SelectedRows = new GridViewSelectedRowsCollection(this);
            masterView = new TemplateView(this, MasterGridViewTemplate, true);
            masterView.Grid.Dock = DockStyle.Fill;
            Controls.Add(masterView.Grid);
            masterView.Grid.CurrentCellChanged += (s, e) => childView?.ScheduleRows();
        }

        // ---- what the designer sets ----

        public GridViewTemplate MasterGridViewTemplate { get; }
        public GridViewRelationCollection Relations { get; }
        public RootRadElement RootElement { get; }
        public GridTableElement GridElement => gridElement;

        /// <summary>GetChildAt(0) is the table element, as the designer files expect.</summary>
        public RadElement GetChildAt(int index) => index == 0 ? gridElement : null;

        public GridViewColumnCollection Columns => MasterGridViewTemplate.Columns;
        public GridViewRowCollection Rows => MasterGridViewTemplate.Rows;
        public int RowCount => MasterGridViewTemplate.Rows.Count;

        public object DataSource
        {
            get => MasterGridViewTemplate.DataSource;
            set => MasterGridViewTemplate.DataSource = value;
        }

        public bool ReadOnly
        {
            get => readOnly;
            set { readOnly = value; masterView.ApplySettings(); childView?.ApplySettings(); }
        }

        /// <summary>The program sets only FullRowSelect, what the DataGridView always uses.</summary>
        public GridViewSelectionMode SelectionMode { get; set; }

        public bool EnableAlternatingRowColor
        {
            get => enableAlternatingRowColor;
            set { enableAlternatingRowColor = value; masterView.ApplySettings(); childView?.ApplySettings(); }
        }

        public bool AutoSizeRows
        {
            get => autoSizeRows;
            set { autoSizeRows = value; masterView.ApplySettings(); }
        }

        public bool ShowGroupPanel { get; set; } = true;
        public bool ShowItemToolTips { get; set; } = true;
        public bool ShowNoDataText { get; set; } = true;
        public string ThemeName { get; set; }
        public bool EnableHotTracking { get; set; } = true;
        public bool AutoGenerateHierarchy { get; set; }

        // ---- events ----

        public event CellFormattingEventHandler CellFormatting;
        public event CellFormattingEventHandler ViewCellFormatting;
        public event RowFormattingEventHandler RowFormatting;
        public event GridViewCellEventHandler CellClick;
        public event GridViewCellEventHandler CellDoubleClick;
        public event GridViewCellEventHandler CellEndEdit;
        public event GridViewCellCancelEventHandler CellBeginEdit;
        public event EventHandler CommandCellClick;
        public event ContextMenuOpeningEventHandler ContextMenuOpening;
        public event ToolTipTextNeededEventHandler ToolTipTextNeeded;
        public event EventHandler SelectionChanged;
        public event EventHandler ValueChanged;

        internal bool HasCellFormatting => CellFormatting != null || ViewCellFormatting != null;
        internal bool HasRowFormatting => RowFormatting != null;
        internal bool HasToolTipTextNeeded => ToolTipTextNeeded != null;

        internal void RaiseCellFormatting(GridCellElement element)
        {
            var args = new CellFormattingEventArgs(element);
            CellFormatting?.Invoke(this, args);
            ViewCellFormatting?.Invoke(this, args);
        }

        internal void RaiseRowFormatting(GridRowElement element) => RowFormatting?.Invoke(this, new RowFormattingEventArgs(element));
        internal void RaiseToolTipTextNeeded(object sender, ToolTipTextNeededEventArgs e) => ToolTipTextNeeded?.Invoke(sender, e);
        internal void RaiseCellClick(object sender, GridViewCellEventArgs e) => CellClick?.Invoke(sender, e);
        internal void RaiseCellDoubleClick(object sender, GridViewCellEventArgs e) => CellDoubleClick?.Invoke(sender, e);
        internal void RaiseCellEndEdit(object sender, GridViewCellEventArgs e) => CellEndEdit?.Invoke(sender, e);
        internal void RaiseCellBeginEdit(object sender, GridViewCellCancelEventArgs e) => CellBeginEdit?.Invoke(sender, e);
        internal void RaiseCommandCellClick(object sender, EventArgs e) => CommandCellClick?.Invoke(sender, e);
        internal void RaiseContextMenuOpening(object sender, ContextMenuOpeningEventArgs e) => ContextMenuOpening?.Invoke(sender, e);
        internal void RaiseSelectionChanged() => SelectionChanged?.Invoke(this, EventArgs.Empty);
        internal void RaiseValueChanged(object sender) => ValueChanged?.Invoke(sender, EventArgs.Empty);

        // ---- current cell, selection, editing ----

        internal GridViewCellInfo CurrentCellInfo => masterView.CurrentCellInfo();

        public GridViewRowInfo CurrentRow => masterView.CurrentCellInfo()?.RowInfo ?? masterView.CurrentRowInfo();

        /// <summary>The element of the current cell, or Nothing when there is none.</summary>
        public GridDataCellElement CurrentCell => CurrentCellInfo?.CellElement as GridDataCellElement;

        public GridViewSelectedRowsCollection SelectedRows { get; }

        internal List<GridViewRowInfo> SelectedRowList() => masterView.SelectedRows();
        internal void ClearSelection() => masterView.ClearSelection();
        internal bool IsRowSelected(GridViewRowInfo row) => masterView.IsSelected(row);
        internal void SelectRow(GridViewRowInfo row, bool value) => masterView.Select(row, value);
        internal void MakeCurrentRow(GridViewRowInfo row) => masterView.MakeCurrent(row, null);
        internal void MakeCurrentColumn(GridViewColumn column) => masterView.MakeCurrent(null, column);
        internal bool CurrentColumnIs(GridViewColumn column) => CurrentCellInfo?.ColumnInfo == column;

        /// <summary>The editor of the cell being edited (RadCheckBoxEditor, GridSpinEditor, ...), or Nothing.</summary>
        public IValueEditor ActiveEditor
        {
            get
            {
                var column = masterView.EditingColumn();
                if (column == null) return null;
                Type type = column is GridViewCheckBoxColumn ? typeof(RadCheckBoxEditor)
                    : column is GridViewDecimalColumn ? typeof(GridSpinEditor) : typeof(GridTextEditor);
                if (!editors.TryGetValue(type, out var editor))
                {
                    editor = (BaseGridEditor)Activator.CreateInstance(type, true);
                    editor.Grid = this;
                    editors[type] = editor;
                }
                return editor;
            }
        }

        public bool BeginEdit() => masterView.BeginEdit();
        internal bool EndEditor() => masterView.EndEdit();
        internal object EditorValue() => masterView.EditorValue();
        internal void SetEditorValue(object value) => masterView.SetEditorValue(value);

        // ---- repaint and update ----

        internal void InvalidateCell(GridViewCellInfo cell)
        {
            if (cell.RowInfo.ViewTemplate == MasterGridViewTemplate) masterView.InvalidateCell(cell);
            else childView?.InvalidateCell(cell);
        }

        internal void InvalidateRow(GridViewRowInfo row)
        {
            if (row.ViewTemplate == MasterGridViewTemplate) masterView.InvalidateRow(row);
            else childView?.InvalidateRow(row);
        }

        internal void SuspendView() { masterView.Suspend(); childView?.Suspend(); }
        internal void ResumeView(bool update) { masterView.Resume(update); childView?.Resume(update); }
        internal void ApplyTableSettings() { masterView.ApplySettings(); childView?.ApplySettings(); }

        public override void Refresh()
        {
            masterView.Sync();
            childView?.Sync();
            base.Refresh();
        }

        public void BeginInit()
        {
            initCount++;
            SuspendView();
        }

        public void EndInit()
        {
            if (initCount == 0) return;
            initCount--;
            ResumeView(true);
            UpdateChildView();
        }

        protected override void OnControlAdded(ControlEventArgs e)
        {
            base.OnControlAdded(e);
            // Controls the designer places on the grid (a "no data" label) stay above the table.
            if (masterView != null && e.Control != masterView.Grid && e.Control != childView?.Grid && e.Control != childSplitter
                && !(e.Control is FilterRowPanel))
                e.Control.BringToFront();
        }

        protected override void OnBackColorChanged(EventArgs e)
        {
            base.OnBackColorChanged(e);
            masterView.Grid.BackgroundColor = BackColor;
            if (childView != null) childView.Grid.BackgroundColor = BackColor;
        }

        /// <summary>Docks the filter row above the table (the table, docked Fill, must stay first in z-order).</summary>
        internal void AddFilterRow(FilterRowPanel panel)
        {
            Controls.Add(panel);
            masterView.Grid.BringToFront();
            foreach (Control c in Controls.Cast<Control>().ToList())
                if (c != masterView.Grid && c != childView?.Grid && c != childSplitter && !(c is FilterRowPanel)) c.BringToFront();
        }

        // ---- hierarchy ----

        private bool childSized;

        protected override void OnResize(EventArgs e)
        {
            base.OnResize(e);
            // The child table keeps two fifths of the height until the user moves the splitter.
            if (childView != null && !childSized) childView.Grid.Height = Math.Max(60, Height * 2 / 5);
        }

        internal void OnRelationsChanged() => UpdateChildView();

        internal void OnTemplateLayoutChanged(GridViewTemplate template)
        {
            if (template == MasterGridViewTemplate && initCount == 0) UpdateChildView();
        }

        /// <summary>With a child template, a second table under the first shows the child rows of the current row.</summary>
        private void UpdateChildView()
        {
            var child = MasterGridViewTemplate.ChildGridViewTemplates.Count > 0 ? MasterGridViewTemplate.ChildGridViewTemplates[0] : null;
            if (childView != null && childView.Template == child) return;
            if (childView != null)
            {
                Controls.Remove(childView.Grid);
                Controls.Remove(childSplitter);
                childView.Detach();
                childView = null;
            }
            if (child == null) return;
            childView = new TemplateView(this, child, false);
            childView.Filter = row =>
            {
                var relation = Relations.FirstOrDefault(r => r.ChildTemplate == child);
                if (relation == null) return true;
                var parent = masterView.CurrentCellInfo()?.RowInfo ?? masterView.CurrentRowInfo();
                return relation.Matches(parent, row);
            };
            childView.Grid.Dock = DockStyle.Bottom;
            childView.Grid.Height = Math.Max(60, Height * 2 / 5);
            childSized = false;
            childSplitter = new Splitter { Dock = DockStyle.Bottom, Height = 4 };
            childSplitter.SplitterMoved += (s, e) => childSized = true;
            Controls.Add(childSplitter);
            Controls.Add(childView.Grid);
            masterView.Grid.BringToFront();
            foreach (Control c in Controls.Cast<Control>().ToList())
                if (c != masterView.Grid && c != childView.Grid && c != childSplitter && !(c is FilterRowPanel)) c.BringToFront();
        }

        // ---- layout files ----

        /// <summary>Writes the columns (name, width, visibility) and, for a grid without a data source, its rows' values.</summary>
        public void SaveLayout(string fileName)
        {
            var settings = new XmlWriterSettings { Indent = true };
            using (var w = XmlWriter.Create(fileName, settings))
            {
                w.WriteStartElement("RadGridView");
                w.WriteStartElement("Columns");
                foreach (var c in Columns)
                {
                    w.WriteStartElement("Column");
                    w.WriteAttributeString("UniqueName", c.UniqueName);
                    w.WriteAttributeString("Width", c.Width.ToString(CultureInfo.InvariantCulture));
                    w.WriteAttributeString("IsVisible", c.IsVisible ? "true" : "false");
                    w.WriteEndElement();
                }
                w.WriteEndElement();
                if (DataSource == null)
                {
                    w.WriteStartElement("Rows");
                    foreach (var row in Rows)
                    {
                        w.WriteStartElement("Row");
                        foreach (var c in Columns)
                        {
                            object v = row.Cells[c].Value;
                            if (v == null || v is DBNull) continue;
                            w.WriteStartElement("Cell");
                            w.WriteAttributeString("Column", c.UniqueName);
                            w.WriteAttributeString("Type", v.GetType().FullName);
                            w.WriteString(Convert.ToString(v, CultureInfo.InvariantCulture));
                            w.WriteEndElement();
                        }
                        w.WriteEndElement();
                    }
                    w.WriteEndElement();
                }
                w.WriteEndElement();
            }
        }

        /// <summary>Reads what SaveLayout wrote: column widths, visibility and order; the saved rows replace the rows.</summary>
        public void LoadLayout(string fileName)
        {
            var doc = new XmlDocument();
            doc.Load(fileName);
            var root = doc.DocumentElement;
            if (root == null || root.Name != "RadGridView") throw new XmlException("The file is not a grid layout.");
            int order = 0;
            foreach (XmlElement e in root.SelectNodes("Columns/Column"))
            {
                var c = Columns.Find(e.GetAttribute("UniqueName"));
                if (c == null) continue;
                if (int.TryParse(e.GetAttribute("Width"), NumberStyles.Integer, CultureInfo.InvariantCulture, out int width)) c.Width = width;
                c.IsVisible = e.GetAttribute("IsVisible") != "false";
                int at = Columns.IndexOf(c);
                if (at != order && order < Columns.Count) { Columns.RemoveAt(at); Columns.Insert(order, c); }
                order++;
            }
            var rows = root.SelectSingleNode("Rows");
            if (rows != null && DataSource == null)
            {
                Rows.Clear();
                foreach (XmlElement r in rows.SelectNodes("Row"))
                {
                    var row = Rows.NewRow();
                    foreach (XmlElement cell in r.SelectNodes("Cell"))
                    {
                        var c = Columns.Find(cell.GetAttribute("Column"));
                        if (c == null) continue;
                        Type t = Type.GetType(cell.GetAttribute("Type")) ?? typeof(string);
                        object v = cell.InnerText;
                        try { v = Convert.ChangeType(cell.InnerText, t, CultureInfo.InvariantCulture); } catch (Exception) { }
                        row.SetStoredValue(c, v);
                    }
                    Rows.Add(row);
                }
            }
        }

        protected override void Dispose(bool disposing)
        {
            if (disposing)
            {
                masterView.Detach();
                childView?.Detach();
            }
            base.Dispose(disposing);
        }
    }

    public delegate void CellFormattingEventHandler(object sender, CellFormattingEventArgs e);
    public delegate void RowFormattingEventHandler(object sender, RowFormattingEventArgs e);
    public delegate void GridViewCellEventHandler(object sender, GridViewCellEventArgs e);
    public delegate void GridViewCellCancelEventHandler(object sender, GridViewCellCancelEventArgs e);
    public delegate void ContextMenuOpeningEventHandler(object sender, ContextMenuOpeningEventArgs e);
    public delegate void ToolTipTextNeededEventHandler(object sender, ToolTipTextNeededEventArgs e);

    /// <summary>The filter row: a text box over each text column; rows show when each box's text is in their cell.</summary>
    internal sealed class FilterRowPanel : Panel
    {
    }

    /// <summary>Shows one template in a DataGridView and carries edits and events between the two.</summary>
    internal sealed class TemplateView
    {
        private readonly RadGridView owner;
        private readonly bool isMaster;
        private readonly Dictionary<GridViewRowInfo, DataGridViewRow> map = new Dictionary<GridViewRowInfo, DataGridViewRow>();
        private bool layoutDirty = true, rowsDirty = true, syncPending, syncing, formatting;
        private int suspended;
        private Control editingControl;

        public TemplateView(RadGridView owner, GridViewTemplate template, bool isMaster)
        {
            this.owner = owner;
            this.isMaster = isMaster;
            Template = template;
            Grid = new DataGridView
            {
                AllowUserToAddRows = false,
                MultiSelect = false,
                ShowCellToolTips = true,
                BorderStyle = BorderStyle.FixedSingle,
                BackgroundColor = SystemColors.Window,
                EditMode = DataGridViewEditMode.EditOnKeystrokeOrF2,
                SelectionMode = DataGridViewSelectionMode.FullRowSelect,
                ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.DisableResizing,
                RowHeadersWidth = 24,
            };
            Template.LayoutChanged += OnLayoutChanged;
            Template.RowsChanged += OnRowsChanged;
            Template.RepaintNeeded += OnRepaint;
            Template.CellChanged += OnCellChanged;
            Template.ColumnChanged += OnColumnChanged;
            Template.SettingsChanged += OnSettingsChanged;

            Grid.HandleCreated += (s, e) => Sync();
            Grid.CellFormatting += OnCellFormatting;
            Grid.CellPainting += OnCellPainting;
            Grid.CellValueChanged += OnCellValueChanged;
            Grid.CurrentCellDirtyStateChanged += OnDirtyStateChanged;
            Grid.EditingControlShowing += OnEditingControlShowing;
            Grid.CellBeginEdit += OnCellBeginEdit;
            Grid.CellEndEdit += OnCellEndEdit;
            Grid.CellClick += OnCellClick;
            Grid.CurrentCellChanged += (s, e) => currentChangedAt = Environment.TickCount;
            Grid.CellDoubleClick += (s, e) => RaiseCellEvent(e, owner.RaiseCellDoubleClick);
            Grid.CellContentClick += OnCellContentClick;
            Grid.SelectionChanged += OnSelectionChanged;
            Grid.CellMouseDown += OnCellMouseDown;
            Grid.MouseUp += OnMouseUp;
            Grid.DataError += (s, e) => e.ThrowException = false;
            Grid.UserAddedRow += OnUserAddedRow;
            Grid.UserDeletingRow += OnUserDeletingRow;
            Grid.ColumnWidthChanged += (s, e) => PositionFilterBoxes();
            Grid.ColumnDisplayIndexChanged += (s, e) => PositionFilterBoxes();
            Grid.ColumnStateChanged += (s, e) => PositionFilterBoxes();
            Grid.Scroll += (s, e) => PositionFilterBoxes();
            Grid.SizeChanged += (s, e) => PositionFilterBoxes();
        }

        public GridViewTemplate Template { get; }
        public DataGridView Grid { get; }
        public Func<GridViewRowInfo, bool> Filter;

        public void Detach()
        {
            Template.LayoutChanged -= OnLayoutChanged;
            Template.RowsChanged -= OnRowsChanged;
            Template.RepaintNeeded -= OnRepaint;
            Template.CellChanged -= OnCellChanged;
            Template.ColumnChanged -= OnColumnChanged;
            Template.SettingsChanged -= OnSettingsChanged;
        }

        private void OnColumnChanged(GridViewColumn column)
        {
            if (layoutDirty) return;
            int index = column.Index;
            if (index < 0 || index >= Grid.Columns.Count) { OnLayoutChanged(this, EventArgs.Empty); return; }
            bool was = syncing;
            syncing = true;
            try { ConfigureColumn(Grid.Columns[index], (GridViewDataColumn)column); }
            finally { syncing = was; }
        }

        private void OnSettingsChanged(object sender, EventArgs e)
        {
            if (layoutDirty) return;
            bool was = syncing;
            syncing = true;
            try
            {
                ApplySettings();
                UpdateFilterRow();
                for (int i = 0; i < Template.Columns.Count && i < Grid.Columns.Count; i++) ConfigureColumn(Grid.Columns[i], Template.Columns[i]);
            }
            finally { syncing = was; }
        }

        // ---- keeping the DataGridView in step with the template ----

        private void OnLayoutChanged(object sender, EventArgs e)
        {
            layoutDirty = true;
            rowsDirty = true;
            owner.OnTemplateLayoutChanged(Template);
            Schedule();
        }

        private void OnRowsChanged(object sender, EventArgs e) => ScheduleRows();

        public void ScheduleRows()
        {
            rowsDirty = true;
            Schedule();
        }

        private void OnRepaint(object sender, EventArgs e)
        {
            if (!formatting && !syncing) Grid.Invalidate();
        }

        private void OnCellChanged(GridViewRowInfo row, GridViewDataColumn column)
        {
            if (rowsDirty || layoutDirty || syncing) return;
            if (Filter != null && !map.ContainsKey(row)) { ScheduleRows(); return; }
            if (!map.TryGetValue(row, out var dgvRow) || dgvRow.DataGridView != Grid) return;
            int index = Template.Columns.IndexOf(column);
            if (index < 0 || index >= Grid.Columns.Count) return;
            syncing = true;
            try { dgvRow.Cells[index].Value = DisplayValue(row, column); }
            finally { syncing = false; }
            if (Filter != null) ScheduleRows();
        }

        private void Schedule()
        {
            if (suspended > 0 || syncPending) return;
            if (Grid.IsHandleCreated && !Grid.IsDisposed)
            {
                syncPending = true;
                Grid.BeginInvoke(new MethodInvoker(Sync));
            }
        }

        public void Suspend() => suspended++;

        public void Resume(bool update)
        {
            if (suspended > 0) suspended--;
            if (suspended == 0 && update) { if (Grid.IsHandleCreated) Sync(); else Schedule(); }
        }

        public void EnsureSynced()
        {
            if (layoutDirty || rowsDirty) Sync();
        }

        public void Sync()
        {
            syncPending = false;
            if (Grid.IsDisposed) return;
            if (layoutDirty) BuildColumns();
            if (rowsDirty) FillRows();
            PositionFilterBoxes();
        }

        private static DataGridViewContentAlignment Align(ContentAlignment a)
        {
            switch (a)
            {
                case ContentAlignment.TopLeft: return DataGridViewContentAlignment.TopLeft;
                case ContentAlignment.TopCenter: return DataGridViewContentAlignment.TopCenter;
                case ContentAlignment.TopRight: return DataGridViewContentAlignment.TopRight;
                case ContentAlignment.MiddleCenter: return DataGridViewContentAlignment.MiddleCenter;
                case ContentAlignment.MiddleRight: return DataGridViewContentAlignment.MiddleRight;
                case ContentAlignment.BottomLeft: return DataGridViewContentAlignment.BottomLeft;
                case ContentAlignment.BottomCenter: return DataGridViewContentAlignment.BottomCenter;
                case ContentAlignment.BottomRight: return DataGridViewContentAlignment.BottomRight;
                default: return DataGridViewContentAlignment.MiddleLeft;
            }
        }

        private void BuildColumns()
        {
            layoutDirty = false;
            syncing = true;
            try
            {
                Grid.Rows.Clear();
                Grid.Columns.Clear();
                map.Clear();
                foreach (var c in Template.Columns)
                {
                    DataGridViewColumn dc;
                    if (c is GridViewCheckBoxColumn)
                        dc = new DataGridViewCheckBoxColumn { ValueType = typeof(bool) };
                    else if (c is GridViewComboBoxColumn)
                        dc = new DataGridViewComboBoxColumn { DisplayStyle = DataGridViewComboBoxDisplayStyle.Nothing, FlatStyle = FlatStyle.Flat };
                    else if (c is GridViewCommandColumn)
                        dc = new DataGridViewButtonColumn(); // DefaultText is shown in OnCellFormatting
                    else
                    {
                        dc = new DataGridViewTextBoxColumn();
                        if (c.DataType == typeof(decimal) || c.DataType == typeof(DateTime) || c.DataType == typeof(double))
                            dc.ValueType = c.DataType;
                    }
                    ConfigureColumn(dc, c);
                    Grid.Columns.Add(dc);
                }
                ApplySettings();
                UpdateFilterRow();
                if (isMaster && owner.HasToolTipTextNeeded)
                    foreach (var c in Template.Columns)
                    {
                        var args = new ToolTipTextNeededEventArgs(string.Empty);
                        owner.RaiseToolTipTextNeeded(new GridHeaderCellElement(c), args);
                        Grid.Columns[c.Index].ToolTipText = args.ToolTipText ?? string.Empty;
                    }
            }
            finally { syncing = false; }
            layoutDirty = false;
            rowsDirty = true;
        }

        /// <summary>Gives a DataGridView column the settings of its grid column.</summary>
        private void ConfigureColumn(DataGridViewColumn dc, GridViewDataColumn c)
        {
            try
            {
                dc.Name = c.UniqueName;
                dc.HeaderText = c.HeaderText;
                dc.MinimumWidth = Math.Max(2, c.MinWidth);
                if (Template.AutoSizeColumnsMode == GridViewAutoSizeColumnsMode.Fill)
                {
                    dc.AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill;
                    dc.FillWeight = Math.Max(1, c.Width);
                }
                else
                {
                    dc.AutoSizeMode = DataGridViewAutoSizeColumnMode.NotSet;
                    dc.Width = Math.Max(dc.MinimumWidth, c.Width);
                }
                dc.Visible = c.IsVisible;
                // ReadOnly is checked when an edit starts (OnCellBeginEdit); a check box toggles without an editor.
                if (c is GridViewCheckBoxColumn) dc.ReadOnly = c.ReadOnly;
                dc.Resizable = c.AllowResize ? DataGridViewTriState.True : DataGridViewTriState.False;
                dc.SortMode = Template.EnableSorting && c.AllowSort && !(c is GridViewCommandColumn)
                    ? DataGridViewColumnSortMode.Automatic : DataGridViewColumnSortMode.NotSortable;
                dc.DefaultCellStyle.Alignment = Align(c.TextAlignment);
                dc.DefaultCellStyle.WrapMode = c.WrapText || (c is GridViewTextBoxColumn tb && tb.Multiline)
                    ? DataGridViewTriState.True : DataGridViewTriState.NotSet;
                dc.HeaderCell.Style.Alignment = Align(c.HeaderTextAlignment);
                if (c is GridViewComboBoxColumn cb && dc is DataGridViewComboBoxColumn combo)
                {
                    try
                    {
                        combo.DataSource = null;
                        combo.DisplayMember = cb.DisplayMember;
                        combo.ValueMember = cb.ValueMember;
                        combo.DataSource = cb.DataSource;
                    }
                    catch (ArgumentException) { }
                }
            }
            catch (InvalidOperationException)
            {
                // The DataGridView refuses some changes while a cell is edited; the next rebuild applies them.
            }
        }

        // ---- filter row ----

        private FilterRowPanel filterPanel;
        private readonly Dictionary<GridViewDataColumn, TextBox> filterBoxes = new Dictionary<GridViewDataColumn, TextBox>();

        /// <summary>With EnableFiltering and ShowFilteringRow the master table gets a row of filter boxes.</summary>
        private void UpdateFilterRow()
        {
            bool wanted = isMaster && Template.EnableFiltering && Template.ShowFilteringRow;
            var texts = filterBoxes.ToDictionary(kv => kv.Key, kv => kv.Value.Text);
            filterBoxes.Clear();
            if (!wanted)
            {
                if (filterPanel != null)
                {
                    owner.Controls.Remove(filterPanel);
                    filterPanel.Dispose();
                    filterPanel = null;
                }
                return;
            }
            if (filterPanel == null)
            {
                filterPanel = new FilterRowPanel { Dock = DockStyle.Top, Height = 22 };
                owner.AddFilterRow(filterPanel);
            }
            foreach (Control c in filterPanel.Controls.Cast<Control>().ToList()) c.Dispose();
            filterPanel.Controls.Clear();
            foreach (var column in Template.Columns)
            {
                if (column is GridViewCheckBoxColumn || column is GridViewCommandColumn || !column.AllowFiltering) continue;
                var box = new TextBox { BorderStyle = BorderStyle.FixedSingle };
                if (texts.TryGetValue(column, out var text)) box.Text = text;
                box.TextChanged += (s, e) => ScheduleRows();
                filterBoxes[column] = box;
                filterPanel.Controls.Add(box);
            }
            PositionFilterBoxes();
        }

        private void PositionFilterBoxes()
        {
            if (filterPanel == null) return;
            foreach (var kv in filterBoxes)
            {
                int i = kv.Key.Index;
                if (i < 0 || i >= Grid.Columns.Count || !Grid.Columns[i].Visible) { kv.Value.Visible = false; continue; }
                var r = Grid.GetColumnDisplayRectangle(i, false);
                kv.Value.Visible = r.Width > 0;
                if (r.Width > 0) kv.Value.SetBounds(Grid.Left + r.X, 0, r.Width, filterPanel.Height);
            }
        }

        private bool PassesFilterRow(GridViewRowInfo row)
        {
            foreach (var kv in filterBoxes)
            {
                string wanted = kv.Value.Text;
                if (string.IsNullOrEmpty(wanted)) continue;
                string text = GridCellElement.FormatValue(kv.Key, row.Cells[kv.Key].Value);
                if (text.IndexOf(wanted, StringComparison.CurrentCultureIgnoreCase) < 0) return false;
            }
            return true;
        }

        public void ApplySettings()
        {
            var t = Template;
            bool ro = owner.ReadOnly;
            Grid.ReadOnly = ro || !t.AllowEditRow;
            Grid.AllowUserToAddRows = isMaster && t.AllowAddNewRow && !ro && t.AllowEditRow && Grid.Columns.Count > 0;
            Grid.AllowUserToDeleteRows = t.AllowDeleteRow && !ro;
            Grid.AllowUserToOrderColumns = t.AllowColumnReorder;
            Grid.AllowUserToResizeColumns = t.AllowColumnResize;
            Grid.AllowUserToResizeRows = t.AllowRowResize;
            Grid.ColumnHeadersVisible = t.ShowColumnHeaders;
            Grid.RowHeadersVisible = t.ShowRowHeaderColumn;
            Grid.AlternatingRowsDefaultCellStyle.BackColor = owner.EnableAlternatingRowColor ? Color.FromArgb(237, 243, 250) : Color.Empty;
            Grid.AutoSizeRowsMode = owner.AutoSizeRows ? DataGridViewAutoSizeRowsMode.AllCells : DataGridViewAutoSizeRowsMode.None;
            Grid.ColumnHeadersHeight = Math.Max(4, owner.GridElement.TableHeaderHeight);
            Grid.RowTemplate.Height = Math.Max(4, owner.GridElement.RowHeight);
        }

        private static object DisplayValue(GridViewRowInfo row, GridViewDataColumn column)
        {
            object v = row.Cells[column].Value;
            if (column is GridViewCheckBoxColumn)
            {
                if (v == null || v is DBNull) return false;
                if (v is bool) return v;
                if (v is string s) return bool.TryParse(s, out bool b) ? b : s == "1";
                try { return Convert.ToBoolean(v, CultureInfo.InvariantCulture); } catch (Exception) { return false; }
            }
            return v;
        }

        private void FillRows()
        {
            var before = RowOf(Grid.CurrentRow);
            FillRowsCore();
            // A reload that changes the current row is a change of selection.
            if (isMaster && RowOf(Grid.CurrentRow) != before) OnSelectionChanged(this, EventArgs.Empty);
        }

        private List<GridViewRowInfo> lastSelection = new List<GridViewRowInfo>();
        private bool selectionCheckPending;

        /// <summary>The DataGridView passes through empty selections while it moves; the grid reports a change
        /// once the selection has settled and differs from the last one reported.</summary>
        private void OnSelectionChanged(object sender, EventArgs e)
        {
            if (!isMaster || syncing || selectionCheckPending) return;
            if (!Grid.IsHandleCreated) { CheckSelection(); return; }
            selectionCheckPending = true;
            Grid.BeginInvoke(new MethodInvoker(CheckSelection));
        }

        private void CheckSelection()
        {
            selectionCheckPending = false;
            if (Grid.IsDisposed) return;
            var now = SelectedRows();
            if (now.SequenceEqual(lastSelection)) return;
            lastSelection = now;
            owner.RaiseSelectionChanged();
        }

        private void FillRowsCore()
        {
            rowsDirty = false;
            var currentRow = RowOf(Grid.CurrentRow);
            int currentColumn = Grid.CurrentCell?.ColumnIndex ?? -1;
            var sortedColumn = Grid.SortedColumn;
            var sortOrder = Grid.SortOrder;
            syncing = true;
            try
            {
                Grid.Rows.Clear();
                map.Clear();
                rowsDirty = false;
                if (Grid.Columns.Count == 0) return;
                var rows = Template.OrderedRows();
                if (Filter != null) rows = rows.Where(r => Filter(r)).ToList();
                if (filterBoxes.Count > 0) rows = rows.Where(PassesFilterRow).ToList();
                var columns = Template.Columns.ToList();
                var dgvRows = new DataGridViewRow[rows.Count];
                for (int i = 0; i < rows.Count; i++)
                {
                    var r = (DataGridViewRow)Grid.RowTemplate.Clone();
                    r.CreateCells(Grid, columns.Select(c => DisplayValue(rows[i], c)).ToArray());
                    r.Tag = rows[i];
                    dgvRows[i] = r;
                    map[rows[i]] = r;
                }
                Grid.Rows.AddRange(dgvRows);
                if (sortedColumn != null && sortedColumn.DataGridView == Grid && sortOrder != SortOrder.None)
                    Grid.Sort(sortedColumn, sortOrder == SortOrder.Descending ? ListSortDirection.Descending : ListSortDirection.Ascending);
                if (Grid.IsHandleCreated && Grid.Rows.Count > 0)
                {
                    DataGridViewRow target = currentRow != null && map.TryGetValue(currentRow, out var cr) ? cr : null;
                    if (target != null || Grid.CurrentCell == null)
                    {
                        target = target ?? Grid.Rows[0];
                        var cell = FirstVisibleCell(target, currentColumn);
                        if (cell != null) Grid.CurrentCell = cell;
                    }
                }
            }
            finally { syncing = false; }
        }

        private DataGridViewCell FirstVisibleCell(DataGridViewRow row, int preferredColumn)
        {
            if (preferredColumn >= 0 && preferredColumn < Grid.Columns.Count && Grid.Columns[preferredColumn].Visible)
                return row.Cells[preferredColumn];
            foreach (DataGridViewColumn c in Grid.Columns)
                if (c.Visible) return row.Cells[c.Index];
            return null;
        }

        // ---- current cell, selection, editing ----

        private GridViewDataColumn ColumnAt(int index) =>
            index >= 0 && index < Template.Columns.Count ? Template.Columns[index] : null;

        private static GridViewRowInfo RowOf(DataGridViewRow r) => r?.Tag as GridViewRowInfo;

        public GridViewCellInfo CurrentCellInfo()
        {
            EnsureSynced();
            return CellInfoOf(Grid.CurrentCell);
        }

        private GridViewCellInfo CellInfoOf(DataGridViewCell cell)
        {
            if (cell == null) return null;
            var row = RowOf(cell.OwningRow);
            var column = ColumnAt(cell.ColumnIndex);
            return row == null || column == null ? null : row.Cells[column];
        }

        public GridViewRowInfo CurrentRowInfo()
        {
            EnsureSynced();
            return RowOf(Grid.CurrentRow);
        }

        public List<GridViewRowInfo> SelectedRows()
        {
            EnsureSynced();
            return Grid.SelectedRows.Cast<DataGridViewRow>().OrderBy(r => r.Index).Select(RowOf).Where(r => r != null).ToList();
        }

        public void ClearSelection() => Grid.ClearSelection();

        public bool IsSelected(GridViewRowInfo row)
        {
            EnsureSynced();
            return map.TryGetValue(row, out var r) && r.DataGridView == Grid &&
                   (r.Selected || r.Cells.Cast<DataGridViewCell>().Any(c => c.Selected));
        }

        public void Select(GridViewRowInfo row, bool value)
        {
            EnsureSynced();
            if (map.TryGetValue(row, out var r) && r.DataGridView == Grid) r.Selected = value;
        }

        public void MakeCurrent(GridViewRowInfo row, GridViewColumn column)
        {
            EnsureSynced();
            DataGridViewRow target = row != null ? (map.TryGetValue(row, out var r) ? r : null) : Grid.CurrentRow;
            if (target == null || target.DataGridView != Grid) return;
            int col = column != null ? column.Index : Grid.CurrentCell?.ColumnIndex ?? -1;
            var cell = FirstVisibleCell(target, col);
            if (cell == null) return;
            try { Grid.CurrentCell = cell; }
            catch (InvalidOperationException) { }
        }

        public GridViewDataColumn EditingColumn()
        {
            if (Grid.CurrentCell == null || !(Grid.IsCurrentCellInEditMode || Grid.IsCurrentCellDirty)) return null;
            return ColumnAt(Grid.CurrentCell.ColumnIndex);
        }

        public bool BeginEdit()
        {
            EnsureSynced();
            return Grid.CurrentCell != null && Grid.BeginEdit(true);
        }

        public bool EndEdit() => Grid.EndEdit();

        public object EditorValue()
        {
            var cell = Grid.CurrentCell;
            if (cell == null) return null;
            if (cell is DataGridViewCheckBoxCell cb)
            {
                object v = cb.EditedFormattedValue;
                if (v is CheckState cs) return cs == CheckState.Checked;
                return v is bool b ? b : (object)false;
            }
            return cell.EditedFormattedValue;
        }

        public void SetEditorValue(object value)
        {
            if (Grid.EditingControl is IDataGridViewEditingControl ec)
            {
                ec.EditingControlFormattedValue = Convert.ToString(value);
                Grid.NotifyCurrentCellDirty(true);
            }
            else if (Grid.CurrentCell is DataGridViewCheckBoxCell cb)
            {
                ((IDataGridViewEditingCell)cb).EditingCellFormattedValue = value is bool b ? b : Convert.ToBoolean(value);
                Grid.NotifyCurrentCellDirty(true);
            }
        }

        public void InvalidateCell(GridViewCellInfo cell)
        {
            if (formatting || syncing) return;
            if (map.TryGetValue(cell.RowInfo, out var r) && r.DataGridView == Grid && r.Index >= 0)
            {
                int c = cell.ColumnInfo.Index;
                if (c >= 0 && c < Grid.Columns.Count) Grid.InvalidateCell(c, r.Index);
            }
        }

        public void InvalidateRow(GridViewRowInfo row)
        {
            if (formatting || syncing) return;
            if (map.TryGetValue(row, out var r) && r.DataGridView == Grid && r.Index >= 0) Grid.InvalidateRow(r.Index);
        }

        // ---- DataGridView events ----

        private GridCellElement ElementAt(int rowIndex, int columnIndex)
        {
            var column = ColumnAt(columnIndex);
            if (rowIndex < 0) return column == null ? null : new GridHeaderCellElement(column);
            var row = rowIndex < Grid.Rows.Count ? RowOf(Grid.Rows[rowIndex]) : null;
            return row == null || column == null ? null : row.Cells[column].CellElement;
        }

        private void RaiseCellEvent(DataGridViewCellEventArgs e, Action<object, GridViewCellEventArgs> raise)
        {
            if (!isMaster) return;
            var row = e.RowIndex >= 0 && e.RowIndex < Grid.Rows.Count ? RowOf(Grid.Rows[e.RowIndex]) : null;
            var column = ColumnAt(e.ColumnIndex);
            var args = new GridViewCellEventArgs(row, column);
            if (row == null && e.RowIndex >= 0) args.newRowIndex = Template.Rows.Count;
            raise((object)ElementAt(e.RowIndex, e.ColumnIndex) ?? owner, args);
        }

        private int currentChangedAt = Environment.TickCount - 10000;

        /// <summary>A click on the cell that was already current starts editing it, as in the grid this stands in for.
        /// (A click that has just moved the current cell does not: the move happened within the last half second.)</summary>
        private void OnCellClick(object sender, DataGridViewCellEventArgs e)
        {
            var cell = Grid.CurrentCell;
            bool edit = cell != null && e.RowIndex == cell.RowIndex && e.ColumnIndex == cell.ColumnIndex
                        && unchecked(Environment.TickCount - currentChangedAt) > 500
                        && !(cell is DataGridViewCheckBoxCell) && !(cell is DataGridViewButtonCell);
            RaiseCellEvent(e, owner.RaiseCellClick);
            if (edit && !Grid.IsCurrentCellInEditMode && !Grid.ReadOnly) Grid.BeginEdit(true);
        }

        private void OnCellContentClick(object sender, DataGridViewCellEventArgs e)
        {
            if (!isMaster || e.RowIndex < 0 || !(ColumnAt(e.ColumnIndex) is GridViewCommandColumn column)) return;
            var row = RowOf(Grid.Rows[e.RowIndex]);
            if (row == null) return;
            owner.RaiseCommandCellClick(row.Cells[column].CellElement, new GridViewCellEventArgs(row, column));
        }

        private bool valueChangedRaised;

        private void OnCellBeginEdit(object sender, DataGridViewCellCancelEventArgs e)
        {
            valueChangedRaised = false;
            var column = ColumnAt(e.ColumnIndex);
            if (column == null || column.ReadOnly || owner.ReadOnly || !Template.AllowEditRow) { e.Cancel = true; return; }
            if (!isMaster) return;
            var row = RowOf(Grid.Rows[e.RowIndex]);
            var args = new GridViewCellCancelEventArgs(row, column);
            if (row == null) args.newRowIndex = Template.Rows.Count;
            owner.RaiseCellBeginEdit((object)ElementAt(e.RowIndex, e.ColumnIndex) ?? owner, args);
            e.Cancel = args.Cancel;
        }

        private void OnCellEndEdit(object sender, DataGridViewCellEventArgs e) => RaiseCellEvent(e, owner.RaiseCellEndEdit);

        private void OnCellValueChanged(object sender, DataGridViewCellEventArgs e)
        {
            if (syncing || e.RowIndex < 0) return;
            var row = RowOf(Grid.Rows[e.RowIndex]);
            var column = ColumnAt(e.ColumnIndex);
            if (row == null || column == null) return;
            object value = Grid.Rows[e.RowIndex].Cells[e.ColumnIndex].Value;
            try
            {
                row.SetValue(column, value, true);
                // Mono's check box cell commits without a dirty state: report the change here.
                if (isMaster && column is GridViewCheckBoxColumn && !valueChangedRaised)
                {
                    valueChangedRaised = true;
                    owner.RaiseValueChanged(row.Cells[column]);
                }
            }
            catch (Exception ex) when (ex is ArgumentException || ex is FormatException || ex is InvalidCastException)
            {
                // The data item refused the value: show what it holds again.
                syncing = true;
                try { Grid.Rows[e.RowIndex].Cells[e.ColumnIndex].Value = DisplayValue(row, column); }
                finally { syncing = false; }
                MessageBox.Show(owner, ex.Message, column.HeaderText, MessageBoxButtons.OK, MessageBoxIcon.Warning);
            }
        }

        private void OnDirtyStateChanged(object sender, EventArgs e)
        {
            if (syncing || !Grid.IsCurrentCellDirty) return;
            if (isMaster) { valueChangedRaised = true; owner.RaiseValueChanged(CurrentCellInfo()); }
            // A check box keeps its new state at once, as a click on it means.
            if (Grid.CurrentCell is DataGridViewCheckBoxCell) Grid.CommitEdit(DataGridViewDataErrorContexts.Commit);
        }

        private void OnEditingControlShowing(object sender, DataGridViewEditingControlShowingEventArgs e)
        {
            if (editingControl != null) editingControl.TextChanged -= OnEditorTextChanged;
            editingControl = e.Control;
            if (editingControl != null) editingControl.TextChanged += OnEditorTextChanged;
        }

        private void OnEditorTextChanged(object sender, EventArgs e)
        {
            if (isMaster && !syncing && Grid.IsCurrentCellInEditMode) owner.RaiseValueChanged(CurrentCellInfo());
        }

        private void OnUserAddedRow(object sender, DataGridViewRowEventArgs e)
        {
            // e.Row is the fresh "new row"; the row the user has just started is the one before it.
            int index = e.Row.Index - 1;
            if (index < 0) return;
            var dgvRow = Grid.Rows[index];
            if (RowOf(dgvRow) != null) return;
            var row = Template.Rows.NewRow();
            for (int c = 0; c < Template.Columns.Count && c < dgvRow.Cells.Count; c++)
                if (dgvRow.Cells[c].Value != null) row.SetStoredValue(Template.Columns[c], dgvRow.Cells[c].Value);
            Template.Rows.Silent = true;
            try { Template.Rows.Add(row); }
            finally { Template.Rows.Silent = false; }
            dgvRow.Tag = row;
            map[row] = dgvRow;
        }

        private void OnUserDeletingRow(object sender, DataGridViewRowCancelEventArgs e)
        {
            var row = RowOf(e.Row);
            if (row == null) return;
            map.Remove(row);
            Template.Rows.Silent = true;
            try { Template.Rows.Remove((GridViewDataRowInfo)row); }
            finally { Template.Rows.Silent = false; }
            if (row.DataBoundItem is DataRowView drv)
            {
                Template.WritingToSource = true;
                try { drv.Delete(); }
                finally { Template.WritingToSource = false; }
            }
        }

        private void OnCellMouseDown(object sender, DataGridViewCellMouseEventArgs e)
        {
            // A right click makes the clicked row current, so its context menu acts on it.
            if (e.Button != MouseButtons.Right || e.RowIndex < 0 || e.ColumnIndex < 0) return;
            var cell = Grid.Rows[e.RowIndex].Cells[e.ColumnIndex];
            if (!cell.Visible) return;
            try
            {
                Grid.CurrentCell = cell;
                Grid.Rows[e.RowIndex].Selected = true;
            }
            catch (InvalidOperationException) { }
        }

        private void OnMouseUp(object sender, MouseEventArgs e)
        {
            if (e.Button != MouseButtons.Right || !isMaster) return;
            var args = new ContextMenuOpeningEventArgs();
            owner.RaiseContextMenuOpening(owner, args);
            // Cancel only stops the grid's own menu; a ContextMenuStrip set on the grid still opens.
            if (!args.Cancel && args.ContextMenu != null) args.ContextMenu.Show(Grid, e.Location);
            else owner.ContextMenuStrip?.Show(Grid, e.Location);
        }

        // ---- drawing ----

        private static Color Over(Color top, Color under)
        {
            if (top.A == 255) return top;
            if (under.IsEmpty || under.A == 0) under = SystemColors.Window;
            float a = top.A / 255f;
            return Color.FromArgb(
                (int)(top.R * a + under.R * (1 - a)),
                (int)(top.G * a + under.G * (1 - a)),
                (int)(top.B * a + under.B * (1 - a)));
        }

        private static void ApplyStyle(LightVisualElement element, DataGridViewCellStyle style)
        {
            var fill = element.EffectiveFill();
            if (!fill.IsEmpty) style.BackColor = Over(fill, style.BackColor);
            if (element.IsLocalValue(VisualElement.ForeColorProperty) && !element.ForeColor.IsEmpty) style.ForeColor = element.ForeColor;
            if (element.IsLocalValue(VisualElement.FontProperty) && element.Font != null) style.Font = element.Font;
            if (element.IsLocalValue(LightVisualElement.TextAlignmentProperty)) style.Alignment = Align(element.TextAlignment);
        }

        private void OnCellFormatting(object sender, DataGridViewCellFormattingEventArgs e)
        {
            if (e.RowIndex < 0 || e.ColumnIndex < 0 || e.RowIndex >= Grid.Rows.Count) return;
            var row = RowOf(Grid.Rows[e.RowIndex]);
            var column = ColumnAt(e.ColumnIndex);
            if (row == null || column == null) return;
            formatting = true;
            try
            {
                if (!(column is GridViewCheckBoxColumn) && !(column is GridViewCommandColumn) && !string.IsNullOrEmpty(column.FormatString)
                    && e.Value != null && !(e.Value is DBNull))
                {
                    e.Value = GridCellElement.FormatValue(column, e.Value);
                    e.FormattingApplied = true;
                }
                if (column is GridViewCommandColumn cmd && cmd.UseDefaultText)
                {
                    e.Value = cmd.DefaultText;
                    e.FormattingApplied = true;
                }
                if (!isMaster) return;
                if (owner.HasRowFormatting)
                {
                    var rowElement = row.RowElement;
                    rowElement.IsOdd = e.RowIndex % 2 == 1;
                    owner.RaiseRowFormatting(rowElement);
                }
                if (row.RowElementCreated) ApplyStyle(row.RowElement, e.CellStyle);

                var cellInfo = row.Cells[column];
                if (!owner.HasCellFormatting && !owner.HasToolTipTextNeeded && !cellInfo.ElementCreated) return;
                var element = cellInfo.CellElement;
                if (owner.HasCellFormatting) owner.RaiseCellFormatting(element);
                ApplyStyle(element, e.CellStyle);
                if (element is GridCommandCellElement command && command.Button.IsLocalValue(RadItem.TextProperty))
                {
                    e.Value = command.Button.Text;
                    e.FormattingApplied = true;
                }
                string tip = element.ToolTipText;
                if (owner.HasToolTipTextNeeded)
                {
                    var args = new ToolTipTextNeededEventArgs(tip);
                    owner.RaiseToolTipTextNeeded(element, args);
                    tip = args.ToolTipText;
                }
                var dgvCell = Grid.Rows[e.RowIndex].Cells[e.ColumnIndex];
                if ((dgvCell.ToolTipText ?? string.Empty) != (tip ?? string.Empty)) dgvCell.ToolTipText = tip ?? string.Empty;
            }
            finally { formatting = false; }
        }

        private void OnCellPainting(object sender, DataGridViewCellPaintingEventArgs e)
        {
            if (e.RowIndex < 0 || e.ColumnIndex < 0 || e.RowIndex >= Grid.Rows.Count) return;
            if (!(ColumnAt(e.ColumnIndex) is GridViewCommandColumn column)) return;
            var row = RowOf(Grid.Rows[e.RowIndex]);
            if (row == null || !row.Cells[column].ElementCreated) return;
            var button = ((GridCommandCellElement)row.Cells[column].CellElement).Button;
            var image = button.Image;
            if (image == null) return;
            e.Paint(e.CellBounds, DataGridViewPaintParts.All & ~DataGridViewPaintParts.ContentForeground);
            var area = Rectangle.Inflate(e.CellBounds, -3, -3);
            var size = image.Size;
            if (size.Width > area.Width || size.Height > area.Height)
            {
                float scale = Math.Min((float)area.Width / Math.Max(1, size.Width), (float)area.Height / Math.Max(1, size.Height));
                size = new Size(Math.Max(1, (int)(size.Width * scale)), Math.Max(1, (int)(size.Height * scale)));
            }
            int x, y;
            switch (button.ImageAlignment)
            {
                case ContentAlignment.TopLeft: case ContentAlignment.MiddleLeft: case ContentAlignment.BottomLeft: x = area.Left; break;
                case ContentAlignment.TopRight: case ContentAlignment.MiddleRight: case ContentAlignment.BottomRight: x = area.Right - size.Width; break;
                default: x = area.Left + (area.Width - size.Width) / 2; break;
            }
            switch (button.ImageAlignment)
            {
                case ContentAlignment.TopLeft: case ContentAlignment.TopCenter: case ContentAlignment.TopRight: y = area.Top; break;
                case ContentAlignment.BottomLeft: case ContentAlignment.BottomCenter: case ContentAlignment.BottomRight: y = area.Bottom - size.Height; break;
                default: y = area.Top + (area.Height - size.Height) / 2; break;
            }
            e.Graphics.DrawImage(image, new Rectangle(x, y, size.Width, size.Height));
            e.Handled = true;
        }
    }
}
