/*
 * Lists every customer that matched a call in a four-column table and opens a detail form for the
 * one clicked. The constructor keeps the customer list and the activity dictionary, writes the
 * heading, then fills the table. The click handler maps a row back to a customer by position in
 * the same list, and passes the same dictionary on to the detail form.
 */
using Navigator.Plugins.NavigatorPhone.Models;
using Navigator.Plugins.NavigatorPhone.Models.Config;
using System.Collections.Generic;
using System.Windows.Forms;

namespace Navigator.Plugins.NavigatorPhone.Views
{
    public partial class MultipleRecords : System.Windows.Forms.Form
    {
        private CustomerSummary selectedCustomer;
        private List<CustomerSummary> _customerSummaries; 
        /// <summary>
        /// jobsAndEnqu maps each CustomerId to that customer's activities; the same dictionary
        /// object is handed to SingleRecord.
        /// </summary>
        private int rowNumber; private Dictionary<string, List<Activity>> jobsAndEnqu;

       
        public MultipleRecords(List<CustomerSummary> customers,Dictionary<string, List<Activity>> jobsAndEnqu,AlertType alertType)
        {
            InitializeComponent();
            _customerSummaries = customers;
            this.jobsAndEnqu = jobsAndEnqu;
            // The heading uses the first customer's number, so customers must hold at least one
            // entry.
            callLB.Text =alertType +": "+ customers[0].PhoneNumber;
            // Each of the four columns gets the same width of 100.
            buildTable(100);

        }

        public CustomerSummary SelectedCustomer
        {
            set { selectedCustomer = value; }
            get { return selectedCustomer; }
        }
        private void buildTable( int size)
        {
            // Column indexes run from 1 to 4 here, the same numbering from 1 that the row click
            // handler relies on.
            multitable.Cols = 4;
            multitable.set_ColHeaderDesc(1, "Id");
            multitable.set_ColWidth(1, size);
            multitable.set_ColHeaderDesc(2, "Name");
            multitable.set_ColWidth(2, size);
            multitable.set_ColHeaderDesc(3, "Open Jobs?");
            multitable.set_ColWidth(3, size);
            multitable.set_ColHeaderDesc(4, "Open Enquiry");
            multitable.set_ColWidth(4, size);
            for (int i = 0; i < _customerSummaries.Count; i++)
            {
                // Both flags are checked per customer, so one with workshop and enquiry activities
                // shows True twice, and one with no activities shows False twice.
                var anyOpenJob = false;
                var anyOpenEnquiry = false;
                // Every listed CustomerId must be a key in jobsAndEnqu, or the indexer throws
                // KeyNotFoundException.
                for (int j = 0; j < jobsAndEnqu[_customerSummaries[i].CustomerId].Count; j++)
                {
                    if (jobsAndEnqu[_customerSummaries[i].CustomerId][j].ActivityType == ActivityType.Workshop)
                        anyOpenJob = true;
                    else if (jobsAndEnqu[_customerSummaries[i].CustomerId][j].ActivityType == ActivityType.Enquiry)
                        anyOpenEnquiry = true;
                }
                // Rows are added in list order, so table row N maps to _customerSummaries[N - 1]
                // if the table numbers rows from 1.
                multitable.AddRow(new string[] { _customerSummaries[i].CustomerId, _customerSummaries[i].FullName
                    , anyOpenJob.ToString(), anyOpenEnquiry.ToString() }, false, false);
            }
        }

        private void multiCustomerReport_RowClicked(int rowno)
        {
          
        }

        private void multiCustomerReport_RowSelected2(int rowNo)
        {
            this.rowNumber = rowNo;
        }

        private void multitable_RowClick(int RowNo)
        {
            // Rows count from 1, so the clicked row N is _customerSummaries[N - 1].
            SelectedCustomer = _customerSummaries[RowNo - 1];
            // The detail form always opens as CallConnected, whatever alert type this form was
            // given.
            var singleRecord = new SingleRecord(SelectedCustomer, jobsAndEnqu,AlertType.CallConnected);
            // ShowDialog blocks until the detail form closes; SelectedCustomer keeps the last
            // customer clicked.
            singleRecord.ShowDialog();
        }
    }
}
