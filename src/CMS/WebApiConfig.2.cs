/*
 * Maps Web API requests under api/ to controllers by name, with an optional id segment.
 */
using System.Web.Http;

namespace cms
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
