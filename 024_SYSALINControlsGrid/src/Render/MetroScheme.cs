namespace SYSALIN.Controls.Grid.Render
{
    /// <summary>
    /// The colour schemes of the metro renderer
    /// </summary>
    public enum MetroScheme
    {
        Orange,
        Blue,
        Red,
        Black
    }
}
