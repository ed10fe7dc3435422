using System.Web.Mvc;
using System.Web.Routing;

namespace cms
{
    public class RouteConfig
    {
        public static void RegisterRoutes(RouteCollection routes)
        {
            routes.IgnoreRoute("{resource}.axd/{*pathInfo}");

            // Web app B's controllers and view folders are lower-case (/home/Index, /admin/adminFun, ...).
            routes.MapRoute(
                name: "Default",
                url: "{controller}/{action}/{id}",
                defaults: new { controller = "home", action = "Index", id = UrlParameter.Optional }
            );
        }
    }
}
