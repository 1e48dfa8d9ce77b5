namespace Navigator.Plugins.NavigatorPhone.Models
{
    /// <summary>
    /// A workshop job found at reception: its number and status.
    /// </summary>
    public class JobSummary
    {
        public string JobNo { get; set; }

        public string Status { get; set; }
    }
}
