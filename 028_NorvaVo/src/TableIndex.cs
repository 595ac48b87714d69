namespace NorvaVo
{
    /// <summary>
    /// An index of a database table, by name.
    /// </summary>
    public class TableIndex
    {
        public string TableName { get; set; }
        public string IndexName { get; set; }
    }
}
