namespace Navigator.Plugins.Win.Hmrc.Views
{
    public partial class OldViewFullVatReportsView
    {
        private void InitializeComponent()
        {
            components = new System.ComponentModel.Container();
            DorleVo.clsDmsData dmsDmsData1 = new DorleVo.clsDmsData();
            DorleVo.clsDmsData dmsDmsData2 = new DorleVo.clsDmsData();
            DorleVo.clsDmsData dmsDmsData3 = new DorleVo.clsDmsData();
            DorleVo.clsDmsData dmsDmsData4 = new DorleVo.clsDmsData();
            DorleVo.clsDmsData dmsDmsData5 = new DorleVo.clsDmsData();
            layoutControl1 = new DevExpress.XtraLayout.LayoutControl();
            xtraTabControlFullReports = new DorleVo.NavTabControl();
            xtraTabPageFullReport = new DevExpress.XtraTab.XtraTabPage();
            rptFull = new DorleVo.DmsReport();
            xtraTabPageBackdatedEntries = new DevExpress.XtraTab.XtraTabPage();
            layoutControl2 = new DevExpress.XtraLayout.LayoutControl();
            rptBackdatedVat = new DorleVo.DmsReport();
            dmsTextBox9 = new DorleVo.DmsTextBox();
            dmsTextBox6 = new DorleVo.DmsTextBox();
            dmsTextBox5 = new DorleVo.DmsTextBox();
            dmsTextBox4 = new DorleVo.DmsTextBox();
            dmsTextBox3 = new DorleVo.DmsTextBox();
            dmsTextBox2 = new DorleVo.DmsTextBox();
            dmsTextBox1 = new DorleVo.DmsTextBox();
            dmsTextBox7 = new DorleVo.DmsTextBox();
            dmsTextBox8 = new DorleVo.DmsTextBox();
            dmsTextBox12 = new DorleVo.DmsTextBox();
            dmsTextBox11 = new DorleVo.DmsTextBox();
            layoutControlGroup2 = new DevExpress.XtraLayout.LayoutControlGroup();
            lcGroupParams = new DevExpress.XtraLayout.LayoutControlGroup();
            layoutControlGroup4 = new DevExpress.XtraLayout.LayoutControlGroup();
            lblOutputVat1 = new DevExpress.XtraLayout.SimpleLabelItem();
            lblTurnOver1 = new DevExpress.XtraLayout.SimpleLabelItem();
            layoutControlItem7 = new DevExpress.XtraLayout.LayoutControlItem();
            layoutControlItem8 = new DevExpress.XtraLayout.LayoutControlItem();
            lblEcOutputAq1 = new DevExpress.XtraLayout.SimpleLabelItem();
            lblOutput1 = new DevExpress.XtraLayout.SimpleLabelItem();
            emptySpaceItem5 = new DevExpress.XtraLayout.EmptySpaceItem();
            simpleLabelItem1 = new DevExpress.XtraLayout.SimpleLabelItem();
            layoutControlItem10 = new DevExpress.XtraLayout.LayoutControlItem();
            layoutControlItem12 = new DevExpress.XtraLayout.LayoutControlItem();
            emptySpaceItem6 = new DevExpress.XtraLayout.EmptySpaceItem();
            emptySpaceItem7 = new DevExpress.XtraLayout.EmptySpaceItem();
            emptySpaceItem8 = new DevExpress.XtraLayout.EmptySpaceItem();
            emptySpaceItem9 = new DevExpress.XtraLayout.EmptySpaceItem();
            layoutControlItem9 = new DevExpress.XtraLayout.LayoutControlItem();
            emptySpaceItem10 = new DevExpress.XtraLayout.EmptySpaceItem();
            emptySpaceItem11 = new DevExpress.XtraLayout.EmptySpaceItem();
            lcGroupOutput = new DevExpress.XtraLayout.LayoutControlGroup();
            lblOutputVat = new DevExpress.XtraLayout.SimpleLabelItem();
            lblTurnOver = new DevExpress.XtraLayout.SimpleLabelItem();
            layoutControlItem1 = new DevExpress.XtraLayout.LayoutControlItem();
            layoutControlItem3 = new DevExpress.XtraLayout.LayoutControlItem();
            lblEcOutputAq = new DevExpress.XtraLayout.SimpleLabelItem();
            lblOutput = new DevExpress.XtraLayout.SimpleLabelItem();
            emptySpaceItem4 = new DevExpress.XtraLayout.EmptySpaceItem();
            lblOutputMarginVat = new DevExpress.XtraLayout.SimpleLabelItem();
            layoutControlItem4 = new DevExpress.XtraLayout.LayoutControlItem();
            simpleLabelItem2 = new DevExpress.XtraLayout.SimpleLabelItem();
            layoutControlItem5 = new DevExpress.XtraLayout.LayoutControlItem();
            layoutControlItem2 = new DevExpress.XtraLayout.LayoutControlItem();
            layoutControlItem6 = new DevExpress.XtraLayout.LayoutControlItem();
            emptySpaceItem1 = new DevExpress.XtraLayout.EmptySpaceItem();
            emptySpaceItem3 = new DevExpress.XtraLayout.EmptySpaceItem();
            layoutControlItem11 = new DevExpress.XtraLayout.LayoutControlItem();
            xtraTabPagePostDatedEntries = new DevExpress.XtraTab.XtraTabPage();
            layoutControl3 = new DevExpress.XtraLayout.LayoutControl();
            dmsTextBox14 = new DorleVo.DmsTextBox();
            dmsTextBox13 = new DorleVo.DmsTextBox();
            dmsTextBox18 = new DorleVo.DmsTextBox();
            dmsTextBox16 = new DorleVo.DmsTextBox();
            dmsTextBox20 = new DorleVo.DmsTextBox();
            dmsTextBox10 = new DorleVo.DmsTextBox();
            dmsTextBox22 = new DorleVo.DmsTextBox();
            dmsTextBox19 = new DorleVo.DmsTextBox();
            dmsTextBox21 = new DorleVo.DmsTextBox();
            dmsTextBox17 = new DorleVo.DmsTextBox();
            dmsTextBox15 = new DorleVo.DmsTextBox();
            rptPostVat = new DorleVo.DmsReport();
            layoutControlGroup3 = new DevExpress.XtraLayout.LayoutControlGroup();
            Root1 = new DevExpress.XtraLayout.LayoutControlGroup();
            layoutControlGroup6 = new DevExpress.XtraLayout.LayoutControlGroup();
            layoutControlGroup7 = new DevExpress.XtraLayout.LayoutControlGroup();
            simpleLabelItem3 = new DevExpress.XtraLayout.SimpleLabelItem();
            simpleLabelItem4 = new DevExpress.XtraLayout.SimpleLabelItem();
            layoutControlItem13 = new DevExpress.XtraLayout.LayoutControlItem();
            layoutControlItem14 = new DevExpress.XtraLayout.LayoutControlItem();
            simpleLabelItem5 = new DevExpress.XtraLayout.SimpleLabelItem();
            simpleLabelItem6 = new DevExpress.XtraLayout.SimpleLabelItem();
            emptySpaceItem2 = new DevExpress.XtraLayout.EmptySpaceItem();
            simpleLabelItem7 = new DevExpress.XtraLayout.SimpleLabelItem();
            layoutControlItem15 = new DevExpress.XtraLayout.LayoutControlItem();
            layoutControlItem16 = new DevExpress.XtraLayout.LayoutControlItem();
            emptySpaceItem12 = new DevExpress.XtraLayout.EmptySpaceItem();
            emptySpaceItem13 = new DevExpress.XtraLayout.EmptySpaceItem();
            emptySpaceItem14 = new DevExpress.XtraLayout.EmptySpaceItem();
            emptySpaceItem15 = new DevExpress.XtraLayout.EmptySpaceItem();
            layoutControlItem17 = new DevExpress.XtraLayout.LayoutControlItem();
            emptySpaceItem16 = new DevExpress.XtraLayout.EmptySpaceItem();
            emptySpaceItem17 = new DevExpress.XtraLayout.EmptySpaceItem();
            layoutControlGroup8 = new DevExpress.XtraLayout.LayoutControlGroup();
            simpleLabelItem8 = new DevExpress.XtraLayout.SimpleLabelItem();
            simpleLabelItem9 = new DevExpress.XtraLayout.SimpleLabelItem();
            layoutControlItem18 = new DevExpress.XtraLayout.LayoutControlItem();
            layoutControlItem19 = new DevExpress.XtraLayout.LayoutControlItem();
            simpleLabelItem10 = new DevExpress.XtraLayout.SimpleLabelItem();
            simpleLabelItem11 = new DevExpress.XtraLayout.SimpleLabelItem();
            emptySpaceItem18 = new DevExpress.XtraLayout.EmptySpaceItem();
            simpleLabelItem12 = new DevExpress.XtraLayout.SimpleLabelItem();
            layoutControlItem20 = new DevExpress.XtraLayout.LayoutControlItem();
            simpleLabelItem13 = new DevExpress.XtraLayout.SimpleLabelItem();
            layoutControlItem21 = new DevExpress.XtraLayout.LayoutControlItem();
            layoutControlItem22 = new DevExpress.XtraLayout.LayoutControlItem();
            layoutControlItem23 = new DevExpress.XtraLayout.LayoutControlItem();
            emptySpaceItem19 = new DevExpress.XtraLayout.EmptySpaceItem();
            emptySpaceItem20 = new DevExpress.XtraLayout.EmptySpaceItem();
            layoutControlItem24 = new DevExpress.XtraLayout.LayoutControlItem();
            xtraTabPageEcSalesReport = new DevExpress.XtraTab.XtraTabPage();
            rptEcSales = new DorleVo.DmsReport();
            xtraTabPageJournalsNotOnReport = new DevExpress.XtraTab.XtraTabPage();
            rptJournals = new DorleVo.DmsReport();
            layoutControlGroup1 = new DevExpress.XtraLayout.LayoutControlGroup();
            lciTabsContainer = new DevExpress.XtraLayout.LayoutControlItem();
            mvvmContext1 = new DevExpress.Utils.MVVM.MVVMContext(components);
            ((System.ComponentModel.ISupportInitialize)layoutControl1).BeginInit();
            layoutControl1.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)xtraTabControlFullReports).BeginInit();
            xtraTabControlFullReports.SuspendLayout();
            xtraTabPageFullReport.SuspendLayout();
            xtraTabPageBackdatedEntries.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)layoutControl2).BeginInit();
            layoutControl2.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)layoutControlGroup2).BeginInit();
            ((System.ComponentModel.ISupportInitialize)lcGroupParams).BeginInit();
            ((System.ComponentModel.ISupportInitialize)layoutControlGroup4).BeginInit();
            ((System.ComponentModel.ISupportInitialize)lblOutputVat1).BeginInit();
            ((System.ComponentModel.ISupportInitialize)lblTurnOver1).BeginInit();
            ((System.ComponentModel.ISupportInitialize)layoutControlItem7).BeginInit();
            ((System.ComponentModel.ISupportInitialize)layoutControlItem8).BeginInit();
            ((System.ComponentModel.ISupportInitialize)lblEcOutputAq1).BeginInit();
            ((System.ComponentModel.ISupportInitialize)lblOutput1).BeginInit();
            ((System.ComponentModel.ISupportInitialize)emptySpaceItem5).BeginInit();
            ((System.ComponentModel.ISupportInitialize)simpleLabelItem1).BeginInit();
            ((System.ComponentModel.ISupportInitialize)layoutControlItem10).BeginInit();
            ((System.ComponentModel.ISupportInitialize)layoutControlItem12).BeginInit();
            ((System.ComponentModel.ISupportInitialize)emptySpaceItem6).BeginInit();
            ((System.ComponentModel.ISupportInitialize)emptySpaceItem7).BeginInit();
            ((System.ComponentModel.ISupportInitialize)emptySpaceItem8).BeginInit();
            ((System.ComponentModel.ISupportInitialize)emptySpaceItem9).BeginInit();
            ((System.ComponentModel.ISupportInitialize)layoutControlItem9).BeginInit();
            ((System.ComponentModel.ISupportInitialize)emptySpaceItem10).BeginInit();
            ((System.ComponentModel.ISupportInitialize)emptySpaceItem11).BeginInit();
            ((System.ComponentModel.ISupportInitialize)lcGroupOutput).BeginInit();
            ((System.ComponentModel.ISupportInitialize)lblOutputVat).BeginInit();
            ((System.ComponentModel.ISupportInitialize)lblTurnOver).BeginInit();
            ((System.ComponentModel.ISupportInitialize)layoutControlItem1).BeginInit();
            ((System.ComponentModel.ISupportInitialize)layoutControlItem3).BeginInit();
            ((System.ComponentModel.ISupportInitialize)lblEcOutputAq).BeginInit();
            ((System.ComponentModel.ISupportInitialize)lblOutput).BeginInit();
            ((System.ComponentModel.ISupportInitialize)emptySpaceItem4).BeginInit();
            ((System.ComponentModel.ISupportInitialize)lblOutputMarginVat).BeginInit();
            ((System.ComponentModel.ISupportInitialize)layoutControlItem4).BeginInit();
            ((System.ComponentModel.ISupportInitialize)simpleLabelItem2).BeginInit();
            ((System.ComponentModel.ISupportInitialize)layoutControlItem5).BeginInit();
            ((System.ComponentModel.ISupportInitialize)layoutControlItem2).BeginInit();
            ((System.ComponentModel.ISupportInitialize)layoutControlItem6).BeginInit();
            ((System.ComponentModel.ISupportInitialize)emptySpaceItem1).BeginInit();
            ((System.ComponentModel.ISupportInitialize)emptySpaceItem3).BeginInit();
            ((System.ComponentModel.ISupportInitialize)layoutControlItem11).BeginInit();
            xtraTabPagePostDatedEntries.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)layoutControl3).BeginInit();
            layoutControl3.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)layoutControlGroup3).BeginInit();
            ((System.ComponentModel.ISupportInitialize)Root1).BeginInit();
            ((System.ComponentModel.ISupportInitialize)layoutControlGroup6).BeginInit();
            ((System.ComponentModel.ISupportInitialize)layoutControlGroup7).BeginInit();
            ((System.ComponentModel.ISupportInitialize)simpleLabelItem3).BeginInit();
            ((System.ComponentModel.ISupportInitialize)simpleLabelItem4).BeginInit();
            ((System.ComponentModel.ISupportInitialize)layoutControlItem13).BeginInit();
            ((System.ComponentModel.ISupportInitialize)layoutControlItem14).BeginInit();
            ((System.ComponentModel.ISupportInitialize)simpleLabelItem5).BeginInit();
            ((System.ComponentModel.ISupportInitialize)simpleLabelItem6).BeginInit();
            ((System.ComponentModel.ISupportInitialize)emptySpaceItem2).BeginInit();
            ((System.ComponentModel.ISupportInitialize)simpleLabelItem7).BeginInit();
            ((System.ComponentModel.ISupportInitialize)layoutControlItem15).BeginInit();
            ((System.ComponentModel.ISupportInitialize)layoutControlItem16).BeginInit();
            ((System.ComponentModel.ISupportInitialize)emptySpaceItem12).BeginInit();
            ((System.ComponentModel.ISupportInitialize)emptySpaceItem13).BeginInit();
            ((System.ComponentModel.ISupportInitialize)emptySpaceItem14).BeginInit();
            ((System.ComponentModel.ISupportInitialize)emptySpaceItem15).BeginInit();
            ((System.ComponentModel.ISupportInitialize)layoutControlItem17).BeginInit();
            ((System.ComponentModel.ISupportInitialize)emptySpaceItem16).BeginInit();
            ((System.ComponentModel.ISupportInitialize)emptySpaceItem17).BeginInit();
            ((System.ComponentModel.ISupportInitialize)layoutControlGroup8).BeginInit();
            ((System.ComponentModel.ISupportInitialize)simpleLabelItem8).BeginInit();
            ((System.ComponentModel.ISupportInitialize)simpleLabelItem9).BeginInit();
            ((System.ComponentModel.ISupportInitialize)layoutControlItem18).BeginInit();
            ((System.ComponentModel.ISupportInitialize)layoutControlItem19).BeginInit();
            ((System.ComponentModel.ISupportInitialize)simpleLabelItem10).BeginInit();
            ((System.ComponentModel.ISupportInitialize)simpleLabelItem11).BeginInit();
            ((System.ComponentModel.ISupportInitialize)emptySpaceItem18).BeginInit();
            ((System.ComponentModel.ISupportInitialize)simpleLabelItem12).BeginInit();
            ((System.ComponentModel.ISupportInitialize)layoutControlItem20).BeginInit();
            ((System.ComponentModel.ISupportInitialize)simpleLabelItem13).BeginInit();
            ((System.ComponentModel.ISupportInitialize)layoutControlItem21).BeginInit();
            ((System.ComponentModel.ISupportInitialize)layoutControlItem22).BeginInit();
            ((System.ComponentModel.ISupportInitialize)layoutControlItem23).BeginInit();
            ((System.ComponentModel.ISupportInitialize)emptySpaceItem19).BeginInit();
            ((System.ComponentModel.ISupportInitialize)emptySpaceItem20).BeginInit();
            ((System.ComponentModel.ISupportInitialize)layoutControlItem24).BeginInit();
            xtraTabPageEcSalesReport.SuspendLayout();
            xtraTabPageJournalsNotOnReport.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)layoutControlGroup1).BeginInit();
            ((System.ComponentModel.ISupportInitialize)lciTabsContainer).BeginInit();
            ((System.ComponentModel.ISupportInitialize)mvvmContext1).BeginInit();
            SuspendLayout();
            // 
            // layoutControl1
            // 
            layoutControl1.Controls.Add(xtraTabControlFullReports);
            layoutControl1.Dock = System.Windows.Forms.DockStyle.Fill;
            layoutControl1.Location = new System.Drawing.Point(0, 0);
            layoutControl1.Name = "layoutControl1";
            layoutControl1.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = new System.Drawing.Rectangle(1131, 532, 650, 400);
            layoutControl1.Root = layoutControlGroup1;
            layoutControl1.Size = new System.Drawing.Size(1084, 825);
            layoutControl1.TabIndex = 0;
            layoutControl1.Text = "layoutControl1";
            // 
            // xtraTabControlFullReports
            // 
            xtraTabControlFullReports.Location = new System.Drawing.Point(12, 12);
            xtraTabControlFullReports.Name = "xtraTabControlFullReports";
            xtraTabControlFullReports.SelectedTabPage = xtraTabPageFullReport;
            xtraTabControlFullReports.Size = new System.Drawing.Size(1060, 801);
            xtraTabControlFullReports.TabIndex = 4;
            xtraTabControlFullReports.TabPages.AddRange(new DevExpress.XtraTab.XtraTabPage[] { xtraTabPageBackdatedEntries, xtraTabPagePostDatedEntries, xtraTabPageEcSalesReport, xtraTabPageJournalsNotOnReport, xtraTabPageFullReport });
            xtraTabControlFullReports.Click += xtraTabControlFullReports_Click;
            // 
            // xtraTabPageFullReport
            // 
            xtraTabPageFullReport.Controls.Add(rptFull);
            xtraTabPageFullReport.Name = "xtraTabPageFullReport";
            xtraTabPageFullReport.Size = new System.Drawing.Size(1054, 773);
            xtraTabPageFullReport.Text = "Full Report";
            // 
            // rptFull
            // 
            rptFull.AllowColumnMove = true;
            rptFull.AllowSort = true;
            rptFull.AllowUpdate = false;
            rptFull.AllowUpdateOnBlur = false;
            rptFull.AlternatingRows = false;
            rptFull.AutoFilter = true;
            rptFull.CaptionHeight = 17;
            rptFull.CollapseColor = System.Drawing.Color.Black;
            rptFull.Cursor = System.Windows.Forms.Cursors.Default;
            rptFull.DataMember = "";
            rptFull.DataSource = null;
            rptFull.DataView = null;
            dmsDmsData1.NoEvents = false;
            dmsDmsData1.OperatingSilent = false;
            dmsDmsData1.SessionId = "";
            rptFull.DmsDataControl = dmsDmsData1;
            rptFull.Dock = System.Windows.Forms.DockStyle.Fill;
            rptFull.ExpandColor = System.Drawing.Color.Black;
            rptFull.FetchRowStyles = true;
            rptFull.FilterBar = false;
            rptFull.GroupBar = true;
            rptFull.GroupByCaption = "Drag a column header here to group by that column";
            rptFull.GroupSummary = DorleVo.DmsReport.GroupFooterMode.FullSummary;
            rptFull.Heading = "Report";
            rptFull.Location = new System.Drawing.Point(0, 0);
            rptFull.MainViewStyle = DorleVo.DmsReport.ViewStyles.Grid;
            rptFull.MarqueeStyle = null;
            rptFull.MultiSelect = false;
            rptFull.Name = "rptFull";
            rptFull.ReportFont = new System.Drawing.Font("Tahoma", 8.25F);
            rptFull.ScrollTrack = false;
            rptFull.ShowSelectedCell = true;
            rptFull.Size = new System.Drawing.Size(1054, 773);
            rptFull.SourceDataView = null;
            rptFull.TabIndex = 2;
            rptFull.ToolTipController = null;
            rptFull.WrapCellPointer = true;
            // 
            // xtraTabPageBackdatedEntries
            // 
            xtraTabPageBackdatedEntries.Controls.Add(layoutControl2);
            xtraTabPageBackdatedEntries.Name = "xtraTabPageBackdatedEntries";
            xtraTabPageBackdatedEntries.Size = new System.Drawing.Size(1054, 773);
            xtraTabPageBackdatedEntries.Text = "Backdated Entries x";
            // 
            // layoutControl2
            // 
            layoutControl2.Controls.Add(rptBackdatedVat);
            layoutControl2.Controls.Add(dmsTextBox9);
            layoutControl2.Controls.Add(dmsTextBox6);
            layoutControl2.Controls.Add(dmsTextBox5);
            layoutControl2.Controls.Add(dmsTextBox4);
            layoutControl2.Controls.Add(dmsTextBox3);
            layoutControl2.Controls.Add(dmsTextBox2);
            layoutControl2.Controls.Add(dmsTextBox1);
            layoutControl2.Controls.Add(dmsTextBox7);
            layoutControl2.Controls.Add(dmsTextBox8);
            layoutControl2.Controls.Add(dmsTextBox12);
            layoutControl2.Controls.Add(dmsTextBox11);
            layoutControl2.Dock = System.Windows.Forms.DockStyle.Fill;
            layoutControl2.Location = new System.Drawing.Point(0, 0);
            layoutControl2.Name = "layoutControl2";
            layoutControl2.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = new System.Drawing.Rectangle(1071, 128, 650, 400);
            layoutControl2.Root = layoutControlGroup2;
            layoutControl2.Size = new System.Drawing.Size(1054, 773);
            layoutControl2.TabIndex = 0;
            layoutControl2.Text = "layoutControl2";
            // 
            // rptBackdatedVat
            // 
            rptBackdatedVat.AllowColumnMove = true;
            rptBackdatedVat.AllowSort = true;
            rptBackdatedVat.AllowUpdate = false;
            rptBackdatedVat.AllowUpdateOnBlur = false;
            rptBackdatedVat.AlternatingRows = false;
            rptBackdatedVat.AutoFilter = true;
            rptBackdatedVat.CaptionHeight = 17;
            rptBackdatedVat.CollapseColor = System.Drawing.Color.Black;
            rptBackdatedVat.Cursor = System.Windows.Forms.Cursors.Default;
            rptBackdatedVat.DataMember = "";
            rptBackdatedVat.DataSource = null;
            rptBackdatedVat.DataView = null;
            dmsDmsData2.NoEvents = false;
            dmsDmsData2.OperatingSilent = false;
            dmsDmsData2.SessionId = "";
            rptBackdatedVat.DmsDataControl = dmsDmsData2;
            rptBackdatedVat.ExpandColor = System.Drawing.Color.Black;
            rptBackdatedVat.FetchRowStyles = true;
            rptBackdatedVat.FilterBar = false;
            rptBackdatedVat.GroupBar = true;
            rptBackdatedVat.GroupByCaption = "Drag a column header here to group by that column";
            rptBackdatedVat.GroupSummary = DorleVo.DmsReport.GroupFooterMode.FullSummary;
            rptBackdatedVat.Heading = "Report";
            rptBackdatedVat.Location = new System.Drawing.Point(12, 217);
            rptBackdatedVat.MainViewStyle = DorleVo.DmsReport.ViewStyles.Grid;
            rptBackdatedVat.MarqueeStyle = null;
            rptBackdatedVat.MultiSelect = false;
            rptBackdatedVat.Name = "rptBackdatedVat";
            rptBackdatedVat.ReportFont = new System.Drawing.Font("Tahoma", 8.25F);
            rptBackdatedVat.ScrollTrack = false;
            rptBackdatedVat.ShowSelectedCell = true;
            rptBackdatedVat.Size = new System.Drawing.Size(1038, 527);
            rptBackdatedVat.SourceDataView = null;
            rptBackdatedVat.TabIndex = 20;
            rptBackdatedVat.ToolTipController = null;
            rptBackdatedVat.WrapCellPointer = true;
            rptBackdatedVat.Load += rptBackdatedVat_Load;
            // 
            // dmsTextBox9
            // 
            dmsTextBox9.AccessibleName = "DorleVo.DmsTextBox";
            dmsTextBox9.Amc = 21;
            dmsTextBox9.Appearance.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F);
            dmsTextBox9.Appearance.Options.UseFont = true;
            dmsTextBox9.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink;
            dmsTextBox9.DmsDataControl = null;
            dmsTextBox9.Enabled = false;
            dmsTextBox9.IsModified = false;
            dmsTextBox9.IsSage = false;
            dmsTextBox9.Location = new System.Drawing.Point(866, 165);
            dmsTextBox9.MultiLine = false;
            dmsTextBox9.MultiLineSeperator = "ü";
            dmsTextBox9.Name = "dmsTextBox9";
            dmsTextBox9.Password = false;
            dmsTextBox9.RecordName = "Report";
            dmsTextBox9.SelectionStart = 0;
            dmsTextBox9.Size = new System.Drawing.Size(150, 22);
            dmsTextBox9.Svmc = 0;
            dmsTextBox9.TabIndex = 19;
            dmsTextBox9.Type = DorleVo.DmsTextBox.DataType.Real;
            dmsTextBox9.Vmc = 4;
            // 
            // dmsTextBox6
            // 
            dmsTextBox6.AccessibleName = "DorleVo.DmsTextBox";
            dmsTextBox6.Amc = 21;
            dmsTextBox6.Appearance.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F);
            dmsTextBox6.Appearance.Options.UseFont = true;
            dmsTextBox6.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink;
            dmsTextBox6.DmsDataControl = null;
            dmsTextBox6.Enabled = false;
            dmsTextBox6.IsModified = false;
            dmsTextBox6.IsSage = false;
            dmsTextBox6.Location = new System.Drawing.Point(190, 165);
            dmsTextBox6.MultiLine = false;
            dmsTextBox6.MultiLineSeperator = "ü";
            dmsTextBox6.Name = "dmsTextBox6";
            dmsTextBox6.Password = false;
            dmsTextBox6.RecordName = "Report";
            dmsTextBox6.SelectionStart = 0;
            dmsTextBox6.Size = new System.Drawing.Size(152, 22);
            dmsTextBox6.Svmc = 0;
            dmsTextBox6.TabIndex = 18;
            dmsTextBox6.Type = DorleVo.DmsTextBox.DataType.Real;
            dmsTextBox6.Vmc = 1;
            // 
            // dmsTextBox5
            // 
            dmsTextBox5.AccessibleName = "DorleVo.DmsTextBox";
            dmsTextBox5.Amc = 21;
            dmsTextBox5.Appearance.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F);
            dmsTextBox5.Appearance.Options.UseFont = true;
            dmsTextBox5.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink;
            dmsTextBox5.DmsDataControl = null;
            dmsTextBox5.Enabled = false;
            dmsTextBox5.IsModified = false;
            dmsTextBox5.IsSage = false;
            dmsTextBox5.Location = new System.Drawing.Point(362, 165);
            dmsTextBox5.MultiLine = false;
            dmsTextBox5.MultiLineSeperator = "ü";
            dmsTextBox5.Name = "dmsTextBox5";
            dmsTextBox5.Password = false;
            dmsTextBox5.RecordName = "Report";
            dmsTextBox5.SelectionStart = 0;
            dmsTextBox5.Size = new System.Drawing.Size(150, 22);
            dmsTextBox5.Svmc = 0;
            dmsTextBox5.TabIndex = 17;
            dmsTextBox5.Type = DorleVo.DmsTextBox.DataType.Real;
            dmsTextBox5.Vmc = 2;
            // 
            // dmsTextBox4
            // 
            dmsTextBox4.AccessibleName = "DorleVo.DmsTextBox";
            dmsTextBox4.Amc = 8;
            dmsTextBox4.Appearance.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F);
            dmsTextBox4.Appearance.Options.UseFont = true;
            dmsTextBox4.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink;
            dmsTextBox4.DmsDataControl = null;
            dmsTextBox4.Enabled = false;
            dmsTextBox4.IsModified = false;
            dmsTextBox4.IsSage = false;
            dmsTextBox4.Location = new System.Drawing.Point(190, 75);
            dmsTextBox4.MultiLine = false;
            dmsTextBox4.MultiLineSeperator = "ü";
            dmsTextBox4.Name = "dmsTextBox4";
            dmsTextBox4.Password = false;
            dmsTextBox4.RecordName = "Report";
            dmsTextBox4.SelectionStart = 0;
            dmsTextBox4.Size = new System.Drawing.Size(152, 22);
            dmsTextBox4.Svmc = 0;
            dmsTextBox4.TabIndex = 16;
            dmsTextBox4.Type = DorleVo.DmsTextBox.DataType.Real;
            dmsTextBox4.Vmc = 0;
            // 
            // dmsTextBox3
            // 
            dmsTextBox3.AccessibleName = "DorleVo.DmsTextBox";
            dmsTextBox3.Amc = 15;
            dmsTextBox3.Appearance.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F);
            dmsTextBox3.Appearance.Options.UseFont = true;
            dmsTextBox3.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink;
            dmsTextBox3.DmsDataControl = null;
            dmsTextBox3.Enabled = false;
            dmsTextBox3.IsModified = false;
            dmsTextBox3.IsSage = false;
            dmsTextBox3.Location = new System.Drawing.Point(362, 135);
            dmsTextBox3.MultiLine = false;
            dmsTextBox3.MultiLineSeperator = "ü";
            dmsTextBox3.Name = "dmsTextBox3";
            dmsTextBox3.Password = false;
            dmsTextBox3.RecordName = "Report";
            dmsTextBox3.SelectionStart = 0;
            dmsTextBox3.Size = new System.Drawing.Size(150, 22);
            dmsTextBox3.Svmc = 0;
            dmsTextBox3.TabIndex = 15;
            dmsTextBox3.Type = DorleVo.DmsTextBox.DataType.Real;
            dmsTextBox3.Vmc = 2;
            // 
            // dmsTextBox2
            // 
            dmsTextBox2.AccessibleName = "DorleVo.DmsTextBox";
            dmsTextBox2.Amc = 10;
            dmsTextBox2.Appearance.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F);
            dmsTextBox2.Appearance.Options.UseFont = true;
            dmsTextBox2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink;
            dmsTextBox2.DmsDataControl = null;
            dmsTextBox2.Enabled = false;
            dmsTextBox2.IsModified = false;
            dmsTextBox2.IsSage = false;
            dmsTextBox2.Location = new System.Drawing.Point(362, 75);
            dmsTextBox2.MultiLine = false;
            dmsTextBox2.MultiLineSeperator = "ü";
            dmsTextBox2.Name = "dmsTextBox2";
            dmsTextBox2.Password = false;
            dmsTextBox2.RecordName = "Report";
            dmsTextBox2.SelectionStart = 0;
            dmsTextBox2.Size = new System.Drawing.Size(150, 22);
            dmsTextBox2.Svmc = 0;
            dmsTextBox2.TabIndex = 14;
            dmsTextBox2.Type = DorleVo.DmsTextBox.DataType.Real;
            dmsTextBox2.Vmc = 0;
            // 
            // dmsTextBox1
            // 
            dmsTextBox1.AccessibleName = "DorleVo.DmsTextBox";
            dmsTextBox1.Amc = 16;
            dmsTextBox1.Appearance.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F);
            dmsTextBox1.Appearance.Options.UseFont = true;
            dmsTextBox1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink;
            dmsTextBox1.DmsDataControl = null;
            dmsTextBox1.Enabled = false;
            dmsTextBox1.IsModified = false;
            dmsTextBox1.IsSage = false;
            dmsTextBox1.Location = new System.Drawing.Point(190, 105);
            dmsTextBox1.MultiLine = false;
            dmsTextBox1.MultiLineSeperator = "ü";
            dmsTextBox1.Name = "dmsTextBox1";
            dmsTextBox1.Password = false;
            dmsTextBox1.RecordName = "Report";
            dmsTextBox1.SelectionStart = 0;
            dmsTextBox1.Size = new System.Drawing.Size(152, 22);
            dmsTextBox1.Svmc = 0;
            dmsTextBox1.TabIndex = 13;
            dmsTextBox1.Type = DorleVo.DmsTextBox.DataType.Real;
            dmsTextBox1.Vmc = 1;
            // 
            // dmsTextBox7
            // 
            dmsTextBox7.AccessibleName = "DorleVo.DmsTextBox";
            dmsTextBox7.Amc = 16;
            dmsTextBox7.Appearance.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F);
            dmsTextBox7.Appearance.Options.UseFont = true;
            dmsTextBox7.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink;
            dmsTextBox7.DmsDataControl = null;
            dmsTextBox7.Enabled = false;
            dmsTextBox7.IsModified = false;
            dmsTextBox7.IsSage = false;
            dmsTextBox7.Location = new System.Drawing.Point(694, 105);
            dmsTextBox7.MultiLine = false;
            dmsTextBox7.MultiLineSeperator = "ü";
            dmsTextBox7.Name = "dmsTextBox7";
            dmsTextBox7.Password = false;
            dmsTextBox7.RecordName = "Report";
            dmsTextBox7.SelectionStart = 0;
            dmsTextBox7.Size = new System.Drawing.Size(152, 22);
            dmsTextBox7.Svmc = 0;
            dmsTextBox7.TabIndex = 13;
            dmsTextBox7.Type = DorleVo.DmsTextBox.DataType.Real;
            dmsTextBox7.Vmc = 2;
            // 
            // dmsTextBox8
            // 
            dmsTextBox8.AccessibleName = "DorleVo.DmsTextBox";
            dmsTextBox8.Amc = 9;
            dmsTextBox8.Appearance.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F);
            dmsTextBox8.Appearance.Options.UseFont = true;
            dmsTextBox8.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink;
            dmsTextBox8.DmsDataControl = null;
            dmsTextBox8.Enabled = false;
            dmsTextBox8.IsModified = false;
            dmsTextBox8.IsSage = false;
            dmsTextBox8.Location = new System.Drawing.Point(866, 75);
            dmsTextBox8.MultiLine = false;
            dmsTextBox8.MultiLineSeperator = "ü";
            dmsTextBox8.Name = "dmsTextBox8";
            dmsTextBox8.Password = false;
            dmsTextBox8.RecordName = "Report";
            dmsTextBox8.SelectionStart = 0;
            dmsTextBox8.Size = new System.Drawing.Size(150, 22);
            dmsTextBox8.Svmc = 0;
            dmsTextBox8.TabIndex = 14;
            dmsTextBox8.Type = DorleVo.DmsTextBox.DataType.Real;
            dmsTextBox8.Vmc = 0;
            // 
            // dmsTextBox12
            // 
            dmsTextBox12.AccessibleName = "DorleVo.DmsTextBox";
            dmsTextBox12.Amc = 7;
            dmsTextBox12.Appearance.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F);
            dmsTextBox12.Appearance.Options.UseFont = true;
            dmsTextBox12.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink;
            dmsTextBox12.DmsDataControl = null;
            dmsTextBox12.Enabled = false;
            dmsTextBox12.IsModified = false;
            dmsTextBox12.IsSage = false;
            dmsTextBox12.Location = new System.Drawing.Point(694, 75);
            dmsTextBox12.MultiLine = false;
            dmsTextBox12.MultiLineSeperator = "ü";
            dmsTextBox12.Name = "dmsTextBox12";
            dmsTextBox12.Password = false;
            dmsTextBox12.RecordName = "Report";
            dmsTextBox12.SelectionStart = 0;
            dmsTextBox12.Size = new System.Drawing.Size(152, 22);
            dmsTextBox12.Svmc = 0;
            dmsTextBox12.TabIndex = 16;
            dmsTextBox12.Type = DorleVo.DmsTextBox.DataType.Real;
            dmsTextBox12.Vmc = 0;
            // 
            // dmsTextBox11
            // 
            dmsTextBox11.AccessibleName = "DorleVo.DmsTextBox";
            dmsTextBox11.Amc = 21;
            dmsTextBox11.Appearance.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F);
            dmsTextBox11.Appearance.Options.UseFont = true;
            dmsTextBox11.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink;
            dmsTextBox11.DmsDataControl = null;
            dmsTextBox11.Enabled = false;
            dmsTextBox11.IsModified = false;
            dmsTextBox11.IsSage = false;
            dmsTextBox11.Location = new System.Drawing.Point(694, 165);
            dmsTextBox11.MultiLine = false;
            dmsTextBox11.MultiLineSeperator = "ü";
            dmsTextBox11.Name = "dmsTextBox11";
            dmsTextBox11.Password = false;
            dmsTextBox11.RecordName = "Report";
            dmsTextBox11.SelectionStart = 0;
            dmsTextBox11.Size = new System.Drawing.Size(152, 22);
            dmsTextBox11.Svmc = 0;
            dmsTextBox11.TabIndex = 18;
            dmsTextBox11.Type = DorleVo.DmsTextBox.DataType.Real;
            dmsTextBox11.Vmc = 3;
            // 
            // layoutControlGroup2
            // 
            layoutControlGroup2.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.True;
            layoutControlGroup2.GroupBordersVisible = false;
            layoutControlGroup2.Items.AddRange(new DevExpress.XtraLayout.BaseLayoutItem[] { lcGroupParams, layoutControlItem11 });
            layoutControlGroup2.Name = "Root";
            layoutControlGroup2.Size = new System.Drawing.Size(1062, 756);
            layoutControlGroup2.TextVisible = false;
            // 
            // lcGroupParams
            // 
            lcGroupParams.Items.AddRange(new DevExpress.XtraLayout.BaseLayoutItem[] { layoutControlGroup4, lcGroupOutput });
            lcGroupParams.Location = new System.Drawing.Point(0, 0);
            lcGroupParams.Name = "lcGroupParams";
            lcGroupParams.Size = new System.Drawing.Size(1042, 205);
            lcGroupParams.TextVisible = false;
            // 
            // layoutControlGroup4
            // 
            layoutControlGroup4.CustomizationFormText = "lcGroupInput";
            layoutControlGroup4.Items.AddRange(new DevExpress.XtraLayout.BaseLayoutItem[] { lblOutputVat1, lblTurnOver1, layoutControlItem7, layoutControlItem8, lblEcOutputAq1, lblOutput1, emptySpaceItem5, simpleLabelItem1, layoutControlItem10, layoutControlItem12, emptySpaceItem6, emptySpaceItem7, emptySpaceItem8, emptySpaceItem9, layoutControlItem9, emptySpaceItem10, emptySpaceItem11 });
            layoutControlGroup4.Location = new System.Drawing.Point(504, 0);
            layoutControlGroup4.Name = "layoutControlGroup4";
            layoutControlGroup4.Size = new System.Drawing.Size(514, 181);
            layoutControlGroup4.Text = "Input";
            // 
            // lblOutputVat1
            // 
            lblOutputVat1.AllowHotTrack = false;
            lblOutputVat1.AppearanceItemCaption.Font = new System.Drawing.Font("Arial", 9F, System.Drawing.FontStyle.Bold);
            lblOutputVat1.AppearanceItemCaption.Options.UseFont = true;
            lblOutputVat1.AppearanceItemCaption.Options.UseTextOptions = true;
            lblOutputVat1.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center;
            lblOutputVat1.CustomizationFormText = "VAT";
            lblOutputVat1.Location = new System.Drawing.Point(154, 0);
            lblOutputVat1.MaxSize = new System.Drawing.Size(156, 19);
            lblOutputVat1.MinSize = new System.Drawing.Size(156, 19);
            lblOutputVat1.Name = "lblOutputVat1";
            lblOutputVat1.Size = new System.Drawing.Size(156, 19);
            lblOutputVat1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom;
            lblOutputVat1.Text = "VAT";
            lblOutputVat1.TextSize = new System.Drawing.Size(150, 15);
            // 
            // lblTurnOver1
            // 
            lblTurnOver1.AllowHotTrack = false;
            lblTurnOver1.AppearanceItemCaption.Font = new System.Drawing.Font("Arial", 9F, System.Drawing.FontStyle.Bold);
            lblTurnOver1.AppearanceItemCaption.Options.UseFont = true;
            lblTurnOver1.AppearanceItemCaption.Options.UseTextOptions = true;
            lblTurnOver1.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center;
            lblTurnOver1.CustomizationFormText = "Turnover";
            lblTurnOver1.Location = new System.Drawing.Point(326, 0);
            lblTurnOver1.MaxSize = new System.Drawing.Size(154, 19);
            lblTurnOver1.MinSize = new System.Drawing.Size(154, 19);
            lblTurnOver1.Name = "lblTurnOver1";
            lblTurnOver1.Size = new System.Drawing.Size(154, 19);
            lblTurnOver1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom;
            lblTurnOver1.Text = "Turnover";
            lblTurnOver1.TextSize = new System.Drawing.Size(150, 15);
            // 
            // layoutControlItem7
            // 
            layoutControlItem7.Control = dmsTextBox7;
            layoutControlItem7.CustomizationFormText = "layoutControlItem1";
            layoutControlItem7.Location = new System.Drawing.Point(154, 49);
            layoutControlItem7.MaxSize = new System.Drawing.Size(156, 30);
            layoutControlItem7.MinSize = new System.Drawing.Size(156, 30);
            layoutControlItem7.Name = "layoutControlItem7";
            layoutControlItem7.Size = new System.Drawing.Size(156, 30);
            layoutControlItem7.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom;
            layoutControlItem7.Spacing = new DevExpress.XtraLayout.Utils.Padding(0, 0, 2, 2);
            layoutControlItem7.Text = "layoutControlItem1";
            layoutControlItem7.TextSize = new System.Drawing.Size(0, 0);
            layoutControlItem7.TextVisible = false;
            // 
            // layoutControlItem8
            // 
            layoutControlItem8.Control = dmsTextBox8;
            layoutControlItem8.CustomizationFormText = "layoutControlItem3";
            layoutControlItem8.Location = new System.Drawing.Point(326, 19);
            layoutControlItem8.MaxSize = new System.Drawing.Size(154, 30);
            layoutControlItem8.MinSize = new System.Drawing.Size(154, 30);
            layoutControlItem8.Name = "layoutControlItem8";
            layoutControlItem8.Size = new System.Drawing.Size(154, 30);
            layoutControlItem8.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom;
            layoutControlItem8.Spacing = new DevExpress.XtraLayout.Utils.Padding(0, 0, 2, 2);
            layoutControlItem8.Text = "layoutControlItem3";
            layoutControlItem8.TextSize = new System.Drawing.Size(0, 0);
            layoutControlItem8.TextVisible = false;
            // 
            // lblEcOutputAq1
            // 
            lblEcOutputAq1.AllowHotTrack = false;
            lblEcOutputAq1.AppearanceItemCaption.Font = new System.Drawing.Font("Arial", 9F, System.Drawing.FontStyle.Regular);
            lblEcOutputAq1.AppearanceItemCaption.Options.UseFont = true;
            lblEcOutputAq1.CustomizationFormText = "EC Output VAT Acquisitions";
            lblEcOutputAq1.Location = new System.Drawing.Point(0, 49);
            lblEcOutputAq1.MaxSize = new System.Drawing.Size(154, 30);
            lblEcOutputAq1.MinSize = new System.Drawing.Size(154, 30);
            lblEcOutputAq1.Name = "lblEcOutputAq1";
            lblEcOutputAq1.Size = new System.Drawing.Size(154, 30);
            lblEcOutputAq1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom;
            lblEcOutputAq1.Text = "EC Input VAT Acquisitions";
            lblEcOutputAq1.TextSize = new System.Drawing.Size(150, 15);
            // 
            // lblOutput1
            // 
            lblOutput1.AllowHotTrack = false;
            lblOutput1.AppearanceItemCaption.Font = new System.Drawing.Font("Arial", 9F, System.Drawing.FontStyle.Regular);
            lblOutput1.AppearanceItemCaption.Options.UseFont = true;
            lblOutput1.CustomizationFormText = "Output";
            lblOutput1.Location = new System.Drawing.Point(0, 19);
            lblOutput1.MaxSize = new System.Drawing.Size(154, 30);
            lblOutput1.MinSize = new System.Drawing.Size(154, 30);
            lblOutput1.Name = "lblOutput1";
            lblOutput1.Size = new System.Drawing.Size(154, 30);
            lblOutput1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom;
            lblOutput1.Text = "Input VAT";
            lblOutput1.TextSize = new System.Drawing.Size(150, 15);
            // 
            // emptySpaceItem5
            // 
            emptySpaceItem5.AllowHotTrack = false;
            emptySpaceItem5.CustomizationFormText = "emptySpaceItem4";
            emptySpaceItem5.Location = new System.Drawing.Point(0, 0);
            emptySpaceItem5.MaxSize = new System.Drawing.Size(154, 19);
            emptySpaceItem5.MinSize = new System.Drawing.Size(154, 19);
            emptySpaceItem5.Name = "emptySpaceItem5";
            emptySpaceItem5.Size = new System.Drawing.Size(154, 19);
            emptySpaceItem5.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom;
            emptySpaceItem5.Text = "emptySpaceItem4";
            emptySpaceItem5.TextSize = new System.Drawing.Size(0, 0);
            // 
            // simpleLabelItem1
            // 
            simpleLabelItem1.AllowHotTrack = false;
            simpleLabelItem1.AppearanceItemCaption.Font = new System.Drawing.Font("Arial", 9F, System.Drawing.FontStyle.Bold);
            simpleLabelItem1.AppearanceItemCaption.Options.UseFont = true;
            simpleLabelItem1.CustomizationFormText = "Total Output";
            simpleLabelItem1.Location = new System.Drawing.Point(0, 109);
            simpleLabelItem1.MaxSize = new System.Drawing.Size(154, 30);
            simpleLabelItem1.MinSize = new System.Drawing.Size(154, 30);
            simpleLabelItem1.Name = "simpleLabelItem1";
            simpleLabelItem1.Size = new System.Drawing.Size(154, 30);
            simpleLabelItem1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom;
            simpleLabelItem1.Text = "Total Input";
            simpleLabelItem1.TextSize = new System.Drawing.Size(150, 15);
            // 
            // layoutControlItem10
            // 
            layoutControlItem10.Control = dmsTextBox12;
            layoutControlItem10.CustomizationFormText = "layoutControlItem5";
            layoutControlItem10.Location = new System.Drawing.Point(154, 19);
            layoutControlItem10.MaxSize = new System.Drawing.Size(156, 30);
            layoutControlItem10.MinSize = new System.Drawing.Size(156, 30);
            layoutControlItem10.Name = "layoutControlItem10";
            layoutControlItem10.Size = new System.Drawing.Size(156, 30);
            layoutControlItem10.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom;
            layoutControlItem10.Spacing = new DevExpress.XtraLayout.Utils.Padding(0, 0, 2, 2);
            layoutControlItem10.Text = "layoutControlItem5";
            layoutControlItem10.TextSize = new System.Drawing.Size(0, 0);
            layoutControlItem10.TextVisible = false;
            // 
            // layoutControlItem12
            // 
            layoutControlItem12.Control = dmsTextBox11;
            layoutControlItem12.CustomizationFormText = "layoutControlItem6";
            layoutControlItem12.Location = new System.Drawing.Point(154, 109);
            layoutControlItem12.MaxSize = new System.Drawing.Size(156, 30);
            layoutControlItem12.MinSize = new System.Drawing.Size(156, 30);
            layoutControlItem12.Name = "layoutControlItem12";
            layoutControlItem12.Size = new System.Drawing.Size(156, 30);
            layoutControlItem12.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom;
            layoutControlItem12.Spacing = new DevExpress.XtraLayout.Utils.Padding(0, 0, 2, 2);
            layoutControlItem12.Text = "layoutControlItem6";
            layoutControlItem12.TextSize = new System.Drawing.Size(0, 0);
            layoutControlItem12.TextVisible = false;
            // 
            // emptySpaceItem6
            // 
            emptySpaceItem6.AllowHotTrack = false;
            emptySpaceItem6.CustomizationFormText = "emptySpaceItem1";
            emptySpaceItem6.Location = new System.Drawing.Point(310, 0);
            emptySpaceItem6.MaxSize = new System.Drawing.Size(16, 139);
            emptySpaceItem6.MinSize = new System.Drawing.Size(16, 139);
            emptySpaceItem6.Name = "emptySpaceItem6";
            emptySpaceItem6.Size = new System.Drawing.Size(16, 139);
            emptySpaceItem6.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom;
            emptySpaceItem6.Text = "emptySpaceItem1";
            emptySpaceItem6.TextSize = new System.Drawing.Size(0, 0);
            // 
            // emptySpaceItem7
            // 
            emptySpaceItem7.AllowHotTrack = false;
            emptySpaceItem7.CustomizationFormText = "emptySpaceItem3";
            emptySpaceItem7.Location = new System.Drawing.Point(326, 49);
            emptySpaceItem7.MaxSize = new System.Drawing.Size(154, 30);
            emptySpaceItem7.MinSize = new System.Drawing.Size(154, 30);
            emptySpaceItem7.Name = "emptySpaceItem7";
            emptySpaceItem7.Size = new System.Drawing.Size(154, 30);
            emptySpaceItem7.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom;
            emptySpaceItem7.Text = "emptySpaceItem3";
            emptySpaceItem7.TextSize = new System.Drawing.Size(0, 0);
            // 
            // emptySpaceItem8
            // 
            emptySpaceItem8.AllowHotTrack = false;
            emptySpaceItem8.Location = new System.Drawing.Point(326, 79);
            emptySpaceItem8.MaxSize = new System.Drawing.Size(154, 30);
            emptySpaceItem8.MinSize = new System.Drawing.Size(154, 30);
            emptySpaceItem8.Name = "emptySpaceItem8";
            emptySpaceItem8.Size = new System.Drawing.Size(154, 30);
            emptySpaceItem8.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom;
            emptySpaceItem8.TextSize = new System.Drawing.Size(0, 0);
            // 
            // emptySpaceItem9
            // 
            emptySpaceItem9.AllowHotTrack = false;
            emptySpaceItem9.Location = new System.Drawing.Point(154, 79);
            emptySpaceItem9.MaxSize = new System.Drawing.Size(156, 30);
            emptySpaceItem9.MinSize = new System.Drawing.Size(156, 30);
            emptySpaceItem9.Name = "emptySpaceItem9";
            emptySpaceItem9.Size = new System.Drawing.Size(156, 30);
            emptySpaceItem9.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom;
            emptySpaceItem9.TextSize = new System.Drawing.Size(0, 0);
            // 
            // layoutControlItem9
            // 
            layoutControlItem9.Control = dmsTextBox9;
            layoutControlItem9.Location = new System.Drawing.Point(326, 109);
            layoutControlItem9.MaxSize = new System.Drawing.Size(154, 30);
            layoutControlItem9.MinSize = new System.Drawing.Size(154, 30);
            layoutControlItem9.Name = "layoutControlItem9";
            layoutControlItem9.Size = new System.Drawing.Size(154, 30);
            layoutControlItem9.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom;
            layoutControlItem9.Spacing = new DevExpress.XtraLayout.Utils.Padding(0, 0, 2, 2);
            layoutControlItem9.TextSize = new System.Drawing.Size(0, 0);
            layoutControlItem9.TextVisible = false;
            // 
            // emptySpaceItem10
            // 
            emptySpaceItem10.AllowHotTrack = false;
            emptySpaceItem10.Location = new System.Drawing.Point(0, 79);
            emptySpaceItem10.MaxSize = new System.Drawing.Size(154, 30);
            emptySpaceItem10.MinSize = new System.Drawing.Size(154, 30);
            emptySpaceItem10.Name = "emptySpaceItem10";
            emptySpaceItem10.Size = new System.Drawing.Size(154, 30);
            emptySpaceItem10.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom;
            emptySpaceItem10.TextSize = new System.Drawing.Size(0, 0);
            // 
            // emptySpaceItem11
            // 
            emptySpaceItem11.AllowHotTrack = false;
            emptySpaceItem11.Location = new System.Drawing.Point(480, 0);
            emptySpaceItem11.MaxSize = new System.Drawing.Size(10, 139);
            emptySpaceItem11.MinSize = new System.Drawing.Size(10, 139);
            emptySpaceItem11.Name = "emptySpaceItem11";
            emptySpaceItem11.Size = new System.Drawing.Size(10, 139);
            emptySpaceItem11.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom;
            emptySpaceItem11.TextSize = new System.Drawing.Size(0, 0);
            // 
            // lcGroupOutput
            // 
            lcGroupOutput.Items.AddRange(new DevExpress.XtraLayout.BaseLayoutItem[] { lblOutputVat, lblTurnOver, layoutControlItem1, layoutControlItem3, lblEcOutputAq, lblOutput, emptySpaceItem4, lblOutputMarginVat, layoutControlItem4, simpleLabelItem2, layoutControlItem5, layoutControlItem2, layoutControlItem6, emptySpaceItem1, emptySpaceItem3 });
            lcGroupOutput.Location = new System.Drawing.Point(0, 0);
            lcGroupOutput.Name = "lcGroupOutput";
            lcGroupOutput.Size = new System.Drawing.Size(504, 181);
            lcGroupOutput.Text = "Output";
            // 
            // lblOutputVat
            // 
            lblOutputVat.AllowHotTrack = false;
            lblOutputVat.AppearanceItemCaption.Font = new System.Drawing.Font("Arial", 9F, System.Drawing.FontStyle.Bold);
            lblOutputVat.AppearanceItemCaption.Options.UseFont = true;
            lblOutputVat.AppearanceItemCaption.Options.UseTextOptions = true;
            lblOutputVat.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center;
            lblOutputVat.Location = new System.Drawing.Point(154, 0);
            lblOutputVat.MaxSize = new System.Drawing.Size(156, 19);
            lblOutputVat.MinSize = new System.Drawing.Size(156, 19);
            lblOutputVat.Name = "lblOutputVat";
            lblOutputVat.Size = new System.Drawing.Size(156, 19);
            lblOutputVat.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom;
            lblOutputVat.Text = "VAT";
            lblOutputVat.TextSize = new System.Drawing.Size(150, 15);
            // 
            // lblTurnOver
            // 
            lblTurnOver.AllowHotTrack = false;
            lblTurnOver.AppearanceItemCaption.Font = new System.Drawing.Font("Arial", 9F, System.Drawing.FontStyle.Bold);
            lblTurnOver.AppearanceItemCaption.Options.UseFont = true;
            lblTurnOver.AppearanceItemCaption.Options.UseTextOptions = true;
            lblTurnOver.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center;
            lblTurnOver.Location = new System.Drawing.Point(326, 0);
            lblTurnOver.MaxSize = new System.Drawing.Size(154, 19);
            lblTurnOver.MinSize = new System.Drawing.Size(154, 19);
            lblTurnOver.Name = "lblTurnOver";
            lblTurnOver.Size = new System.Drawing.Size(154, 19);
            lblTurnOver.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom;
            lblTurnOver.Text = "Turnover";
            lblTurnOver.TextSize = new System.Drawing.Size(150, 15);
            // 
            // layoutControlItem1
            // 
            layoutControlItem1.Control = dmsTextBox1;
            layoutControlItem1.Location = new System.Drawing.Point(154, 49);
            layoutControlItem1.Name = "layoutControlItem1";
            layoutControlItem1.Size = new System.Drawing.Size(156, 30);
            layoutControlItem1.Spacing = new DevExpress.XtraLayout.Utils.Padding(0, 0, 2, 2);
            layoutControlItem1.TextSize = new System.Drawing.Size(0, 0);
            layoutControlItem1.TextVisible = false;
            // 
            // layoutControlItem3
            // 
            layoutControlItem3.Control = dmsTextBox2;
            layoutControlItem3.Location = new System.Drawing.Point(326, 19);
            layoutControlItem3.MaxSize = new System.Drawing.Size(154, 30);
            layoutControlItem3.MinSize = new System.Drawing.Size(154, 30);
            layoutControlItem3.Name = "layoutControlItem3";
            layoutControlItem3.Size = new System.Drawing.Size(154, 30);
            layoutControlItem3.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom;
            layoutControlItem3.Spacing = new DevExpress.XtraLayout.Utils.Padding(0, 0, 2, 2);
            layoutControlItem3.TextSize = new System.Drawing.Size(0, 0);
            layoutControlItem3.TextVisible = false;
            // 
            // lblEcOutputAq
            // 
            lblEcOutputAq.AllowHotTrack = false;
            lblEcOutputAq.AppearanceItemCaption.Font = new System.Drawing.Font("Arial", 9F, System.Drawing.FontStyle.Regular);
            lblEcOutputAq.AppearanceItemCaption.Options.UseFont = true;
            lblEcOutputAq.Location = new System.Drawing.Point(0, 49);
            lblEcOutputAq.MaxSize = new System.Drawing.Size(154, 30);
            lblEcOutputAq.MinSize = new System.Drawing.Size(154, 30);
            lblEcOutputAq.Name = "lblEcOutputAq";
            lblEcOutputAq.Size = new System.Drawing.Size(154, 30);
            lblEcOutputAq.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom;
            lblEcOutputAq.Text = "EC Output VAT Acquisitions";
            lblEcOutputAq.TextSize = new System.Drawing.Size(150, 15);
            // 
            // lblOutput
            // 
            lblOutput.AllowHotTrack = false;
            lblOutput.AppearanceItemCaption.Font = new System.Drawing.Font("Arial", 9F, System.Drawing.FontStyle.Regular);
            lblOutput.AppearanceItemCaption.Options.UseFont = true;
            lblOutput.Location = new System.Drawing.Point(0, 19);
            lblOutput.MaxSize = new System.Drawing.Size(154, 30);
            lblOutput.MinSize = new System.Drawing.Size(154, 30);
            lblOutput.Name = "lblOutput";
            lblOutput.Size = new System.Drawing.Size(154, 30);
            lblOutput.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom;
            lblOutput.Text = "Output";
            lblOutput.TextSize = new System.Drawing.Size(150, 15);
            // 
            // emptySpaceItem4
            // 
            emptySpaceItem4.AllowHotTrack = false;
            emptySpaceItem4.Location = new System.Drawing.Point(0, 0);
            emptySpaceItem4.MaxSize = new System.Drawing.Size(154, 19);
            emptySpaceItem4.MinSize = new System.Drawing.Size(154, 19);
            emptySpaceItem4.Name = "emptySpaceItem4";
            emptySpaceItem4.Size = new System.Drawing.Size(154, 19);
            emptySpaceItem4.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom;
            emptySpaceItem4.TextSize = new System.Drawing.Size(0, 0);
            // 
            // lblOutputMarginVat
            // 
            lblOutputMarginVat.AllowHotTrack = false;
            lblOutputMarginVat.AppearanceItemCaption.Font = new System.Drawing.Font("Arial", 9F, System.Drawing.FontStyle.Regular);
            lblOutputMarginVat.AppearanceItemCaption.Options.UseFont = true;
            lblOutputMarginVat.Location = new System.Drawing.Point(0, 79);
            lblOutputMarginVat.MaxSize = new System.Drawing.Size(310, 30);
            lblOutputMarginVat.MinSize = new System.Drawing.Size(310, 30);
            lblOutputMarginVat.Name = "lblOutputMarginVat";
            lblOutputMarginVat.Size = new System.Drawing.Size(310, 30);
            lblOutputMarginVat.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom;
            lblOutputMarginVat.Text = "Margin VAT";
            lblOutputMarginVat.TextSize = new System.Drawing.Size(150, 15);
            // 
            // layoutControlItem4
            // 
            layoutControlItem4.Control = dmsTextBox3;
            layoutControlItem4.Location = new System.Drawing.Point(326, 79);
            layoutControlItem4.MaxSize = new System.Drawing.Size(154, 30);
            layoutControlItem4.MinSize = new System.Drawing.Size(154, 30);
            layoutControlItem4.Name = "layoutControlItem4";
            layoutControlItem4.Size = new System.Drawing.Size(154, 30);
            layoutControlItem4.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom;
            layoutControlItem4.Spacing = new DevExpress.XtraLayout.Utils.Padding(0, 0, 2, 2);
            layoutControlItem4.TextSize = new System.Drawing.Size(0, 0);
            layoutControlItem4.TextVisible = false;
            // 
            // simpleLabelItem2
            // 
            simpleLabelItem2.AllowHotTrack = false;
            simpleLabelItem2.AppearanceItemCaption.Font = new System.Drawing.Font("Arial", 9F, System.Drawing.FontStyle.Bold);
            simpleLabelItem2.AppearanceItemCaption.Options.UseFont = true;
            simpleLabelItem2.Location = new System.Drawing.Point(0, 109);
            simpleLabelItem2.MaxSize = new System.Drawing.Size(154, 30);
            simpleLabelItem2.MinSize = new System.Drawing.Size(154, 30);
            simpleLabelItem2.Name = "simpleLabelItem2";
            simpleLabelItem2.Size = new System.Drawing.Size(154, 30);
            simpleLabelItem2.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom;
            simpleLabelItem2.Text = "Total Output";
            simpleLabelItem2.TextSize = new System.Drawing.Size(150, 15);
            // 
            // layoutControlItem5
            // 
            layoutControlItem5.Control = dmsTextBox4;
            layoutControlItem5.Location = new System.Drawing.Point(154, 19);
            layoutControlItem5.Name = "layoutControlItem5";
            layoutControlItem5.Size = new System.Drawing.Size(156, 30);
            layoutControlItem5.Spacing = new DevExpress.XtraLayout.Utils.Padding(0, 0, 2, 2);
            layoutControlItem5.TextSize = new System.Drawing.Size(0, 0);
            layoutControlItem5.TextVisible = false;
            // 
            // layoutControlItem2
            // 
            layoutControlItem2.Control = dmsTextBox5;
            layoutControlItem2.Location = new System.Drawing.Point(326, 109);
            layoutControlItem2.MaxSize = new System.Drawing.Size(154, 30);
            layoutControlItem2.MinSize = new System.Drawing.Size(154, 30);
            layoutControlItem2.Name = "layoutControlItem2";
            layoutControlItem2.Size = new System.Drawing.Size(154, 30);
            layoutControlItem2.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom;
            layoutControlItem2.Spacing = new DevExpress.XtraLayout.Utils.Padding(0, 0, 2, 2);
            layoutControlItem2.TextSize = new System.Drawing.Size(0, 0);
            layoutControlItem2.TextVisible = false;
            // 
            // layoutControlItem6
            // 
            layoutControlItem6.Control = dmsTextBox6;
            layoutControlItem6.Location = new System.Drawing.Point(154, 109);
            layoutControlItem6.MaxSize = new System.Drawing.Size(156, 30);
            layoutControlItem6.MinSize = new System.Drawing.Size(156, 30);
            layoutControlItem6.Name = "layoutControlItem6";
            layoutControlItem6.Size = new System.Drawing.Size(156, 30);
            layoutControlItem6.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom;
            layoutControlItem6.Spacing = new DevExpress.XtraLayout.Utils.Padding(0, 0, 2, 2);
            layoutControlItem6.TextSize = new System.Drawing.Size(0, 0);
            layoutControlItem6.TextVisible = false;
            // 
            // emptySpaceItem1
            // 
            emptySpaceItem1.AllowHotTrack = false;
            emptySpaceItem1.Location = new System.Drawing.Point(310, 0);
            emptySpaceItem1.MaxSize = new System.Drawing.Size(16, 139);
            emptySpaceItem1.MinSize = new System.Drawing.Size(16, 139);
            emptySpaceItem1.Name = "emptySpaceItem1";
            emptySpaceItem1.Size = new System.Drawing.Size(16, 139);
            emptySpaceItem1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom;
            emptySpaceItem1.TextSize = new System.Drawing.Size(0, 0);
            // 
            // emptySpaceItem3
            // 
            emptySpaceItem3.AllowHotTrack = false;
            emptySpaceItem3.Location = new System.Drawing.Point(326, 49);
            emptySpaceItem3.MaxSize = new System.Drawing.Size(154, 30);
            emptySpaceItem3.MinSize = new System.Drawing.Size(154, 30);
            emptySpaceItem3.Name = "emptySpaceItem3";
            emptySpaceItem3.Size = new System.Drawing.Size(154, 30);
            emptySpaceItem3.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom;
            emptySpaceItem3.TextSize = new System.Drawing.Size(0, 0);
            // 
            // layoutControlItem11
            // 
            layoutControlItem11.Control = rptBackdatedVat;
            layoutControlItem11.Location = new System.Drawing.Point(0, 205);
            layoutControlItem11.Name = "layoutControlItem11";
            layoutControlItem11.Size = new System.Drawing.Size(1042, 531);
            layoutControlItem11.TextSize = new System.Drawing.Size(0, 0);
            layoutControlItem11.TextVisible = false;
            // 
            // xtraTabPagePostDatedEntries
            // 
            xtraTabPagePostDatedEntries.Controls.Add(layoutControl3);
            xtraTabPagePostDatedEntries.Name = "xtraTabPagePostDatedEntries";
            xtraTabPagePostDatedEntries.Size = new System.Drawing.Size(1054, 773);
            xtraTabPagePostDatedEntries.Text = "Post Dated Entries";
            // 
            // layoutControl3
            // 
            layoutControl3.Controls.Add(dmsTextBox14);
            layoutControl3.Controls.Add(dmsTextBox13);
            layoutControl3.Controls.Add(dmsTextBox18);
            layoutControl3.Controls.Add(dmsTextBox16);
            layoutControl3.Controls.Add(dmsTextBox20);
            layoutControl3.Controls.Add(dmsTextBox10);
            layoutControl3.Controls.Add(dmsTextBox22);
            layoutControl3.Controls.Add(dmsTextBox19);
            layoutControl3.Controls.Add(dmsTextBox21);
            layoutControl3.Controls.Add(dmsTextBox17);
            layoutControl3.Controls.Add(dmsTextBox15);
            layoutControl3.Controls.Add(rptPostVat);
            layoutControl3.Dock = System.Windows.Forms.DockStyle.Fill;
            layoutControl3.Location = new System.Drawing.Point(0, 0);
            layoutControl3.Name = "layoutControl3";
            layoutControl3.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = new System.Drawing.Rectangle(1114, 516, 650, 400);
            layoutControl3.Root = layoutControlGroup3;
            layoutControl3.Size = new System.Drawing.Size(1054, 773);
            layoutControl3.TabIndex = 0;
            layoutControl3.Text = "layoutControl3";
            // 
            // dmsTextBox14
            // 
            dmsTextBox14.AccessibleName = "DorleVo.DmsTextBox";
            dmsTextBox14.Amc = 16;
            dmsTextBox14.Appearance.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F);
            dmsTextBox14.Appearance.Options.UseFont = true;
            dmsTextBox14.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink;
            dmsTextBox14.DmsDataControl = null;
            dmsTextBox14.Enabled = false;
            dmsTextBox14.IsModified = false;
            dmsTextBox14.IsSage = false;
            dmsTextBox14.Location = new System.Drawing.Point(704, 115);
            dmsTextBox14.MultiLine = false;
            dmsTextBox14.MultiLineSeperator = "ü";
            dmsTextBox14.Name = "dmsTextBox14";
            dmsTextBox14.Password = false;
            dmsTextBox14.RecordName = "Report";
            dmsTextBox14.SelectionStart = 0;
            dmsTextBox14.Size = new System.Drawing.Size(152, 22);
            dmsTextBox14.Svmc = 0;
            dmsTextBox14.TabIndex = 13;
            dmsTextBox14.Type = DorleVo.DmsTextBox.DataType.Real;
            dmsTextBox14.Vmc = 3;
            // 
            // dmsTextBox13
            // 
            dmsTextBox13.AccessibleName = "DorleVo.DmsTextBox";
            dmsTextBox13.Amc = 13;
            dmsTextBox13.Appearance.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F);
            dmsTextBox13.Appearance.Options.UseFont = true;
            dmsTextBox13.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink;
            dmsTextBox13.DmsDataControl = null;
            dmsTextBox13.Enabled = false;
            dmsTextBox13.IsModified = false;
            dmsTextBox13.IsSage = false;
            dmsTextBox13.Location = new System.Drawing.Point(876, 85);
            dmsTextBox13.MultiLine = false;
            dmsTextBox13.MultiLineSeperator = "ü";
            dmsTextBox13.Name = "dmsTextBox13";
            dmsTextBox13.Password = false;
            dmsTextBox13.RecordName = "Report";
            dmsTextBox13.SelectionStart = 0;
            dmsTextBox13.Size = new System.Drawing.Size(150, 22);
            dmsTextBox13.Svmc = 0;
            dmsTextBox13.TabIndex = 14;
            dmsTextBox13.Type = DorleVo.DmsTextBox.DataType.Real;
            dmsTextBox13.Vmc = 0;
            // 
            // dmsTextBox18
            // 
            dmsTextBox18.AccessibleName = "DorleVo.DmsTextBox";
            dmsTextBox18.Amc = 11;
            dmsTextBox18.Appearance.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F);
            dmsTextBox18.Appearance.Options.UseFont = true;
            dmsTextBox18.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink;
            dmsTextBox18.DmsDataControl = null;
            dmsTextBox18.Enabled = false;
            dmsTextBox18.IsModified = false;
            dmsTextBox18.IsSage = false;
            dmsTextBox18.Location = new System.Drawing.Point(704, 85);
            dmsTextBox18.MultiLine = false;
            dmsTextBox18.MultiLineSeperator = "ü";
            dmsTextBox18.Name = "dmsTextBox18";
            dmsTextBox18.Password = false;
            dmsTextBox18.RecordName = "Report";
            dmsTextBox18.SelectionStart = 0;
            dmsTextBox18.Size = new System.Drawing.Size(152, 22);
            dmsTextBox18.Svmc = 0;
            dmsTextBox18.TabIndex = 16;
            dmsTextBox18.Type = DorleVo.DmsTextBox.DataType.Real;
            dmsTextBox18.Vmc = 0;
            // 
            // dmsTextBox16
            // 
            dmsTextBox16.AccessibleName = "DorleVo.DmsTextBox";
            dmsTextBox16.Amc = 22;
            dmsTextBox16.Appearance.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F);
            dmsTextBox16.Appearance.Options.UseFont = true;
            dmsTextBox16.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink;
            dmsTextBox16.DmsDataControl = null;
            dmsTextBox16.Enabled = false;
            dmsTextBox16.IsModified = false;
            dmsTextBox16.IsSage = false;
            dmsTextBox16.Location = new System.Drawing.Point(704, 175);
            dmsTextBox16.MultiLine = false;
            dmsTextBox16.MultiLineSeperator = "ü";
            dmsTextBox16.Name = "dmsTextBox16";
            dmsTextBox16.Password = false;
            dmsTextBox16.RecordName = "Report";
            dmsTextBox16.SelectionStart = 0;
            dmsTextBox16.Size = new System.Drawing.Size(152, 22);
            dmsTextBox16.Svmc = 0;
            dmsTextBox16.TabIndex = 18;
            dmsTextBox16.Type = DorleVo.DmsTextBox.DataType.Real;
            dmsTextBox16.Vmc = 3;
            // 
            // dmsTextBox20
            // 
            dmsTextBox20.AccessibleName = "DorleVo.DmsTextBox";
            dmsTextBox20.Amc = 22;
            dmsTextBox20.Appearance.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F);
            dmsTextBox20.Appearance.Options.UseFont = true;
            dmsTextBox20.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink;
            dmsTextBox20.DmsDataControl = null;
            dmsTextBox20.Enabled = false;
            dmsTextBox20.IsModified = false;
            dmsTextBox20.IsSage = false;
            dmsTextBox20.Location = new System.Drawing.Point(876, 175);
            dmsTextBox20.MultiLine = false;
            dmsTextBox20.MultiLineSeperator = "ü";
            dmsTextBox20.Name = "dmsTextBox20";
            dmsTextBox20.Password = false;
            dmsTextBox20.RecordName = "Report";
            dmsTextBox20.SelectionStart = 0;
            dmsTextBox20.Size = new System.Drawing.Size(150, 22);
            dmsTextBox20.Svmc = 0;
            dmsTextBox20.TabIndex = 19;
            dmsTextBox20.Type = DorleVo.DmsTextBox.DataType.Real;
            dmsTextBox20.Vmc = 4;
            // 
            // dmsTextBox10
            // 
            dmsTextBox10.AccessibleName = "DorleVo.DmsTextBox";
            dmsTextBox10.Amc = 16;
            dmsTextBox10.Appearance.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F);
            dmsTextBox10.Appearance.Options.UseFont = true;
            dmsTextBox10.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink;
            dmsTextBox10.DmsDataControl = null;
            dmsTextBox10.Enabled = false;
            dmsTextBox10.IsModified = false;
            dmsTextBox10.IsSage = false;
            dmsTextBox10.Location = new System.Drawing.Point(200, 115);
            dmsTextBox10.MultiLine = false;
            dmsTextBox10.MultiLineSeperator = "ü";
            dmsTextBox10.Name = "dmsTextBox10";
            dmsTextBox10.Password = false;
            dmsTextBox10.RecordName = "Report";
            dmsTextBox10.SelectionStart = 0;
            dmsTextBox10.Size = new System.Drawing.Size(152, 22);
            dmsTextBox10.Svmc = 0;
            dmsTextBox10.TabIndex = 13;
            dmsTextBox10.Type = DorleVo.DmsTextBox.DataType.Real;
            dmsTextBox10.Vmc = 3;
            // 
            // dmsTextBox22
            // 
            dmsTextBox22.AccessibleName = "DorleVo.DmsTextBox";
            dmsTextBox22.Amc = 14;
            dmsTextBox22.Appearance.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F);
            dmsTextBox22.Appearance.Options.UseFont = true;
            dmsTextBox22.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink;
            dmsTextBox22.DmsDataControl = null;
            dmsTextBox22.Enabled = false;
            dmsTextBox22.IsModified = false;
            dmsTextBox22.IsSage = false;
            dmsTextBox22.Location = new System.Drawing.Point(372, 85);
            dmsTextBox22.MultiLine = false;
            dmsTextBox22.MultiLineSeperator = "ü";
            dmsTextBox22.Name = "dmsTextBox22";
            dmsTextBox22.Password = false;
            dmsTextBox22.RecordName = "Report";
            dmsTextBox22.SelectionStart = 0;
            dmsTextBox22.Size = new System.Drawing.Size(150, 22);
            dmsTextBox22.Svmc = 0;
            dmsTextBox22.TabIndex = 14;
            dmsTextBox22.Type = DorleVo.DmsTextBox.DataType.Real;
            dmsTextBox22.Vmc = 0;
            // 
            // dmsTextBox19
            // 
            dmsTextBox19.AccessibleName = "DorleVo.DmsTextBox";
            dmsTextBox19.Amc = 15;
            dmsTextBox19.Appearance.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F);
            dmsTextBox19.Appearance.Options.UseFont = true;
            dmsTextBox19.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink;
            dmsTextBox19.DmsDataControl = null;
            dmsTextBox19.Enabled = false;
            dmsTextBox19.IsModified = false;
            dmsTextBox19.IsSage = false;
            dmsTextBox19.Location = new System.Drawing.Point(372, 145);
            dmsTextBox19.MultiLine = false;
            dmsTextBox19.MultiLineSeperator = "ü";
            dmsTextBox19.Name = "dmsTextBox19";
            dmsTextBox19.Password = false;
            dmsTextBox19.RecordName = "Report";
            dmsTextBox19.SelectionStart = 0;
            dmsTextBox19.Size = new System.Drawing.Size(150, 22);
            dmsTextBox19.Svmc = 0;
            dmsTextBox19.TabIndex = 15;
            dmsTextBox19.Type = DorleVo.DmsTextBox.DataType.Real;
            dmsTextBox19.Vmc = 3;
            // 
            // dmsTextBox21
            // 
            dmsTextBox21.AccessibleName = "DorleVo.DmsTextBox";
            dmsTextBox21.Amc = 12;
            dmsTextBox21.Appearance.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F);
            dmsTextBox21.Appearance.Options.UseFont = true;
            dmsTextBox21.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink;
            dmsTextBox21.DmsDataControl = null;
            dmsTextBox21.Enabled = false;
            dmsTextBox21.IsModified = false;
            dmsTextBox21.IsSage = false;
            dmsTextBox21.Location = new System.Drawing.Point(200, 85);
            dmsTextBox21.MultiLine = false;
            dmsTextBox21.MultiLineSeperator = "ü";
            dmsTextBox21.Name = "dmsTextBox21";
            dmsTextBox21.Password = false;
            dmsTextBox21.RecordName = "Report";
            dmsTextBox21.SelectionStart = 0;
            dmsTextBox21.Size = new System.Drawing.Size(152, 22);
            dmsTextBox21.Svmc = 0;
            dmsTextBox21.TabIndex = 16;
            dmsTextBox21.Type = DorleVo.DmsTextBox.DataType.Real;
            dmsTextBox21.Vmc = 0;
            // 
            // dmsTextBox17
            // 
            dmsTextBox17.AccessibleName = "DorleVo.DmsTextBox";
            dmsTextBox17.Amc = 22;
            dmsTextBox17.Appearance.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F);
            dmsTextBox17.Appearance.Options.UseFont = true;
            dmsTextBox17.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink;
            dmsTextBox17.DmsDataControl = null;
            dmsTextBox17.Enabled = false;
            dmsTextBox17.IsModified = false;
            dmsTextBox17.IsSage = false;
            dmsTextBox17.Location = new System.Drawing.Point(372, 175);
            dmsTextBox17.MultiLine = false;
            dmsTextBox17.MultiLineSeperator = "ü";
            dmsTextBox17.Name = "dmsTextBox17";
            dmsTextBox17.Password = false;
            dmsTextBox17.RecordName = "Report";
            dmsTextBox17.SelectionStart = 0;
            dmsTextBox17.Size = new System.Drawing.Size(150, 22);
            dmsTextBox17.Svmc = 0;
            dmsTextBox17.TabIndex = 17;
            dmsTextBox17.Type = DorleVo.DmsTextBox.DataType.Real;
            dmsTextBox17.Vmc = 2;
            // 
            // dmsTextBox15
            // 
            dmsTextBox15.AccessibleName = "DorleVo.DmsTextBox";
            dmsTextBox15.Amc = 22;
            dmsTextBox15.Appearance.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F);
            dmsTextBox15.Appearance.Options.UseFont = true;
            dmsTextBox15.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink;
            dmsTextBox15.DmsDataControl = null;
            dmsTextBox15.Enabled = false;
            dmsTextBox15.IsModified = false;
            dmsTextBox15.IsSage = false;
            dmsTextBox15.Location = new System.Drawing.Point(200, 175);
            dmsTextBox15.MultiLine = false;
            dmsTextBox15.MultiLineSeperator = "ü";
            dmsTextBox15.Name = "dmsTextBox15";
            dmsTextBox15.Password = false;
            dmsTextBox15.RecordName = "Report";
            dmsTextBox15.SelectionStart = 0;
            dmsTextBox15.Size = new System.Drawing.Size(152, 22);
            dmsTextBox15.Svmc = 0;
            dmsTextBox15.TabIndex = 18;
            dmsTextBox15.Type = DorleVo.DmsTextBox.DataType.Real;
            dmsTextBox15.Vmc = 1;
            // 
            // rptPostVat
            // 
            rptPostVat.AllowColumnMove = true;
            rptPostVat.AllowSort = true;
            rptPostVat.AllowUpdate = false;
            rptPostVat.AllowUpdateOnBlur = false;
            rptPostVat.AlternatingRows = false;
            rptPostVat.Appearance.BorderColor = System.Drawing.Color.Transparent;
            rptPostVat.Appearance.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F);
            rptPostVat.Appearance.Options.UseBorderColor = true;
            rptPostVat.Appearance.Options.UseFont = true;
            rptPostVat.AutoFilter = true;
            rptPostVat.CaptionHeight = 17;
            rptPostVat.CollapseColor = System.Drawing.Color.Black;
            rptPostVat.Cursor = System.Windows.Forms.Cursors.Default;
            rptPostVat.DataMember = "";
            rptPostVat.DataSource = null;
            rptPostVat.DataView = null;
            dmsDmsData3.NoEvents = false;
            dmsDmsData3.OperatingSilent = false;
            dmsDmsData3.SessionId = "";
            rptPostVat.DmsDataControl = dmsDmsData3;
            rptPostVat.ExpandColor = System.Drawing.Color.Black;
            rptPostVat.FetchRowStyles = true;
            rptPostVat.FilterBar = false;
            rptPostVat.GroupBar = true;
            rptPostVat.GroupByCaption = "Drag a column header here to group by that column";
            rptPostVat.GroupSummary = DorleVo.DmsReport.GroupFooterMode.FullSummary;
            rptPostVat.Heading = "Report";
            rptPostVat.Location = new System.Drawing.Point(22, 227);
            rptPostVat.MainViewStyle = DorleVo.DmsReport.ViewStyles.Grid;
            rptPostVat.MarqueeStyle = null;
            rptPostVat.MultiSelect = false;
            rptPostVat.Name = "rptPostVat";
            rptPostVat.ReportFont = new System.Drawing.Font("Tahoma", 8.25F);
            rptPostVat.ScrollTrack = false;
            rptPostVat.ShowSelectedCell = true;
            rptPostVat.Size = new System.Drawing.Size(1038, 524);
            rptPostVat.SourceDataView = null;
            rptPostVat.TabIndex = 20;
            rptPostVat.ToolTipController = null;
            rptPostVat.WrapCellPointer = true;
            // 
            // layoutControlGroup3
            // 
            layoutControlGroup3.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.True;
            layoutControlGroup3.GroupBordersVisible = false;
            layoutControlGroup3.Items.AddRange(new DevExpress.XtraLayout.BaseLayoutItem[] { Root1 });
            layoutControlGroup3.Name = "Root";
            layoutControlGroup3.Size = new System.Drawing.Size(1082, 773);
            layoutControlGroup3.TextVisible = false;
            // 
            // Root1
            // 
            Root1.CustomizationFormText = "Root";
            Root1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.True;
            Root1.GroupBordersVisible = false;
            Root1.Items.AddRange(new DevExpress.XtraLayout.BaseLayoutItem[] { layoutControlGroup6, layoutControlItem24 });
            Root1.Location = new System.Drawing.Point(0, 0);
            Root1.Name = "Root1";
            Root1.Size = new System.Drawing.Size(1062, 753);
            Root1.Spacing = new DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0);
            Root1.Text = "Root";
            Root1.TextVisible = false;
            // 
            // layoutControlGroup6
            // 
            layoutControlGroup6.CustomizationFormText = "lcGroupParams";
            layoutControlGroup6.Items.AddRange(new DevExpress.XtraLayout.BaseLayoutItem[] { layoutControlGroup7, layoutControlGroup8 });
            layoutControlGroup6.Location = new System.Drawing.Point(0, 0);
            layoutControlGroup6.Name = "layoutControlGroup6";
            layoutControlGroup6.Size = new System.Drawing.Size(1042, 205);
            layoutControlGroup6.Text = "lcGroupParams";
            layoutControlGroup6.TextVisible = false;
            // 
            // layoutControlGroup7
            // 
            layoutControlGroup7.CustomizationFormText = "lcGroupInput";
            layoutControlGroup7.Items.AddRange(new DevExpress.XtraLayout.BaseLayoutItem[] { simpleLabelItem3, simpleLabelItem4, layoutControlItem13, layoutControlItem14, simpleLabelItem5, simpleLabelItem6, emptySpaceItem2, simpleLabelItem7, layoutControlItem15, layoutControlItem16, emptySpaceItem12, emptySpaceItem13, emptySpaceItem14, emptySpaceItem15, layoutControlItem17, emptySpaceItem16, emptySpaceItem17 });
            layoutControlGroup7.Location = new System.Drawing.Point(504, 0);
            layoutControlGroup7.Name = "layoutControlGroup7";
            layoutControlGroup7.Size = new System.Drawing.Size(514, 181);
            layoutControlGroup7.Text = "Input";
            // 
            // simpleLabelItem3
            // 
            simpleLabelItem3.AllowHotTrack = false;
            simpleLabelItem3.AppearanceItemCaption.Font = new System.Drawing.Font("Arial", 9F, System.Drawing.FontStyle.Bold);
            simpleLabelItem3.AppearanceItemCaption.Options.UseFont = true;
            simpleLabelItem3.AppearanceItemCaption.Options.UseTextOptions = true;
            simpleLabelItem3.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center;
            simpleLabelItem3.CustomizationFormText = "VAT";
            simpleLabelItem3.Location = new System.Drawing.Point(154, 0);
            simpleLabelItem3.MaxSize = new System.Drawing.Size(156, 19);
            simpleLabelItem3.MinSize = new System.Drawing.Size(156, 19);
            simpleLabelItem3.Name = "simpleLabelItem3";
            simpleLabelItem3.Size = new System.Drawing.Size(156, 19);
            simpleLabelItem3.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom;
            simpleLabelItem3.Text = "VAT";
            simpleLabelItem3.TextSize = new System.Drawing.Size(131, 15);
            // 
            // simpleLabelItem4
            // 
            simpleLabelItem4.AllowHotTrack = false;
            simpleLabelItem4.AppearanceItemCaption.Font = new System.Drawing.Font("Arial", 9F, System.Drawing.FontStyle.Bold);
            simpleLabelItem4.AppearanceItemCaption.Options.UseFont = true;
            simpleLabelItem4.AppearanceItemCaption.Options.UseTextOptions = true;
            simpleLabelItem4.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center;
            simpleLabelItem4.CustomizationFormText = "Turnover";
            simpleLabelItem4.Location = new System.Drawing.Point(326, 0);
            simpleLabelItem4.MaxSize = new System.Drawing.Size(154, 19);
            simpleLabelItem4.MinSize = new System.Drawing.Size(154, 19);
            simpleLabelItem4.Name = "simpleLabelItem4";
            simpleLabelItem4.Size = new System.Drawing.Size(154, 19);
            simpleLabelItem4.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom;
            simpleLabelItem4.Text = "Turnover";
            simpleLabelItem4.TextSize = new System.Drawing.Size(131, 15);
            // 
            // layoutControlItem13
            // 
            layoutControlItem13.Control = dmsTextBox14;
            layoutControlItem13.CustomizationFormText = "layoutControlItem1";
            layoutControlItem13.Location = new System.Drawing.Point(154, 49);
            layoutControlItem13.MaxSize = new System.Drawing.Size(156, 30);
            layoutControlItem13.MinSize = new System.Drawing.Size(156, 30);
            layoutControlItem13.Name = "layoutControlItem13";
            layoutControlItem13.Size = new System.Drawing.Size(156, 30);
            layoutControlItem13.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom;
            layoutControlItem13.Spacing = new DevExpress.XtraLayout.Utils.Padding(0, 0, 2, 2);
            layoutControlItem13.Text = "layoutControlItem1";
            layoutControlItem13.TextSize = new System.Drawing.Size(0, 0);
            layoutControlItem13.TextVisible = false;
            // 
            // layoutControlItem14
            // 
            layoutControlItem14.Control = dmsTextBox13;
            layoutControlItem14.CustomizationFormText = "layoutControlItem3";
            layoutControlItem14.Location = new System.Drawing.Point(326, 19);
            layoutControlItem14.MaxSize = new System.Drawing.Size(154, 30);
            layoutControlItem14.MinSize = new System.Drawing.Size(154, 30);
            layoutControlItem14.Name = "layoutControlItem14";
            layoutControlItem14.Size = new System.Drawing.Size(154, 30);
            layoutControlItem14.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom;
            layoutControlItem14.Spacing = new DevExpress.XtraLayout.Utils.Padding(0, 0, 2, 2);
            layoutControlItem14.Text = "layoutControlItem3";
            layoutControlItem14.TextSize = new System.Drawing.Size(0, 0);
            layoutControlItem14.TextVisible = false;
            // 
            // simpleLabelItem5
            // 
            simpleLabelItem5.AllowHotTrack = false;
            simpleLabelItem5.CustomizationFormText = "EC Output VAT Acquisitions";
            simpleLabelItem5.Location = new System.Drawing.Point(0, 49);
            simpleLabelItem5.MaxSize = new System.Drawing.Size(154, 30);
            simpleLabelItem5.MinSize = new System.Drawing.Size(154, 30);
            simpleLabelItem5.Name = "simpleLabelItem5";
            simpleLabelItem5.Size = new System.Drawing.Size(154, 30);
            simpleLabelItem5.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom;
            simpleLabelItem5.Text = "EC Input VAT Acquisitions";
            simpleLabelItem5.TextSize = new System.Drawing.Size(131, 13);
            // 
            // simpleLabelItem6
            // 
            simpleLabelItem6.AllowHotTrack = false;
            simpleLabelItem6.CustomizationFormText = "Output";
            simpleLabelItem6.Location = new System.Drawing.Point(0, 19);
            simpleLabelItem6.MaxSize = new System.Drawing.Size(154, 30);
            simpleLabelItem6.MinSize = new System.Drawing.Size(154, 30);
            simpleLabelItem6.Name = "simpleLabelItem6";
            simpleLabelItem6.Size = new System.Drawing.Size(154, 30);
            simpleLabelItem6.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom;
            simpleLabelItem6.Text = "Input VAT";
            simpleLabelItem6.TextSize = new System.Drawing.Size(131, 13);
            // 
            // emptySpaceItem2
            // 
            emptySpaceItem2.AllowHotTrack = false;
            emptySpaceItem2.CustomizationFormText = "emptySpaceItem4";
            emptySpaceItem2.Location = new System.Drawing.Point(0, 0);
            emptySpaceItem2.MaxSize = new System.Drawing.Size(154, 19);
            emptySpaceItem2.MinSize = new System.Drawing.Size(154, 19);
            emptySpaceItem2.Name = "emptySpaceItem2";
            emptySpaceItem2.Size = new System.Drawing.Size(154, 19);
            emptySpaceItem2.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom;
            emptySpaceItem2.Text = "emptySpaceItem4";
            emptySpaceItem2.TextSize = new System.Drawing.Size(0, 0);
            // 
            // simpleLabelItem7
            // 
            simpleLabelItem7.AllowHotTrack = false;
            simpleLabelItem7.AppearanceItemCaption.Font = new System.Drawing.Font("Arial", 9F, System.Drawing.FontStyle.Bold);
            simpleLabelItem7.AppearanceItemCaption.Options.UseFont = true;
            simpleLabelItem7.CustomizationFormText = "Total Output";
            simpleLabelItem7.Location = new System.Drawing.Point(0, 109);
            simpleLabelItem7.MaxSize = new System.Drawing.Size(154, 30);
            simpleLabelItem7.MinSize = new System.Drawing.Size(154, 30);
            simpleLabelItem7.Name = "simpleLabelItem7";
            simpleLabelItem7.Size = new System.Drawing.Size(154, 30);
            simpleLabelItem7.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom;
            simpleLabelItem7.Text = "Total Input";
            simpleLabelItem7.TextSize = new System.Drawing.Size(131, 15);
            // 
            // layoutControlItem15
            // 
            layoutControlItem15.Control = dmsTextBox18;
            layoutControlItem15.CustomizationFormText = "layoutControlItem5";
            layoutControlItem15.Location = new System.Drawing.Point(154, 19);
            layoutControlItem15.MaxSize = new System.Drawing.Size(156, 30);
            layoutControlItem15.MinSize = new System.Drawing.Size(156, 30);
            layoutControlItem15.Name = "layoutControlItem15";
            layoutControlItem15.Size = new System.Drawing.Size(156, 30);
            layoutControlItem15.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom;
            layoutControlItem15.Spacing = new DevExpress.XtraLayout.Utils.Padding(0, 0, 2, 2);
            layoutControlItem15.Text = "layoutControlItem5";
            layoutControlItem15.TextSize = new System.Drawing.Size(0, 0);
            layoutControlItem15.TextVisible = false;
            // 
            // layoutControlItem16
            // 
            layoutControlItem16.Control = dmsTextBox16;
            layoutControlItem16.CustomizationFormText = "layoutControlItem6";
            layoutControlItem16.Location = new System.Drawing.Point(154, 109);
            layoutControlItem16.MaxSize = new System.Drawing.Size(156, 30);
            layoutControlItem16.MinSize = new System.Drawing.Size(156, 30);
            layoutControlItem16.Name = "layoutControlItem16";
            layoutControlItem16.Size = new System.Drawing.Size(156, 30);
            layoutControlItem16.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom;
            layoutControlItem16.Spacing = new DevExpress.XtraLayout.Utils.Padding(0, 0, 2, 2);
            layoutControlItem16.Text = "layoutControlItem6";
            layoutControlItem16.TextSize = new System.Drawing.Size(0, 0);
            layoutControlItem16.TextVisible = false;
            // 
            // emptySpaceItem12
            // 
            emptySpaceItem12.AllowHotTrack = false;
            emptySpaceItem12.CustomizationFormText = "emptySpaceItem1";
            emptySpaceItem12.Location = new System.Drawing.Point(310, 0);
            emptySpaceItem12.MaxSize = new System.Drawing.Size(16, 139);
            emptySpaceItem12.MinSize = new System.Drawing.Size(16, 139);
            emptySpaceItem12.Name = "emptySpaceItem12";
            emptySpaceItem12.Size = new System.Drawing.Size(16, 139);
            emptySpaceItem12.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom;
            emptySpaceItem12.Text = "emptySpaceItem1";
            emptySpaceItem12.TextSize = new System.Drawing.Size(0, 0);
            // 
            // emptySpaceItem13
            // 
            emptySpaceItem13.AllowHotTrack = false;
            emptySpaceItem13.CustomizationFormText = "emptySpaceItem3";
            emptySpaceItem13.Location = new System.Drawing.Point(326, 49);
            emptySpaceItem13.MaxSize = new System.Drawing.Size(154, 30);
            emptySpaceItem13.MinSize = new System.Drawing.Size(154, 30);
            emptySpaceItem13.Name = "emptySpaceItem13";
            emptySpaceItem13.Size = new System.Drawing.Size(154, 30);
            emptySpaceItem13.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom;
            emptySpaceItem13.Text = "emptySpaceItem3";
            emptySpaceItem13.TextSize = new System.Drawing.Size(0, 0);
            // 
            // emptySpaceItem14
            // 
            emptySpaceItem14.AllowHotTrack = false;
            emptySpaceItem14.CustomizationFormText = "emptySpaceItem8";
            emptySpaceItem14.Location = new System.Drawing.Point(326, 79);
            emptySpaceItem14.MaxSize = new System.Drawing.Size(154, 30);
            emptySpaceItem14.MinSize = new System.Drawing.Size(154, 30);
            emptySpaceItem14.Name = "emptySpaceItem14";
            emptySpaceItem14.Size = new System.Drawing.Size(154, 30);
            emptySpaceItem14.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom;
            emptySpaceItem14.Text = "emptySpaceItem8";
            emptySpaceItem14.TextSize = new System.Drawing.Size(0, 0);
            // 
            // emptySpaceItem15
            // 
            emptySpaceItem15.AllowHotTrack = false;
            emptySpaceItem15.CustomizationFormText = "emptySpaceItem9";
            emptySpaceItem15.Location = new System.Drawing.Point(154, 79);
            emptySpaceItem15.MaxSize = new System.Drawing.Size(156, 30);
            emptySpaceItem15.MinSize = new System.Drawing.Size(156, 30);
            emptySpaceItem15.Name = "emptySpaceItem15";
            emptySpaceItem15.Size = new System.Drawing.Size(156, 30);
            emptySpaceItem15.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom;
            emptySpaceItem15.Text = "emptySpaceItem9";
            emptySpaceItem15.TextSize = new System.Drawing.Size(0, 0);
            // 
            // layoutControlItem17
            // 
            layoutControlItem17.Control = dmsTextBox20;
            layoutControlItem17.CustomizationFormText = "layoutControlItem9";
            layoutControlItem17.Location = new System.Drawing.Point(326, 109);
            layoutControlItem17.MaxSize = new System.Drawing.Size(154, 30);
            layoutControlItem17.MinSize = new System.Drawing.Size(154, 30);
            layoutControlItem17.Name = "layoutControlItem17";
            layoutControlItem17.Size = new System.Drawing.Size(154, 30);
            layoutControlItem17.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom;
            layoutControlItem17.Spacing = new DevExpress.XtraLayout.Utils.Padding(0, 0, 2, 2);
            layoutControlItem17.Text = "layoutControlItem9";
            layoutControlItem17.TextSize = new System.Drawing.Size(0, 0);
            layoutControlItem17.TextVisible = false;
            // 
            // emptySpaceItem16
            // 
            emptySpaceItem16.AllowHotTrack = false;
            emptySpaceItem16.CustomizationFormText = "emptySpaceItem10";
            emptySpaceItem16.Location = new System.Drawing.Point(0, 79);
            emptySpaceItem16.MaxSize = new System.Drawing.Size(154, 30);
            emptySpaceItem16.MinSize = new System.Drawing.Size(154, 30);
            emptySpaceItem16.Name = "emptySpaceItem16";
            emptySpaceItem16.Size = new System.Drawing.Size(154, 30);
            emptySpaceItem16.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom;
            emptySpaceItem16.Text = "emptySpaceItem10";
            emptySpaceItem16.TextSize = new System.Drawing.Size(0, 0);
            // 
            // emptySpaceItem17
            // 
            emptySpaceItem17.AllowHotTrack = false;
            emptySpaceItem17.CustomizationFormText = "emptySpaceItem11";
            emptySpaceItem17.Location = new System.Drawing.Point(480, 0);
            emptySpaceItem17.MaxSize = new System.Drawing.Size(10, 139);
            emptySpaceItem17.MinSize = new System.Drawing.Size(10, 139);
            emptySpaceItem17.Name = "emptySpaceItem17";
            emptySpaceItem17.Size = new System.Drawing.Size(10, 139);
            emptySpaceItem17.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom;
            emptySpaceItem17.Text = "emptySpaceItem11";
            emptySpaceItem17.TextSize = new System.Drawing.Size(0, 0);
            // 
            // layoutControlGroup8
            // 
            layoutControlGroup8.CustomizationFormText = "Output";
            layoutControlGroup8.Items.AddRange(new DevExpress.XtraLayout.BaseLayoutItem[] { simpleLabelItem8, simpleLabelItem9, layoutControlItem18, layoutControlItem19, simpleLabelItem10, simpleLabelItem11, emptySpaceItem18, simpleLabelItem12, layoutControlItem20, simpleLabelItem13, layoutControlItem21, layoutControlItem22, layoutControlItem23, emptySpaceItem19, emptySpaceItem20 });
            layoutControlGroup8.Location = new System.Drawing.Point(0, 0);
            layoutControlGroup8.Name = "layoutControlGroup8";
            layoutControlGroup8.Size = new System.Drawing.Size(504, 181);
            layoutControlGroup8.Text = "Output";
            // 
            // simpleLabelItem8
            // 
            simpleLabelItem8.AllowHotTrack = false;
            simpleLabelItem8.AppearanceItemCaption.Font = new System.Drawing.Font("Arial", 9F, System.Drawing.FontStyle.Bold);
            simpleLabelItem8.AppearanceItemCaption.Options.UseFont = true;
            simpleLabelItem8.AppearanceItemCaption.Options.UseTextOptions = true;
            simpleLabelItem8.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center;
            simpleLabelItem8.CustomizationFormText = "VAT";
            simpleLabelItem8.Location = new System.Drawing.Point(154, 0);
            simpleLabelItem8.MaxSize = new System.Drawing.Size(156, 19);
            simpleLabelItem8.MinSize = new System.Drawing.Size(156, 19);
            simpleLabelItem8.Name = "simpleLabelItem8";
            simpleLabelItem8.Size = new System.Drawing.Size(156, 19);
            simpleLabelItem8.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom;
            simpleLabelItem8.Text = "VAT";
            simpleLabelItem8.TextSize = new System.Drawing.Size(131, 15);
            // 
            // simpleLabelItem9
            // 
            simpleLabelItem9.AllowHotTrack = false;
            simpleLabelItem9.AppearanceItemCaption.Font = new System.Drawing.Font("Arial", 9F, System.Drawing.FontStyle.Bold);
            simpleLabelItem9.AppearanceItemCaption.Options.UseFont = true;
            simpleLabelItem9.AppearanceItemCaption.Options.UseTextOptions = true;
            simpleLabelItem9.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center;
            simpleLabelItem9.CustomizationFormText = "Turnover";
            simpleLabelItem9.Location = new System.Drawing.Point(326, 0);
            simpleLabelItem9.MaxSize = new System.Drawing.Size(154, 19);
            simpleLabelItem9.MinSize = new System.Drawing.Size(154, 19);
            simpleLabelItem9.Name = "simpleLabelItem9";
            simpleLabelItem9.Size = new System.Drawing.Size(154, 19);
            simpleLabelItem9.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom;
            simpleLabelItem9.Text = "Turnover";
            simpleLabelItem9.TextSize = new System.Drawing.Size(131, 15);
            // 
            // layoutControlItem18
            // 
            layoutControlItem18.Control = dmsTextBox10;
            layoutControlItem18.CustomizationFormText = "layoutControlItem1";
            layoutControlItem18.Location = new System.Drawing.Point(154, 49);
            layoutControlItem18.Name = "layoutControlItem18";
            layoutControlItem18.Size = new System.Drawing.Size(156, 30);
            layoutControlItem18.Spacing = new DevExpress.XtraLayout.Utils.Padding(0, 0, 2, 2);
            layoutControlItem18.Text = "layoutControlItem1";
            layoutControlItem18.TextSize = new System.Drawing.Size(0, 0);
            layoutControlItem18.TextVisible = false;
            // 
            // layoutControlItem19
            // 
            layoutControlItem19.Control = dmsTextBox22;
            layoutControlItem19.CustomizationFormText = "layoutControlItem3";
            layoutControlItem19.Location = new System.Drawing.Point(326, 19);
            layoutControlItem19.MaxSize = new System.Drawing.Size(154, 30);
            layoutControlItem19.MinSize = new System.Drawing.Size(154, 30);
            layoutControlItem19.Name = "layoutControlItem19";
            layoutControlItem19.Size = new System.Drawing.Size(154, 30);
            layoutControlItem19.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom;
            layoutControlItem19.Spacing = new DevExpress.XtraLayout.Utils.Padding(0, 0, 2, 2);
            layoutControlItem19.Text = "layoutControlItem3";
            layoutControlItem19.TextSize = new System.Drawing.Size(0, 0);
            layoutControlItem19.TextVisible = false;
            // 
            // simpleLabelItem10
            // 
            simpleLabelItem10.AllowHotTrack = false;
            simpleLabelItem10.CustomizationFormText = "EC Output VAT Acquisitions";
            simpleLabelItem10.Location = new System.Drawing.Point(0, 49);
            simpleLabelItem10.MaxSize = new System.Drawing.Size(154, 30);
            simpleLabelItem10.MinSize = new System.Drawing.Size(154, 30);
            simpleLabelItem10.Name = "simpleLabelItem10";
            simpleLabelItem10.Size = new System.Drawing.Size(154, 30);
            simpleLabelItem10.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom;
            simpleLabelItem10.Text = "EC Output VAT Acquisitions";
            simpleLabelItem10.TextSize = new System.Drawing.Size(131, 13);
            // 
            // simpleLabelItem11
            // 
            simpleLabelItem11.AllowHotTrack = false;
            simpleLabelItem11.CustomizationFormText = "Output";
            simpleLabelItem11.Location = new System.Drawing.Point(0, 19);
            simpleLabelItem11.MaxSize = new System.Drawing.Size(154, 30);
            simpleLabelItem11.MinSize = new System.Drawing.Size(154, 30);
            simpleLabelItem11.Name = "simpleLabelItem11";
            simpleLabelItem11.Size = new System.Drawing.Size(154, 30);
            simpleLabelItem11.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom;
            simpleLabelItem11.Text = "Output";
            simpleLabelItem11.TextSize = new System.Drawing.Size(131, 13);
            // 
            // emptySpaceItem18
            // 
            emptySpaceItem18.AllowHotTrack = false;
            emptySpaceItem18.CustomizationFormText = "emptySpaceItem4";
            emptySpaceItem18.Location = new System.Drawing.Point(0, 0);
            emptySpaceItem18.MaxSize = new System.Drawing.Size(154, 19);
            emptySpaceItem18.MinSize = new System.Drawing.Size(154, 19);
            emptySpaceItem18.Name = "emptySpaceItem18";
            emptySpaceItem18.Size = new System.Drawing.Size(154, 19);
            emptySpaceItem18.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom;
            emptySpaceItem18.Text = "emptySpaceItem4";
            emptySpaceItem18.TextSize = new System.Drawing.Size(0, 0);
            // 
            // simpleLabelItem12
            // 
            simpleLabelItem12.AllowHotTrack = false;
            simpleLabelItem12.CustomizationFormText = "Margin VAT";
            simpleLabelItem12.Location = new System.Drawing.Point(0, 79);
            simpleLabelItem12.MaxSize = new System.Drawing.Size(310, 30);
            simpleLabelItem12.MinSize = new System.Drawing.Size(310, 30);
            simpleLabelItem12.Name = "simpleLabelItem12";
            simpleLabelItem12.Size = new System.Drawing.Size(310, 30);
            simpleLabelItem12.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom;
            simpleLabelItem12.Text = "Margin VAT";
            simpleLabelItem12.TextSize = new System.Drawing.Size(131, 13);
            // 
            // layoutControlItem20
            // 
            layoutControlItem20.Control = dmsTextBox19;
            layoutControlItem20.CustomizationFormText = "layoutControlItem4";
            layoutControlItem20.Location = new System.Drawing.Point(326, 79);
            layoutControlItem20.MaxSize = new System.Drawing.Size(154, 30);
            layoutControlItem20.MinSize = new System.Drawing.Size(154, 30);
            layoutControlItem20.Name = "layoutControlItem20";
            layoutControlItem20.Size = new System.Drawing.Size(154, 30);
            layoutControlItem20.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom;
            layoutControlItem20.Spacing = new DevExpress.XtraLayout.Utils.Padding(0, 0, 2, 2);
            layoutControlItem20.Text = "layoutControlItem4";
            layoutControlItem20.TextSize = new System.Drawing.Size(0, 0);
            layoutControlItem20.TextVisible = false;
            // 
            // simpleLabelItem13
            // 
            simpleLabelItem13.AllowHotTrack = false;
            simpleLabelItem13.CustomizationFormText = "Total Output";
            simpleLabelItem13.Location = new System.Drawing.Point(0, 109);
            simpleLabelItem13.MaxSize = new System.Drawing.Size(154, 30);
            simpleLabelItem13.MinSize = new System.Drawing.Size(154, 30);
            simpleLabelItem13.Name = "simpleLabelItem13";
            simpleLabelItem13.Size = new System.Drawing.Size(154, 30);
            simpleLabelItem13.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom;
            simpleLabelItem13.Text = "Total Output";
            simpleLabelItem13.TextSize = new System.Drawing.Size(131, 13);
            // 
            // layoutControlItem21
            // 
            layoutControlItem21.Control = dmsTextBox21;
            layoutControlItem21.CustomizationFormText = "layoutControlItem5";
            layoutControlItem21.Location = new System.Drawing.Point(154, 19);
            layoutControlItem21.Name = "layoutControlItem21";
            layoutControlItem21.Size = new System.Drawing.Size(156, 30);
            layoutControlItem21.Spacing = new DevExpress.XtraLayout.Utils.Padding(0, 0, 2, 2);
            layoutControlItem21.Text = "layoutControlItem5";
            layoutControlItem21.TextSize = new System.Drawing.Size(0, 0);
            layoutControlItem21.TextVisible = false;
            // 
            // layoutControlItem22
            // 
            layoutControlItem22.Control = dmsTextBox17;
            layoutControlItem22.CustomizationFormText = "layoutControlItem2";
            layoutControlItem22.Location = new System.Drawing.Point(326, 109);
            layoutControlItem22.MaxSize = new System.Drawing.Size(154, 30);
            layoutControlItem22.MinSize = new System.Drawing.Size(154, 30);
            layoutControlItem22.Name = "layoutControlItem22";
            layoutControlItem22.Size = new System.Drawing.Size(154, 30);
            layoutControlItem22.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom;
            layoutControlItem22.Spacing = new DevExpress.XtraLayout.Utils.Padding(0, 0, 2, 2);
            layoutControlItem22.Text = "layoutControlItem2";
            layoutControlItem22.TextSize = new System.Drawing.Size(0, 0);
            layoutControlItem22.TextVisible = false;
            // 
            // layoutControlItem23
            // 
            layoutControlItem23.Control = dmsTextBox15;
            layoutControlItem23.CustomizationFormText = "layoutControlItem6";
            layoutControlItem23.Location = new System.Drawing.Point(154, 109);
            layoutControlItem23.MaxSize = new System.Drawing.Size(156, 30);
            layoutControlItem23.MinSize = new System.Drawing.Size(156, 30);
            layoutControlItem23.Name = "layoutControlItem23";
            layoutControlItem23.Size = new System.Drawing.Size(156, 30);
            layoutControlItem23.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom;
            layoutControlItem23.Spacing = new DevExpress.XtraLayout.Utils.Padding(0, 0, 2, 2);
            layoutControlItem23.Text = "layoutControlItem6";
            layoutControlItem23.TextSize = new System.Drawing.Size(0, 0);
            layoutControlItem23.TextVisible = false;
            // 
            // emptySpaceItem19
            // 
            emptySpaceItem19.AllowHotTrack = false;
            emptySpaceItem19.CustomizationFormText = "emptySpaceItem1";
            emptySpaceItem19.Location = new System.Drawing.Point(310, 0);
            emptySpaceItem19.MaxSize = new System.Drawing.Size(16, 139);
            emptySpaceItem19.MinSize = new System.Drawing.Size(16, 139);
            emptySpaceItem19.Name = "emptySpaceItem19";
            emptySpaceItem19.Size = new System.Drawing.Size(16, 139);
            emptySpaceItem19.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom;
            emptySpaceItem19.Text = "emptySpaceItem1";
            emptySpaceItem19.TextSize = new System.Drawing.Size(0, 0);
            // 
            // emptySpaceItem20
            // 
            emptySpaceItem20.AllowHotTrack = false;
            emptySpaceItem20.CustomizationFormText = "emptySpaceItem3";
            emptySpaceItem20.Location = new System.Drawing.Point(326, 49);
            emptySpaceItem20.MaxSize = new System.Drawing.Size(154, 30);
            emptySpaceItem20.MinSize = new System.Drawing.Size(154, 30);
            emptySpaceItem20.Name = "emptySpaceItem20";
            emptySpaceItem20.Size = new System.Drawing.Size(154, 30);
            emptySpaceItem20.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom;
            emptySpaceItem20.Text = "emptySpaceItem3";
            emptySpaceItem20.TextSize = new System.Drawing.Size(0, 0);
            // 
            // layoutControlItem24
            // 
            layoutControlItem24.Control = rptPostVat;
            layoutControlItem24.CustomizationFormText = "layoutControlItem11";
            layoutControlItem24.Location = new System.Drawing.Point(0, 205);
            layoutControlItem24.Name = "layoutControlItem24";
            layoutControlItem24.Size = new System.Drawing.Size(1042, 528);
            layoutControlItem24.Text = "layoutControlItem11";
            layoutControlItem24.TextSize = new System.Drawing.Size(0, 0);
            layoutControlItem24.TextVisible = false;
            // 
            // xtraTabPageEcSalesReport
            // 
            xtraTabPageEcSalesReport.Controls.Add(rptEcSales);
            xtraTabPageEcSalesReport.Name = "xtraTabPageEcSalesReport";
            xtraTabPageEcSalesReport.Size = new System.Drawing.Size(1054, 773);
            xtraTabPageEcSalesReport.Text = "EC Sales Report";
            // 
            // rptEcSales
            // 
            rptEcSales.AllowColumnMove = true;
            rptEcSales.AllowSort = true;
            rptEcSales.AllowUpdate = false;
            rptEcSales.AllowUpdateOnBlur = false;
            rptEcSales.AlternatingRows = false;
            rptEcSales.AutoFilter = true;
            rptEcSales.CaptionHeight = 17;
            rptEcSales.CollapseColor = System.Drawing.Color.Black;
            rptEcSales.Cursor = System.Windows.Forms.Cursors.Default;
            rptEcSales.DataMember = "";
            rptEcSales.DataSource = null;
            rptEcSales.DataView = null;
            dmsDmsData4.NoEvents = false;
            dmsDmsData4.OperatingSilent = false;
            dmsDmsData4.SessionId = "";
            rptEcSales.DmsDataControl = dmsDmsData4;
            rptEcSales.Dock = System.Windows.Forms.DockStyle.Fill;
            rptEcSales.ExpandColor = System.Drawing.Color.Black;
            rptEcSales.FetchRowStyles = true;
            rptEcSales.FilterBar = false;
            rptEcSales.GroupBar = true;
            rptEcSales.GroupByCaption = "Drag a column header here to group by that column";
            rptEcSales.GroupSummary = DorleVo.DmsReport.GroupFooterMode.FullSummary;
            rptEcSales.Heading = "Report";
            rptEcSales.Location = new System.Drawing.Point(0, 0);
            rptEcSales.MainViewStyle = DorleVo.DmsReport.ViewStyles.Grid;
            rptEcSales.MarqueeStyle = null;
            rptEcSales.MultiSelect = false;
            rptEcSales.Name = "rptEcSales";
            rptEcSales.ReportFont = new System.Drawing.Font("Tahoma", 8.25F);
            rptEcSales.ScrollTrack = false;
            rptEcSales.ShowSelectedCell = true;
            rptEcSales.Size = new System.Drawing.Size(1054, 773);
            rptEcSales.SourceDataView = null;
            rptEcSales.TabIndex = 4;
            rptEcSales.ToolTipController = null;
            rptEcSales.WrapCellPointer = true;
            // 
            // xtraTabPageJournalsNotOnReport
            // 
            xtraTabPageJournalsNotOnReport.Controls.Add(rptJournals);
            xtraTabPageJournalsNotOnReport.Name = "xtraTabPageJournalsNotOnReport";
            xtraTabPageJournalsNotOnReport.Size = new System.Drawing.Size(1054, 773);
            xtraTabPageJournalsNotOnReport.Text = "Journals Not On Report";
            // 
            // rptJournals
            // 
            rptJournals.AllowColumnMove = true;
            rptJournals.AllowSort = true;
            rptJournals.AllowUpdate = false;
            rptJournals.AllowUpdateOnBlur = false;
            rptJournals.AlternatingRows = false;
            rptJournals.AutoFilter = true;
            rptJournals.CaptionHeight = 17;
            rptJournals.CollapseColor = System.Drawing.Color.Black;
            rptJournals.Cursor = System.Windows.Forms.Cursors.Default;
            rptJournals.DataMember = "";
            rptJournals.DataSource = null;
            rptJournals.DataView = null;
            dmsDmsData5.NoEvents = false;
            dmsDmsData5.OperatingSilent = false;
            dmsDmsData5.SessionId = "";
            rptJournals.DmsDataControl = dmsDmsData5;
            rptJournals.Dock = System.Windows.Forms.DockStyle.Fill;
            rptJournals.ExpandColor = System.Drawing.Color.Black;
            rptJournals.FetchRowStyles = true;
            rptJournals.FilterBar = false;
            rptJournals.GroupBar = true;
            rptJournals.GroupByCaption = "Drag a column header here to group by that column";
            rptJournals.GroupSummary = DorleVo.DmsReport.GroupFooterMode.FullSummary;
            rptJournals.Heading = "Report";
            rptJournals.Location = new System.Drawing.Point(0, 0);
            rptJournals.MainViewStyle = DorleVo.DmsReport.ViewStyles.Grid;
            rptJournals.MarqueeStyle = null;
            rptJournals.MultiSelect = false;
            rptJournals.Name = "rptJournals";
            rptJournals.ReportFont = new System.Drawing.Font("Tahoma", 8.25F);
            rptJournals.ScrollTrack = false;
            rptJournals.ShowSelectedCell = true;
            rptJournals.Size = new System.Drawing.Size(1054, 773);
            rptJournals.SourceDataView = null;
            rptJournals.TabIndex = 3;
            rptJournals.ToolTipController = null;
            rptJournals.WrapCellPointer = true;
            // 
            // layoutControlGroup1
            // 
            layoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.True;
            layoutControlGroup1.GroupBordersVisible = false;
            layoutControlGroup1.Items.AddRange(new DevExpress.XtraLayout.BaseLayoutItem[] { lciTabsContainer });
            layoutControlGroup1.Name = "Root";
            layoutControlGroup1.Size = new System.Drawing.Size(1084, 825);
            layoutControlGroup1.TextVisible = false;
            // 
            // lciTabsContainer
            // 
            lciTabsContainer.Control = xtraTabControlFullReports;
            lciTabsContainer.Location = new System.Drawing.Point(0, 0);
            lciTabsContainer.Name = "lciTabsContainer";
            lciTabsContainer.Size = new System.Drawing.Size(1064, 805);
            lciTabsContainer.TextSize = new System.Drawing.Size(0, 0);
            lciTabsContainer.TextVisible = false;
            // 
            // mvvmContext1
            // 
            mvvmContext1.ContainerControl = this;
            // 
            // OldViewFullVatReportsView
            // 
            AutoScaleDimensions = new System.Drawing.SizeF(6F, 13F);
            AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            Controls.Add(layoutControl1);
            Name = "OldViewFullVatReportsView";
            Size = new System.Drawing.Size(1084, 825);
            Load += ViewFullVatReportsView_Load;
            ((System.ComponentModel.ISupportInitialize)layoutControl1).EndInit();
            layoutControl1.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)xtraTabControlFullReports).EndInit();
            xtraTabControlFullReports.ResumeLayout(false);
            xtraTabPageFullReport.ResumeLayout(false);
            xtraTabPageBackdatedEntries.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)layoutControl2).EndInit();
            layoutControl2.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)layoutControlGroup2).EndInit();
            ((System.ComponentModel.ISupportInitialize)lcGroupParams).EndInit();
            ((System.ComponentModel.ISupportInitialize)layoutControlGroup4).EndInit();
            ((System.ComponentModel.ISupportInitialize)lblOutputVat1).EndInit();
            ((System.ComponentModel.ISupportInitialize)lblTurnOver1).EndInit();
            ((System.ComponentModel.ISupportInitialize)layoutControlItem7).EndInit();
            ((System.ComponentModel.ISupportInitialize)layoutControlItem8).EndInit();
            ((System.ComponentModel.ISupportInitialize)lblEcOutputAq1).EndInit();
            ((System.ComponentModel.ISupportInitialize)lblOutput1).EndInit();
            ((System.ComponentModel.ISupportInitialize)emptySpaceItem5).EndInit();
            ((System.ComponentModel.ISupportInitialize)simpleLabelItem1).EndInit();
            ((System.ComponentModel.ISupportInitialize)layoutControlItem10).EndInit();
            ((System.ComponentModel.ISupportInitialize)layoutControlItem12).EndInit();
            ((System.ComponentModel.ISupportInitialize)emptySpaceItem6).EndInit();
            ((System.ComponentModel.ISupportInitialize)emptySpaceItem7).EndInit();
            ((System.ComponentModel.ISupportInitialize)emptySpaceItem8).EndInit();
            ((System.ComponentModel.ISupportInitialize)emptySpaceItem9).EndInit();
            ((System.ComponentModel.ISupportInitialize)layoutControlItem9).EndInit();
            ((System.ComponentModel.ISupportInitialize)emptySpaceItem10).EndInit();
            ((System.ComponentModel.ISupportInitialize)emptySpaceItem11).EndInit();
            ((System.ComponentModel.ISupportInitialize)lcGroupOutput).EndInit();
            ((System.ComponentModel.ISupportInitialize)lblOutputVat).EndInit();
            ((System.ComponentModel.ISupportInitialize)lblTurnOver).EndInit();
            ((System.ComponentModel.ISupportInitialize)layoutControlItem1).EndInit();
            ((System.ComponentModel.ISupportInitialize)layoutControlItem3).EndInit();
            ((System.ComponentModel.ISupportInitialize)lblEcOutputAq).EndInit();
            ((System.ComponentModel.ISupportInitialize)lblOutput).EndInit();
            ((System.ComponentModel.ISupportInitialize)emptySpaceItem4).EndInit();
            ((System.ComponentModel.ISupportInitialize)lblOutputMarginVat).EndInit();
            ((System.ComponentModel.ISupportInitialize)layoutControlItem4).EndInit();
            ((System.ComponentModel.ISupportInitialize)simpleLabelItem2).EndInit();
            ((System.ComponentModel.ISupportInitialize)layoutControlItem5).EndInit();
            ((System.ComponentModel.ISupportInitialize)layoutControlItem2).EndInit();
            ((System.ComponentModel.ISupportInitialize)layoutControlItem6).EndInit();
            ((System.ComponentModel.ISupportInitialize)emptySpaceItem1).EndInit();
            ((System.ComponentModel.ISupportInitialize)emptySpaceItem3).EndInit();
            ((System.ComponentModel.ISupportInitialize)layoutControlItem11).EndInit();
            xtraTabPagePostDatedEntries.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)layoutControl3).EndInit();
            layoutControl3.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)layoutControlGroup3).EndInit();
            ((System.ComponentModel.ISupportInitialize)Root1).EndInit();
            ((System.ComponentModel.ISupportInitialize)layoutControlGroup6).EndInit();
            ((System.ComponentModel.ISupportInitialize)layoutControlGroup7).EndInit();
            ((System.ComponentModel.ISupportInitialize)simpleLabelItem3).EndInit();
            ((System.ComponentModel.ISupportInitialize)simpleLabelItem4).EndInit();
            ((System.ComponentModel.ISupportInitialize)layoutControlItem13).EndInit();
            ((System.ComponentModel.ISupportInitialize)layoutControlItem14).EndInit();
            ((System.ComponentModel.ISupportInitialize)simpleLabelItem5).EndInit();
            ((System.ComponentModel.ISupportInitialize)simpleLabelItem6).EndInit();
            ((System.ComponentModel.ISupportInitialize)emptySpaceItem2).EndInit();
            ((System.ComponentModel.ISupportInitialize)simpleLabelItem7).EndInit();
            ((System.ComponentModel.ISupportInitialize)layoutControlItem15).EndInit();
            ((System.ComponentModel.ISupportInitialize)layoutControlItem16).EndInit();
            ((System.ComponentModel.ISupportInitialize)emptySpaceItem12).EndInit();
            ((System.ComponentModel.ISupportInitialize)emptySpaceItem13).EndInit();
            ((System.ComponentModel.ISupportInitialize)emptySpaceItem14).EndInit();
            ((System.ComponentModel.ISupportInitialize)emptySpaceItem15).EndInit();
            ((System.ComponentModel.ISupportInitialize)layoutControlItem17).EndInit();
            ((System.ComponentModel.ISupportInitialize)emptySpaceItem16).EndInit();
            ((System.ComponentModel.ISupportInitialize)emptySpaceItem17).EndInit();
            ((System.ComponentModel.ISupportInitialize)layoutControlGroup8).EndInit();
            ((System.ComponentModel.ISupportInitialize)simpleLabelItem8).EndInit();
            ((System.ComponentModel.ISupportInitialize)simpleLabelItem9).EndInit();
            ((System.ComponentModel.ISupportInitialize)layoutControlItem18).EndInit();
            ((System.ComponentModel.ISupportInitialize)layoutControlItem19).EndInit();
            ((System.ComponentModel.ISupportInitialize)simpleLabelItem10).EndInit();
            ((System.ComponentModel.ISupportInitialize)simpleLabelItem11).EndInit();
            ((System.ComponentModel.ISupportInitialize)emptySpaceItem18).EndInit();
            ((System.ComponentModel.ISupportInitialize)simpleLabelItem12).EndInit();
            ((System.ComponentModel.ISupportInitialize)layoutControlItem20).EndInit();
            ((System.ComponentModel.ISupportInitialize)simpleLabelItem13).EndInit();
            ((System.ComponentModel.ISupportInitialize)layoutControlItem21).EndInit();
            ((System.ComponentModel.ISupportInitialize)layoutControlItem22).EndInit();
            ((System.ComponentModel.ISupportInitialize)layoutControlItem23).EndInit();
            ((System.ComponentModel.ISupportInitialize)emptySpaceItem19).EndInit();
            ((System.ComponentModel.ISupportInitialize)emptySpaceItem20).EndInit();
            ((System.ComponentModel.ISupportInitialize)layoutControlItem24).EndInit();
            xtraTabPageEcSalesReport.ResumeLayout(false);
            xtraTabPageJournalsNotOnReport.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)layoutControlGroup1).EndInit();
            ((System.ComponentModel.ISupportInitialize)lciTabsContainer).EndInit();
            ((System.ComponentModel.ISupportInitialize)mvvmContext1).EndInit();
            ResumeLayout(false);
        }
    }
}
