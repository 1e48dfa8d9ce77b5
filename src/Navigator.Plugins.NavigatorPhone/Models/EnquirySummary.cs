namespace Navigator.Plugins.NavigatorPhone.Models
{
    /// <summary>
    /// An open sales enquiry of a customer: its number and status.
    /// </summary>
    public class EnquirySummary
    {
        public string EnquiryNo { get; set; }

        public string Status { get; set; }
    }
}
