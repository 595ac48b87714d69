namespace SYSALIN.Controls.Grid
{
    /// <summary>
    /// An element with a header (a row or a column) that is marked while one of its elements is selected
    /// </summary>
    public interface IHeaderElement
    {
        /// <summary>
        /// Whether the header is marked as selected
        /// </summary>
        bool IsHeaderSelected { get; set; }
    }
}
