/*
 * Holds retail, trade, part-exchange and private valuations, each a one-field class with an int?
 * AmountGBP, so amounts are whole numbers and null means no figure was set.
 */
namespace Plugins.Master.AutoTrader.API
{
    public class VehicleValuation
    {
        public Retail Retail { get; set; }

        public Trade Trade { get; set; }

        public Partexchange PartExchange { get; set; }

        public Private Private { get; set; }
    }

    public class Retail
    {
        public int? AmountGBP { get; set; }
    }

    public class Trade
    {
        public int? AmountGBP { get; set; }
    }

    public class Partexchange
    {
        public int? AmountGBP { get; set; }
    }

    public class Private
    {
        public int? AmountGBP { get; set; }
    }
}
