/*
 * Maps Web API requests to api/{controller}/{id} with id optional, so "api/x" and "api/x/3" both
 * reach controller x.
 */
using System.Web;
using System.Web.Http;

namespace CMS
{
    public static class WebApiConfig
    {
        public static void Register(HttpConfiguration config)
        {
            config.Routes.MapHttpRoute(
                name: "DefaultApi",
                routeTemplate: "api/{controller}/{id}",
                defaults: new { id = RouteParameter.Optional }
            );
        }
    }
}
