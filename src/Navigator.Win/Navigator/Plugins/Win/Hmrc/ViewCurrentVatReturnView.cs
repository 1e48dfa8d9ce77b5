/*
 * Loads the current VAT return through a view model and shows its nine box values read-only.
 * Beside them it shows the Navigator period dates, the VAT registration number and, when there is
 * one, the HMRC obligation's start, end and due dates. The user can print the return, reset the
 * HMRC connection, or submit the return after a declaration dialog. Loading starts from the Load
 * event and runs through Initialize and GetCurrentVatReturn, which stores the display model,
 * rebinds the box editors and passes obligation data to SetObligationDataSource. Printing reads
 * the stored display model, and the view model's CurrentObligation decides whether submission is
 * offered. Reset and submission both end by reloading through Initialize, and a successful
 * submission also closes the hosting form.
 */
using System;
using System.ComponentModel;
using System.Drawing;
using System.Threading.Tasks;
using System.Windows.Forms;
using DevExpress.XtraLayout;
using DevExpress.XtraLayout.Utils;
using DorleVo;
using Navigator.Authentication.Oauth2;
using Navigator.Plugins.Win.Hmrc.Models;

namespace Navigator.Plugins.Win.Hmrc
{
    /// <summary>
    /// Shows the current VAT return's nine boxes next to the HMRC obligation period, and offers
    /// print, connection reset and submission with a legal declaration.
    /// </summary>
    public class ViewCurrentVatReturnView : DevExpress.XtraEditors.XtraUserControl
    {
        /// <summary>
        /// Assigned once in the constructor from the MVVM context. Every load, print, reset and
        /// submit call goes through this instance, so its CurrentObligation is shared state between
        /// loads.
        /// </summary>
        private readonly ViewCurrentVatReturnViewModel _viewModel;
        /// <summary>
        /// Null until the first GetCurrentVatReturn finishes, then replaced on every reload. The
        /// print handler checks it for null before use.
        /// </summary>
        private VatReturnDisplayModel _vatReturnDisplayModel;
        /// <summary>
        /// Owns both binding sources and the MVVM context created in InitializeComponent, and is
        /// disposed with them in Dispose.
        /// </summary>
        private System.ComponentModel.IContainer components;


        //---------------------------------------------------------------------
        public ViewCurrentVatReturnView()
        {
            // Must run first, because it creates mvvmContext1, the binding sources and the layout
            // items that the rest of the constructor touches.
            InitializeComponent();
            // The layout control is bound to the return binding source here as well as in
            // InitializeComponent.
            layoutControl1.DataSource = vatReturnBindingSource;

            mvvmContext1.ViewModelType = typeof(ViewCurrentVatReturnViewModel);
            // The view model comes from the MVVM context, so the view type must be set before it
            // is requested.
            _viewModel = mvvmContext1.GetViewModel<ViewCurrentVatReturnViewModel>();

            // The sandbox group is hidden at run time by its designer visibility, and is shown
            // only when the view model reports a sandbox connection.
            if (_viewModel.IsSandbox)
            {
                // Overrides the designer value OnlyInCustomization, which keeps the group out of
                // the running layout.
                lcGroupSandboxDetails.Visibility = LayoutVisibility.Always;
            }
        }
        //---------------------------------------------------------------------
        public async Task GetCurrentVatReturn()
        {
            // The panel stays up across the await and is closed at the end of this method once the
            // load and obligation steps have run.
            this.ShowProgressPanel();
            // CurrentObligation is read only after this call returns, so it reflects whatever this
            // load left on the view model.
            _vatReturnDisplayModel = await _viewModel.GetCurrentVatReturnAsync();

            // Boxes 1 to 9 and the period key editor are bound to this binding source by property
            // name, so the new instance supplies their values.
            vatReturnBindingSource.DataSource = _vatReturnDisplayModel;

            // The period dates and VRN are not data-bound, so they are copied by hand on each
            // load.
            tbNavPeriodStart.Text = _vatReturnDisplayModel.PeriodStart;
            tbNavPeriodEnd.Text = _vatReturnDisplayModel.PeriodEnd;
            lblVrnValue.Text = _vatReturnDisplayModel.Vrn;

            // The binding source already holds a VatReturnDisplayModel type, so the reset with
            // metadata changed forces the bound box editors to re-read every property from the new
            // instance.
            vatReturnBindingSource.ResetBindings(true);

            // Without an obligation, the HMRC dates group and the submit button keep their
            // designer settings, and the submit button stays hidden.
            if (_viewModel.CurrentObligation != null)
            {
                // The obligation step runs after the return's own fields are set, so the screen
                // shows both sets of dates together.
                SetObligationDataSource();
            }
            
            // Reached only after both the return and the obligation have been shown.
            this.CloseProgressPanel();
        }

        //---------------------------------------------------------------------
        private void SetObligationDataSource()
        {
            // This is the only place the control makes the submit button visible. No step here
            // hides it again, so a later reload without an obligation leaves it as it was.
            lcHmrcPeriodDates.Visibility = LayoutVisibility.Always;
            BtnSubmitVatReturn.Visible = true;
            // The submit button is disabled while the obligation's end date is still later than
            // the current local time, so a return can only be sent once its period has closed.
            // DateTime.Parse reads the End string with the current culture's date rules.
            if (DateTime.Parse(_viewModel.CurrentObligation.End) > DateTime.Now)
            {
                // Only this line changes Enabled. For example, an End string with no time parses
                // to midnight at the start of that day, so the button is enabled from that
                // midnight onward, which includes the last day of the period itself.
                BtnSubmitVatReturn.Enabled = false;
            }
            tbHmrcPeriodStart.Text = _viewModel.CurrentObligation.Start.ToUkDateString();
            tbHmrcPeriodEnd.Text = _viewModel.CurrentObligation.End.ToUkDateString();
            tbHmrcDueDate.Text = _viewModel.CurrentObligation.Due.ToUkDateString();

            // The obligation binding source is typed to Obligation in the designer; pointing it at
            // the live instance and resetting refreshes anything bound to it.
            currentObligationBindingSource.DataSource = _viewModel.CurrentObligation;
            currentObligationBindingSource.ResetBindings(true);
            
    }

        //---------------------------------------------------------------------
        private void Args_Showing(object sender, DevExpress.XtraEditors.XtraMessageShowingArgs e)
        {
            // Give it style pour moi
            e.Form.Appearance.FontStyleDelta = FontStyle.Bold;
        }

        //---------------------------------------------------------------------
        private async void BtnSubmitVatReturn_Click(object sender, EventArgs e)
        {
            // Only Yes and No are offered, so the dialog has no Cancel result to handle.
            var args = new DevExpress.XtraEditors.XtraMessageBoxArgs
            {
                Caption = "Declaration",
                Text = @"When you submit this VAT information you are making a legal declaration that the information is true and complete." +
                       Environment.NewLine + @"A false declaration can result in prosecution.",
                Buttons = new[] { DialogResult.Yes, DialogResult.No },
            };

            // Both confirmation dialogs share a handler that makes the message text bold.
            args.Showing += Args_Showing;

            // Blocks until the user answers; nothing has been sent at this point.
            var res = DevExpress.XtraEditors.XtraMessageBox.Show(args);

            // Only an explicit Yes goes ahead with submission; closing the dialog does not.
            if (res == DialogResult.Yes)
            {
                // The form is closed only when submission reports true, so both kinds of error
                // leave the form open.
                if (await SubmitVatReturnAsync())
                {
                    ((Form)TopLevelControl).Close();
                }
            }
        }
        //---------------------------------------------------------------------
        private void ShowReciept(VatReturnSubmissionReceiptModel result)
        {
            // Saving the receipt is delegated to the view model, and only happens when submission
            // returned one.
            _viewModel.SaveVatReturnReceipt(result);
        }

        //---------------------------------------------------------------------
        private void BtnPrintVatReturn_Click(object sender, EventArgs e)
        {
            // The display model is null until the first load has finished, so printing before then
            // is refused with a message.
            if (_vatReturnDisplayModel == null)
            {
                // Printing needs a loaded display model, so this message also appears when the
                // load has not finished.
                MessageBox.Show("There is no VAT return to print.", "Print VAT Return");
                return;
            }

            // Any exception thrown while producing or printing the document is caught here and
            // shown with its message.
            try
            {
                // A false result means no document was produced, which is reported separately from
                // an exception.
                if (!_viewModel.PrintVatReturn(_vatReturnDisplayModel))
                {
                    // The view model returned false rather than throwing, so no exception text is
                    // available to show.
                    MessageBox.Show("The VAT return document could not be produced. Please contact the Navigator HelpDesk.", "Print VAT Return");
                }
            }
            catch (Exception ex)
            {
                MessageBox.Show("Error printing vat return " + ex.Message);
            }
        }

        //---------------------------------------------------------------------
        private async void BtnResetToken_Click(object sender, EventArgs e)
        {
            // The reset dialog uses the same bold styling handler as the declaration dialog.
            var args = new DevExpress.XtraEditors.XtraMessageBoxArgs
            {
                Caption = "Reset MTD Connection",
                Text = @"This will remove your current HMRC Making Tax Digital authorisation." +
                       Environment.NewLine + @"You will need to reconnect to HMRC before you can view or submit VAT returns." +
                       Environment.NewLine + @"Do you want to continue?",
                Buttons = new[] { DialogResult.Yes, DialogResult.No },
            };

            args.Showing += Args_Showing;

            // Any answer other than Yes, including closing the dialog, returns before the token or
            // the screen is touched.
            if (DevExpress.XtraEditors.XtraMessageBox.Show(args) != DialogResult.Yes)
            {
                return;
            }

            // The panel is shown only after confirmation, so a declined reset never flashes it.
            this.ShowProgressPanel();
            try
            {
                // The confirmation message is shown only if the reset completes without throwing.
                await _viewModel.ResetTokenAsync();
                MessageBox.Show("The MTD connection has been reset. Reconnect to HMRC to continue.", "Reset MTD Connection");
            }
            catch (Exception ex)
            {
                MessageBox.Show("Error resetting MTD token: " + ex.Message);
            }

            // Runs after either the success branch or the error branch, and before the reload,
            // which opens its own panel.
            this.CloseProgressPanel();
            // The reload runs whether the reset succeeded or failed, so the screen always reflects
            // the current connection state.
            Initialize();
        }

        //---------------------------------------------------------------------
        async Task<bool> SubmitVatReturnAsync()
        {
            // Stays false unless the view model call returns without throwing.
            bool success = false;
            // The progress panel is closed on every path out of this method, including both error
            // branches.
            this.ShowProgressPanel();
            try
            {
                // A null result means no receipt came back; this still counts as success.
                var result = await _viewModel.SubmitVatReturnAsync();
                if (result != null)
                {
                    // The receipt is saved before the reload, while it is still held in this
                    // local.
                    ShowReciept(result);
                }
                // Success is reported whenever the view model call completes without throwing,
                // even if it returned no receipt to save. A true result makes the click handler
                // close the hosting form.
                success = true;
            }
            catch (Exception e)
            {
               // An ApiException shows the status code and response content, then falls through to
               // the shared close-and-reload steps below with success still false. Any other
               // exception closes the progress panel and returns false at once, without reloading
               // the return.
               if (typeof(ApiException).IsAssignableFrom(e.GetType()))
            {
               
                // The IsAssignableFrom check above means this cast succeeds for ApiException and
                // any subclass of it.
                var ex = (ApiException)e;
                // The status code and response content come from the exception, so the user sees
                // the service's reply rather than a generic message.
                MessageBox.Show($"Error submitting vat return {ex.StatusCode} - {ex.Content}");
                }
            else
                {
                    MessageBox.Show("Error Submitting Vat Return " + e.Message);
                    this.CloseProgressPanel();
                    // Non-API errors skip the reload, so the screen keeps the values shown before
                    // the attempt.
                    return success;
                }
            }
            // Reached after a successful submit or after an ApiException.
            this.CloseProgressPanel();
            // Reloads the return and obligation so the screen reflects the state after submission.
            Initialize();

            // False here means an ApiException was shown and the screen has been reloaded.
            return success;
        }

        //---------------------------------------------------------------------
        public async void Initialize()
        {
            // Initialize is async void, so callers carry on before the reload finishes, and an
            // exception from the load is raised on the UI context instead of reaching the caller.
            await GetCurrentVatReturn();
        }

        //---------------------------------------------------------------------
        private void SubmitVatReturnView_Load(object sender, EventArgs e)
        {
            // Loading is skipped in the designer so that no calls to the view model are made at
            // design time.
            if (!DesignMode)
            {
                // In the designer the view model is not called, so the designer shows only the
                // static layout.
                Initialize();
            }
        }

        //---------------------------------------------------------------------
        protected override void Dispose(bool disposing)
        {
            // The components container is null if InitializeComponent never ran; the check stops a
            // null dereference.
            if (disposing && (components != null))
            {
                components.Dispose();
            }

            // The base class disposes the child controls and layout controls added to Controls.
            base.Dispose(disposing);
        }

        private DevExpress.XtraDataLayout.DataLayoutControl layoutControl1;
        /// <summary>
        /// The root group of the outer layoutControl1. Its designer Name is also "Root", the same
        /// as the inner layout's root group.
        /// </summary>
        private DevExpress.XtraLayout.LayoutControlGroup layoutControlGroup1;
        private DevExpress.Utils.MVVM.MVVMContext mvvmContext1;
        private BindingSource vatReturnBindingSource;
        private DevExpress.XtraEditors.SimpleButton BtnSubmitVatReturn;
        private DevExpress.XtraEditors.SimpleButton BtnResetToken;
        private DevExpress.XtraEditors.SimpleButton BtnPrintVatReturn;
        private LayoutControlItem lciPrintVatReturn;
        private EmptySpaceItem emptySpaceItem7;
        /// <summary>
        /// Holds the Reset Token button in the inner layout.
        /// </summary>
        private LayoutControlItem layoutControlItem3;
        private BindingSource currentObligationBindingSource;
        private DevExpress.XtraEditors.TextEdit textEditPeriodKey;
        private DevExpress.XtraEditors.TextEdit textEditSandboxHeaders;
        private DevExpress.XtraLayout.LayoutControlGroup lcGroupSandboxDetails;
        private DevExpress.XtraLayout.LayoutControlItem layoutControlItem7;
        private DevExpress.XtraLayout.LayoutControlItem layoutControlItem8;
        private LayoutControlGroup lcHmrcPeriodDates;
        private DevExpress.XtraLayout.LayoutControl layoutControl2;
        private DevExpress.XtraEditors.TextEdit tbBox1;
        private DevExpress.XtraEditors.TextEdit tbBox2;
        private DevExpress.XtraEditors.TextEdit tbBox3;
        private DevExpress.XtraEditors.TextEdit tbBox4;
        private DevExpress.XtraEditors.TextEdit tbBox5;
        private DevExpress.XtraEditors.TextEdit tbBox6;
        private DevExpress.XtraEditors.TextEdit tbBox7;
        /// <summary>
        /// The Box 8 editor, bound to TotalValueGoodsSuppliedExVat and placed by lciBox8.
        /// </summary>
        private DevExpress.XtraEditors.TextEdit textEdit2;
        private DevExpress.XtraEditors.TextEdit tbBox9;
        /// <summary>
        /// The root group of the inner layoutControl2, which holds the nine box labels, their
        /// editors and the button row.
        /// </summary>
        private DevExpress.XtraLayout.LayoutControlGroup Root;
        private DevExpress.XtraLayout.SimpleLabelItem lblBox1;
        private DevExpress.XtraLayout.SimpleLabelItem lblBox2;
        private DevExpress.XtraLayout.SimpleLabelItem lblBox3;
        private DevExpress.XtraLayout.SimpleLabelItem lblBox6;
        private DevExpress.XtraLayout.SimpleLabelItem lblBox4;
        private DevExpress.XtraLayout.SimpleLabelItem lblBox5;
        private DevExpress.XtraLayout.SimpleLabelItem lblBox7;
        private DevExpress.XtraLayout.SimpleLabelItem lblBox8;
        private DevExpress.XtraLayout.LayoutControlItem lciBox1;
        private DevExpress.XtraLayout.LayoutControlItem lciBox2;
        private DevExpress.XtraLayout.LayoutControlItem lciBox3;
        private DevExpress.XtraLayout.LayoutControlItem lciBox4;
        private DevExpress.XtraLayout.LayoutControlItem lciBox5;
        private DevExpress.XtraLayout.LayoutControlItem lciBox6;
        private DevExpress.XtraLayout.LayoutControlItem lciBox7;
        private DevExpress.XtraLayout.LayoutControlItem lciBox8;
        private DevExpress.XtraLayout.SimpleLabelItem lblBox9;
        private DevExpress.XtraLayout.LayoutControlItem lciBox9;
        private DevExpress.XtraLayout.LayoutControlItem layoutControlItem2;
        private LayoutControlGroup lcgNavDates;
        private LayoutControlGroup layoutControlGroup3;
        private DevExpress.XtraEditors.TextEdit tbNavPeriodStart;
        private DevExpress.XtraEditors.TextEdit tbNavPeriodEnd;
        private LayoutControlItem lciNavPeriodStart;
        private LayoutControlItem lciNavPeriodEnd;
        private DevExpress.XtraEditors.TextEdit tbHmrcPeriodStart;
        private DevExpress.XtraEditors.TextEdit tbHmrcPeriodEnd;
        private LayoutControlItem lciHmrcPeriodStart;
        private LayoutControlItem lciHmrcPeriodEnd;
        private SimpleLabelItem lblVrn;
        private SimpleLabelItem lblVrnValue;
        private DevExpress.XtraLayout.EmptySpaceItem emptySpaceItem4;
        private DevExpress.XtraEditors.MemoEdit meErrors;
        private DevExpress.XtraLayout.LayoutControlItem lciErrors;
        private EmptySpaceItem emptySpaceItem5;
        /// <summary>
        /// Holds the Submit To HMRC button in the inner layout.
        /// </summary>
        private LayoutControlItem layoutControlItem1;
        private EmptySpaceItem emptySpaceItem6;
        private EmptySpaceItem emptySpaceItem1;
        private EmptySpaceItem emptySpaceItem2;
        /// <summary>
        /// Despite its name, this item holds the submission due date editor and shows the caption
        /// "Submission Due".
        /// </summary>
        private LayoutControlItem lciHmrcPeriodEnd1;
        private DevExpress.XtraEditors.TextEdit tbHmrcDueDate;

        //---------------------------------------------------------------------
        private void InitializeComponent()
        {
            this.components = new System.ComponentModel.Container();
            this.layoutControl1 = new DevExpress.XtraDataLayout.DataLayoutControl();
            this.meErrors = new DevExpress.XtraEditors.MemoEdit();
            this.layoutControl2 = new DevExpress.XtraLayout.LayoutControl();
            this.tbBox1 = new DevExpress.XtraEditors.TextEdit();
            this.tbBox2 = new DevExpress.XtraEditors.TextEdit();
            this.BtnSubmitVatReturn = new DevExpress.XtraEditors.SimpleButton();
            this.BtnResetToken = new DevExpress.XtraEditors.SimpleButton();
            this.BtnPrintVatReturn = new DevExpress.XtraEditors.SimpleButton();
            this.tbBox3 = new DevExpress.XtraEditors.TextEdit();
            this.tbBox4 = new DevExpress.XtraEditors.TextEdit();
            this.tbBox5 = new DevExpress.XtraEditors.TextEdit();
            this.tbBox6 = new DevExpress.XtraEditors.TextEdit();
            this.tbBox7 = new DevExpress.XtraEditors.TextEdit();
            this.textEdit2 = new DevExpress.XtraEditors.TextEdit();
            this.tbBox9 = new DevExpress.XtraEditors.TextEdit();
            this.Root = new DevExpress.XtraLayout.LayoutControlGroup();
            this.lblBox1 = new DevExpress.XtraLayout.SimpleLabelItem();
            this.lblBox2 = new DevExpress.XtraLayout.SimpleLabelItem();
            this.lblBox3 = new DevExpress.XtraLayout.SimpleLabelItem();
            this.lblBox6 = new DevExpress.XtraLayout.SimpleLabelItem();
            this.lblBox4 = new DevExpress.XtraLayout.SimpleLabelItem();
            this.lblBox5 = new DevExpress.XtraLayout.SimpleLabelItem();
            this.lblBox7 = new DevExpress.XtraLayout.SimpleLabelItem();
            this.lblBox8 = new DevExpress.XtraLayout.SimpleLabelItem();
            this.lciBox1 = new DevExpress.XtraLayout.LayoutControlItem();
            this.lciBox2 = new DevExpress.XtraLayout.LayoutControlItem();
            this.lciBox3 = new DevExpress.XtraLayout.LayoutControlItem();
            this.lciBox4 = new DevExpress.XtraLayout.LayoutControlItem();
            this.lciBox5 = new DevExpress.XtraLayout.LayoutControlItem();
            this.lciBox6 = new DevExpress.XtraLayout.LayoutControlItem();
            this.lciBox7 = new DevExpress.XtraLayout.LayoutControlItem();
            this.lciBox8 = new DevExpress.XtraLayout.LayoutControlItem();
            this.lblBox9 = new DevExpress.XtraLayout.SimpleLabelItem();
            this.lciBox9 = new DevExpress.XtraLayout.LayoutControlItem();
            this.layoutControlItem1 = new DevExpress.XtraLayout.LayoutControlItem();
            this.layoutControlItem3 = new DevExpress.XtraLayout.LayoutControlItem();
            this.emptySpaceItem5 = new DevExpress.XtraLayout.EmptySpaceItem();
            this.emptySpaceItem6 = new DevExpress.XtraLayout.EmptySpaceItem();
            this.lciPrintVatReturn = new DevExpress.XtraLayout.LayoutControlItem();
            this.emptySpaceItem7 = new DevExpress.XtraLayout.EmptySpaceItem();
            this.emptySpaceItem1 = new DevExpress.XtraLayout.EmptySpaceItem();
            this.textEditPeriodKey = new DevExpress.XtraEditors.TextEdit();
            this.textEditSandboxHeaders = new DevExpress.XtraEditors.TextEdit();
            this.tbNavPeriodStart = new DevExpress.XtraEditors.TextEdit();
            this.tbNavPeriodEnd = new DevExpress.XtraEditors.TextEdit();
            this.tbHmrcPeriodStart = new DevExpress.XtraEditors.TextEdit();
            this.tbHmrcPeriodEnd = new DevExpress.XtraEditors.TextEdit();
            this.tbHmrcDueDate = new DevExpress.XtraEditors.TextEdit();
            this.layoutControlGroup1 = new DevExpress.XtraLayout.LayoutControlGroup();
            this.lcHmrcPeriodDates = new DevExpress.XtraLayout.LayoutControlGroup();
            this.lciHmrcPeriodStart = new DevExpress.XtraLayout.LayoutControlItem();
            this.lciHmrcPeriodEnd = new DevExpress.XtraLayout.LayoutControlItem();
            this.lciHmrcPeriodEnd1 = new DevExpress.XtraLayout.LayoutControlItem();
            this.lcGroupSandboxDetails = new DevExpress.XtraLayout.LayoutControlGroup();
            this.layoutControlItem7 = new DevExpress.XtraLayout.LayoutControlItem();
            this.layoutControlItem8 = new DevExpress.XtraLayout.LayoutControlItem();
            this.layoutControlItem2 = new DevExpress.XtraLayout.LayoutControlItem();
            this.lcgNavDates = new DevExpress.XtraLayout.LayoutControlGroup();
            this.lciNavPeriodStart = new DevExpress.XtraLayout.LayoutControlItem();
            this.lciNavPeriodEnd = new DevExpress.XtraLayout.LayoutControlItem();
            this.lblVrn = new DevExpress.XtraLayout.SimpleLabelItem();
            this.emptySpaceItem4 = new DevExpress.XtraLayout.EmptySpaceItem();
            this.lblVrnValue = new DevExpress.XtraLayout.SimpleLabelItem();
            this.lciErrors = new DevExpress.XtraLayout.LayoutControlItem();
            this.emptySpaceItem2 = new DevExpress.XtraLayout.EmptySpaceItem();
            this.layoutControlGroup3 = new DevExpress.XtraLayout.LayoutControlGroup();
            this.currentObligationBindingSource = new System.Windows.Forms.BindingSource(this.components);
            this.vatReturnBindingSource = new System.Windows.Forms.BindingSource(this.components);
            this.mvvmContext1 = new DevExpress.Utils.MVVM.MVVMContext(this.components);
            ((System.ComponentModel.ISupportInitialize)(this.layoutControl1)).BeginInit();
            this.layoutControl1.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.meErrors.Properties)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.layoutControl2)).BeginInit();
            this.layoutControl2.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.tbBox1.Properties)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.tbBox2.Properties)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.tbBox3.Properties)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.tbBox4.Properties)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.tbBox5.Properties)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.tbBox6.Properties)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.tbBox7.Properties)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.textEdit2.Properties)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.tbBox9.Properties)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.Root)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.lblBox1)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.lblBox2)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.lblBox3)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.lblBox6)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.lblBox4)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.lblBox5)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.lblBox7)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.lblBox8)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.lciBox1)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.lciBox2)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.lciBox3)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.lciBox4)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.lciBox5)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.lciBox6)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.lciBox7)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.lciBox8)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.lblBox9)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.lciBox9)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.layoutControlItem1)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.layoutControlItem3)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.emptySpaceItem5)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.emptySpaceItem6)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.lciPrintVatReturn)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.emptySpaceItem7)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.emptySpaceItem1)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.textEditPeriodKey.Properties)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.textEditSandboxHeaders.Properties)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.tbNavPeriodStart.Properties)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.tbNavPeriodEnd.Properties)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.tbHmrcPeriodStart.Properties)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.tbHmrcPeriodEnd.Properties)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.tbHmrcDueDate.Properties)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.layoutControlGroup1)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.lcHmrcPeriodDates)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.lciHmrcPeriodStart)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.lciHmrcPeriodEnd)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.lciHmrcPeriodEnd1)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.lcGroupSandboxDetails)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.layoutControlItem7)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.layoutControlItem8)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.layoutControlItem2)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.lcgNavDates)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.lciNavPeriodStart)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.lciNavPeriodEnd)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.lblVrn)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.emptySpaceItem4)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.lblVrnValue)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.lciErrors)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.emptySpaceItem2)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.layoutControlGroup3)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.currentObligationBindingSource)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.vatReturnBindingSource)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.mvvmContext1)).BeginInit();
            this.SuspendLayout();
            // 
            // layoutControl1
            // 
            this.layoutControl1.Controls.Add(this.meErrors);
            this.layoutControl1.Controls.Add(this.layoutControl2);
            this.layoutControl1.Controls.Add(this.textEditPeriodKey);
            this.layoutControl1.Controls.Add(this.textEditSandboxHeaders);
            this.layoutControl1.Controls.Add(this.tbNavPeriodStart);
            this.layoutControl1.Controls.Add(this.tbNavPeriodEnd);
            this.layoutControl1.Controls.Add(this.tbHmrcPeriodStart);
            this.layoutControl1.Controls.Add(this.tbHmrcPeriodEnd);
            this.layoutControl1.Controls.Add(this.tbHmrcDueDate);
            this.layoutControl1.DataMember = null;
            this.layoutControl1.DataSource = this.vatReturnBindingSource;
            this.layoutControl1.Dock = System.Windows.Forms.DockStyle.Fill;
            this.layoutControl1.Location = new System.Drawing.Point(0, 0);
            this.layoutControl1.Name = "layoutControl1";
            this.layoutControl1.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = new System.Drawing.Rectangle(1250, 352, 461, 397);
            this.layoutControl1.Root = this.layoutControlGroup1;
            this.layoutControl1.Size = new System.Drawing.Size(919, 683);
            this.layoutControl1.TabIndex = 0;
            this.layoutControl1.Text = "layoutControl1";
            // 
            // meErrors
            // 
            this.meErrors.Location = new System.Drawing.Point(659, 56);
            this.meErrors.Name = "meErrors";
            this.meErrors.Size = new System.Drawing.Size(176, 69);
            this.meErrors.StyleController = this.layoutControl1;
            this.meErrors.TabIndex = 30;
            // 
            // layoutControl2
            // 
            this.layoutControl2.Controls.Add(this.tbBox1);
            this.layoutControl2.Controls.Add(this.tbBox2);
            this.layoutControl2.Controls.Add(this.BtnSubmitVatReturn);
            this.layoutControl2.Controls.Add(this.BtnResetToken);
            this.layoutControl2.Controls.Add(this.BtnPrintVatReturn);
            this.layoutControl2.Controls.Add(this.tbBox3);
            this.layoutControl2.Controls.Add(this.tbBox4);
            this.layoutControl2.Controls.Add(this.tbBox5);
            this.layoutControl2.Controls.Add(this.tbBox6);
            this.layoutControl2.Controls.Add(this.tbBox7);
            this.layoutControl2.Controls.Add(this.textEdit2);
            this.layoutControl2.Controls.Add(this.tbBox9);
            this.layoutControl2.Location = new System.Drawing.Point(12, 198);
            this.layoutControl2.Name = "layoutControl2";
            this.layoutControl2.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = new System.Drawing.Rectangle(1080, 206, 650, 400);
            this.layoutControl2.Root = this.Root;
            this.layoutControl2.Size = new System.Drawing.Size(823, 473);
            this.layoutControl2.TabIndex = 21;
            this.layoutControl2.Text = "layoutControl2";
            // 
            // tbBox1
            // 
            this.tbBox1.DataBindings.Add(new System.Windows.Forms.Binding("EditValue", this.vatReturnBindingSource, "VatDueSales", true));
            this.tbBox1.Location = new System.Drawing.Point(571, 12);
            this.tbBox1.Name = "tbBox1";
            this.tbBox1.Properties.Appearance.Font = new System.Drawing.Font("Arial", 8.25F);
            this.tbBox1.Properties.Appearance.Options.UseFont = true;
            this.tbBox1.Properties.ReadOnly = true;
            this.tbBox1.Size = new System.Drawing.Size(234, 20);
            this.tbBox1.StyleController = this.layoutControl2;
            this.tbBox1.TabIndex = 4;
            // 
            // tbBox2
            // 
            this.tbBox2.DataBindings.Add(new System.Windows.Forms.Binding("EditValue", this.vatReturnBindingSource, "VatDueAcquisitions", true));
            this.tbBox2.Location = new System.Drawing.Point(571, 56);
            this.tbBox2.Name = "tbBox2";
            this.tbBox2.Properties.Appearance.Font = new System.Drawing.Font("Arial", 8.25F);
            this.tbBox2.Properties.Appearance.Options.UseFont = true;
            this.tbBox2.Properties.ReadOnly = true;
            this.tbBox2.Size = new System.Drawing.Size(234, 20);
            this.tbBox2.StyleController = this.layoutControl2;
            this.tbBox2.TabIndex = 5;
            // 
            // BtnSubmitVatReturn
            // 
            this.BtnSubmitVatReturn.Appearance.Font = new System.Drawing.Font("Arial", 9F);
            this.BtnSubmitVatReturn.Appearance.Options.UseFont = true;
            this.BtnSubmitVatReturn.Location = new System.Drawing.Point(690, 404);
            this.BtnSubmitVatReturn.Name = "BtnSubmitVatReturn";
            this.BtnSubmitVatReturn.Size = new System.Drawing.Size(131, 32);
            this.BtnSubmitVatReturn.StyleController = this.layoutControl2;
            this.BtnSubmitVatReturn.TabIndex = 8;
            this.BtnSubmitVatReturn.Text = "Submit To HMRC";
            this.BtnSubmitVatReturn.Visible = false;
            this.BtnSubmitVatReturn.Click += new System.EventHandler(this.BtnSubmitVatReturn_Click);
            // 
            // BtnResetToken
            // 
            this.BtnResetToken.Appearance.Font = new System.Drawing.Font("Arial", 9F);
            this.BtnResetToken.Appearance.Options.UseFont = true;
            this.BtnResetToken.Location = new System.Drawing.Point(436, 404);
            this.BtnResetToken.Name = "BtnResetToken";
            this.BtnResetToken.Size = new System.Drawing.Size(131, 32);
            this.BtnResetToken.StyleController = this.layoutControl2;
            this.BtnResetToken.TabIndex = 13;
            this.BtnResetToken.Text = "Reset Token";
            this.BtnResetToken.Click += new System.EventHandler(this.BtnResetToken_Click);
            // 
            // BtnPrintVatReturn
            // 
            this.BtnPrintVatReturn.Appearance.Font = new System.Drawing.Font("Arial", 9F);
            this.BtnPrintVatReturn.Appearance.Options.UseFont = true;
            this.BtnPrintVatReturn.Location = new System.Drawing.Point(182, 404);
            this.BtnPrintVatReturn.Name = "BtnPrintVatReturn";
            this.BtnPrintVatReturn.Size = new System.Drawing.Size(131, 32);
            this.BtnPrintVatReturn.StyleController = this.layoutControl2;
            this.BtnPrintVatReturn.TabIndex = 14;
            this.BtnPrintVatReturn.Text = "Print";
            this.BtnPrintVatReturn.Click += new System.EventHandler(this.BtnPrintVatReturn_Click);
            // 
            // tbBox3
            // 
            this.tbBox3.DataBindings.Add(new System.Windows.Forms.Binding("EditValue", this.vatReturnBindingSource, "TotalVatDue", true));
            this.tbBox3.Location = new System.Drawing.Point(571, 100);
            this.tbBox3.Name = "tbBox3";
            this.tbBox3.Properties.Appearance.Font = new System.Drawing.Font("Arial", 8.25F);
            this.tbBox3.Properties.Appearance.Options.UseFont = true;
            this.tbBox3.Properties.ReadOnly = true;
            this.tbBox3.Size = new System.Drawing.Size(234, 20);
            this.tbBox3.StyleController = this.layoutControl2;
            this.tbBox3.TabIndex = 6;
            // 
            // tbBox4
            // 
            this.tbBox4.DataBindings.Add(new System.Windows.Forms.Binding("EditValue", this.vatReturnBindingSource, "VatReclaimedCurrPeriod", true));
            this.tbBox4.Location = new System.Drawing.Point(571, 145);
            this.tbBox4.Name = "tbBox4";
            this.tbBox4.Properties.Appearance.Font = new System.Drawing.Font("Arial", 8.25F);
            this.tbBox4.Properties.Appearance.Options.UseFont = true;
            this.tbBox4.Properties.ReadOnly = true;
            this.tbBox4.Size = new System.Drawing.Size(234, 20);
            this.tbBox4.StyleController = this.layoutControl2;
            this.tbBox4.TabIndex = 7;
            // 
            // tbBox5
            // 
            this.tbBox5.DataBindings.Add(new System.Windows.Forms.Binding("EditValue", this.vatReturnBindingSource, "NetVatDue", true));
            this.tbBox5.Location = new System.Drawing.Point(571, 189);
            this.tbBox5.Name = "tbBox5";
            this.tbBox5.Properties.Appearance.Font = new System.Drawing.Font("Arial", 8.25F);
            this.tbBox5.Properties.Appearance.Options.UseFont = true;
            this.tbBox5.Properties.ReadOnly = true;
            this.tbBox5.Size = new System.Drawing.Size(234, 20);
            this.tbBox5.StyleController = this.layoutControl2;
            this.tbBox5.TabIndex = 8;
            // 
            // tbBox6
            // 
            this.tbBox6.DataBindings.Add(new System.Windows.Forms.Binding("EditValue", this.vatReturnBindingSource, "TotalValueSalesExVat", true));
            this.tbBox6.Location = new System.Drawing.Point(571, 234);
            this.tbBox6.Name = "tbBox6";
            this.tbBox6.Properties.Appearance.Font = new System.Drawing.Font("Arial", 8.25F);
            this.tbBox6.Properties.Appearance.Options.UseFont = true;
            this.tbBox6.Properties.ReadOnly = true;
            this.tbBox6.Size = new System.Drawing.Size(234, 20);
            this.tbBox6.StyleController = this.layoutControl2;
            this.tbBox6.TabIndex = 9;
            // 
            // tbBox7
            // 
            this.tbBox7.DataBindings.Add(new System.Windows.Forms.Binding("EditValue", this.vatReturnBindingSource, "TotalValuePurchasesExVat", true));
            this.tbBox7.Location = new System.Drawing.Point(571, 279);
            this.tbBox7.Name = "tbBox7";
            this.tbBox7.Properties.Appearance.Font = new System.Drawing.Font("Arial", 8.25F);
            this.tbBox7.Properties.Appearance.Options.UseFont = true;
            this.tbBox7.Properties.ReadOnly = true;
            this.tbBox7.Size = new System.Drawing.Size(234, 20);
            this.tbBox7.StyleController = this.layoutControl2;
            this.tbBox7.TabIndex = 10;
            // 
            // textEdit2
            // 
            this.textEdit2.DataBindings.Add(new System.Windows.Forms.Binding("EditValue", this.vatReturnBindingSource, "TotalValueGoodsSuppliedExVat", true));
            this.textEdit2.Location = new System.Drawing.Point(571, 323);
            this.textEdit2.Name = "textEdit2";
            this.textEdit2.Properties.Appearance.Font = new System.Drawing.Font("Arial", 8.25F);
            this.textEdit2.Properties.Appearance.Options.UseFont = true;
            this.textEdit2.Properties.ReadOnly = true;
            this.textEdit2.Size = new System.Drawing.Size(234, 20);
            this.textEdit2.StyleController = this.layoutControl2;
            this.textEdit2.TabIndex = 11;
            // 
            // tbBox9
            // 
            this.tbBox9.DataBindings.Add(new System.Windows.Forms.Binding("EditValue", this.vatReturnBindingSource, "TotalAcquisitionsExVat", true));
            this.tbBox9.Location = new System.Drawing.Point(571, 368);
            this.tbBox9.Name = "tbBox9";
            this.tbBox9.Properties.Appearance.Font = new System.Drawing.Font("Arial", 8.25F);
            this.tbBox9.Properties.Appearance.Options.UseFont = true;
            this.tbBox9.Properties.ReadOnly = true;
            this.tbBox9.Size = new System.Drawing.Size(234, 20);
            this.tbBox9.StyleController = this.layoutControl2;
            this.tbBox9.TabIndex = 12;
            // 
            // Root
            // 
            this.Root.AppearanceGroup.BackColor = System.Drawing.Color.Transparent;
            this.Root.AppearanceGroup.Options.UseBackColor = true;
            this.Root.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.False;
            this.Root.GroupBordersVisible = false;
            this.Root.Items.AddRange(new DevExpress.XtraLayout.BaseLayoutItem[] {
            this.lblBox1,
            this.lblBox2,
            this.lblBox3,
            this.lblBox6,
            this.lblBox4,
            this.lblBox5,
            this.lblBox7,
            this.lblBox8,
            this.lciBox1,
            this.lciBox2,
            this.lciBox3,
            this.lciBox4,
            this.lciBox5,
            this.lciBox6,
            this.lciBox7,
            this.lciBox8,
            this.lblBox9,
            this.lciBox9,
            this.layoutControlItem1,
            this.layoutControlItem3,
            this.emptySpaceItem5,
            this.emptySpaceItem6,
            this.lciPrintVatReturn,
            this.emptySpaceItem7,
            this.emptySpaceItem1});
            this.Root.Name = "Root";
            this.Root.Size = new System.Drawing.Size(823, 473);
            this.Root.TextVisible = false;
            // 
            // lblBox1
            // 
            this.lblBox1.AllowHotTrack = false;
            this.lblBox1.AppearanceItemCaption.BackColor = System.Drawing.Color.Transparent;
            this.lblBox1.AppearanceItemCaption.Font = new System.Drawing.Font("Arial", 8.25F);
            this.lblBox1.AppearanceItemCaption.ForeColor = System.Drawing.Color.DarkBlue;
            this.lblBox1.AppearanceItemCaption.Options.UseBackColor = true;
            this.lblBox1.AppearanceItemCaption.Options.UseFont = true;
            this.lblBox1.AppearanceItemCaption.Options.UseForeColor = true;
            this.lblBox1.AppearanceItemCaption.Options.UseTextOptions = true;
            this.lblBox1.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far;
            this.lblBox1.Location = new System.Drawing.Point(0, 0);
            this.lblBox1.MaxSize = new System.Drawing.Size(569, 44);
            this.lblBox1.MinSize = new System.Drawing.Size(569, 44);
            this.lblBox1.Name = "lblBox1";
            this.lblBox1.Size = new System.Drawing.Size(569, 44);
            this.lblBox1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom;
            this.lblBox1.Spacing = new DevExpress.XtraLayout.Utils.Padding(0, 10, 10, 10);
            this.lblBox1.Text = "VAT due in this period on SALES and other outputs";
            this.lblBox1.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize;
            this.lblBox1.TextSize = new System.Drawing.Size(247, 14);
            // 
            // lblBox2
            // 
            this.lblBox2.AllowHotTrack = false;
            this.lblBox2.AppearanceItemCaption.Font = new System.Drawing.Font("Arial", 8.25F);
            this.lblBox2.AppearanceItemCaption.ForeColor = System.Drawing.Color.DarkBlue;
            this.lblBox2.AppearanceItemCaption.Options.UseFont = true;
            this.lblBox2.AppearanceItemCaption.Options.UseForeColor = true;
            this.lblBox2.AppearanceItemCaption.Options.UseTextOptions = true;
            this.lblBox2.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far;
            this.lblBox2.Location = new System.Drawing.Point(0, 44);
            this.lblBox2.MaxSize = new System.Drawing.Size(569, 44);
            this.lblBox2.MinSize = new System.Drawing.Size(569, 44);
            this.lblBox2.Name = "lblBox2";
            this.lblBox2.OptionsTableLayoutItem.RowIndex = 1;
            this.lblBox2.Size = new System.Drawing.Size(569, 44);
            this.lblBox2.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom;
            this.lblBox2.Spacing = new DevExpress.XtraLayout.Utils.Padding(0, 10, 0, 0);
            this.lblBox2.Text = "VAT due in this period on ACQUISITIONS from other EC MEMBER STATES";
            this.lblBox2.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize;
            this.lblBox2.TextSize = new System.Drawing.Size(353, 14);
            // 
            // lblBox3
            // 
            this.lblBox3.AllowHotTrack = false;
            this.lblBox3.AppearanceItemCaption.Font = new System.Drawing.Font("Arial", 8.25F);
            this.lblBox3.AppearanceItemCaption.ForeColor = System.Drawing.Color.DarkBlue;
            this.lblBox3.AppearanceItemCaption.Options.UseFont = true;
            this.lblBox3.AppearanceItemCaption.Options.UseForeColor = true;
            this.lblBox3.AppearanceItemCaption.Options.UseTextOptions = true;
            this.lblBox3.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far;
            this.lblBox3.Location = new System.Drawing.Point(0, 88);
            this.lblBox3.MaxSize = new System.Drawing.Size(569, 45);
            this.lblBox3.MinSize = new System.Drawing.Size(569, 45);
            this.lblBox3.Name = "lblBox3";
            this.lblBox3.OptionsTableLayoutItem.RowIndex = 2;
            this.lblBox3.Size = new System.Drawing.Size(569, 45);
            this.lblBox3.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom;
            this.lblBox3.Spacing = new DevExpress.XtraLayout.Utils.Padding(0, 10, 0, 0);
            this.lblBox3.Text = "Total VAT due (THE SUM OF BOXES 1 AND 2)";
            this.lblBox3.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize;
            this.lblBox3.TextSize = new System.Drawing.Size(222, 14);
            // 
            // lblBox6
            // 
            this.lblBox6.AllowHotTrack = false;
            this.lblBox6.AppearanceItemCaption.Font = new System.Drawing.Font("Arial", 8.25F);
            this.lblBox6.AppearanceItemCaption.ForeColor = System.Drawing.Color.DarkBlue;
            this.lblBox6.AppearanceItemCaption.Options.UseFont = true;
            this.lblBox6.AppearanceItemCaption.Options.UseForeColor = true;
            this.lblBox6.AppearanceItemCaption.Options.UseTextOptions = true;
            this.lblBox6.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far;
            this.lblBox6.Location = new System.Drawing.Point(0, 222);
            this.lblBox6.MaxSize = new System.Drawing.Size(569, 45);
            this.lblBox6.MinSize = new System.Drawing.Size(569, 45);
            this.lblBox6.Name = "lblBox6";
            this.lblBox6.OptionsTableLayoutItem.RowIndex = 5;
            this.lblBox6.Size = new System.Drawing.Size(569, 45);
            this.lblBox6.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom;
            this.lblBox6.Spacing = new DevExpress.XtraLayout.Utils.Padding(0, 10, 0, 0);
            this.lblBox6.Text = "Total Value of SALES and all other outputs excluding any VAT. INCLUDE YOUR BOX 8 F" +
    "IGURE";
            this.lblBox6.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize;
            this.lblBox6.TextSize = new System.Drawing.Size(454, 14);
            // 
            // lblBox4
            // 
            this.lblBox4.AllowHotTrack = false;
            this.lblBox4.AppearanceItemCaption.Font = new System.Drawing.Font("Arial", 8.25F);
            this.lblBox4.AppearanceItemCaption.ForeColor = System.Drawing.Color.DarkBlue;
            this.lblBox4.AppearanceItemCaption.Options.UseFont = true;
            this.lblBox4.AppearanceItemCaption.Options.UseForeColor = true;
            this.lblBox4.AppearanceItemCaption.Options.UseTextOptions = true;
            this.lblBox4.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far;
            this.lblBox4.Location = new System.Drawing.Point(0, 133);
            this.lblBox4.MaxSize = new System.Drawing.Size(569, 44);
            this.lblBox4.MinSize = new System.Drawing.Size(569, 44);
            this.lblBox4.Name = "lblBox4";
            this.lblBox4.OptionsTableLayoutItem.RowIndex = 3;
            this.lblBox4.Size = new System.Drawing.Size(569, 44);
            this.lblBox4.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom;
            this.lblBox4.Spacing = new DevExpress.XtraLayout.Utils.Padding(0, 10, 0, 0);
            this.lblBox4.Text = "VAT reclaimed in this period on PURCHASES and other inputs including acquisitions" +
    " from the EC";
            this.lblBox4.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize;
            this.lblBox4.TextSize = new System.Drawing.Size(460, 14);
            // 
            // lblBox5
            // 
            this.lblBox5.AllowHotTrack = false;
            this.lblBox5.AppearanceItemCaption.Font = new System.Drawing.Font("Arial", 8.25F);
            this.lblBox5.AppearanceItemCaption.ForeColor = System.Drawing.Color.DarkBlue;
            this.lblBox5.AppearanceItemCaption.Options.UseFont = true;
            this.lblBox5.AppearanceItemCaption.Options.UseForeColor = true;
            this.lblBox5.AppearanceItemCaption.Options.UseTextOptions = true;
            this.lblBox5.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far;
            this.lblBox5.Location = new System.Drawing.Point(0, 177);
            this.lblBox5.MaxSize = new System.Drawing.Size(569, 45);
            this.lblBox5.MinSize = new System.Drawing.Size(569, 45);
            this.lblBox5.Name = "lblBox5";
            this.lblBox5.OptionsTableLayoutItem.RowIndex = 4;
            this.lblBox5.Size = new System.Drawing.Size(569, 45);
            this.lblBox5.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom;
            this.lblBox5.Spacing = new DevExpress.XtraLayout.Utils.Padding(0, 10, 0, 0);
            this.lblBox5.Text = "NET VAT TO BE PAID TO CUSTOMS OR RECLAIMED BY YOU (DIFFERENCE BETWEEN BOXES 3 AND" +
    " 4)";
            this.lblBox5.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize;
            this.lblBox5.TextSize = new System.Drawing.Size(498, 14);
            // 
            // lblBox7
            // 
            this.lblBox7.AllowHotTrack = false;
            this.lblBox7.AppearanceItemCaption.Font = new System.Drawing.Font("Arial", 8.25F);
            this.lblBox7.AppearanceItemCaption.ForeColor = System.Drawing.Color.DarkBlue;
            this.lblBox7.AppearanceItemCaption.Options.UseFont = true;
            this.lblBox7.AppearanceItemCaption.Options.UseForeColor = true;
            this.lblBox7.AppearanceItemCaption.Options.UseTextOptions = true;
            this.lblBox7.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far;
            this.lblBox7.Location = new System.Drawing.Point(0, 267);
            this.lblBox7.MaxSize = new System.Drawing.Size(569, 44);
            this.lblBox7.MinSize = new System.Drawing.Size(569, 44);
            this.lblBox7.Name = "lblBox7";
            this.lblBox7.OptionsTableLayoutItem.RowIndex = 6;
            this.lblBox7.Size = new System.Drawing.Size(569, 44);
            this.lblBox7.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom;
            this.lblBox7.Spacing = new DevExpress.XtraLayout.Utils.Padding(0, 10, 0, 0);
            this.lblBox7.Text = "Total value of PURCHASES and all other inputs excluding any VAT. INCLUDE YOUR BOX" +
    " 9 FIGURE";
            this.lblBox7.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize;
            this.lblBox7.TextSize = new System.Drawing.Size(473, 14);
            // 
            // lblBox8
            // 
            this.lblBox8.AllowHotTrack = false;
            this.lblBox8.AppearanceItemCaption.Font = new System.Drawing.Font("Arial", 8.25F);
            this.lblBox8.AppearanceItemCaption.ForeColor = System.Drawing.Color.DarkBlue;
            this.lblBox8.AppearanceItemCaption.Options.UseFont = true;
            this.lblBox8.AppearanceItemCaption.Options.UseForeColor = true;
            this.lblBox8.AppearanceItemCaption.Options.UseTextOptions = true;
            this.lblBox8.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far;
            this.lblBox8.Location = new System.Drawing.Point(0, 311);
            this.lblBox8.MaxSize = new System.Drawing.Size(569, 45);
            this.lblBox8.MinSize = new System.Drawing.Size(569, 45);
            this.lblBox8.Name = "lblBox8";
            this.lblBox8.OptionsTableLayoutItem.RowIndex = 7;
            this.lblBox8.Size = new System.Drawing.Size(569, 45);
            this.lblBox8.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom;
            this.lblBox8.Spacing = new DevExpress.XtraLayout.Utils.Padding(0, 10, 0, 0);
            this.lblBox8.Text = "Total value of all SUPPLIES of goods and related services, excluding and VAT, to o" +
    "ther EC MEMBER STATES";
            this.lblBox8.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize;
            this.lblBox8.TextSize = new System.Drawing.Size(521, 14);
            // 
            // lciBox1
            // 
            this.lciBox1.AppearanceItemCaption.BackColor = System.Drawing.Color.Transparent;
            this.lciBox1.AppearanceItemCaption.Font = new System.Drawing.Font("Arial", 8.25F);
            this.lciBox1.AppearanceItemCaption.ForeColor = System.Drawing.Color.DarkBlue;
            this.lciBox1.AppearanceItemCaption.Options.UseBackColor = true;
            this.lciBox1.AppearanceItemCaption.Options.UseFont = true;
            this.lciBox1.AppearanceItemCaption.Options.UseForeColor = true;
            this.lciBox1.Control = this.tbBox1;
            this.lciBox1.ControlAlignment = System.Drawing.ContentAlignment.MiddleLeft;
            this.lciBox1.Location = new System.Drawing.Point(569, 0);
            this.lciBox1.MaxSize = new System.Drawing.Size(254, 44);
            this.lciBox1.MinSize = new System.Drawing.Size(254, 44);
            this.lciBox1.Name = "lciBox1";
            this.lciBox1.OptionsTableLayoutItem.ColumnIndex = 1;
            this.lciBox1.Size = new System.Drawing.Size(254, 44);
            this.lciBox1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom;
            this.lciBox1.Spacing = new DevExpress.XtraLayout.Utils.Padding(0, 0, 10, 10);
            this.lciBox1.Text = "1";
            this.lciBox1.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize;
            this.lciBox1.TextLocation = DevExpress.Utils.Locations.Right;
            this.lciBox1.TextSize = new System.Drawing.Size(6, 14);
            this.lciBox1.TextToControlDistance = 10;
            this.lciBox1.TrimClientAreaToControl = false;
            // 
            // lciBox2
            // 
            this.lciBox2.AppearanceItemCaption.Font = new System.Drawing.Font("Arial", 8.25F);
            this.lciBox2.AppearanceItemCaption.ForeColor = System.Drawing.Color.DarkBlue;
            this.lciBox2.AppearanceItemCaption.Options.UseFont = true;
            this.lciBox2.AppearanceItemCaption.Options.UseForeColor = true;
            this.lciBox2.Control = this.tbBox2;
            this.lciBox2.ControlAlignment = System.Drawing.ContentAlignment.MiddleLeft;
            this.lciBox2.Location = new System.Drawing.Point(569, 44);
            this.lciBox2.MaxSize = new System.Drawing.Size(254, 44);
            this.lciBox2.MinSize = new System.Drawing.Size(254, 44);
            this.lciBox2.Name = "lciBox2";
            this.lciBox2.OptionsTableLayoutItem.ColumnIndex = 1;
            this.lciBox2.OptionsTableLayoutItem.RowIndex = 1;
            this.lciBox2.Size = new System.Drawing.Size(254, 44);
            this.lciBox2.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom;
            this.lciBox2.Spacing = new DevExpress.XtraLayout.Utils.Padding(0, 0, 10, 10);
            this.lciBox2.Text = "2";
            this.lciBox2.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize;
            this.lciBox2.TextLocation = DevExpress.Utils.Locations.Right;
            this.lciBox2.TextSize = new System.Drawing.Size(6, 14);
            this.lciBox2.TextToControlDistance = 10;
            // 
            // lciBox3
            // 
            this.lciBox3.AppearanceItemCaption.Font = new System.Drawing.Font("Arial", 8.25F);
            this.lciBox3.AppearanceItemCaption.ForeColor = System.Drawing.Color.DarkBlue;
            this.lciBox3.AppearanceItemCaption.Options.UseFont = true;
            this.lciBox3.AppearanceItemCaption.Options.UseForeColor = true;
            this.lciBox3.Control = this.tbBox3;
            this.lciBox3.ControlAlignment = System.Drawing.ContentAlignment.MiddleLeft;
            this.lciBox3.Location = new System.Drawing.Point(569, 88);
            this.lciBox3.MaxSize = new System.Drawing.Size(254, 45);
            this.lciBox3.MinSize = new System.Drawing.Size(254, 45);
            this.lciBox3.Name = "lciBox3";
            this.lciBox3.OptionsTableLayoutItem.ColumnIndex = 1;
            this.lciBox3.OptionsTableLayoutItem.RowIndex = 2;
            this.lciBox3.Size = new System.Drawing.Size(254, 45);
            this.lciBox3.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom;
            this.lciBox3.Spacing = new DevExpress.XtraLayout.Utils.Padding(0, 0, 10, 10);
            this.lciBox3.Text = "3";
            this.lciBox3.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize;
            this.lciBox3.TextLocation = DevExpress.Utils.Locations.Right;
            this.lciBox3.TextSize = new System.Drawing.Size(6, 14);
            this.lciBox3.TextToControlDistance = 10;
            // 
            // lciBox4
            // 
            this.lciBox4.AppearanceItemCaption.Font = new System.Drawing.Font("Arial", 8.25F);
            this.lciBox4.AppearanceItemCaption.ForeColor = System.Drawing.Color.DarkBlue;
            this.lciBox4.AppearanceItemCaption.Options.UseFont = true;
            this.lciBox4.AppearanceItemCaption.Options.UseForeColor = true;
            this.lciBox4.Control = this.tbBox4;
            this.lciBox4.ControlAlignment = System.Drawing.ContentAlignment.MiddleLeft;
            this.lciBox4.Location = new System.Drawing.Point(569, 133);
            this.lciBox4.MaxSize = new System.Drawing.Size(254, 44);
            this.lciBox4.MinSize = new System.Drawing.Size(254, 44);
            this.lciBox4.Name = "lciBox4";
            this.lciBox4.OptionsTableLayoutItem.ColumnIndex = 1;
            this.lciBox4.OptionsTableLayoutItem.RowIndex = 3;
            this.lciBox4.Size = new System.Drawing.Size(254, 44);
            this.lciBox4.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom;
            this.lciBox4.Spacing = new DevExpress.XtraLayout.Utils.Padding(0, 0, 10, 10);
            this.lciBox4.Text = "4";
            this.lciBox4.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize;
            this.lciBox4.TextLocation = DevExpress.Utils.Locations.Right;
            this.lciBox4.TextSize = new System.Drawing.Size(6, 14);
            this.lciBox4.TextToControlDistance = 10;
            // 
            // lciBox5
            // 
            this.lciBox5.AppearanceItemCaption.Font = new System.Drawing.Font("Arial", 8.25F);
            this.lciBox5.AppearanceItemCaption.ForeColor = System.Drawing.Color.DarkBlue;
            this.lciBox5.AppearanceItemCaption.Options.UseFont = true;
            this.lciBox5.AppearanceItemCaption.Options.UseForeColor = true;
            this.lciBox5.Control = this.tbBox5;
            this.lciBox5.ControlAlignment = System.Drawing.ContentAlignment.MiddleLeft;
            this.lciBox5.Location = new System.Drawing.Point(569, 177);
            this.lciBox5.MaxSize = new System.Drawing.Size(254, 45);
            this.lciBox5.MinSize = new System.Drawing.Size(254, 45);
            this.lciBox5.Name = "lciBox5";
            this.lciBox5.OptionsTableLayoutItem.ColumnIndex = 1;
            this.lciBox5.OptionsTableLayoutItem.RowIndex = 4;
            this.lciBox5.Size = new System.Drawing.Size(254, 45);
            this.lciBox5.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom;
            this.lciBox5.Spacing = new DevExpress.XtraLayout.Utils.Padding(0, 0, 10, 10);
            this.lciBox5.Text = "5";
            this.lciBox5.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize;
            this.lciBox5.TextLocation = DevExpress.Utils.Locations.Right;
            this.lciBox5.TextSize = new System.Drawing.Size(6, 14);
            this.lciBox5.TextToControlDistance = 10;
            // 
            // lciBox6
            // 
            this.lciBox6.AppearanceItemCaption.Font = new System.Drawing.Font("Arial", 8.25F);
            this.lciBox6.AppearanceItemCaption.ForeColor = System.Drawing.Color.DarkBlue;
            this.lciBox6.AppearanceItemCaption.Options.UseFont = true;
            this.lciBox6.AppearanceItemCaption.Options.UseForeColor = true;
            this.lciBox6.Control = this.tbBox6;
            this.lciBox6.ControlAlignment = System.Drawing.ContentAlignment.MiddleLeft;
            this.lciBox6.Location = new System.Drawing.Point(569, 222);
            this.lciBox6.MaxSize = new System.Drawing.Size(254, 45);
            this.lciBox6.MinSize = new System.Drawing.Size(254, 45);
            this.lciBox6.Name = "lciBox6";
            this.lciBox6.OptionsTableLayoutItem.ColumnIndex = 1;
            this.lciBox6.OptionsTableLayoutItem.RowIndex = 5;
            this.lciBox6.Size = new System.Drawing.Size(254, 45);
            this.lciBox6.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom;
            this.lciBox6.Spacing = new DevExpress.XtraLayout.Utils.Padding(0, 0, 10, 10);
            this.lciBox6.Text = "6";
            this.lciBox6.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize;
            this.lciBox6.TextLocation = DevExpress.Utils.Locations.Right;
            this.lciBox6.TextSize = new System.Drawing.Size(6, 14);
            this.lciBox6.TextToControlDistance = 10;
            // 
            // lciBox7
            // 
            this.lciBox7.AppearanceItemCaption.Font = new System.Drawing.Font("Arial", 8.25F);
            this.lciBox7.AppearanceItemCaption.ForeColor = System.Drawing.Color.DarkBlue;
            this.lciBox7.AppearanceItemCaption.Options.UseFont = true;
            this.lciBox7.AppearanceItemCaption.Options.UseForeColor = true;
            this.lciBox7.Control = this.tbBox7;
            this.lciBox7.ControlAlignment = System.Drawing.ContentAlignment.MiddleLeft;
            this.lciBox7.Location = new System.Drawing.Point(569, 267);
            this.lciBox7.MaxSize = new System.Drawing.Size(254, 44);
            this.lciBox7.MinSize = new System.Drawing.Size(254, 44);
            this.lciBox7.Name = "lciBox7";
            this.lciBox7.OptionsTableLayoutItem.ColumnIndex = 1;
            this.lciBox7.OptionsTableLayoutItem.RowIndex = 6;
            this.lciBox7.Size = new System.Drawing.Size(254, 44);
            this.lciBox7.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom;
            this.lciBox7.Spacing = new DevExpress.XtraLayout.Utils.Padding(0, 0, 10, 10);
            this.lciBox7.Text = "7";
            this.lciBox7.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize;
            this.lciBox7.TextLocation = DevExpress.Utils.Locations.Right;
            this.lciBox7.TextSize = new System.Drawing.Size(6, 14);
            this.lciBox7.TextToControlDistance = 10;
            // 
            // lciBox8
            // 
            this.lciBox8.AppearanceItemCaption.Font = new System.Drawing.Font("Arial", 8.25F);
            this.lciBox8.AppearanceItemCaption.ForeColor = System.Drawing.Color.DarkBlue;
            this.lciBox8.AppearanceItemCaption.Options.UseFont = true;
            this.lciBox8.AppearanceItemCaption.Options.UseForeColor = true;
            this.lciBox8.Control = this.textEdit2;
            this.lciBox8.ControlAlignment = System.Drawing.ContentAlignment.MiddleLeft;
            this.lciBox8.Location = new System.Drawing.Point(569, 311);
            this.lciBox8.MaxSize = new System.Drawing.Size(254, 45);
            this.lciBox8.MinSize = new System.Drawing.Size(254, 45);
            this.lciBox8.Name = "lciBox8";
            this.lciBox8.OptionsTableLayoutItem.ColumnIndex = 1;
            this.lciBox8.OptionsTableLayoutItem.RowIndex = 7;
            this.lciBox8.Size = new System.Drawing.Size(254, 45);
            this.lciBox8.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom;
            this.lciBox8.Spacing = new DevExpress.XtraLayout.Utils.Padding(0, 0, 10, 10);
            this.lciBox8.Text = "8";
            this.lciBox8.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize;
            this.lciBox8.TextLocation = DevExpress.Utils.Locations.Right;
            this.lciBox8.TextSize = new System.Drawing.Size(6, 14);
            this.lciBox8.TextToControlDistance = 10;
            // 
            // lblBox9
            // 
            this.lblBox9.AllowHotTrack = false;
            this.lblBox9.AppearanceItemCaption.Font = new System.Drawing.Font("Arial", 8.25F);
            this.lblBox9.AppearanceItemCaption.ForeColor = System.Drawing.Color.DarkBlue;
            this.lblBox9.AppearanceItemCaption.Options.UseFont = true;
            this.lblBox9.AppearanceItemCaption.Options.UseForeColor = true;
            this.lblBox9.AppearanceItemCaption.Options.UseTextOptions = true;
            this.lblBox9.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far;
            this.lblBox9.Location = new System.Drawing.Point(0, 356);
            this.lblBox9.MaxSize = new System.Drawing.Size(569, 46);
            this.lblBox9.MinSize = new System.Drawing.Size(569, 46);
            this.lblBox9.Name = "lblBox9";
            this.lblBox9.OptionsTableLayoutItem.RowIndex = 8;
            this.lblBox9.Size = new System.Drawing.Size(569, 46);
            this.lblBox9.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom;
            this.lblBox9.Spacing = new DevExpress.XtraLayout.Utils.Padding(0, 10, 0, 0);
            this.lblBox9.Text = "Total value of all ACQUISITIONS of goods and related services excluding any VAT, f" +
    "rom other EC MEMBER STATES";
            this.lblBox9.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize;
            this.lblBox9.TextSize = new System.Drawing.Size(555, 14);
            // 
            // lciBox9
            // 
            this.lciBox9.AppearanceItemCaption.Font = new System.Drawing.Font("Arial", 8.25F);
            this.lciBox9.AppearanceItemCaption.ForeColor = System.Drawing.Color.DarkBlue;
            this.lciBox9.AppearanceItemCaption.Options.UseFont = true;
            this.lciBox9.AppearanceItemCaption.Options.UseForeColor = true;
            this.lciBox9.Control = this.tbBox9;
            this.lciBox9.ControlAlignment = System.Drawing.ContentAlignment.MiddleLeft;
            this.lciBox9.Location = new System.Drawing.Point(569, 356);
            this.lciBox9.MaxSize = new System.Drawing.Size(254, 46);
            this.lciBox9.MinSize = new System.Drawing.Size(254, 46);
            this.lciBox9.Name = "lciBox9";
            this.lciBox9.OptionsTableLayoutItem.ColumnIndex = 1;
            this.lciBox9.OptionsTableLayoutItem.RowIndex = 8;
            this.lciBox9.Size = new System.Drawing.Size(254, 46);
            this.lciBox9.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom;
            this.lciBox9.Spacing = new DevExpress.XtraLayout.Utils.Padding(0, 0, 10, 10);
            this.lciBox9.Text = "9";
            this.lciBox9.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize;
            this.lciBox9.TextLocation = DevExpress.Utils.Locations.Right;
            this.lciBox9.TextSize = new System.Drawing.Size(6, 14);
            this.lciBox9.TextToControlDistance = 10;
            this.lciBox9.TrimClientAreaToControl = false;
            // 
            // layoutControlItem1
            // 
            this.layoutControlItem1.Control = this.BtnSubmitVatReturn;
            this.layoutControlItem1.Location = new System.Drawing.Point(688, 402);
            this.layoutControlItem1.MinSize = new System.Drawing.Size(108, 26);
            this.layoutControlItem1.Name = "layoutControlItem1";
            this.layoutControlItem1.Size = new System.Drawing.Size(135, 36);
            this.layoutControlItem1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom;
            this.layoutControlItem1.TextSize = new System.Drawing.Size(0, 0);
            this.layoutControlItem1.TextVisible = false;
            // 
            // layoutControlItem3
            // 
            this.layoutControlItem3.Control = this.BtnResetToken;
            this.layoutControlItem3.Location = new System.Drawing.Point(434, 402);
            this.layoutControlItem3.MinSize = new System.Drawing.Size(108, 26);
            this.layoutControlItem3.Name = "layoutControlItem3";
            this.layoutControlItem3.Size = new System.Drawing.Size(135, 36);
            this.layoutControlItem3.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom;
            this.layoutControlItem3.TextSize = new System.Drawing.Size(0, 0);
            this.layoutControlItem3.TextVisible = false;
            // 
            // emptySpaceItem5
            // 
            this.emptySpaceItem5.AllowHotTrack = false;
            this.emptySpaceItem5.Location = new System.Drawing.Point(0, 438);
            this.emptySpaceItem5.MaxSize = new System.Drawing.Size(823, 35);
            this.emptySpaceItem5.MinSize = new System.Drawing.Size(823, 35);
            this.emptySpaceItem5.Name = "emptySpaceItem5";
            this.emptySpaceItem5.Size = new System.Drawing.Size(823, 35);
            this.emptySpaceItem5.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom;
            this.emptySpaceItem5.TextSize = new System.Drawing.Size(0, 0);
            // 
            // emptySpaceItem6
            // 
            this.emptySpaceItem6.AllowHotTrack = false;
            this.emptySpaceItem6.Location = new System.Drawing.Point(0, 402);
            this.emptySpaceItem6.MaxSize = new System.Drawing.Size(180, 36);
            this.emptySpaceItem6.MinSize = new System.Drawing.Size(180, 36);
            this.emptySpaceItem6.Name = "emptySpaceItem6";
            this.emptySpaceItem6.Size = new System.Drawing.Size(180, 36);
            this.emptySpaceItem6.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom;
            this.emptySpaceItem6.TextSize = new System.Drawing.Size(0, 0);
            // 
            // lciPrintVatReturn
            // 
            this.lciPrintVatReturn.Control = this.BtnPrintVatReturn;
            this.lciPrintVatReturn.Location = new System.Drawing.Point(180, 402);
            this.lciPrintVatReturn.MinSize = new System.Drawing.Size(108, 26);
            this.lciPrintVatReturn.Name = "lciPrintVatReturn";
            this.lciPrintVatReturn.Size = new System.Drawing.Size(135, 36);
            this.lciPrintVatReturn.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom;
            this.lciPrintVatReturn.TextSize = new System.Drawing.Size(0, 0);
            this.lciPrintVatReturn.TextVisible = false;
            // 
            // emptySpaceItem7
            // 
            this.emptySpaceItem7.AllowHotTrack = false;
            this.emptySpaceItem7.Location = new System.Drawing.Point(315, 402);
            this.emptySpaceItem7.MaxSize = new System.Drawing.Size(119, 36);
            this.emptySpaceItem7.MinSize = new System.Drawing.Size(119, 36);
            this.emptySpaceItem7.Name = "emptySpaceItem7";
            this.emptySpaceItem7.Size = new System.Drawing.Size(119, 36);
            this.emptySpaceItem7.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom;
            this.emptySpaceItem7.TextSize = new System.Drawing.Size(0, 0);
            // 
            // emptySpaceItem1
            // 
            this.emptySpaceItem1.AllowHotTrack = false;
            this.emptySpaceItem1.Location = new System.Drawing.Point(569, 402);
            this.emptySpaceItem1.MaxSize = new System.Drawing.Size(119, 36);
            this.emptySpaceItem1.MinSize = new System.Drawing.Size(119, 36);
            this.emptySpaceItem1.Name = "emptySpaceItem1";
            this.emptySpaceItem1.Size = new System.Drawing.Size(119, 36);
            this.emptySpaceItem1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom;
            this.emptySpaceItem1.TextSize = new System.Drawing.Size(0, 0);
            // 
            // textEditPeriodKey
            // 
            this.textEditPeriodKey.DataBindings.Add(new System.Windows.Forms.Binding("EditValue", this.vatReturnBindingSource, "PeriodKey", true));
            this.textEditPeriodKey.Location = new System.Drawing.Point(153, 162);
            this.textEditPeriodKey.Name = "textEditPeriodKey";
            this.textEditPeriodKey.Size = new System.Drawing.Size(268, 20);
            this.textEditPeriodKey.StyleController = this.layoutControl1;
            this.textEditPeriodKey.TabIndex = 12;
            // 
            // textEditSandboxHeaders
            // 
            this.textEditSandboxHeaders.Location = new System.Drawing.Point(554, 162);
            this.textEditSandboxHeaders.Name = "textEditSandboxHeaders";
            this.textEditSandboxHeaders.Size = new System.Drawing.Size(269, 20);
            this.textEditSandboxHeaders.StyleController = this.layoutControl1;
            this.textEditSandboxHeaders.TabIndex = 13;
            // 
            // tbNavPeriodStart
            // 
            this.tbNavPeriodStart.Location = new System.Drawing.Point(415, 45);
            this.tbNavPeriodStart.Name = "tbNavPeriodStart";
            this.tbNavPeriodStart.Properties.Appearance.Font = new System.Drawing.Font("Arial", 9F);
            this.tbNavPeriodStart.Properties.Appearance.Options.UseFont = true;
            this.tbNavPeriodStart.Properties.ReadOnly = true;
            this.tbNavPeriodStart.Size = new System.Drawing.Size(99, 22);
            this.tbNavPeriodStart.StyleController = this.layoutControl1;
            this.tbNavPeriodStart.TabIndex = 26;
            // 
            // tbNavPeriodEnd
            // 
            this.tbNavPeriodEnd.Location = new System.Drawing.Point(415, 69);
            this.tbNavPeriodEnd.Name = "tbNavPeriodEnd";
            this.tbNavPeriodEnd.Properties.Appearance.Font = new System.Drawing.Font("Arial", 9F);
            this.tbNavPeriodEnd.Properties.Appearance.Options.UseFont = true;
            this.tbNavPeriodEnd.Properties.ReadOnly = true;
            this.tbNavPeriodEnd.Size = new System.Drawing.Size(99, 22);
            this.tbNavPeriodEnd.StyleController = this.layoutControl1;
            this.tbNavPeriodEnd.TabIndex = 27;
            // 
            // tbHmrcPeriodStart
            // 
            this.tbHmrcPeriodStart.Location = new System.Drawing.Point(153, 45);
            this.tbHmrcPeriodStart.Name = "tbHmrcPeriodStart";
            this.tbHmrcPeriodStart.Properties.Appearance.Font = new System.Drawing.Font("Arial", 9F);
            this.tbHmrcPeriodStart.Properties.Appearance.Options.UseFont = true;
            this.tbHmrcPeriodStart.Properties.ReadOnly = true;
            this.tbHmrcPeriodStart.Size = new System.Drawing.Size(105, 22);
            this.tbHmrcPeriodStart.StyleController = this.layoutControl1;
            this.tbHmrcPeriodStart.TabIndex = 28;
            // 
            // tbHmrcPeriodEnd
            // 
            this.tbHmrcPeriodEnd.Location = new System.Drawing.Point(153, 69);
            this.tbHmrcPeriodEnd.Name = "tbHmrcPeriodEnd";
            this.tbHmrcPeriodEnd.Properties.Appearance.Font = new System.Drawing.Font("Arial", 9F);
            this.tbHmrcPeriodEnd.Properties.Appearance.Options.UseFont = true;
            this.tbHmrcPeriodEnd.Properties.ReadOnly = true;
            this.tbHmrcPeriodEnd.Size = new System.Drawing.Size(105, 22);
            this.tbHmrcPeriodEnd.StyleController = this.layoutControl1;
            this.tbHmrcPeriodEnd.TabIndex = 29;
            // 
            // tbHmrcDueDate
            // 
            this.tbHmrcDueDate.Location = new System.Drawing.Point(153, 93);
            this.tbHmrcDueDate.Name = "tbHmrcDueDate";
            this.tbHmrcDueDate.Properties.Appearance.Font = new System.Drawing.Font("Arial", 9F);
            this.tbHmrcDueDate.Properties.Appearance.Options.UseFont = true;
            this.tbHmrcDueDate.Properties.ReadOnly = true;
            this.tbHmrcDueDate.Size = new System.Drawing.Size(105, 22);
            this.tbHmrcDueDate.StyleController = this.layoutControl1;
            this.tbHmrcDueDate.TabIndex = 29;
            // 
            // layoutControlGroup1
            // 
            this.layoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.True;
            this.layoutControlGroup1.GroupBordersVisible = false;
            this.layoutControlGroup1.Items.AddRange(new DevExpress.XtraLayout.BaseLayoutItem[] {
            this.lcHmrcPeriodDates,
            this.lcGroupSandboxDetails,
            this.layoutControlItem2,
            this.lcgNavDates,
            this.lblVrn,
            this.emptySpaceItem4,
            this.lblVrnValue,
            this.lciErrors,
            this.emptySpaceItem2});
            this.layoutControlGroup1.Name = "Root";
            this.layoutControlGroup1.Size = new System.Drawing.Size(919, 683);
            this.layoutControlGroup1.TextVisible = false;
            // 
            // lcHmrcPeriodDates
            // 
            this.lcHmrcPeriodDates.AppearanceGroup.Font = new System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Bold);
            this.lcHmrcPeriodDates.AppearanceGroup.Options.UseFont = true;
            this.lcHmrcPeriodDates.Items.AddRange(new DevExpress.XtraLayout.BaseLayoutItem[] {
            this.lciHmrcPeriodStart,
            this.lciHmrcPeriodEnd,
            this.lciHmrcPeriodEnd1});
            this.lcHmrcPeriodDates.Location = new System.Drawing.Point(0, 0);
            this.lcHmrcPeriodDates.Name = "lcHmrcPeriodDates";
            this.lcHmrcPeriodDates.Size = new System.Drawing.Size(262, 117);
            this.lcHmrcPeriodDates.Text = "HMRC Required Submission Period";
            this.lcHmrcPeriodDates.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always;
            // 
            // lciHmrcPeriodStart
            // 
            this.lciHmrcPeriodStart.AppearanceItemCaption.Font = new System.Drawing.Font("Arial", 9F);
            this.lciHmrcPeriodStart.AppearanceItemCaption.Options.UseFont = true;
            this.lciHmrcPeriodStart.Control = this.tbHmrcPeriodStart;
            this.lciHmrcPeriodStart.Location = new System.Drawing.Point(0, 0);
            this.lciHmrcPeriodStart.MaxSize = new System.Drawing.Size(238, 24);
            this.lciHmrcPeriodStart.MinSize = new System.Drawing.Size(238, 24);
            this.lciHmrcPeriodStart.Name = "lciHmrcPeriodStart";
            this.lciHmrcPeriodStart.Size = new System.Drawing.Size(238, 24);
            this.lciHmrcPeriodStart.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom;
            this.lciHmrcPeriodStart.Text = "Period Start";
            this.lciHmrcPeriodStart.TextSize = new System.Drawing.Size(126, 15);
            // 
            // lciHmrcPeriodEnd
            // 
            this.lciHmrcPeriodEnd.AppearanceItemCaption.Font = new System.Drawing.Font("Arial", 9F);
            this.lciHmrcPeriodEnd.AppearanceItemCaption.Options.UseFont = true;
            this.lciHmrcPeriodEnd.Control = this.tbHmrcPeriodEnd;
            this.lciHmrcPeriodEnd.Location = new System.Drawing.Point(0, 24);
            this.lciHmrcPeriodEnd.MaxSize = new System.Drawing.Size(238, 24);
            this.lciHmrcPeriodEnd.MinSize = new System.Drawing.Size(238, 24);
            this.lciHmrcPeriodEnd.Name = "lciHmrcPeriodEnd";
            this.lciHmrcPeriodEnd.Size = new System.Drawing.Size(238, 24);
            this.lciHmrcPeriodEnd.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom;
            this.lciHmrcPeriodEnd.Text = "Period End";
            this.lciHmrcPeriodEnd.TextSize = new System.Drawing.Size(126, 15);
            // 
            // lciHmrcPeriodEnd1
            // 
            this.lciHmrcPeriodEnd1.AppearanceItemCaption.Font = new System.Drawing.Font("Arial", 9F);
            this.lciHmrcPeriodEnd1.AppearanceItemCaption.Options.UseFont = true;
            this.lciHmrcPeriodEnd1.Control = this.tbHmrcDueDate;
            this.lciHmrcPeriodEnd1.CustomizationFormText = "Period End";
            this.lciHmrcPeriodEnd1.Location = new System.Drawing.Point(0, 48);
            this.lciHmrcPeriodEnd1.MaxSize = new System.Drawing.Size(238, 24);
            this.lciHmrcPeriodEnd1.MinSize = new System.Drawing.Size(238, 24);
            this.lciHmrcPeriodEnd1.Name = "lciHmrcPeriodEnd1";
            this.lciHmrcPeriodEnd1.Size = new System.Drawing.Size(238, 24);
            this.lciHmrcPeriodEnd1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom;
            this.lciHmrcPeriodEnd1.Text = "Submission Due";
            this.lciHmrcPeriodEnd1.TextSize = new System.Drawing.Size(126, 15);
            // 
            // lcGroupSandboxDetails
            // 
            this.lcGroupSandboxDetails.AppearanceGroup.Font = new System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Bold);
            this.lcGroupSandboxDetails.AppearanceGroup.Options.UseFont = true;
            this.lcGroupSandboxDetails.Items.AddRange(new DevExpress.XtraLayout.BaseLayoutItem[] {
            this.layoutControlItem7,
            this.layoutControlItem8});
            this.lcGroupSandboxDetails.Location = new System.Drawing.Point(0, 117);
            this.lcGroupSandboxDetails.Name = "lcGroupSandboxDetails";
            this.lcGroupSandboxDetails.Size = new System.Drawing.Size(827, 69);
            this.lcGroupSandboxDetails.Text = "Sandbox Data";
            this.lcGroupSandboxDetails.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.OnlyInCustomization;
            // 
            // layoutControlItem7
            // 
            this.layoutControlItem7.AppearanceItemCaption.Font = new System.Drawing.Font("Arial", 9F);
            this.layoutControlItem7.AppearanceItemCaption.Options.UseFont = true;
            this.layoutControlItem7.Control = this.textEditPeriodKey;
            this.layoutControlItem7.Location = new System.Drawing.Point(0, 0);
            this.layoutControlItem7.Name = "layoutControlItem7";
            this.layoutControlItem7.Size = new System.Drawing.Size(401, 24);
            this.layoutControlItem7.Text = "Period Key";
            this.layoutControlItem7.TextSize = new System.Drawing.Size(126, 15);
            // 
            // layoutControlItem8
            // 
            this.layoutControlItem8.AppearanceItemCaption.Font = new System.Drawing.Font("Arial", 9F);
            this.layoutControlItem8.AppearanceItemCaption.Options.UseFont = true;
            this.layoutControlItem8.Control = this.textEditSandboxHeaders;
            this.layoutControlItem8.Location = new System.Drawing.Point(401, 0);
            this.layoutControlItem8.Name = "layoutControlItem8";
            this.layoutControlItem8.Size = new System.Drawing.Size(402, 24);
            this.layoutControlItem8.Text = "Gov-Test-Headers";
            this.layoutControlItem8.TextSize = new System.Drawing.Size(126, 15);
            // 
            // layoutControlItem2
            // 
            this.layoutControlItem2.Control = this.layoutControl2;
            this.layoutControlItem2.Location = new System.Drawing.Point(0, 186);
            this.layoutControlItem2.MinSize = new System.Drawing.Size(382, 244);
            this.layoutControlItem2.Name = "layoutControlItem2";
            this.layoutControlItem2.Size = new System.Drawing.Size(827, 477);
            this.layoutControlItem2.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom;
            this.layoutControlItem2.TextSize = new System.Drawing.Size(0, 0);
            this.layoutControlItem2.TextVisible = false;
            // 
            // lcgNavDates
            // 
            this.lcgNavDates.AppearanceGroup.Font = new System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Bold);
            this.lcgNavDates.AppearanceGroup.Options.UseFont = true;
            this.lcgNavDates.AppearanceItemCaption.Font = new System.Drawing.Font("Arial", 8.25F);
            this.lcgNavDates.AppearanceItemCaption.Options.UseFont = true;
            this.lcgNavDates.Items.AddRange(new DevExpress.XtraLayout.BaseLayoutItem[] {
            this.lciNavPeriodStart,
            this.lciNavPeriodEnd});
            this.lcgNavDates.Location = new System.Drawing.Point(262, 0);
            this.lcgNavDates.Name = "lcgNavDates";
            this.lcgNavDates.Size = new System.Drawing.Size(256, 117);
            this.lcgNavDates.Text = "Navigator Period";
            // 
            // lciNavPeriodStart
            // 
            this.lciNavPeriodStart.AppearanceItemCaption.Font = new System.Drawing.Font("Arial", 9F);
            this.lciNavPeriodStart.AppearanceItemCaption.Options.UseFont = true;
            this.lciNavPeriodStart.Control = this.tbNavPeriodStart;
            this.lciNavPeriodStart.Location = new System.Drawing.Point(0, 0);
            this.lciNavPeriodStart.MaxSize = new System.Drawing.Size(232, 24);
            this.lciNavPeriodStart.MinSize = new System.Drawing.Size(232, 24);
            this.lciNavPeriodStart.Name = "lciNavPeriodStart";
            this.lciNavPeriodStart.Size = new System.Drawing.Size(232, 24);
            this.lciNavPeriodStart.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom;
            this.lciNavPeriodStart.Text = "Period Start";
            this.lciNavPeriodStart.TextSize = new System.Drawing.Size(126, 15);
            // 
            // lciNavPeriodEnd
            // 
            this.lciNavPeriodEnd.AppearanceItemCaption.Font = new System.Drawing.Font("Arial", 9F);
            this.lciNavPeriodEnd.AppearanceItemCaption.Options.UseFont = true;
            this.lciNavPeriodEnd.Control = this.tbNavPeriodEnd;
            this.lciNavPeriodEnd.Location = new System.Drawing.Point(0, 24);
            this.lciNavPeriodEnd.MaxSize = new System.Drawing.Size(232, 24);
            this.lciNavPeriodEnd.MinSize = new System.Drawing.Size(232, 24);
            this.lciNavPeriodEnd.Name = "lciNavPeriodEnd";
            this.lciNavPeriodEnd.Size = new System.Drawing.Size(232, 48);
            this.lciNavPeriodEnd.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom;
            this.lciNavPeriodEnd.Text = "Period End";
            this.lciNavPeriodEnd.TextSize = new System.Drawing.Size(126, 15);
            // 
            // lblVrn
            // 
            this.lblVrn.AllowHotTrack = false;
            this.lblVrn.AppearanceItemCaption.Font = new System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Bold);
            this.lblVrn.AppearanceItemCaption.Options.UseFont = true;
            this.lblVrn.Location = new System.Drawing.Point(518, 0);
            this.lblVrn.MaxSize = new System.Drawing.Size(132, 20);
            this.lblVrn.MinSize = new System.Drawing.Size(132, 20);
            this.lblVrn.Name = "lblVrn";
            this.lblVrn.Size = new System.Drawing.Size(132, 20);
            this.lblVrn.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom;
            this.lblVrn.Text = "Vat Registration No.";
            this.lblVrn.TextSize = new System.Drawing.Size(126, 16);
            // 
            // emptySpaceItem4
            // 
            this.emptySpaceItem4.AllowHotTrack = false;
            this.emptySpaceItem4.Location = new System.Drawing.Point(518, 20);
            this.emptySpaceItem4.MaxSize = new System.Drawing.Size(309, 24);
            this.emptySpaceItem4.MinSize = new System.Drawing.Size(309, 24);
            this.emptySpaceItem4.Name = "emptySpaceItem4";
            this.emptySpaceItem4.Size = new System.Drawing.Size(309, 24);
            this.emptySpaceItem4.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom;
            this.emptySpaceItem4.TextSize = new System.Drawing.Size(0, 0);
            // 
            // lblVrnValue
            // 
            this.lblVrnValue.AllowHotTrack = false;
            this.lblVrnValue.AppearanceItemCaption.Font = new System.Drawing.Font("Arial", 9F, System.Drawing.FontStyle.Bold);
            this.lblVrnValue.AppearanceItemCaption.ForeColor = System.Drawing.Color.DarkBlue;
            this.lblVrnValue.AppearanceItemCaption.Options.UseFont = true;
            this.lblVrnValue.AppearanceItemCaption.Options.UseForeColor = true;
            this.lblVrnValue.AppearanceItemCaption.Options.UseTextOptions = true;
            this.lblVrnValue.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near;
            this.lblVrnValue.Location = new System.Drawing.Point(650, 0);
            this.lblVrnValue.MaxSize = new System.Drawing.Size(177, 20);
            this.lblVrnValue.MinSize = new System.Drawing.Size(177, 20);
            this.lblVrnValue.Name = "lblVrnValue";
            this.lblVrnValue.Size = new System.Drawing.Size(177, 20);
            this.lblVrnValue.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom;
            this.lblVrnValue.Text = "Vrn";
            this.lblVrnValue.TextSize = new System.Drawing.Size(126, 15);
            // 
            // lciErrors
            // 
            this.lciErrors.AppearanceItemCaption.Font = new System.Drawing.Font("Arial", 9F);
            this.lciErrors.AppearanceItemCaption.Options.UseFont = true;
            this.lciErrors.Control = this.meErrors;
            this.lciErrors.Location = new System.Drawing.Point(518, 44);
            this.lciErrors.MaxSize = new System.Drawing.Size(309, 73);
            this.lciErrors.MinSize = new System.Drawing.Size(309, 73);
            this.lciErrors.Name = "lciErrors";
            this.lciErrors.Size = new System.Drawing.Size(309, 73);
            this.lciErrors.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom;
            this.lciErrors.Text = "Errors";
            this.lciErrors.TextSize = new System.Drawing.Size(126, 15);
            this.lciErrors.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never;
            // 
            // emptySpaceItem2
            // 
            this.emptySpaceItem2.AllowHotTrack = false;
            this.emptySpaceItem2.Location = new System.Drawing.Point(827, 0);
            this.emptySpaceItem2.MaxSize = new System.Drawing.Size(72, 663);
            this.emptySpaceItem2.MinSize = new System.Drawing.Size(72, 663);
            this.emptySpaceItem2.Name = "emptySpaceItem2";
            this.emptySpaceItem2.Size = new System.Drawing.Size(72, 663);
            this.emptySpaceItem2.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom;
            this.emptySpaceItem2.TextSize = new System.Drawing.Size(0, 0);
            // 
            // layoutControlGroup3
            // 
            this.layoutControlGroup3.CustomizationFormText = "lcNavigatorDates";
            this.layoutControlGroup3.Location = new System.Drawing.Point(349, 0);
            this.layoutControlGroup3.Name = "layoutControlGroup3";
            this.layoutControlGroup3.Size = new System.Drawing.Size(773, 425);
            this.layoutControlGroup3.Text = "Navigator Period Dates";
            // 
            // currentObligationBindingSource
            // 
            this.currentObligationBindingSource.DataSource = typeof(Navigator.Plugins.Hmrc.Vat.Models.Obligation);
            // 
            // vatReturnBindingSource
            // 
            this.vatReturnBindingSource.DataSource = typeof(Navigator.Plugins.Win.Hmrc.Models.VatReturnDisplayModel);
            // 
            // mvvmContext1
            // 
            this.mvvmContext1.ContainerControl = this;
            this.mvvmContext1.ViewModelType = typeof(ViewCurrentVatReturnViewModel);
            // 
            // ViewCurrentVatReturnView
            // 
            this.AutoScaleDimensions = new System.Drawing.SizeF(6F, 13F);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            this.Controls.Add(this.layoutControl1);
            this.Name = "ViewCurrentVatReturnView";
            this.Size = new System.Drawing.Size(919, 683);
            this.Load += new System.EventHandler(this.SubmitVatReturnView_Load);
            ((System.ComponentModel.ISupportInitialize)(this.layoutControl1)).EndInit();
            this.layoutControl1.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)(this.meErrors.Properties)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.layoutControl2)).EndInit();
            this.layoutControl2.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)(this.tbBox1.Properties)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.tbBox2.Properties)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.tbBox3.Properties)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.tbBox4.Properties)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.tbBox5.Properties)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.tbBox6.Properties)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.tbBox7.Properties)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.textEdit2.Properties)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.tbBox9.Properties)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.Root)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.lblBox1)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.lblBox2)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.lblBox3)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.lblBox6)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.lblBox4)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.lblBox5)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.lblBox7)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.lblBox8)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.lciBox1)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.lciBox2)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.lciBox3)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.lciBox4)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.lciBox5)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.lciBox6)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.lciBox7)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.lciBox8)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.lblBox9)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.lciBox9)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.layoutControlItem1)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.layoutControlItem3)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.emptySpaceItem5)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.emptySpaceItem6)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.lciPrintVatReturn)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.emptySpaceItem7)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.emptySpaceItem1)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.textEditPeriodKey.Properties)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.textEditSandboxHeaders.Properties)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.tbNavPeriodStart.Properties)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.tbNavPeriodEnd.Properties)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.tbHmrcPeriodStart.Properties)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.tbHmrcPeriodEnd.Properties)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.tbHmrcDueDate.Properties)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.layoutControlGroup1)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.lcHmrcPeriodDates)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.lciHmrcPeriodStart)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.lciHmrcPeriodEnd)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.lciHmrcPeriodEnd1)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.lcGroupSandboxDetails)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.layoutControlItem7)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.layoutControlItem8)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.layoutControlItem2)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.lcgNavDates)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.lciNavPeriodStart)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.lciNavPeriodEnd)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.lblVrn)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.emptySpaceItem4)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.lblVrnValue)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.lciErrors)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.emptySpaceItem2)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.layoutControlGroup3)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.currentObligationBindingSource)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.vatReturnBindingSource)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.mvvmContext1)).EndInit();
            this.ResumeLayout(false);

        }
    }
}
