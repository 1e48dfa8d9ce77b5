/*
 * Exposes the HMRC plugin to the host. The constructor builds a private dependency container
 * holding the given config and token repository, a typed HttpClient for HmrcClient, and transient
 * AuthenticationService and VatService. It then resolves the VAT service from it once.
 */
using Microsoft.Extensions.DependencyInjection;
using Navigator.Authentication.Oauth2;
using Navigator.Plugins.Core;
using Navigator.Plugins.Hmrc.Configuration;
using System;

namespace Navigator.Plugins.Hmrc
{
    public interface IHmrcService : IPlugin
    {
        IVatService VatService { get; }
    }

    public class HmrcService : IHmrcService
    {
        #region Properties

        public string Name { get; private set; }

        public IVatService VatService { get; private set; }

        private readonly HmrcConfig _hmrcConfig;

        private readonly ITokenRepository _tokenRepository;

        private IServiceProvider _services;

        #endregion

        #region Constructor

        public HmrcService(ITokenRepository tokenRepository, HmrcConfig hmrcConfig)
        {
            Name = "Hmrc";

            _tokenRepository = tokenRepository;
            _hmrcConfig = hmrcConfig;

            var services = new ServiceCollection();
            // This must run before the resolve below, because it is what assigns _services.
            ConfigureServices(services);

            // GetRequiredService throws if IVatService cannot be built from these registrations.
            VatService = _services.GetRequiredService<IVatService>();
        }

        #endregion

        #region Private Methods

        private void ConfigureServices(IServiceCollection services)
        {
            // The typed-client registration lets the container create HmrcClient with a
            // factory-managed HttpClient.
            services.AddHttpClient<HmrcClient>();
            services.AddSingleton(_hmrcConfig);
            services.AddSingleton(_tokenRepository);
            services.AddTransient<AuthenticationService>();
            services.AddTransient<IVatService, VatService>();

            _services = services.BuildServiceProvider();
        }

        #endregion
    }
}
