namespace SYSALIN.Controls.Grid.Data
{
    /// <summary>
    /// A row of a <see cref="TreeListView"/>; its header is marked while it or one of its cells is selected.
    /// </summary>
    public class TreeListRow : TreeListElement, IHeaderElement
    {
        /// <summary>
        /// The <see cref="TreeListView"/> in which the row is being used.
        /// </summary>
        public override TreeListView TreeListView { get; set; }

        /// <summary>
        /// Whether the row header is marked as selected.
        /// </summary>
        public bool IsHeaderSelected { get; set; }
    }
}
