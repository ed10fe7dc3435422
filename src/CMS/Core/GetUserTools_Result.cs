/*
 * Carries one tool entry as five strings: the tool name, the command name and its parameter, an
 * icon and a shortcut.
 */
namespace CMS.Core
{
    public class GetUserTools_Result
    {

        public string ToolName { get; set; }
        public string CommandName { get; set; }
        public string CommandParameter { get; set; }
        public string Icon { get; set; }
        public string Shortcut { get; set; }

    }
}
