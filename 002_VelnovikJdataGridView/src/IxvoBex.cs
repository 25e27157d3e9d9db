/*
 * Draws a summary strip under the last row of a DataGridView, with a colored cell for each
 * displayed column and a total in the columns that ask for one. After the base grid paints,
 * OnPaint splits IdArray and ValueArray on ':' and pairs their entries by position. Entry j of
 * IdArray names a zero-based column index, and entry j of ValueArray picks C (data row count), S
 * (sum) or A (average) for that column. Sums and averages are formatted with MyFormat, and
 * BottomAlignment places each value within its column. Nothing is drawn when IsView is false or
 * the last row is off screen.
 */
using System;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;

namespace Velnovik.JdataGridView
{
    /// <summary>
    /// The settings are plain fields that are read on each paint, and the setters do not repaint,
    /// so a change shows up the next time the grid paints.
    /// </summary>
    public class IxvoBex:DataGridView
    {
        BottomAlign _BottomAlignment = BottomAlign.left;
        [Category("Obdemex"),Description("附加行排列方式")]
        public BottomAlign BottomAlignment
        {
            get { return _BottomAlignment; }
            set { _BottomAlignment = value; }
        }

        bool _IsView = true;
        [Description("是否要附加行")]
        [Category("Obdemex")]
        public bool IsView
        {
            get { return _IsView; }
            set { _IsView = value; }
        }

        private Color _myColor;
        [Category("Obdemex"), 
        Description("附加行的背景颜色"),
        DefaultValue(typeof(Color),"")]
        public Color MyColor
        {
            get { return _myColor; }
            set { _myColor = value; }
        }

        /// <summary>
        /// Entries are compared with i.ToString(), so '01' or ' 1' matches no column. For example,
        /// '0:2' with ValueArray 'C:S' shows the count under column 0 and the sum under column 2.
        /// </summary>
        string _IdArray = "0";
        [Description("这一列是个数组\n  比如你要在第一列统计行数，第二列统计总和\n  可‘0:1‘,0是指第一列，1指第二列，中间用\n  冒号‘:’分开"), Category("Obdemex")]
        public string IdArray
        {
            get { return _IdArray; }
            set { _IdArray = value; }
        }
        /// <summary>
        /// Entries are case-sensitive and compared whole, and any other text shows placeholder
        /// text. ValueArray needs an entry j for each matching entry j of IdArray; otherwise the
        /// index throws and the catch leaves that column blank.
        /// </summary>
        string _ValueArray = "C";
        [Description("这一列与IdArray列方式一样，很各列对应好\n这一列可取C,S,A,分别指总行数，总和，平均数。如与IdArray对应，写成“C:S”"), Category("Obdemex")]
        public string ValueArray
        {
            get { return _ValueArray; }
            set { _ValueArray = value; }
        }

        /// <summary>
        /// This goes into a composite format string as '{0:' + MyFormat + '}', so with N2 a sum of
        /// 6.5 prints as 6.50.
        /// </summary>
        string _MyFormat = "N2";
        [Category("Obdemex"),Description("这一列是指数据显示的方式（只对求和，求平均生效），与Format的参数一样\nN1表示取一位小数\nC表示货币型\nD是十进制\nE是科学型\nX十六进制")]
        public string MyFormat
        {
            get { return _MyFormat; }
            set { _MyFormat = value; }
        }
        protected override void OnPaint(PaintEventArgs e)
        {
            base.OnPaint(e);
            if (IsView == false)
            {
                return;
            }
            // When the setting is empty, this array of 50 nulls stays in place, so no column index
            // matches and no values are shown.
            string[] idA = new string[50];
            if (!string.IsNullOrEmpty(IdArray))
            {
                idA = IdArray.Split(':');
            }
            string[] valA = new string[50];
            if (!string.IsNullOrEmpty(ValueArray))
            {
                valA = ValueArray.Split(':');
            }

            Graphics g;
            // When OnPaint is called with null, the Graphics comes from the grid's own window
            // handle.
            if (e == null)
            {
                g = Graphics.FromHwnd(this.Handle);
            }
            else
            {
                g = e.Graphics;
            }
            SolidBrush backBrush = new SolidBrush(System.Drawing.SystemColors.Control);
            SolidBrush valBrush = new SolidBrush(MyColor);
            Pen borderPen = new Pen(Brushes.White, 1);
            // Drawing happens only while the last row is at least partly visible, so the strip
            // follows the end of the data.
            if (Rows.Count > 0 && Rows[Rows.Count - 1].Displayed)
            {
                // The strip starts directly under the last row, at its displayed top plus its
                // height. For example, a row shown at y 100 with height 22 puts the 23-pixel strip
                // at 122.
                int y = GetRowDisplayRectangle(RowCount - 1, true).Location.Y +
               Rows[RowCount - 1].Height;

                g.FillRectangle(backBrush, 2, y, RowHeadersWidth - 2, 23);
                g.DrawLine(borderPen, new Point(2, y), new Point(RowHeadersWidth - 1, y));
                g.DrawLine(borderPen, new Point(2, y), new Point(2, y + 23));
                StringFormat sformat = new StringFormat();
                sformat.Alignment = StringAlignment.Near;
                sformat.LineAlignment = StringAlignment.Near;
                // Column cells start one pixel past the row headers.
                int curX = RowHeadersWidth + 1;
                // The rows that hold data: all of them, less the empty new row when there is one.
                int dataRows = NewRowIndex < 0 ? Rows.Count : NewRowIndex;
                for (int i = 0; i < ColumnCount; i++)
                {
                    if (Columns[i].Displayed)
                    {
                        int fromX = curX;
                        g.FillRectangle(valBrush, curX, y, GetColumnDisplayRectangle(i, false).Width - 1, 23);
                        // Only columns shown at full width get a value; a partly scrolled column
                        // is filled, and every displayed column moves curX along by its shown width.
                        if (GetColumnDisplayRectangle(i, false).Width == Columns[i].Width)
                        {
                            string val = "";
                            int segWidth = GetColumnDisplayRectangle(i, false).Width;
                            try
                            {
                                if (idA != null && valA != null)
                                {
                                    // Every pair is checked, so when an index is listed twice, the
                                    // later entry's value wins.
                                    for (int j = 0; j < idA.Length; j++)
                                    {
                                        if (idA[j] == i.ToString())
                                        {
                                            if (valA[j] == "C")
                                            {
                                                val = dataRows.ToString();
                                            }
                                            else if (valA[j] == "S")
                                            {
                                                double fVal = 0;
                                                // Loops stop at dataRows, leaving out the empty new
                                                // row; the "C" count leaves it out too.
                                                for (int k = 0; k < dataRows; k++)
                                                {
                                                    // Each cell is read through Convert.ToDouble, so a
                                                    // null cell or a text that is not a number throws,
                                                    // and the catch below then leaves the whole column
                                                    // blank.
                                                    fVal += Convert.ToDouble(Rows[k].Cells[i].Value.ToString());
                                                }
                                                val = string.Format("{0:" + MyFormat + "}", fVal);
                                            }
                                            else if (valA[j] == "A")
                                            {
                                                double fVal = 0;
                                                int count = 0;
                                                for (int k = 0; k < dataRows; k++)
                                                {
                                                    fVal += Convert.ToDouble(Rows[k].Cells[i].Value.ToString());
                                                    // count ends as the number of rows read. For
                                                    // example, values 1.5, 2 and 3 give 6.5 / 3, which
                                                    // N2 formats as 2.17.
                                                    count = k + 1;
                                                }
                                                // If there is no data row, count stays 0 and the
                                                // result is 0 divided by 0 as a double, which
                                                // formats as NaN rather than throwing.
                                                val = string.Format("{0:" + MyFormat + "}", fVal / count);
                                            }
                                            else
                                            {
                                                val = "非法数据";
                                            }
                                        }
                                    }
                                }
                                // Left alignment leaves fromX at the column's left edge. The other
                                // cases measure the text in the same font used to draw it, limited
                                // to the column width.
                                switch (BottomAlignment)
                                {
                                    case BottomAlign.right:
                                        fromX = fromX + segWidth - (int)(g.MeasureString(val, new Font(new FontFamily("Verdana"), 8), segWidth).Width);
                                        break;
                                    case BottomAlign.center:
                                        // For example, a 100-pixel column and text 40 pixels wide
                                        // give fromX + 50 - 20, so the text starts 30 pixels in.
                                        fromX = fromX + segWidth / 2 - (int)(g.MeasureString(val, new Font(new FontFamily("Verdana"), 8), segWidth).Width / 2);
                                        break;
                                }
                                g.DrawString(val, new Font(new FontFamily("Verdana"), 8), Brushes.Black, fromX, y + 6, sformat);
                            }
                            catch
                            {
                                // An exception while reading cells or formatting leaves this
                                // column without text, and the fill already drawn stays.
                                g.DrawString("", new Font(new FontFamily("Verdana"), 8), Brushes.Black, fromX, y + 6, sformat);
                            }
                        }
                        curX += GetColumnDisplayRectangle(i, false).Width;
                        // The label sits in the row-header part of the strip and is drawn again at
                        // the same spot for every displayed column.
                        g.DrawString("总计：", new Font(new FontFamily("Verdana"), 8), Brushes.Black, 4, y + 6, sformat);
                    }
                }

            }
        }
    }
    /// <summary>
    /// BottomAlignment uses this to place each value within its column, and left is its starting
    /// value.
    /// </summary>
    public enum BottomAlign
    {
        left,
        right,
        center
    };
}
