/*
 * Shows one caller's record, with workshop jobs in wsReport and enquiries in seReport, both taken
 * from the activity list stored under the customer's id. A row click opens the matching job or
 * enquiry by counting its position among activities of that type. The buttons create an enquiry, a
 * job or a customer. A job dialog closed with OK refetches the activities and rebuilds both
 * tables, and a new customer reloads the caller's name by phone number.
 */
using JalriTo;
using PrilaTec;
using Navigator.Plugins.NavigatorPhone.Models;
using Navigator.Plugins.NavigatorPhone.Models.Config;
using Navigator.Plugins.NavigatorPhone.Services;
using System;
using System.Collections.Generic;
using System.Windows.Forms;
using ActivityType = Navigator.Plugins.NavigatorPhone.Models.ActivityType;

namespace Navigator.Plugins.NavigatorPhone.Views
{
    public partial class SingleRecord : Form
    {
        /// <summary>
        /// Swapped for the lookup result in reloadCustomerFromNew, so later clicks use the reloaded
        /// id.
        /// </summary>
        private CustomerSummary customer;
        private readonly DmsServiceAllActivitiesService _dmsServiceAllActivitiesService =
            new DmsServiceAllActivitiesService();
        /// <summary>
        /// Keyed by customer id; buildTable, openJob and openSE all walk the list under
        /// customer.CustomerId, so table row numbers follow that list's order.
        /// </summary>
        private Dictionary<string, List<Activity>> jobsAndEnqu;
        /// <summary>
        /// Used as the prefix of the caller label, as in "Enquiry: Name" for an alert value named
        /// Enquiry.
        /// </summary>
        private AlertType alertType;
        public SingleRecord(CustomerSummary customer, Dictionary<string, List<Activity>> jobsAndEnqu,AlertType alertType)
        {
            this.jobsAndEnqu = jobsAndEnqu;
            this.customer = customer;
            this.alertType = alertType;
            InitializeComponent();
            // Any exception while filling the labels or tables is caught and ignored so the form
            // still opens, for example with empty tables when the dictionary has no entry for this
            // customer id.
            try
            {
                callerNameLB.Text = alertType.ToString() +": "+ customer.FullName;
                // Appends to the designer text "Phone No: " rather than replacing it.
                phoneNoLb.Text += customer.PhoneNumber;

                // Headings go first because they set each table's column count before rows are
                // added.
                buildHeadings(150);
                buildTable();
            }
            catch (Exception)
            {

            }
        }

        private void buildTable()
        {
           
            // Rows are added in list order. Activities that are neither Enquiry nor Workshop get
            // no row, and a missing customer id key throws here.
            foreach (Activity activity in jobsAndEnqu[customer.CustomerId])
            {
                if (activity.ActivityType == ActivityType.Enquiry)
                    seReport.AddRow(activity.createRow(), false, false);
                else if (activity.ActivityType == ActivityType.Workshop)
                    wsReport.AddRow(activity.createRow(), false, false);
            }
        }

        /// <summary>
        /// rowSelected is 1-based and i counts only workshop activities. With [Enquiry, Job A, Job
        /// B], row 2 skips the enquiry, counts A as 1 and B as 2, and opens B. A row past the last
        /// job opens nothing.
        /// </summary>
        private void openJob(int rowSelected)
        {
            var i = 1;
            foreach (var activity in jobsAndEnqu[customer.CustomerId])
            {
                if (activity.ActivityType != ActivityType.Workshop)
                    continue;

                // The cast expects every Workshop activity to be a WorkshopJob.
                var job = (WorkshopJob) activity;
                if (i == rowSelected)
                {
                    var workshopForm = new frmWorkshopJobProcessing(job.Id);
                    workshopForm.Show();
                    break;
                }

                i++;
            }
        }
        /// <summary>
        /// Column indexes start at 1, and every column gets the same width.
        /// </summary>
        private void buildHeadings(int size)
        {
            wsReport.Cols = 5;
            wsReport.set_ColHeaderDesc(1, "Id");
            wsReport.set_ColWidth(1, size);
            wsReport.set_ColHeaderDesc(2, "Status");
            wsReport.set_ColWidth(2, size);
            wsReport.set_ColHeaderDesc(3, "Date In");
            wsReport.set_ColWidth(3, size);
            wsReport.set_ColHeaderDesc(4, "Date Out");
            wsReport.set_ColWidth(4, size);
            wsReport.set_ColHeaderDesc(5, "Service Receptionist name");
            wsReport.set_ColWidth(5, size);

            seReport.Cols = 3;
            seReport.set_ColHeaderDesc(1, "Id");
            seReport.set_ColWidth(1, size);
            seReport.set_ColHeaderDesc(2, "Date created");
            seReport.set_ColWidth(2, size);
            seReport.set_ColHeaderDesc(3, "sales exc name");
            seReport.set_ColWidth(3, size);
        }

        private void BtnViewCustomer_Click(object sender, EventArgs e)
        {
            var showcustomer = new JalriTo.frmCustomerMain("1");
            showcustomer.CustomerId = customer.CustomerId;
            showcustomer.Show();
        }


        private void newEnBTN_Click(object sender, EventArgs e)
        {
            enquire();
        }
        /// <summary>
        /// Being async void, the click handler returns at the first await, and the tables are not
        /// reloaded after the enquiry is created.
        /// </summary>
        async void enquire()
        {
            Enquiry svcEnquiry = new Enquiry();
            // A known customer gets an enquiry from its id; without an id the enquiry starts from
            // the phone number.
            if (!string.IsNullOrEmpty(customer.CustomerId))
            {
                await svcEnquiry.CreateEnquiryFromAction(customer.CustomerId);
            }
            else
            {
                await svcEnquiry.CreateEnquiryAsync(customer.PhoneNumber);
            }

        }
        private void newJobBTN_Click(object sender, EventArgs e)
        {
            var svcNewJob = new frmCreateAppointment();
            if (!string.IsNullOrEmpty(customer.CustomerId))
            {
                svcNewJob.CustomerId = customer.CustomerId;
            }

            if (svcNewJob.ShowDialog() == DialogResult.OK)
            {
                reloadData();
            }


        }

        /// <summary>
        /// Refetches activities for a one-item list holding this customer, then clears and rebuilds
        /// both tables. If the fetch throws, the error is ignored before anything is cleared, so
        /// the old rows stay.
        /// </summary>
        async void reloadData()
        {
            try
            {
                List<CustomerSummary> customers = new List<CustomerSummary>();
                customers.Add(customer);
                jobsAndEnqu = await _dmsServiceAllActivitiesService.getActivities(customers);
                wsReport.ClearTable();
                seReport.ClearTable();
                buildHeadings(150);
                buildTable();
            }
            catch (Exception)
            {
            }
        }

        /// <summary>
        /// Takes the first customer found for the phone number and updates only the caller label.
        /// The tables and the activity dictionary keep their current contents.
        /// </summary>
        async void reloadCustomerFromNew()
        {
            customer = (await _dmsServiceAllActivitiesService.GetCustomerDetailsAsync(customer.PhoneNumber))[0];
            callerNameLB.Text = alertType + ": "+ customer.FullName;
        }
        private void wsReport_RowSelected(int RowNo)
        { }

        private void wsReport_RowClick(int RowNo)
        {
            openJob(RowNo);
        }

        private void newCustBtn_Click(object sender, EventArgs e)
        {
            Customer jalriTo = new Customer();
            var isNew = true;
            // Creates a customer holding only the caller's phone number, then reloads by that
            // number to show the new name; a cancelled customer form leaves CustomerId empty.
            jalriTo.CreateCustomer("","","",customer.PhoneNumber,"",false,ref isNew);
            if (jalriTo.CustomerId != "")
                reloadCustomerFromNew();

        }

        private void seReport_RowClick(int RowNo)
        {
            openSE(RowNo);
        }

        /// <summary>
        /// row is 1-based and the enquiries are collected in seReport's row order, so row 1 maps to
        /// enquiries[0]. A row outside 1 to the enquiry count throws, and the enquiry's ToString()
        /// is what RetrieveEnquiry receives.
        /// </summary>
        private void openSE(int row)
        {
            var enquiries = new List<SalesEnquirey>();
            foreach(var activity in jobsAndEnqu[customer.CustomerId])
            {
                if (activity.ActivityType == ActivityType.Enquiry)
                {
                    enquiries.Add((SalesEnquirey) activity);
                }
            }

            var enquiry = new Enquiry();
            enquiry.RetrieveEnquiry(enquiries[row-1].ToString());
        }

        private void seReport_RowSelected(int RowNo)
        {

        }
    }

}
