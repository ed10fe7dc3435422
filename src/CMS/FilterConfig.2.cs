/*
 * Registers MVC's HandleErrorAttribute as a global filter, covering every controller action.
 */
using System.Web;
using System.Web.Mvc;

namespace cms
{
    public class FilterConfig
    {
        public static void RegisterGlobalFilters(GlobalFilterCollection filters)
        {
            filters.Add(new HandleErrorAttribute());
        }
    }
}
