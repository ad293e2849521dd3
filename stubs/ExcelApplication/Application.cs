// Stand-in for Excel's automation object "Excel.Application" (no COM or Excel here). Visual Basic's CreateObject on
// Mono makes the class of the program's folder whose ProgId attribute matches, so frmMain.ImportFromExcel's late-bound
// calls land here: Workbooks.Open, Application.Version, ActiveSheet (UsedRange.Rows.Count, Cells(row, col)),
// ActiveWorkbook.Close and Quit. Workbooks (.xls and .xlsx) are read with ExcelDataReader. The namespace is not
// "Excel" so that it clashes with no "Imports excel = ..." alias in the desktop.
using System;
using System.Collections.Generic;
using System.IO;
using System.Runtime.InteropServices;
using ExcelDataReader;

namespace ExcelAutomation
{
    [ProgId("Excel.Application")]
    public class ApplicationClass
    {
        public ApplicationClass()
        {
            Workbooks = new Workbooks(this);
        }

        /// <summary>The automation object itself, as Excel's Application property is.</summary>
        public ApplicationClass Application => this;

        /// <summary>Excel's version number as text; this stand-in answers as Excel 2016.</summary>
        public string Version => "16.0";

        public Workbooks Workbooks { get; }

        public Workbook ActiveWorkbook { get; internal set; }

        public Worksheet ActiveSheet => ActiveWorkbook?.ActiveSheet;

        public void Quit()
        {
            ActiveWorkbook = null;
        }
    }

    public class Workbooks
    {
        private readonly ApplicationClass _app;

        internal Workbooks(ApplicationClass app)
        {
            _app = app;
        }

        /// <summary>Reads the first sheet of the workbook at FileName, which becomes the active sheet.</summary>
        public Workbook Open(string FileName)
        {
            var rows = new List<object[]>();
            using (var stream = File.Open(FileName, FileMode.Open, FileAccess.Read, FileShare.ReadWrite))
            using (var reader = ExcelReaderFactory.CreateReader(stream))
            {
                while (reader.Read())
                {
                    var row = new object[reader.FieldCount];
                    for (int i = 0; i < row.Length; i++) row[i] = reader.GetValue(i);
                    rows.Add(row);
                }
            }
            var book = new Workbook(_app, new Worksheet(rows));
            _app.ActiveWorkbook = book;
            return book;
        }
    }

    public class Workbook
    {
        private readonly ApplicationClass _app;

        internal Workbook(ApplicationClass app, Worksheet sheet)
        {
            _app = app;
            ActiveSheet = sheet;
        }

        internal Worksheet ActiveSheet { get; }

        public void Close()
        {
            if (_app.ActiveWorkbook == this) _app.ActiveWorkbook = null;
        }
    }

    public class Worksheet
    {
        private readonly List<object[]> _rows;

        internal Worksheet(List<object[]> rows)
        {
            _rows = rows;
        }

        /// <summary>The rows from the first to the last that hold a value.</summary>
        public Range UsedRange
        {
            get
            {
                int first = _rows.FindIndex(HasValue), last = _rows.FindLastIndex(HasValue);
                return new Range(first < 0 ? 0 : last - first + 1);
            }
        }

        /// <summary>The value of the cell at 1-based row and column: Double, String, Date or Boolean; Nothing when empty.</summary>
        public object Cells(int row, int column)
        {
            if (row > _rows.Count) return null;
            var cells = _rows[row - 1];
            if (column > cells.Length) return null;
            var value = cells[column - 1];
            if (value == null || value is DBNull) return null;
            if (value is DateTime || value is string || value is bool || value is double) return value;
            if (value is TimeSpan time) return DateTime.FromOADate(time.TotalDays);
            return Convert.ToDouble(value);
        }

        private static bool HasValue(object[] row) => Array.Exists(row, v => v != null && !(v is DBNull) && !(v is string s && s.Length == 0));
    }

    public class Range
    {
        internal Range(int rowCount)
        {
            Count = rowCount;
        }

        /// <summary>The range's rows (a range of whole rows is its own rows).</summary>
        public Range Rows => this;

        public int Count { get; }
    }
}
