/*
 * Renders IxvoBex grids to bitmaps and compares them pixel by pixel. Grid fills any DataGridView
 * with the same three columns and rows. Render draws a control through DrawToBitmap. Same checks a
 * w by h area of one bitmap, taken at an offset, against the top left of another. ShowsTotals
 * paints the expected cell for each listed column and looks for it in the band under the last row,
 * and the last test compares a whole IxvoBex render with a plain DataGridView.
 */
using System.Drawing;
using System.Windows.Forms;
using Velnovik.JdataGridView;
using Xunit;

public class IxvoBexTests
{
    static T Grid<T>(T g) where T : DataGridView
    {
        g.Size = new Size(400, 200);
        g.Columns.Add("House", "House");
        g.Columns.Add("Price", "Price");
        g.Columns.Add("Area", "Area");
        g.Rows.Add("A", 120, 80);
        g.Rows.Add("B", 95, 64);
        g.Rows.Add("C", 210, 131);
        return g;
    }

    static Bitmap Render(Control c)
    {
        var b = new Bitmap(c.Width, c.Height);
        c.DrawToBitmap(b, new Rectangle(Point.Empty, c.Size));
        return b;
    }

    static bool Same(Bitmap a, int ax, int ay, Bitmap b, int w, int h)
    {
        for (int x = 0; x < w; x++)
            for (int y = 0; y < h; y++)
                if (a.GetPixel(ax + x, ay + y) != b.GetPixel(x, y)) return false;
        return true;
    }

    // The totals cells as they should look: MyColor fill, value drawn 6 px down at the left.
    static void ShowsTotals(IxvoBex g, params string[] want)
    {
        var shot = Render(g);
        // x skips the row headers plus one pixel, and y is the bottom of the last row, which is
        // the new row when AllowUserToAddRows is on.
        int x = g.RowHeadersWidth + 1, y = g.GetRowDisplayRectangle(g.RowCount - 1, true).Bottom;
        for (int i = 0; i < want.Length; x += g.Columns[i++].Width)
        {
            // The expected cell is one pixel narrower than the column, which leaves out its right
            // edge, and 23 pixels high.
            var cell = new Bitmap(g.Columns[i].Width - 1, 23);
            using (var cg = Graphics.FromImage(cell))
            {
                cg.Clear(g.MyColor);
                cg.DrawString(want[i], new Font(new FontFamily("Verdana"), 8), Brushes.Black, 0, 6);
            }
            Assert.True(Same(shot, x, y, cell, cell.Width, cell.Height), "column " + i + " does not show " + want[i]);
        }
    }

    [Fact]
    public void TotalsRowShowsCountSumAndAverage()
    {
        var g = Grid(new IxvoBex { IdArray = "0:1:2", ValueArray = "C:S:A", MyColor = Color.LightYellow });
        // 120 + 95 + 210 = 425 and (80 + 64 + 131) / 3 = 91.67, both formatted with N2 in the
        // current culture.
        ShowsTotals(g, "3", 425.0.ToString("N2"), (275 / 3.0).ToString("N2"));
    }

    // Without the new row every row counts, and prices with decimals are summed.
    [Fact]
    public void TotalsTakeDecimalsAndTheLastRowWhenNoRowCanBeAdded()
    {
        var g = Grid(new IxvoBex { AllowUserToAddRows = false, IdArray = "0:1", ValueArray = "C:S", MyColor = Color.LightYellow });
        g.Rows[2].Cells[1].Value = 210.5;
        ShowsTotals(g, "3", 425.5.ToString("N2"));
    }

    [Fact]
    public void IsViewFalsePaintsThePlainGrid()
    {
        var plain = Render(Grid(new DataGridView()));
        var shot = Render(Grid(new IxvoBex { IsView = false, IdArray = "0:1:2", ValueArray = "C:S:A", MyColor = Color.LightYellow }));
        Assert.True(Same(shot, 0, 0, plain, plain.Width, plain.Height));
    }
}
