// Stand-in for Microsoft.Reporting.WinForms.ReportViewer: no RDLC layout is rendered. The viewer shows the report's
// parameters and each data source in a grid, raises RenderingComplete once shown, and PrintDialog prints those
// rows through System.Drawing.Printing.
using System;
using System.Collections;
using System.Collections.Generic;
using System.Collections.ObjectModel;
using System.ComponentModel;
using System.Drawing;
using System.Drawing.Printing;
using System.Linq;
using System.Windows.Forms;

namespace Microsoft.Reporting.WinForms
{
    public enum DisplayMode
    {
        PrintLayout,
    }

    public class RenderingCompleteEventArgs : EventArgs
    {
    }

    public class ReportParameter
    {
        public ReportParameter(string name, string value)
        {
            Name = name;
            Value = value;
        }

        public string Name { get; }
        public string Value { get; }
    }

    public class ReportDataSource
    {
        public string Name { get; set; }
        /// <summary>A BindingSource, DataTable, DataView or any list.</summary>
        public object Value { get; set; }
    }

    public class ReportDataSourceCollection : Collection<ReportDataSource>
    {
    }

    public class LocalReport
    {
        private readonly List<ReportParameter> _parameters = new List<ReportParameter>();

        public string ReportEmbeddedResource { get; set; }
        public ReportDataSourceCollection DataSources { get; } = new ReportDataSourceCollection();
        internal IReadOnlyList<ReportParameter> Parameters => _parameters;

        public void SetParameters(IEnumerable<ReportParameter> parameters)
        {
            foreach (var p in parameters)
            {
                if (p == null) continue;
                _parameters.RemoveAll(x => string.Equals(x.Name, p.Name, StringComparison.OrdinalIgnoreCase));
                _parameters.Add(p);
            }
        }
    }

    public class ReportViewer : UserControl
    {
        private readonly Label _header = new Label { Dock = DockStyle.Top, AutoSize = false, Height = 40, Padding = new Padding(4) };
        private readonly TabControl _tabs = new TabControl { Dock = DockStyle.Fill };
        private bool _renderPending;

        public ReportViewer()
        {
            Controls.Add(_tabs);
            Controls.Add(_header);
        }

        public LocalReport LocalReport { get; } = new LocalReport();
        public bool ShowBackButton { get; set; } = true;
        public bool ShowDocumentMapButton { get; set; } = true;
        public bool ShowParameterPrompts { get; set; } = true;

        public event EventHandler<RenderingCompleteEventArgs> RenderingComplete;

        /// <summary>Shows the report's data and raises RenderingComplete once the viewer is on screen.</summary>
        public void SetDisplayMode(DisplayMode mode) => Render();

        /// <summary>Asks for a printer and prints the report's parameters and data rows.</summary>
        public DialogResult PrintDialog()
        {
            using (var doc = new PrintDocument())
            using (var dialog = new PrintDialog { Document = doc, UseEXDialog = true })
            {
                doc.DocumentName = LocalReport.ReportEmbeddedResource ?? Name;
                var result = dialog.ShowDialog(FindForm());
                if (result != DialogResult.OK) return result;
                var lines = ReportLines();
                int next = 0;
                doc.PrintPage += (s, e) =>
                {
                    using (var font = new Font(FontFamily.GenericMonospace, 8f))
                    {
                        float y = e.MarginBounds.Top, lineHeight = font.GetHeight(e.Graphics);
                        while (next < lines.Count && y + lineHeight <= e.MarginBounds.Bottom)
                        {
                            e.Graphics.DrawString(lines[next++], font, Brushes.Black, e.MarginBounds.Left, y);
                            y += lineHeight;
                        }
                    }
                    e.HasMorePages = next < lines.Count;
                };
                doc.Print();
                return result;
            }
        }

        protected override void OnHandleCreated(EventArgs e)
        {
            base.OnHandleCreated(e);
            if (_renderPending) BeginInvoke(new Action(RaiseRenderingComplete));
        }

        private void Render()
        {
            _header.Text = (LocalReport.ReportEmbeddedResource ?? string.Empty) + Environment.NewLine +
                           string.Join("   ", LocalReport.Parameters.Select(p => p.Name + ": " + p.Value));
            _tabs.TabPages.Clear();
            foreach (var source in LocalReport.DataSources)
            {
                var page = new TabPage(source.Name ?? string.Empty);
                page.Controls.Add(new DataGridView
                {
                    Dock = DockStyle.Fill,
                    ReadOnly = true,
                    AllowUserToAddRows = false,
                    AllowUserToDeleteRows = false,
                    AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.DisplayedCells,
                    DataSource = source.Value,
                });
                _tabs.TabPages.Add(page);
            }
            _renderPending = true;
            if (IsHandleCreated) BeginInvoke(new Action(RaiseRenderingComplete));
        }

        private void RaiseRenderingComplete()
        {
            if (!_renderPending) return;
            _renderPending = false;
            RenderingComplete?.Invoke(this, new RenderingCompleteEventArgs());
        }

        /// <summary>The report as text lines: title, parameters, then each data source's columns and rows.</summary>
        private List<string> ReportLines()
        {
            var lines = new List<string> { LocalReport.ReportEmbeddedResource ?? string.Empty };
            lines.AddRange(LocalReport.Parameters.Select(p => p.Name + ": " + p.Value));
            foreach (var source in LocalReport.DataSources)
            {
                lines.Add(string.Empty);
                lines.Add(source.Name ?? string.Empty);
                var list = ListOf(source.Value);
                if (list == null) continue;
                var props = ListBindingHelper.GetListItemProperties(list).Cast<PropertyDescriptor>().ToList();
                lines.Add(string.Join(" | ", props.Select(p => p.DisplayName)));
                foreach (var row in list)
                    lines.Add(string.Join(" | ", props.Select(p => Convert.ToString(p.GetValue(row)))));
            }
            return lines;
        }

        private static IList ListOf(object value)
        {
            var list = ListBindingHelper.GetList(value);
            if (list is IList l) return l;
            if (list is IListSource src) return src.GetList();
            return list is IEnumerable e ? e.Cast<object>().ToList() : null;
        }
    }
}
