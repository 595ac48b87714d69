namespace SYSALIN.Controls.Grid
{
    /// <summary>
    /// What a click selects in a <see cref="TreeListView"/>
    /// </summary>
    public enum SelectionType
    {
        Row,
        Cell
    }
}
