/*
 * Sets up Ninject dependency injection for the ASP.NET application. WebActivatorEx runs Start
 * before the application starts and Stop at shutdown. Start registers the per-request and Ninject
 * HTTP modules, then hands CreateKernel to the shared bootstrapper, which builds the kernel and
 * applies its bindings through RegisterServices.
 */
using System;
using System.Web;

using cms.Models;
using Microsoft.Web.Infrastructure.DynamicModuleHelper;

using Ninject;
using Ninject.Web.Common;

[assembly: WebActivatorEx.PreApplicationStartMethod(typeof(cms.App_Start.NinjectWebCommon), "Start")]
[assembly: WebActivatorEx.ApplicationShutdownMethodAttribute(typeof(cms.App_Start.NinjectWebCommon), "Stop")]

namespace cms.App_Start
{

    public static class NinjectWebCommon
    {
        private static readonly Bootstrapper bootstrapper = new Bootstrapper();
        public static void Start()
        {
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
                // Binds a factory delegate that returns the kernel on demand; a new Bootstrapper
                // exposes the same kernel that the shared bootstrapper initialized.
                kernel.Bind<Func<IKernel>>().ToMethod(ctx => () => new Bootstrapper().Kernel);
                kernel.Bind<IHttpModule>().To<HttpApplicationInitializationHttpModule>();

                RegisterServices(kernel);
                return kernel;
            }
            catch
            {
                // If any binding throws, the partly configured kernel is disposed and the
                // exception is rethrown, so start-up fails instead of running with an incomplete
                // container.
                kernel.Dispose();
                throw;
            }
        }
        private static void RegisterServices(IKernel kernel)
        {
            // No scope is set, so each resolve of ICollegeRepository gets a new CollegeRepository.
            kernel.Bind<ICollegeRepository>().To<CollegeRepository>();
        }
    }
}
