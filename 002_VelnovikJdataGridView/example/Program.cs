/*
 * Builds a grid with House, Price and Area columns and three rows, picks the total for each column
 * through IdArray and ValueArray, and shows it docked in a form.
 */
using System;
using System.Drawing;
using System.Windows.Forms;
using Velnovik.JdataGridView;

static class Program
{
    [STAThread]
    static void Main()
    {
        // Totals: column 0 counts the rows, column 1 sums Price, column 2 averages Area.
        var grid = new IxvoBex { Dock = DockStyle.Fill, IdArray = "0:1:2", ValueArray = "C:S:A", MyColor = Color.LightYellow };
        grid.Columns.Add("House", "House");
        grid.Columns.Add("Price", "Price");
        grid.Columns.Add("Area", "Area");
        // With these rows the totals come to a count of 3, a price sum of 425 and an area average
        // of 275 / 3.
        grid.Rows.Add("A", 120, 80);
        grid.Rows.Add("B", 95, 64);
        grid.Rows.Add("C", 210, 131);
        var form = new Form { Text = "IxvoBex example", ClientSize = new Size(400, 200) };
        form.Controls.Add(grid);
        Application.Run(form);
    }
}
