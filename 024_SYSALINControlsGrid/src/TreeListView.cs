using System.Collections.Generic;
using System.Windows.Forms;
using SYSALIN.Controls.Grid.Data;

namespace SYSALIN.Controls.Grid
{
    /// <summary>
    /// The view that holds tree-list rows and cells
    /// </summary>
    public class TreeListView : Control
    {
        private readonly List<TreeListElement> selectedElements = new List<TreeListElement>();

        /// <summary>
        /// What a click selects
        /// </summary>
        public SelectionType SelectionType { get; set; } = SelectionType.Row;

        /// <summary>
        /// Whether the hovered row is highlighted
        /// </summary>
        public bool HotTracking { get; set; }

        /// <summary>
        /// The row under the mouse
        /// </summary>
        public TreeListRow HoveredRow { get; set; }

        /// <summary>
        /// The selected elements, in the order they were selected
        /// </summary>
        public List<TreeListElement> SelectedElements
        {
            get { return selectedElements; }
        }
    }
}
