/*
 * Holds the current VAT return as a DynamicArray passed to the constructor and returns it
 * unchanged; the parameterless constructor leaves it null.
 */
using DevExpress.Mvvm.DataAnnotations;
using PrideRel;

namespace Navigator.Plugins.Win.Hmrc.ViewModels
{
    [POCOViewModel]
    public class ViewFullVatReportsViewModel
    {
        private readonly DynamicArray _currentVatReturn;

        public ViewFullVatReportsViewModel()
        { }

        public ViewFullVatReportsViewModel(DynamicArray currentVatReturn)
        {
            _currentVatReturn = currentVatReturn;
        }

        public DynamicArray GetCurrentVatReturn() => _currentVatReturn;
    }
}
