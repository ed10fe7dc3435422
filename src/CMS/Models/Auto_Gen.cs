/*
 * Holds a single conference id, set once through the constructor.
 */
using System.Web;

namespace CMS.Models
{
    public class Auto_Gen
    {
        public int conf_id;
        public Auto_Gen(int id)
        {
            conf_id = id;
        }
    }
}
