/*
 * Holds the approval editor's list of attached files, empty at construction.
 */
using System.Collections.Generic;
using SELRADEX.ServerData;

namespace CMS
{
    public partial class BrandDistributorshipApprovalRequestEditorForm : BaseForm
    {
        List<CMSFile> lCMSFile = new List<CMSFile>();
    }
}
