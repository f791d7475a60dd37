// Stand-in for OpenOffice Calc, which can't run here: a new Calc document is a small window showing
// a grid of cells. Ctrl+V pastes the clipboard's tab-separated lines from the active cell, A1; the
// cells keep and show the text, background colour, font height and weight that the caller sets.
// Calls from other threads run on the window's thread, in turn with its messages (keys included).
using System;
using System.Collections.Generic;
using System.Drawing;
using System.Runtime.InteropServices;
using System.Windows.Forms;

namespace OpenOffice
{
    public class SpreadsheetDocument : Form
    {
        private const int ColumnWidth = 80, RowHeight = 20, RowHeaderWidth = 40;
        private readonly Sheet sheet;
        private bool focusAsked;

        public SpreadsheetDocument()
        {
            sheet = new Sheet(this);
            Text = "Untitled 1 - OpenOffice Calc (stand-in)";
            ClientSize = new Size(640, 400);
            DoubleBuffered = true;
            AutoScroll = true;
        }

        public Sheets getSheets()
        {
            return new Sheets(sheet);
        }

        internal T OnWindowThread<T>(Func<T> call)
        {
            return InvokeRequired ? (T)Invoke(call) : call();
        }

        protected override void OnKeyDown(KeyEventArgs e)
        {
            base.OnKeyDown(e);
            if (e.Control && e.KeyCode == Keys.V)
                Paste(Clipboard.GetText());
        }

        // Each line fills a row and each tab-separated field a cell, from the active cell A1.
        private void Paste(string text)
        {
            string[] lines = text.Replace("\r\n", "\n").Split('\n');
            int rowCount = lines[lines.Length - 1].Length == 0 ? lines.Length - 1 : lines.Length;
            for (int row = 0; row < rowCount; row++)
            {
                string[] fields = lines[row].Split('\t');
                for (int column = 0; column < fields.Length; column++)
                    sheet.getCellByPosition(column, row).setFormula(fields[column]);
            }
        }

        internal void CellChanged(int column, int row)
        {
            Size extent = new Size(RowHeaderWidth + (column + 1) * ColumnWidth, (row + 2) * RowHeight);
            AutoScrollMinSize = new Size(Math.Max(extent.Width, AutoScrollMinSize.Width), Math.Max(extent.Height, AutoScrollMinSize.Height));
            Invalidate();
        }

        private static string ColumnName(int column)
        {
            return (column >= 26 ? ColumnName(column / 26 - 1) : "") + (char)('A' + column % 26);
        }

        [DllImport("libX11")] private static extern IntPtr XOpenDisplay(string name);
        [DllImport("libX11")] private static extern int XSetInputFocus(IntPtr display, IntPtr window, int revertTo, IntPtr time);
        [DllImport("libX11")] private static extern int XCloseDisplay(IntPtr display);

        // A new Calc window takes the keyboard focus. Under X without a window manager nothing
        // gives it, so once the window is on screen (first paint) the document asks the X server
        // for it, as a window manager would; Mono then makes it the active window.
        private void TakeFocus()
        {
            IntPtr display = XOpenDisplay(null);
            XSetInputFocus(display, Handle, 2, IntPtr.Zero);
            XCloseDisplay(display);
        }

        protected override void OnPaint(PaintEventArgs e)
        {
            if (!focusAsked && Environment.GetEnvironmentVariable("DISPLAY") != null)
            {
                focusAsked = true;
                TakeFocus();
            }
            Graphics g = e.Graphics;
            g.Clear(Color.White);
            g.TranslateTransform(AutoScrollPosition.X, AutoScrollPosition.Y);
            int columns = (ClientSize.Width - AutoScrollPosition.X) / ColumnWidth + 1;
            int rows = (ClientSize.Height - AutoScrollPosition.Y) / RowHeight + 1;
            foreach (KeyValuePair<Point, Cell> pair in sheet.Cells)
            {
                Cell cell = pair.Value;
                Rectangle box = new Rectangle(RowHeaderWidth + pair.Key.X * ColumnWidth, (pair.Key.Y + 1) * RowHeight, ColumnWidth, RowHeight);
                if (cell.backColor != -1)
                    using (Brush back = new SolidBrush(Color.FromArgb(255, Color.FromArgb(cell.backColor))))
                        g.FillRectangle(back, box);
                using (Font font = new Font(Font.FontFamily, cell.charHeight, cell.charWeight > 100 ? FontStyle.Bold : FontStyle.Regular))
                    g.DrawString(cell.text, font, Brushes.Black, box);
            }
            for (int column = 0; column < columns; column++)
            {
                Rectangle box = new Rectangle(RowHeaderWidth + column * ColumnWidth, 0, ColumnWidth, RowHeight);
                g.FillRectangle(SystemBrushes.Control, box);
                g.DrawString(ColumnName(column), Font, Brushes.Black, box);
                g.DrawLine(Pens.LightGray, box.Right, 0, box.Right, rows * RowHeight);
            }
            for (int row = 1; row < rows; row++)
            {
                Rectangle box = new Rectangle(0, row * RowHeight, RowHeaderWidth, RowHeight);
                g.FillRectangle(SystemBrushes.Control, box);
                g.DrawString(row.ToString(), Font, Brushes.Black, box);
                g.DrawLine(Pens.LightGray, 0, box.Bottom, RowHeaderWidth + columns * ColumnWidth, box.Bottom);
            }
            g.FillRectangle(SystemBrushes.Control, 0, 0, RowHeaderWidth, RowHeight);
            g.DrawRectangle(new Pen(Color.Black, 2), RowHeaderWidth, RowHeight, ColumnWidth, RowHeight);
        }
    }

    public class Sheets
    {
        private readonly Sheet sheet;
        private bool focusAsked;

        internal Sheets(Sheet sheet)
        {
            this.sheet = sheet;
        }

        // A new document has a single sheet.
        public Sheet getByIndex(int index)
        {
            if (index != 0)
                throw new IndexOutOfRangeException("The document has one sheet; no sheet at index " + index);
            return sheet;
        }
    }

    public class Sheet
    {
        internal readonly SpreadsheetDocument Document;
        internal readonly Dictionary<Point, Cell> Cells = new Dictionary<Point, Cell>();

        internal Sheet(SpreadsheetDocument document)
        {
            Document = document;
        }

        public Cell getCellByPosition(int column, int row)
        {
            return Document.OnWindowThread(() =>
            {
                Cell cell;
                if (!Cells.TryGetValue(new Point(column, row), out cell))
                    Cells.Add(new Point(column, row), cell = new Cell(Document, column, row));
                return cell;
            });
        }
    }

    // Colours are 0xRRGGBB, -1 for none; heights in points; weights as in Calc (100 normal, more is bold).
    public class Cell
    {
        private readonly SpreadsheetDocument document;
        private readonly int column, row;
        internal string text = "";
        internal int backColor = -1;
        internal float charHeight = 10, charWeight = 100;

        internal Cell(SpreadsheetDocument document, int column, int row)
        {
            this.document = document;
            this.column = column;
            this.row = row;
        }

        public void setFormula(string formula)
        {
            Set(() => text = formula);
        }

        public string String
        {
            get { return document.OnWindowThread(() => text); }
        }

        public int CellBackColor
        {
            get { return document.OnWindowThread(() => backColor); }
            set { Set(() => backColor = value); }
        }

        public float CharHeight
        {
            get { return document.OnWindowThread(() => charHeight); }
            set { Set(() => charHeight = value); }
        }

        public float CharWeight
        {
            get { return document.OnWindowThread(() => charWeight); }
            set { Set(() => charWeight = value); }
        }

        private void Set(Action change)
        {
            document.OnWindowThread(() => { change(); document.CellChanged(column, row); return 0; });
        }
    }
}
