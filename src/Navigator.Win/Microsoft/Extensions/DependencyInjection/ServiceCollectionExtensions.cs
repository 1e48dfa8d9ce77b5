/*
 * Registers the HMRC view models, and CloseVatPeriodService, with the DI container as transient
 * services. Each entry maps the plain class as the service type to the runtime subclass that
 * DevExpress ViewModelSource.GetPOCOType generates for it. Resolving, say, ObligationsViewModel
 * therefore yields a new instance of that generated subclass on every request. The collection is
 * returned so further registrations can be chained.
 */
using DevExpress.Mvvm.POCO;
using Navigator.Plugins.Win.Hmrc;
using Navigator.Plugins.Win.Hmrc.ViewModels;

namespace Microsoft.Extensions.DependencyInjection
{
    public static class ServiceCollectionExtensions
    {
        public static IServiceCollection AddViewModels(this IServiceCollection services)
        {
            services.AddTransient(typeof(ObligationsViewModel), ViewModelSource.GetPOCOType(typeof(ObligationsViewModel)));
            services.AddTransient(typeof(ViewCurrentVatReturnViewModel), ViewModelSource.GetPOCOType(typeof(ViewCurrentVatReturnViewModel)));
            services.AddTransient(typeof(CloseVatPeriodService), ViewModelSource.GetPOCOType(typeof(CloseVatPeriodService)));
            services.AddTransient(typeof(VatLiabilitiesViewModel), ViewModelSource.GetPOCOType(typeof(VatLiabilitiesViewModel)));
            services.AddTransient(typeof(ViewVatPaymentsViewModel), ViewModelSource.GetPOCOType(typeof(ViewVatPaymentsViewModel)));
            services.AddTransient(typeof(ViewPreviousVatReturnViewModel), ViewModelSource.GetPOCOType(typeof(ViewPreviousVatReturnViewModel)));
            services.AddTransient(typeof(ViewFullVatReportsViewModel), ViewModelSource.GetPOCOType(typeof(ViewFullVatReportsViewModel)));

            return services;
        }
    }
}
