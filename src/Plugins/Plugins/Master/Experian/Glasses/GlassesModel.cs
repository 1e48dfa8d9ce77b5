/*
 * Holds the two Glasses valuation figures as text, filled by GlassesService.
 */
namespace Plugins.Master.Experian.Glasses
{
    public class GlassesModel
    {
        public string GlassesTrade { get; set; }

        public string GlassesAdjusted { get; set; }
    }
}
