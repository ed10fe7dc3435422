/*
 * Sets up Ninject dependency injection for the web application. WebActivatorEx calls Start before
 * the application starts and Stop when it shuts down. Start registers the per-request and Ninject
 * HTTP modules, then hands CreateKernel to the bootstrapper. CreateKernel builds a kernel with the
 * framework bindings and the four repository bindings from RegisterServices. Controllers such as
 * the student controller then receive their repositories through their constructors.
 */
using System;
using System.Web;

using Microsoft.Web.Infrastructure.DynamicModuleHelper;

using Ninject;
using Ninject.Web.Common;
using CMS.Models;

[assembly: WebActivatorEx.PreApplicationStartMethod(typeof(CMS.App_Start.NinjectWebCommon), "Start")]
[assembly: WebActivatorEx.ApplicationShutdownMethodAttribute(typeof(CMS.App_Start.NinjectWebCommon), "Stop")]

namespace CMS.App_Start
{
    public static class NinjectWebCommon 
    {
        /// <summary>
        /// One bootstrapper is shared by Start and Stop, so Stop shuts down the same kernel that
        /// Start initialized.
        /// </summary>
        private static readonly Bootstrapper bootstrapper = new Bootstrapper();

        /// <summary>
        /// Starts the application
        /// </summary>
        public static void Start() 
        {
            // Both modules are registered before the kernel exists; OnePerRequestHttpModule lets
            // objects bound in request scope be released when each request ends.
            DynamicModuleUtility.RegisterModule(typeof(OnePerRequestHttpModule));
            DynamicModuleUtility.RegisterModule(typeof(NinjectHttpModule));
            bootstrapper.Initialize(CreateKernel);
        }
        
        /// <summary>
        /// Stops the application.
        /// </summary>
        public static void Stop()
        {
            bootstrapper.ShutDown();
        }
        
        /// <summary>
        /// Creates the kernel that will manage your application.
        /// </summary>
        /// <returns>The created kernel.</returns>
        private static IKernel CreateKernel()
        {
            var kernel = new StandardKernel();
            try
            {
                kernel.Bind<Func<IKernel>>().ToMethod(ctx => () => new Bootstrapper().Kernel);
                kernel.Bind<IHttpModule>().To<HttpApplicationInitializationHttpModule>();
                RegisterServices(kernel);
                return kernel;
            }
            catch
            {
                // If any binding throws, the half-built kernel is disposed before the exception is
                // rethrown, so a failed start leaves no live kernel behind.
                kernel.Dispose();
                throw;
            }
        }

        /// <summary>
        /// Load your modules or register your services here!
        /// </summary>
        /// <param name="kernel">The kernel.</param>
        private static void RegisterServices(IKernel kernel)
        {
            // Each repository interface maps to its concrete class with no scope given, so every
            // injection gets a new instance.
            kernel.Bind<IUserRepositry>().To<UserRepositry>();
            kernel.Bind<IStudentRepositry>().To<StudentRepositry>();
            kernel.Bind<ITeacherRepositry>().To<TeacherRepositry>();
            kernel.Bind<ICourseRepositry>().To<CourseRepositry>();
        }        
    }
}
