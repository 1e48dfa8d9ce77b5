namespace Navigator.Plugins.NavigatorPhone.Models
{
    public enum ActivityType
    {
        Enquiry,
        Workshop
    }

    /// <summary>
    /// A customer's sales enquiry or workshop job as WIN.GET.CUSTOMER.WORKSHOPJOBS lists it; each
    /// row of the record pop-up is made from one by createRow.
    /// </summary>
    public abstract class Activity
    {
        public string CustId { get; set; }

        public abstract ActivityType ActivityType { get; }

        public abstract string[] createRow();
    }
}
