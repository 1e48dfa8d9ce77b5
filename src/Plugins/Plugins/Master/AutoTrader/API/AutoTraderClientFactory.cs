/*
 * Builds a private dependency-injection container once, in the constructor, and hands out
 * HttpClient instances from its IHttpClientFactory. The named "AutoTrader" client gets a fixed
 * base address and accepts JSON. The supplied token repository is registered as that exact
 * instance, and AuthenticationService is registered as transient.
 */
using System;
using System.Net.Http;
using System.Net.Http.Headers;
using Microsoft.Extensions.DependencyInjection;
using Navigator.Packages.Authentication.Jwt;

namespace Plugins.Master.AutoTrader.API
{
    public class AutoTraderClientFactory
    {
        public AutoTraderClientFactory(IJwtTokenRepository tokenRepo, string baseAddress)
        {
            _serviceProvider = ConfigureServices(tokenRepo, baseAddress);

            _clientFactory =
                _serviceProvider.GetRequiredService<IHttpClientFactory>();
        }

        /// <summary>
        /// The name must match the one registered in ConfigureServices, or the client comes back
        /// without the base address and Accept header.
        /// </summary>
        public HttpClient CreateClient()
        {
            return _clientFactory.CreateClient("AutoTrader");
        }

        private static IServiceProvider
            ConfigureServices(
                IJwtTokenRepository tokenRepo, string baseAddress)
        {
            var serviceCollection = new ServiceCollection();
            serviceCollection.AddTransient<AuthenticationService>().AddSingleton<IJwtTokenRepository>(tokenRepo);
            serviceCollection.AddHttpClient("AutoTrader", client =>
            {
                // The factory runs this delegate when a client is created, so an invalid or
                // relative baseAddress throws from CreateClient, not from the constructor.
                client.BaseAddress = new Uri(baseAddress);
                client.DefaultRequestHeaders.Accept.Add(
                    new MediaTypeWithQualityHeaderValue("application/json"));
            });

            return serviceCollection.BuildServiceProvider();
        }

        private readonly IHttpClientFactory _clientFactory;
        private readonly IServiceProvider _serviceProvider;
    }
}
