namespace CMS.Core.Control
{
    /// <summary>
    /// One cell edit of a DataGridView row.
    /// </summary>
    public class CellEdited
    {
        public string CollumnName { get; set; }
        public object NewData { get; set; }
        public object OldData { get; set; }
    }
}
