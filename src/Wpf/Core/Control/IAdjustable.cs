namespace CMS.Core.Control
{
    /// <summary>
    /// Marks a control whose layout the user adjusts and saves.
    /// </summary>
    public interface IAdjustable
    {
    }
}
