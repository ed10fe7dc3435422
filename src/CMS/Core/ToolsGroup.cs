/*
 * Links one client tool to one group through ToolID and GroupID, with TGID as the link's own ID
 * and a reference property for each side.
 */
namespace CMS.Core
{

    public class ToolsGroup
    {
        [System.ComponentModel.DataAnnotations.Required]
        public int TGID { get; set; }
        [System.ComponentModel.DataAnnotations.Required]
        public int ToolID { get; set; }
        [System.ComponentModel.DataAnnotations.Required]
        public short GroupID { get; set; }

        public virtual ClientTool ClientTool { get; set; }
        public virtual Group Group { get; set; }
    }

}
