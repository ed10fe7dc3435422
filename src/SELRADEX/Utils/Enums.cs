// Enumerations of the SELRADEX layer; their values are the ids stored in the tables.
namespace SELRADEX.Utils
{
    /// <summary>Employee types (selradex_employee_master.EmployeeTypeID); a group in-charge is a manager (MSO).</summary>
    public enum EmployeeType
    {
        MSO = 1,
        TSO = 2,
        PSO = 3,
        GIC = 1
    }

    /// <summary>selradex_user_master.AccessType.</summary>
    public enum AccessTypes
    {
        CMS = 2
    }

    /// <summary>The group companies (cms_distributor_master.CompanyId).</summary>
    public enum Instance
    {
        UNIVERSAL_AGRO_CHEMICAL_INDUSTRIES = 1,
        SELRADEX_CROP_SCIENCE = 2
    }

    /// <summary>cms_customer_creditlimit.StatusId.</summary>
    public enum CreditLimitStatus
    {
        Pending = 1,
        Approved = 2,
        Rejected = 3
    }

    /// <summary>Approval state of a credit-limit request (cms_customer_creditlimit.StatusId).</summary>
    public enum ApprovalStatus
    {
        Pending = 1,
        Approved = 2,
        Rejected = 3
    }
}
