namespace Plugins.Master.AutoTrader.API
{
    /// <summary>
    /// Common base of the AutoTrader payloads a ResponseWrapper can carry.
    /// </summary>
    public class AutoTraderType
    {
    }

    /// <summary>
    /// Contact details of a lead, as sent by AutoTrader.
    /// </summary>
    public class LeadContact
    {
        public string firstName { get; set; }
        public string surname { get; set; }
        public string telephone { get; set; }
    }

    /// <summary>
    /// Address of a lead's location; the code reads none of its fields.
    /// </summary>
    public class Address1
    {
    }
}
