using System.Web;
using System.Web.Http;
using System.Web.Mvc;
using System.Web.Routing;

namespace CMS
{
    // Web app D's start: the routes and filters of namespace CMS.
    public class MvcApplication : System.Web.HttpApplication
    {
        protected void Application_Start()
        {
            AreaRegistration.RegisterAllAreas();
            WebApiConfig.Register(GlobalConfiguration.Configuration);
            FilterConfig.RegisterGlobalFilters(GlobalFilters.Filters);
            RouteConfig.RegisterRoutes(RouteTable.Routes);
        }
    }
}
