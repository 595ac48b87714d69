/*
 * Checks how rows and cells keep a TreeListView's SelectedElements and their header flags in step
 * with IsSelected. Rows enter the list in the order they were selected and leave it when
 * deselected. A selected cell marks both its row's and its column's header, but not the row's own
 * selection. A row with no view can be selected but marks no header.
 */
using SYSALIN.Controls.Grid.Data;
using Xunit;

namespace SYSALIN.Controls.Grid.Tests
{
    public class TreeListSelectionTests
    {
        [Fact]
        public void SelectingARowKeepsSelectedElementsAndHeaderInStep()
        {
            var view = new TreeListView();
            var first = new TreeListRow { TreeListView = view };
            var second = new TreeListRow { TreeListView = view };

            first.IsSelected = true;
            second.IsSelected = true;
            Assert.Equal(new TreeListElement[] { first, second }, view.SelectedElements);
            Assert.True(first.IsHeaderSelected);

            first.IsSelected = false;
            Assert.Equal(new TreeListElement[] { second }, view.SelectedElements);
            // Deselecting the first row clears only its own header flag, while the second row
            // keeps its flag.
            Assert.False(first.IsHeaderSelected);
            Assert.True(second.IsHeaderSelected);
        }

        [Fact]
        public void SelectingACellMarksItsRowAndColumnHeaders()
        {
            var view = new TreeListView { SelectionType = SelectionType.Cell };
            var row = new TreeListRow { TreeListView = view };
            // A plain row with no view serves as the column. Its header is still marked below, so
            // the mark comes through the cell's view and not the column's own.
            var column = new TreeListRow();
            var cell = new TreeListCell { TreeListView = view, ParentRow = row, ParentColumn = column };

            cell.IsSelected = true;
            Assert.Equal(new TreeListElement[] { cell }, view.SelectedElements);
            Assert.True(row.IsHeaderSelected);
            Assert.True(column.IsHeaderSelected);
            // Cell selection leaves the row itself unselected, although its header is marked.
            Assert.False(row.IsSelected);

            cell.IsSelected = false;
            Assert.Empty(view.SelectedElements);
            Assert.False(row.IsHeaderSelected);
            Assert.False(column.IsHeaderSelected);
        }

        [Fact]
        public void ElementOutsideAViewMarksNoHeader()
        {
            var row = new TreeListRow();
            row.IsSelected = true;
            Assert.True(row.IsSelected);
            Assert.False(row.IsHeaderSelected);
        }
    }
}
