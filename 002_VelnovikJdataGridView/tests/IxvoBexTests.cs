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

    [Fact]
    public void TotalsRowShowsCountSumAndAverage()
    {
        var g = Grid(new IxvoBex { IdArray = "0:1:2", ValueArray = "C:S:A", MyColor = Color.LightYellow });
        var shot = Render(g);
        string[] want = { "3", 425.0.ToString("N2"), (275 / 3.0).ToString("N2") };
        int x = g.RowHeadersWidth + 1, y = g.GetRowDisplayRectangle(g.RowCount - 1, true).Bottom;
        for (int i = 0; i < want.Length; x += g.Columns[i++].Width)
        {
            // The totals cell as it should look: MyColor fill, value drawn 6 px down at the left.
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
    public void IsViewFalsePaintsThePlainGrid()
    {
        var plain = Render(Grid(new DataGridView()));
        var shot = Render(Grid(new IxvoBex { IsView = false, IdArray = "0:1:2", ValueArray = "C:S:A", MyColor = Color.LightYellow }));
        Assert.True(Same(shot, 0, 0, plain, plain.Width, plain.Height));
    }
}
