/*
 * Builds its own dependency injection container that registers one named HttpClient, then hands
 * out clients from it. That client carries the base address, Basic authorization and a JSON Accept
 * header. The constructor does this setup once. CreateClient asks for the name registered in
 * ConfigureServices, so the two names must match.
 */
using Microsoft.Extensions.DependencyInjection;
using System;
using System.Net.Http;
using System.Net.Http.Headers;
using System.Text;

namespace Signable.Api
{


    public class SignableClientFactory
    {
        private readonly IHttpClientFactory _clientFactory;
        private readonly IServiceProvider _serviceProvider;

        public SignableClientFactory(string baseAddress, string apiKey)
        {
            _serviceProvider = ConfigureServices(baseAddress, apiKey);
            _clientFactory = _serviceProvider.GetRequiredService<IHttpClientFactory>();

        }

        public HttpClient CreateClient()
        {
            return _clientFactory.CreateClient("Signable");
        }

        private static IServiceProvider ConfigureServices(string baseAddress, string apiKey)
        {
            // The API key is the Basic user name and the password is empty, so a key k is encoded
            // as the bytes of "k:".
            byte[] apiBiteArray = Encoding.ASCII.GetBytes(apiKey + ":");

            var serviceCollection = new ServiceCollection();

            serviceCollection.AddHttpClient("Signable", client =>
            {
                // Runs when a client is created, so an invalid baseAddress throws then, not in the
                // constructor. A base address ending in a slash keeps its path when the relative
                // envelopes path is joined to it.
                client.BaseAddress = new Uri(baseAddress);
                client.DefaultRequestHeaders.Authorization = new AuthenticationHeaderValue("Basic", Convert.ToBase64String(apiBiteArray));
                client.DefaultRequestHeaders.Accept.Add(new MediaTypeWithQualityHeaderValue("application/json"));
            });

            return serviceCollection.BuildServiceProvider();
        }

    }
}
