// Stand-in for the Microsoft Excel interop types (Microsoft.Office.Interop.Excel) that the program and
// 010's own interfaces name. Excel itself cannot run here: a workbook keeps its cells in memory, and each
// sheet is written as a CSV file (UTF-8) to the folder named by the appSetting "ExcelExportFolder"
// (default: <temp>/ExcelExport), as <workbook>-<sheet>.csv, so what the program exported can be read.
namespace Microsoft.Office.Interop.Excel
{
    using System;
    using System.Collections.Generic;
    using System.Configuration;
    using System.IO;
    using System.Linq;
    using System.Runtime.InteropServices;
    using System.Text;

    public enum XlCreator { xlCreatorCode = 1480803660 }

    public enum XlCmdType { xlCmdCube = 1, xlCmdSql = 2, xlCmdTable = 3, xlCmdDefault = 4, xlCmdList = 5 }

    public interface ModelColumnName { string Name { get; } }

    public interface CalculatedMembers { int Count { get; } }

    public interface _Application
    {
        bool Visible { get; set; }
        Workbooks Workbooks { get; }
        void Quit();
    }

    [ComImport, Guid("000208D5-0000-0000-C000-000000000046"), CoClass(typeof(ApplicationClass))]
    public interface Application : _Application { }

    public interface Workbooks
    {
        /// <summary>
        /// Template is ignored and the new workbook starts with no sheets, whereas Excel opens the
        /// template and gives every new workbook at least one sheet.
        /// </summary>
        Workbook Add(object Template = null);
        int Count { get; }
    }

    public interface Workbook
    {
        Sheets Worksheets { get; }
        string Name { get; }
    }

    public interface Sheets
    {
        /// <summary>
        /// Before, After, Count and Type are ignored and one sheet is always put first, whereas
        /// Excel adds the given number of sheets where Before or After places them.
        /// </summary>
        object Add(object Before = null, object After = null, object Count = null, object Type = null);
        int Count { get; }
    }

    public interface Worksheet
    {
        Range Cells { get; }
        string Name { get; set; }
    }

    public interface Range
    {
        object this[object RowIndex, object ColumnIndex] { get; set; }
    }

    [ClassInterface(ClassInterfaceType.None)]
    public class ApplicationClass : Application, Workbooks
    {
        internal static readonly object Sync = new object();
        private readonly List<WorkbookClass> books = new List<WorkbookClass>();
        private static int bookNumber;

        public ApplicationClass()
        {
            AppDomain.CurrentDomain.ProcessExit += (s, e) => Flush();
        }

        /// <summary>
        /// Visible is only stored and no window appears, unlike Excel, which shows or hides its
        /// window.
        /// </summary>
        public bool Visible { get; set; }

        public Workbooks Workbooks { get { return this; } }

        public Workbook Add(object Template = null)
        {
            var book = new WorkbookClass(this, "Book" + System.Threading.Interlocked.Increment(ref bookNumber));
            books.Add(book);
            return book;
        }

        public int Count { get { return books.Count; } }

        public void Quit() { Flush(); }

        /// <summary>Writes every sheet of every workbook as a CSV file.</summary>
        public void Flush()
        {
            lock (Sync)
                foreach (var book in books)
                    foreach (var sheet in book.SheetList)
                        sheet.Write(book.Name);
        }

        internal static string Folder
        {
            get
            {
                var folder = ConfigurationManager.AppSettings["ExcelExportFolder"];
                if (string.IsNullOrEmpty(folder)) folder = Path.Combine(Path.GetTempPath(), "ExcelExport");
                Directory.CreateDirectory(folder);
                return folder;
            }
        }
    }

    internal class WorkbookClass : Workbook, Sheets
    {
        private readonly ApplicationClass app;
        internal readonly List<WorksheetClass> SheetList = new List<WorksheetClass>();

        internal WorkbookClass(ApplicationClass app, string name) { this.app = app; Name = name; }

        public string Name { get; private set; }

        public Sheets Worksheets { get { return this; } }

        public object Add(object Before = null, object After = null, object Count = null, object Type = null)
        {
            var sheet = new WorksheetClass(app, "Sheet" + (SheetList.Count + 1));
            SheetList.Insert(0, sheet);
            return sheet;
        }

        int Sheets.Count { get { return SheetList.Count; } }
    }

    internal class WorksheetClass : Worksheet, Range
    {
        private readonly ApplicationClass app;
        private readonly SortedDictionary<int, SortedDictionary<int, object>> rows = new SortedDictionary<int, SortedDictionary<int, object>>();
        private System.Threading.Timer flushTimer;

        internal WorksheetClass(ApplicationClass app, string name) { this.app = app; Name = name; }

        public string Name { get; set; }

        public Range Cells { get { return this; } }

        /// <summary>
        /// Reading gives the stored value itself, or null for an empty cell, whereas Excel gives a
        /// Range object whose Value must then be read.
        /// </summary>
        public object this[object RowIndex, object ColumnIndex]
        {
            get
            {
                lock (ApplicationClass.Sync)
                {
                    SortedDictionary<int, object> row;
                    object value;
                    return rows.TryGetValue(Convert.ToInt32(RowIndex), out row) && row.TryGetValue(Convert.ToInt32(ColumnIndex), out value) ? value : null;
                }
            }
            set
            {
                lock (ApplicationClass.Sync)
                {
                    int r = Convert.ToInt32(RowIndex), c = Convert.ToInt32(ColumnIndex);
                    if (r < 1 || c < 1) throw new COMException("Exception from HRESULT: 0x800A03EC");
                    SortedDictionary<int, object> row;
                    if (!rows.TryGetValue(r, out row)) rows[r] = row = new SortedDictionary<int, object>();
                    row[c] = value;
                    // The sheet is written once the program has stopped filling it for a moment.
                    if (flushTimer == null) flushTimer = new System.Threading.Timer(_ => app.Flush());
                    flushTimer.Change(500, System.Threading.Timeout.Infinite);
                }
            }
        }

        internal void Write(string bookName)
        {
            if (rows.Count == 0) return;
            int lastCol = rows.Values.Max(r => r.Keys.Max());
            var sb = new StringBuilder();
            for (int r = 1; r <= rows.Keys.Max(); r++)
            {
                SortedDictionary<int, object> row;
                rows.TryGetValue(r, out row);
                var cells = new string[lastCol];
                for (int c = 1; c <= lastCol; c++)
                {
                    object v = null;
                    if (row != null) row.TryGetValue(c, out v);
                    cells[c - 1] = Quote(v == null || v is DBNull ? "" : Convert.ToString(v, System.Globalization.CultureInfo.InvariantCulture));
                }
                sb.Append(string.Join(",", cells)).Append("\r\n");
            }
            File.WriteAllText(Path.Combine(ApplicationClass.Folder, bookName + "-" + Name + ".csv"), sb.ToString(), new UTF8Encoding(true));
        }

        private static string Quote(string s)
        {
            return s.IndexOfAny(new[] { ',', '"', '\r', '\n' }) >= 0 ? "\"" + s.Replace("\"", "\"\"") + "\"" : s;
        }
    }
}
