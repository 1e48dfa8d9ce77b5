namespace Navigator.Plugins.NavigatorPhone.Models
{
    /// <summary>
    /// A sales enquiry of the caller: fields 2 to 5 of its activity row (enquiry number, date
    /// created, sales executive, customer id).
    /// </summary>
    public class SalesEnquirey : Activity
    {
        public SalesEnquirey(string id, string dateCreated, string salesExecutive, string custId)
        {
            Id = id;
            DateCreated = dateCreated;
            SalesExecutive = salesExecutive;
            CustId = custId;
        }

        public string Id { get; set; }

        public string DateCreated { get; set; }

        public string SalesExecutive { get; set; }

        public override ActivityType ActivityType => ActivityType.Enquiry;

        /// <summary>
        /// The columns of the enquiry table: Id, Date created, sales exc name.
        /// </summary>
        public override string[] createRow()
        {
            return new[] { Id, DateCreated, SalesExecutive };
        }

        /// <summary>
        /// The enquiry number, which the pop-up hands to Enquiry.RetrieveEnquiry.
        /// </summary>
        public override string ToString()
        {
            return Id;
        }
    }
}
