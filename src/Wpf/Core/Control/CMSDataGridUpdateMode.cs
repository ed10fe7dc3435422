namespace CMS.Core.Control
{
    /// <summary>
    /// How DataGridView saves an edited row: through the context (Entity*) or by an UPDATE
    /// statement (CMS*), written by the caller (Custom) or built from the edited cells (Auto).
    /// </summary>
    public enum CMSDataGridUpdateMode
    {
        EntityCustom,
        EntityAuto,
        CMSCustom,
        CMSAuto
    }
}
