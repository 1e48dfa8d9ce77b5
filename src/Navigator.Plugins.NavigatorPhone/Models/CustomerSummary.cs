namespace Navigator.Plugins.NavigatorPhone.Models
{
    /// <summary>
    /// A customer found for a caller's number: the customer id, the name shown and the number the
    /// call came from.
    /// </summary>
    public class CustomerSummary
    {
        public string CustomerId { get; set; }

        public string FullName { get; set; }

        public string PhoneNumber { get; set; }
    }
}
