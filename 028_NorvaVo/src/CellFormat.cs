namespace NorvaVo
{
    /// <summary>
    /// The display format of a booking-sheet cell, kept in <see cref="MainForm.CellFormats"/> by cell.
    /// </summary>
    public class CellFormat
    {
    }
}
