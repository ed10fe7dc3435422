/*
 * Installs, before the application starts, an MVC dependency resolver that maps four repository
 * interfaces to factories and builds controllers through their constructors. Each resolution
 * creates a new repository. A controller is built with its constructor that has the most
 * parameters, and each argument is resolved recursively. Any other type returns null, so MVC uses
 * its own default.
 */
using System;
using System.Collections.Generic;
using System.Linq;
using System.Web;
using System.Web.Mvc;
using CMS.Models;

[assembly: PreApplicationStartMethod(typeof(CMS.App_Start.RepositryResolver), "Start")]

namespace CMS.App_Start
{
    // Takes the place of NinjectWebCommon (Ninject can't be had here): MVC 3's dependency resolver with the same bindings,
    // a new repository for each one asked for, and controllers built through their constructors.
    public class RepositryResolver : IDependencyResolver
    {
        private static readonly Dictionary<Type, Func<object>> bindings = new Dictionary<Type, Func<object>>
        {
            { typeof(IUserRepositry), () => new UserRepositry() },
            { typeof(IStudentRepositry), () => new StudentRepositry() },
            { typeof(ITeacherRepositry), () => new TeacherRepositry() },
            { typeof(ICourseRepositry), () => new CourseRepositry() },
        };

        public static void Start()
        {
            DependencyResolver.SetResolver(new RepositryResolver());
        }

        public object GetService(Type serviceType)
        {
            Func<object> create;
            if (bindings.TryGetValue(serviceType, out create))
            {
                return create();
            }
            // Only concrete controller types are built here. An argument of an unbound type
            // resolves to null and is passed as null.
            if (typeof(IController).IsAssignableFrom(serviceType) && !serviceType.IsAbstract)
            {
                var constructor = serviceType.GetConstructors().OrderByDescending(c => c.GetParameters().Length).First();
                return constructor.Invoke(constructor.GetParameters().Select(p => GetService(p.ParameterType)).ToArray());
            }
            return null;
        }

        /// <summary>
        /// No multiple registrations are supplied, so MVC falls back to its defaults for those.
        /// </summary>
        public IEnumerable<object> GetServices(Type serviceType)
        {
            return Enumerable.Empty<object>();
        }
    }
}
