namespace Navigator.Plugins.NavigatorPhone.Models
{
    /// <summary>
    /// A workshop job of the caller: fields 2 to 7 of its activity row (job number, status, date
    /// in, date out, service receptionist, customer id).
    /// </summary>
    public class WorkshopJob : Activity
    {
        public WorkshopJob(string id, string status, string dateIn, string dateOut, string receptionist, string custId)
        {
            Id = id;
            Status = status;
            DateIn = dateIn;
            DateOut = dateOut;
            Receptionist = receptionist;
            CustId = custId;
        }

        public string Id { get; set; }

        public string Status { get; set; }

        public string DateIn { get; set; }

        public string DateOut { get; set; }

        public string Receptionist { get; set; }

        public override ActivityType ActivityType => ActivityType.Workshop;

        /// <summary>
        /// The columns of the workshop table: Id, Status, Date In, Date Out, Service Receptionist name.
        /// </summary>
        public override string[] createRow()
        {
            return new[] { Id, Status, DateIn, DateOut, Receptionist };
        }
    }
}
