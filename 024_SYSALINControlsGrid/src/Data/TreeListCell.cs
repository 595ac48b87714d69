namespace SYSALIN.Controls.Grid.Data
{
    /// <summary>
    /// A cell of a <see cref="TreeListView"/>; selecting it marks the headers of its row and column.
    /// </summary>
    public class TreeListCell : TreeListElement
    {
        /// <summary>
        /// The <see cref="TreeListView"/> in which the cell is being used.
        /// </summary>
        public override TreeListView TreeListView { get; set; }

        /// <summary>
        /// The column the cell is in.
        /// </summary>
        public IHeaderElement ParentColumn { get; set; }

        /// <summary>
        /// The row the cell is in.
        /// </summary>
        public TreeListRow ParentRow { get; set; }
    }
}
