using Microsoft.Extensions.DependencyInjection;
using Navigator.Packages.Authentication.Jwt;
using Plugins.Master;
using System;
using System.Net.Http;
using System.Net.Http.Headers;

namespace Plugins.Master.Motorvise
{
    /// <summary>
    /// Each instance builds its own DI container, so the named client registered here exists only
    /// inside this factory.
    /// </summary>
    public class MotorviseClientFactory
    {
        /// <summary>
        /// Constructor
        /// </summary>
        public MotorviseClientFactory(IJwtTokenRepository tokenRepo, string baseAddress)
        {
            _serviceProvider = ConfigureServices(tokenRepo, baseAddress);
            _clientFactory = _serviceProvider.GetRequiredService<IHttpClientFactory>();
        }

        /// <summary>
        /// Http client factory
        /// </summary>
        private readonly IHttpClientFactory _clientFactory;

        /// <summary>
        /// Service provider handles dependancies.
        /// </summary>
        private readonly IServiceProvider _serviceProvider;

        /// <summary>
        /// Creates an instance of configured simple http client
        /// </summary>
        /// <returns>Http client</returns>
        public HttpClient CreateClient()
        {
            return _clientFactory.CreateClient("motorvise");
        }

        /// <summary>
        /// Configures simple http client for Motorvise services. Connecting Motorvise API with authentication handler for each request.
        /// </summary>
        /// <param name="tokenRepo"></param>
        /// <param name="baseAddress"></param>
        /// <returns>Service Provider</returns>
        private static IServiceProvider ConfigureServices(IJwtTokenRepository tokenRepo, string baseAddress)
        {
            // Setup DI container
            var services = new ServiceCollection();
            
            // The token repository is registered as the given instance, so it is shared with the
            // caller.
            services.AddSingleton<MotorviseAuthenticationService>()
                .AddSingleton(tokenRepo);

            // The name "motorvise" must match the one in CreateClient.
            services.AddHttpClient("motorvise", client =>
            {
                // Requests post to an empty path, so the base address must be the full endpoint
                // URI.
                client.BaseAddress = new Uri(baseAddress);
                client.DefaultRequestHeaders.Accept.Add(new MediaTypeWithQualityHeaderValue("application/json"));
            });

            return services.BuildServiceProvider();
        }
    }
}
