/*
 * Reports print these names upper-cased, so 3 shows as APPROVED.
 */
namespace SELRADEX.Services
{
    /// <summary>cms_distributor_master.StatusId.</summary>
    public enum StatusEnum
    {
        Draft = 1,
        Submitted = 2,
        Approved = 3,
        Rejected = 4
    }
}
