/*
 * Builds one window to show off the grid library's controls. It places a split Office-style
 * ExButton beside one drawn by a Metro renderer set to the blue scheme. A multi-select list drives
 * the selection of four tree-list rows and reports the view's selected count and each row's header
 * mark. It then tries to add a RotatingImageButton and shows the LicenseException message if
 * construction is refused.
 */
using System;
using System.ComponentModel;
using System.Drawing;
using System.Linq;
using System.Windows.Forms;
using SYSALIN.Controls.Grid;
using SYSALIN.Controls.Grid.Buttons;
using SYSALIN.Controls.Grid.Data;
using SYSALIN.Controls.Grid.Render;

// Shows an Office and a Metro ExButton, tree-list rows whose selection can be changed,
// and the licence refusal of RotatingImageButton.
static class Program
{
    [STAThread]
    static void Main()
    {
        var form = new Form { Text = "SYSALIN.Controls.Grid example", ClientSize = new Size(420, 300) };

        var office = new ExButton { Text = "Office", Location = new Point(20, 20), Size = new Size(120, 30), SplitButton = true };
        var metro = new MetroButtonRenderer();
        metro.ApplyColorScheme(MetroScheme.Blue);
        var metroButton = new ExButton { Text = "Metro (blue)", Location = new Point(160, 20), Size = new Size(120, 30), Renderer = metro };

        var view = new TreeListView();
        // Each row is attached to the view, so the view's SelectedElements can report their
        // selection.
        var rows = Enumerable.Range(1, 4).Select(i => new TreeListRow { TreeListView = view }).ToArray();
        var list = new ListBox { Location = new Point(20, 70), Size = new Size(120, 80), SelectionMode = SelectionMode.MultiExtended };
        var status = new Label { Location = new Point(160, 70), Size = new Size(240, 80) };
        list.SelectedIndexChanged += (s, e) =>
        {
            // List item i drives row i, so the list needs at least as many items as there are
            // rows.
            for (var i = 0; i < rows.Length; i++)
                rows[i].IsSelected = list.GetSelected(i);
            status.Text = "Selected rows: " + view.SelectedElements.Count + "\nRow headers marked: "
                + string.Join(" ", rows.Select((r, i) => (i + 1) + "=" + (r.IsHeaderSelected ? "yes" : "no")));
        };
        list.Items.AddRange(new object[] { "Row 1", "Row 2", "Row 3", "Row 4" });
        // Selecting "Row 2" fires the handler once, so the status text is filled before the form
        // appears.
        list.SetSelected(1, true);

        var licence = new Label { Location = new Point(20, 170), Size = new Size(380, 60) };
        try
        {
            // If the constructor throws, nothing is added and only the label shows the refusal.
            form.Controls.Add(new RotatingImageButton { Location = new Point(20, 170) });
        }
        catch (LicenseException ex)
        {
            licence.Text = "RotatingImageButton refused: " + ex.Message;
        }

        form.Controls.AddRange(new Control[] { office, metroButton, list, status, licence });
        Application.Run(form);
    }
}
