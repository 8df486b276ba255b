// Stand-ins for the ActiveX controls the forms host: AxMSFlexGridLib.AxMSFlexGrid (MSFlexGrid, handed on to
// a DataGridView) and AxMSWinsockLib.AxWinsock (Winsock control; no member of it is called). There is no COM here.
using System;
using System.Drawing;
using System.Linq;
using System.Windows.Forms;

namespace AxMSFlexGridLib
{
    /// <summary>
    /// A grid that hands on to DataGridView; the saved ActiveX state is accepted and not used. As in
    /// MSFlexGrid, Rows and Cols count the fixed (gray heading) rows and columns too, Row/Col is the current
    /// cell and RowSel/ColSel the far corner of the selection, which the user sets by clicking or dragging;
    /// CellBackColor is the current cell's colour. Widths are in twips.
    /// </summary>
    public class AxMSFlexGrid : DataGridView
    {
        private int fixedRows = 1, fixedCols = 1, row, col, rowSel, colSel;

        public AxMSFlexGrid()
        {
            RowHeadersVisible = false;
            ColumnHeadersVisible = false;
            AllowUserToAddRows = false;
            AllowUserToDeleteRows = false;
            AllowUserToResizeRows = false;
            ReadOnly = true;
            SelectionMode = DataGridViewSelectionMode.CellSelect;
            ColumnCount = 2;
            base.Rows.Add(2);
            SelectionChanged += (s, e) => TakeSelection();
        }

        public AxHost.State OcxState { get; set; }

        public new int Rows { get { return RowCount; } set { RowCount = value; Shade(); } }
        public int Cols { get { return ColumnCount; } set { ColumnCount = value; Shade(); } }
        public int FixedRows { get { return fixedRows; } set { fixedRows = value; Shade(); } }
        public int FixedCols { get { return fixedCols; } set { fixedCols = value; Shade(); } }

        /// <summary>Setting the current cell ends the selection there, as in MSFlexGrid.</summary>
        public int Row { get { return row; } set { row = rowSel = value; ClearSelection(); } }
        public int Col { get { return col; } set { col = colSel = value; ClearSelection(); } }
        public int RowSel { get { return rowSel; } set { rowSel = value; } }
        public int ColSel { get { return colSel; } set { colSel = value; } }

        public Color CellBackColor
        {
            get { return base.Rows[row].Cells[col].Style.BackColor; }
            set { base.Rows[row].Cells[col].Style.BackColor = value; }
        }

        public string get_TextMatrix(int row, int col) { return Convert.ToString(base.Rows[row].Cells[col].Value); }
        public void set_TextMatrix(int row, int col, string value) { base.Rows[row].Cells[col].Value = value; }
        public void set_ColWidth(int index, int value) { Columns[index].Width = Math.Max(2, value / 15); }

        private void Shade()
        {
            foreach (DataGridViewRow r in base.Rows)
                foreach (DataGridViewCell c in r.Cells)
                    if (c.RowIndex < fixedRows || c.ColumnIndex < fixedCols) c.Style.BackColor = SystemColors.Control;
        }

        /// <summary>Dragging with the left button selects the cells from where it began, as MSFlexGrid does.</summary>
        protected override void OnMouseMove(MouseEventArgs e)
        {
            base.OnMouseMove(e);
            var hit = HitTest(e.X, e.Y);
            if (e.Button != MouseButtons.Left || CurrentCell == null || hit.RowIndex < 0 || hit.ColumnIndex < 0) return;
            int r0 = CurrentCell.RowIndex, c0 = CurrentCell.ColumnIndex;
            for (int r = 0; r < RowCount; r++)
                for (int c = 0; c < ColumnCount; c++)
                    base.Rows[r].Cells[c].Selected = r >= Math.Min(r0, hit.RowIndex) && r <= Math.Max(r0, hit.RowIndex) && c >= Math.Min(c0, hit.ColumnIndex) && c <= Math.Max(c0, hit.ColumnIndex);
            TakeSelection();
        }

        /// <summary>The user's selection: the cell clicked first is Row/Col, the opposite corner RowSel/ColSel.</summary>
        private void TakeSelection()
        {
            if (SelectedCells.Count == 0 || CurrentCell == null) return;
            var cells = SelectedCells.Cast<DataGridViewCell>();
            row = CurrentCell.RowIndex;
            col = CurrentCell.ColumnIndex;
            rowSel = cells.Max(c => c.RowIndex) == row ? cells.Min(c => c.RowIndex) : cells.Max(c => c.RowIndex);
            colSel = cells.Max(c => c.ColumnIndex) == col ? cells.Min(c => c.ColumnIndex) : cells.Max(c => c.ColumnIndex);
        }
    }
}

namespace AxMSWinsockLib
{
    /// <summary>The invisible Winsock control; the console calls none of its members.</summary>
    public class AxWinsock : Control
    {
        public AxWinsock() { Visible = false; }
    }
}
