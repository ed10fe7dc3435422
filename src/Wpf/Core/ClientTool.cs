using System.Collections.Generic;
using System.ComponentModel.DataAnnotations;

namespace CMS.Core {
    /// <summary>
    /// A tool of the client program: its name and the command (with parameter) it runs. Groups
    /// are given tools through ToolsGroup.
    /// </summary>
    public class ClientTool {
        public ClientTool() {
            ToolsGroups = new HashSet<ToolsGroup>();
        }

        [Key, Required]
        public int ToolID { get; set; }
        [MaxLength(50)]
        public string ToolName { get; set; }
        [MaxLength(50)]
        public string CommandName { get; set; }
        [MaxLength(200)]
        public string CommandParameter { get; set; }
        [MaxLength(50)]
        public string Icon { get; set; }
        [MaxLength(20)]
        public string Shortcut { get; set; }

        public virtual ICollection<ToolsGroup> ToolsGroups { get; set; }
    }
}
