/*
 * Names a server and its address, each required and up to 50 characters, keyed by a byte ID.
 */
using System.ComponentModel.DataAnnotations;

namespace CMS.Core
{
    public class Server
    {
        [Required]
        public byte ID { get; set; }
        [Required,MaxLength(50)]
        public string ServerName { get; set; }
        [Required,MaxLength(50)]
        public string ServerAddress { get; set; }
    }
}
