namespace Navigator.Plugins.Win.Hmrc.Views
{
    partial class ViewFullVatReportsView
    {
        #region Component Designer generated code
        /// <summary> 
        /// Required method for Designer support - do not modify 
        /// the contents of this method with the code editor.
        /// </summary>
        private void InitializeComponent()
        {
            this.components = new System.ComponentModel.Container();
            DorleVo.clsDmsData clsDmsData1 = new DorleVo.clsDmsData();
            DorleVo.clsDmsData clsDmsData2 = new DorleVo.clsDmsData();
            DorleVo.clsDmsData clsDmsData3 = new DorleVo.clsDmsData();
            DorleVo.clsDmsData clsDmsData4 = new DorleVo.clsDmsData();
            DorleVo.clsDmsData clsDmsData5 = new DorleVo.clsDmsData();
            this.mvvmContext1 = new DevExpress.Utils.MVVM.MVVMContext(this.components);
            this.layoutControl1 = new DevExpress.XtraLayout.LayoutControl();
            this.xtraTabControl1 = new DorleVo.NavTabControl();
            this.tabPageBackDatedEntries = new DevExpress.XtraTab.XtraTabPage();
            this.layoutControl2 = new DevExpress.XtraLayout.LayoutControl();
            this.dmsTextBox14 = new DorleVo.DmsTextBox();
            this.dmsTextBox13 = new DorleVo.DmsTextBox();
            this.dmsTextBox18 = new DorleVo.DmsTextBox();
            this.dmsTextBox16 = new DorleVo.DmsTextBox();
            this.dmsTextBox20 = new DorleVo.DmsTextBox();
            this.dmsTextBox10 = new DorleVo.DmsTextBox();
            this.dmsTextBox22 = new DorleVo.DmsTextBox();
            this.dmsTextBox19 = new DorleVo.DmsTextBox();
            this.dmsTextBox21 = new DorleVo.DmsTextBox();
            this.dmsTextBox17 = new DorleVo.DmsTextBox();
            this.dmsTextBox15 = new DorleVo.DmsTextBox();
            this.rptBackdatedEntries = new DorleVo.DmsReport();
            this.layoutControlGroup2 = new DevExpress.XtraLayout.LayoutControlGroup();
            this.Root1 = new DevExpress.XtraLayout.LayoutControlGroup();
            this.layoutControlGroup6 = new DevExpress.XtraLayout.LayoutControlGroup();
            this.layoutControlGroup7 = new DevExpress.XtraLayout.LayoutControlGroup();
            this.simpleLabelItem3 = new DevExpress.XtraLayout.SimpleLabelItem();
            this.simpleLabelItem4 = new DevExpress.XtraLayout.SimpleLabelItem();
            this.layoutControlItem13 = new DevExpress.XtraLayout.LayoutControlItem();
            this.layoutControlItem14 = new DevExpress.XtraLayout.LayoutControlItem();
            this.simpleLabelItem5 = new DevExpress.XtraLayout.SimpleLabelItem();
            this.simpleLabelItem6 = new DevExpress.XtraLayout.SimpleLabelItem();
            this.emptySpaceItem2 = new DevExpress.XtraLayout.EmptySpaceItem();
            this.simpleLabelItem7 = new DevExpress.XtraLayout.SimpleLabelItem();
            this.layoutControlItem15 = new DevExpress.XtraLayout.LayoutControlItem();
            this.layoutControlItem16 = new DevExpress.XtraLayout.LayoutControlItem();
            this.emptySpaceItem12 = new DevExpress.XtraLayout.EmptySpaceItem();
            this.emptySpaceItem13 = new DevExpress.XtraLayout.EmptySpaceItem();
            this.emptySpaceItem14 = new DevExpress.XtraLayout.EmptySpaceItem();
            this.emptySpaceItem15 = new DevExpress.XtraLayout.EmptySpaceItem();
            this.layoutControlItem17 = new DevExpress.XtraLayout.LayoutControlItem();
            this.emptySpaceItem16 = new DevExpress.XtraLayout.EmptySpaceItem();
            this.emptySpaceItem17 = new DevExpress.XtraLayout.EmptySpaceItem();
            this.layoutControlGroup8 = new DevExpress.XtraLayout.LayoutControlGroup();
            this.simpleLabelItem8 = new DevExpress.XtraLayout.SimpleLabelItem();
            this.simpleLabelItem9 = new DevExpress.XtraLayout.SimpleLabelItem();
            this.layoutControlItem18 = new DevExpress.XtraLayout.LayoutControlItem();
            this.layoutControlItem19 = new DevExpress.XtraLayout.LayoutControlItem();
            this.simpleLabelItem10 = new DevExpress.XtraLayout.SimpleLabelItem();
            this.simpleLabelItem11 = new DevExpress.XtraLayout.SimpleLabelItem();
            this.emptySpaceItem18 = new DevExpress.XtraLayout.EmptySpaceItem();
            this.simpleLabelItem12 = new DevExpress.XtraLayout.SimpleLabelItem();
            this.layoutControlItem20 = new DevExpress.XtraLayout.LayoutControlItem();
            this.simpleLabelItem13 = new DevExpress.XtraLayout.SimpleLabelItem();
            this.layoutControlItem21 = new DevExpress.XtraLayout.LayoutControlItem();
            this.layoutControlItem22 = new DevExpress.XtraLayout.LayoutControlItem();
            this.layoutControlItem23 = new DevExpress.XtraLayout.LayoutControlItem();
            this.emptySpaceItem19 = new DevExpress.XtraLayout.EmptySpaceItem();
            this.emptySpaceItem20 = new DevExpress.XtraLayout.EmptySpaceItem();
            this.layoutControlItem24 = new DevExpress.XtraLayout.LayoutControlItem();
            this.tabPagePostDatedEntries = new DevExpress.XtraTab.XtraTabPage();
            this.layoutControl3 = new DevExpress.XtraLayout.LayoutControl();
            this.dmsTextBox9 = new DorleVo.DmsTextBox();
            this.dmsTextBox7 = new DorleVo.DmsTextBox();
            this.dmsTextBox1 = new DorleVo.DmsTextBox();
            this.dmsTextBox4 = new DorleVo.DmsTextBox();
            this.dmsTextBox12 = new DorleVo.DmsTextBox();
            this.dmsTextBox8 = new DorleVo.DmsTextBox();
            this.dmsTextBox3 = new DorleVo.DmsTextBox();
            this.dmsTextBox6 = new DorleVo.DmsTextBox();
            this.dmsTextBox2 = new DorleVo.DmsTextBox();
            this.dmsTextBox11 = new DorleVo.DmsTextBox();
            this.dmsTextBox5 = new DorleVo.DmsTextBox();
            this.rptPostVat = new DorleVo.DmsReport();
            this.layoutControlGroup3 = new DevExpress.XtraLayout.LayoutControlGroup();
            this.layoutControlGroup5 = new DevExpress.XtraLayout.LayoutControlGroup();
            this.layoutControlGroup9 = new DevExpress.XtraLayout.LayoutControlGroup();
            this.layoutControlGroup10 = new DevExpress.XtraLayout.LayoutControlGroup();
            this.simpleLabelItem1 = new DevExpress.XtraLayout.SimpleLabelItem();
            this.simpleLabelItem2 = new DevExpress.XtraLayout.SimpleLabelItem();
            this.layoutControlItem2 = new DevExpress.XtraLayout.LayoutControlItem();
            this.layoutControlItem3 = new DevExpress.XtraLayout.LayoutControlItem();
            this.simpleLabelItem14 = new DevExpress.XtraLayout.SimpleLabelItem();
            this.simpleLabelItem15 = new DevExpress.XtraLayout.SimpleLabelItem();
            this.emptySpaceItem1 = new DevExpress.XtraLayout.EmptySpaceItem();
            this.simpleLabelItem16 = new DevExpress.XtraLayout.SimpleLabelItem();
            this.layoutControlItem4 = new DevExpress.XtraLayout.LayoutControlItem();
            this.layoutControlItem5 = new DevExpress.XtraLayout.LayoutControlItem();
            this.emptySpaceItem3 = new DevExpress.XtraLayout.EmptySpaceItem();
            this.emptySpaceItem4 = new DevExpress.XtraLayout.EmptySpaceItem();
            this.emptySpaceItem5 = new DevExpress.XtraLayout.EmptySpaceItem();
            this.emptySpaceItem6 = new DevExpress.XtraLayout.EmptySpaceItem();
            this.layoutControlItem6 = new DevExpress.XtraLayout.LayoutControlItem();
            this.emptySpaceItem7 = new DevExpress.XtraLayout.EmptySpaceItem();
            this.emptySpaceItem8 = new DevExpress.XtraLayout.EmptySpaceItem();
            this.layoutControlGroup11 = new DevExpress.XtraLayout.LayoutControlGroup();
            this.simpleLabelItem17 = new DevExpress.XtraLayout.SimpleLabelItem();
            this.simpleLabelItem18 = new DevExpress.XtraLayout.SimpleLabelItem();
            this.layoutControlItem7 = new DevExpress.XtraLayout.LayoutControlItem();
            this.layoutControlItem8 = new DevExpress.XtraLayout.LayoutControlItem();
            this.simpleLabelItem19 = new DevExpress.XtraLayout.SimpleLabelItem();
            this.simpleLabelItem20 = new DevExpress.XtraLayout.SimpleLabelItem();
            this.emptySpaceItem9 = new DevExpress.XtraLayout.EmptySpaceItem();
            this.simpleLabelItem21 = new DevExpress.XtraLayout.SimpleLabelItem();
            this.layoutControlItem9 = new DevExpress.XtraLayout.LayoutControlItem();
            this.simpleLabelItem22 = new DevExpress.XtraLayout.SimpleLabelItem();
            this.layoutControlItem10 = new DevExpress.XtraLayout.LayoutControlItem();
            this.layoutControlItem11 = new DevExpress.XtraLayout.LayoutControlItem();
            this.layoutControlItem12 = new DevExpress.XtraLayout.LayoutControlItem();
            this.emptySpaceItem10 = new DevExpress.XtraLayout.EmptySpaceItem();
            this.emptySpaceItem11 = new DevExpress.XtraLayout.EmptySpaceItem();
            this.layoutControlItem25 = new DevExpress.XtraLayout.LayoutControlItem();
            this.tabPageEcSales = new DevExpress.XtraTab.XtraTabPage();
            this.rptEcSales = new DorleVo.DmsReport();
            this.tabPageJournalsNotOnReport = new DevExpress.XtraTab.XtraTabPage();
            this.rptJournalsNotOnReport = new DorleVo.DmsReport();
            this.tabPageFullReport = new DevExpress.XtraTab.XtraTabPage();
            this.rptFull = new DorleVo.DmsReport();
            this.layoutControlGroup1 = new DevExpress.XtraLayout.LayoutControlGroup();
            this.layoutControlItem1 = new DevExpress.XtraLayout.LayoutControlItem();
            this.gridView1 = new DevExpress.XtraGrid.Views.Grid.GridView();
            ((System.ComponentModel.ISupportInitialize)(this.mvvmContext1)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.layoutControl1)).BeginInit();
            this.layoutControl1.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.xtraTabControl1)).BeginInit();
            this.xtraTabControl1.SuspendLayout();
            this.tabPageBackDatedEntries.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.layoutControl2)).BeginInit();
            this.layoutControl2.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.layoutControlGroup2)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.Root1)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.layoutControlGroup6)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.layoutControlGroup7)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.simpleLabelItem3)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.simpleLabelItem4)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.layoutControlItem13)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.layoutControlItem14)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.simpleLabelItem5)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.simpleLabelItem6)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.emptySpaceItem2)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.simpleLabelItem7)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.layoutControlItem15)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.layoutControlItem16)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.emptySpaceItem12)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.emptySpaceItem13)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.emptySpaceItem14)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.emptySpaceItem15)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.layoutControlItem17)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.emptySpaceItem16)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.emptySpaceItem17)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.layoutControlGroup8)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.simpleLabelItem8)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.simpleLabelItem9)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.layoutControlItem18)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.layoutControlItem19)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.simpleLabelItem10)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.simpleLabelItem11)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.emptySpaceItem18)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.simpleLabelItem12)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.layoutControlItem20)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.simpleLabelItem13)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.layoutControlItem21)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.layoutControlItem22)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.layoutControlItem23)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.emptySpaceItem19)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.emptySpaceItem20)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.layoutControlItem24)).BeginInit();
            this.tabPagePostDatedEntries.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.layoutControl3)).BeginInit();
            this.layoutControl3.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.layoutControlGroup3)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.layoutControlGroup5)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.layoutControlGroup9)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.layoutControlGroup10)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.simpleLabelItem1)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.simpleLabelItem2)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.layoutControlItem2)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.layoutControlItem3)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.simpleLabelItem14)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.simpleLabelItem15)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.emptySpaceItem1)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.simpleLabelItem16)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.layoutControlItem4)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.layoutControlItem5)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.emptySpaceItem3)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.emptySpaceItem4)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.emptySpaceItem5)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.emptySpaceItem6)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.layoutControlItem6)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.emptySpaceItem7)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.emptySpaceItem8)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.layoutControlGroup11)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.simpleLabelItem17)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.simpleLabelItem18)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.layoutControlItem7)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.layoutControlItem8)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.simpleLabelItem19)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.simpleLabelItem20)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.emptySpaceItem9)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.simpleLabelItem21)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.layoutControlItem9)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.simpleLabelItem22)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.layoutControlItem10)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.layoutControlItem11)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.layoutControlItem12)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.emptySpaceItem10)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.emptySpaceItem11)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.layoutControlItem25)).BeginInit();
            this.tabPageEcSales.SuspendLayout();
            this.tabPageJournalsNotOnReport.SuspendLayout();
            this.tabPageFullReport.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.layoutControlGroup1)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.layoutControlItem1)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.gridView1)).BeginInit();
            this.SuspendLayout();
            // 
            // mvvmContext1
            // 
            this.mvvmContext1.ContainerControl = this;
            // 
            // layoutControl1
            // 
            this.layoutControl1.Controls.Add(this.xtraTabControl1);
            this.layoutControl1.Dock = System.Windows.Forms.DockStyle.Fill;
            this.layoutControl1.Location = new System.Drawing.Point(0, 0);
            this.layoutControl1.Name = "layoutControl1";
            this.layoutControl1.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = new System.Drawing.Rectangle(792, 277, 650, 400);
            this.layoutControl1.Root = this.layoutControlGroup1;
            this.layoutControl1.Size = new System.Drawing.Size(946, 684);
            this.layoutControl1.TabIndex = 0;
            this.layoutControl1.Text = "layoutControl1";
            // 
            // xtraTabControl1
            // 
            this.xtraTabControl1.Location = new System.Drawing.Point(12, 12);
            this.xtraTabControl1.Name = "xtraTabControl1";
            this.xtraTabControl1.SelectedTabPage = this.tabPageBackDatedEntries;
            this.xtraTabControl1.Size = new System.Drawing.Size(922, 660);
            this.xtraTabControl1.TabIndex = 4;
            this.xtraTabControl1.TabPages.AddRange(new DevExpress.XtraTab.XtraTabPage[] {
            this.tabPageBackDatedEntries,
            this.tabPagePostDatedEntries,
            this.tabPageEcSales,
            this.tabPageJournalsNotOnReport,
            this.tabPageFullReport});
            this.xtraTabControl1.Click += new System.EventHandler(this.xtraTabControl1_Click);
            // 
            // tabPageBackDatedEntries
            // 
            this.tabPageBackDatedEntries.Appearance.Header.Font = new System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.tabPageBackDatedEntries.Appearance.Header.Options.UseFont = true;
            this.tabPageBackDatedEntries.Controls.Add(this.layoutControl2);
            this.tabPageBackDatedEntries.Name = "tabPageBackDatedEntries";
            this.tabPageBackDatedEntries.Size = new System.Drawing.Size(916, 629);
            this.tabPageBackDatedEntries.Text = "Backdated Entries";
            // 
            // layoutControl2
            // 
            this.layoutControl2.Controls.Add(this.dmsTextBox14);
            this.layoutControl2.Controls.Add(this.dmsTextBox13);
            this.layoutControl2.Controls.Add(this.dmsTextBox18);
            this.layoutControl2.Controls.Add(this.dmsTextBox16);
            this.layoutControl2.Controls.Add(this.dmsTextBox20);
            this.layoutControl2.Controls.Add(this.dmsTextBox10);
            this.layoutControl2.Controls.Add(this.dmsTextBox22);
            this.layoutControl2.Controls.Add(this.dmsTextBox19);
            this.layoutControl2.Controls.Add(this.dmsTextBox21);
            this.layoutControl2.Controls.Add(this.dmsTextBox17);
            this.layoutControl2.Controls.Add(this.dmsTextBox15);
            this.layoutControl2.Controls.Add(this.rptBackdatedEntries);
            this.layoutControl2.Dock = System.Windows.Forms.DockStyle.Fill;
            this.layoutControl2.Location = new System.Drawing.Point(0, 0);
            this.layoutControl2.Name = "layoutControl2";
            this.layoutControl2.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = new System.Drawing.Rectangle(775, 262, 650, 400);
            this.layoutControl2.Root = this.layoutControlGroup2;
            this.layoutControl2.Size = new System.Drawing.Size(916, 629);
            this.layoutControl2.TabIndex = 0;
            this.layoutControl2.Text = "layoutControl2";
            // 
            // dmsTextBox14
            // 
            this.dmsTextBox14.AccessibleName = "DorleVo.DmsTextBox";
            this.dmsTextBox14.Amc = 16;
            this.dmsTextBox14.Appearance.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.dmsTextBox14.Appearance.Options.UseFont = true;
            this.dmsTextBox14.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink;
            this.dmsTextBox14.DmsDataControl = null;
            this.dmsTextBox14.Enabled = false;
            this.dmsTextBox14.IsModified = false;
            this.dmsTextBox14.IsSage = false;
            this.dmsTextBox14.Location = new System.Drawing.Point(704, 115);
            this.dmsTextBox14.MultiLine = false;
            this.dmsTextBox14.MultiLineSeperator = "ü";
            this.dmsTextBox14.Name = "dmsTextBox14";
            this.dmsTextBox14.Password = false;
            this.dmsTextBox14.RecordName = "Report";
            this.dmsTextBox14.SelectionStart = ((object)(0));
            this.dmsTextBox14.Size = new System.Drawing.Size(152, 22);
            this.dmsTextBox14.Svmc = 0;
            this.dmsTextBox14.TabIndex = 13;
            this.dmsTextBox14.Type = DorleVo.DmsTextBox.DataType.dbDecimal;
            this.dmsTextBox14.Vmc = 2;
            // 
            // dmsTextBox13
            // 
            this.dmsTextBox13.AccessibleName = "DorleVo.DmsTextBox";
            this.dmsTextBox13.Amc = 9;
            this.dmsTextBox13.Appearance.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.dmsTextBox13.Appearance.Options.UseFont = true;
            this.dmsTextBox13.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink;
            this.dmsTextBox13.DmsDataControl = null;
            this.dmsTextBox13.Enabled = false;
            this.dmsTextBox13.IsModified = false;
            this.dmsTextBox13.IsSage = false;
            this.dmsTextBox13.Location = new System.Drawing.Point(876, 85);
            this.dmsTextBox13.MultiLine = false;
            this.dmsTextBox13.MultiLineSeperator = "ü";
            this.dmsTextBox13.Name = "dmsTextBox13";
            this.dmsTextBox13.Password = false;
            this.dmsTextBox13.RecordName = "Report";
            this.dmsTextBox13.SelectionStart = ((object)(0));
            this.dmsTextBox13.Size = new System.Drawing.Size(150, 22);
            this.dmsTextBox13.Svmc = 0;
            this.dmsTextBox13.TabIndex = 14;
            this.dmsTextBox13.Type = DorleVo.DmsTextBox.DataType.dbDecimal;
            this.dmsTextBox13.Vmc = 0;
            // 
            // dmsTextBox18
            // 
            this.dmsTextBox18.AccessibleName = "DorleVo.DmsTextBox";
            this.dmsTextBox18.Amc = 7;
            this.dmsTextBox18.Appearance.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.dmsTextBox18.Appearance.Options.UseFont = true;
            this.dmsTextBox18.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink;
            this.dmsTextBox18.DmsDataControl = null;
            this.dmsTextBox18.Enabled = false;
            this.dmsTextBox18.IsModified = false;
            this.dmsTextBox18.IsSage = false;
            this.dmsTextBox18.Location = new System.Drawing.Point(704, 85);
            this.dmsTextBox18.MultiLine = false;
            this.dmsTextBox18.MultiLineSeperator = "ü";
            this.dmsTextBox18.Name = "dmsTextBox18";
            this.dmsTextBox18.Password = false;
            this.dmsTextBox18.RecordName = "Report";
            this.dmsTextBox18.SelectionStart = ((object)(0));
            this.dmsTextBox18.Size = new System.Drawing.Size(152, 22);
            this.dmsTextBox18.Svmc = 0;
            this.dmsTextBox18.TabIndex = 16;
            this.dmsTextBox18.Type = DorleVo.DmsTextBox.DataType.dbDecimal;
            this.dmsTextBox18.Vmc = 0;
            // 
            // dmsTextBox16
            // 
            this.dmsTextBox16.AccessibleName = "DorleVo.DmsTextBox";
            this.dmsTextBox16.Amc = 21;
            this.dmsTextBox16.Appearance.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.dmsTextBox16.Appearance.Options.UseFont = true;
            this.dmsTextBox16.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink;
            this.dmsTextBox16.DmsDataControl = null;
            this.dmsTextBox16.Enabled = false;
            this.dmsTextBox16.IsModified = false;
            this.dmsTextBox16.IsSage = false;
            this.dmsTextBox16.Location = new System.Drawing.Point(704, 175);
            this.dmsTextBox16.MultiLine = false;
            this.dmsTextBox16.MultiLineSeperator = "ü";
            this.dmsTextBox16.Name = "dmsTextBox16";
            this.dmsTextBox16.Password = false;
            this.dmsTextBox16.RecordName = "Report";
            this.dmsTextBox16.SelectionStart = ((object)(0));
            this.dmsTextBox16.Size = new System.Drawing.Size(152, 22);
            this.dmsTextBox16.Svmc = 0;
            this.dmsTextBox16.TabIndex = 18;
            this.dmsTextBox16.Type = DorleVo.DmsTextBox.DataType.dbDecimal;
            this.dmsTextBox16.Vmc = 3;
            // 
            // dmsTextBox20
            // 
            this.dmsTextBox20.AccessibleName = "DorleVo.DmsTextBox";
            this.dmsTextBox20.Amc = 16;
            this.dmsTextBox20.Appearance.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.dmsTextBox20.Appearance.Options.UseFont = true;
            this.dmsTextBox20.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink;
            this.dmsTextBox20.DmsDataControl = null;
            this.dmsTextBox20.Enabled = false;
            this.dmsTextBox20.IsModified = false;
            this.dmsTextBox20.IsSage = false;
            this.dmsTextBox20.Location = new System.Drawing.Point(876, 175);
            this.dmsTextBox20.MultiLine = false;
            this.dmsTextBox20.MultiLineSeperator = "ü";
            this.dmsTextBox20.Name = "dmsTextBox20";
            this.dmsTextBox20.Password = false;
            this.dmsTextBox20.RecordName = "Report";
            this.dmsTextBox20.SelectionStart = ((object)(0));
            this.dmsTextBox20.Size = new System.Drawing.Size(150, 22);
            this.dmsTextBox20.Svmc = 0;
            this.dmsTextBox20.TabIndex = 19;
            this.dmsTextBox20.Type = DorleVo.DmsTextBox.DataType.dbDecimal;
            this.dmsTextBox20.Vmc = 4;
            // 
            // dmsTextBox10
            // 
            this.dmsTextBox10.AccessibleName = "DorleVo.DmsTextBox";
            this.dmsTextBox10.Amc = 16;
            this.dmsTextBox10.Appearance.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.dmsTextBox10.Appearance.Options.UseFont = true;
            this.dmsTextBox10.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink;
            this.dmsTextBox10.DmsDataControl = null;
            this.dmsTextBox10.Enabled = false;
            this.dmsTextBox10.IsModified = false;
            this.dmsTextBox10.IsSage = false;
            this.dmsTextBox10.Location = new System.Drawing.Point(200, 115);
            this.dmsTextBox10.MultiLine = false;
            this.dmsTextBox10.MultiLineSeperator = "ü";
            this.dmsTextBox10.Name = "dmsTextBox10";
            this.dmsTextBox10.Password = false;
            this.dmsTextBox10.RecordName = "Report";
            this.dmsTextBox10.SelectionStart = ((object)(0));
            this.dmsTextBox10.Size = new System.Drawing.Size(152, 22);
            this.dmsTextBox10.Svmc = 0;
            this.dmsTextBox10.TabIndex = 13;
            this.dmsTextBox10.Type = DorleVo.DmsTextBox.DataType.dbDecimal;
            this.dmsTextBox10.Vmc = 1;
            // 
            // dmsTextBox22
            // 
            this.dmsTextBox22.AccessibleName = "DorleVo.DmsTextBox";
            this.dmsTextBox22.Amc = 10;
            this.dmsTextBox22.Appearance.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.dmsTextBox22.Appearance.Options.UseFont = true;
            this.dmsTextBox22.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink;
            this.dmsTextBox22.DmsDataControl = null;
            this.dmsTextBox22.Enabled = false;
            this.dmsTextBox22.IsModified = false;
            this.dmsTextBox22.IsSage = false;
            this.dmsTextBox22.Location = new System.Drawing.Point(372, 85);
            this.dmsTextBox22.MultiLine = false;
            this.dmsTextBox22.MultiLineSeperator = "ü";
            this.dmsTextBox22.Name = "dmsTextBox22";
            this.dmsTextBox22.Password = false;
            this.dmsTextBox22.RecordName = "Report";
            this.dmsTextBox22.SelectionStart = ((object)(0));
            this.dmsTextBox22.Size = new System.Drawing.Size(150, 22);
            this.dmsTextBox22.Svmc = 0;
            this.dmsTextBox22.TabIndex = 14;
            this.dmsTextBox22.Type = DorleVo.DmsTextBox.DataType.dbDecimal;
            this.dmsTextBox22.Vmc = 0;
            // 
            // dmsTextBox19
            // 
            this.dmsTextBox19.AccessibleName = "DorleVo.DmsTextBox";
            this.dmsTextBox19.Amc = 15;
            this.dmsTextBox19.Appearance.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.dmsTextBox19.Appearance.Options.UseFont = true;
            this.dmsTextBox19.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink;
            this.dmsTextBox19.DmsDataControl = null;
            this.dmsTextBox19.Enabled = false;
            this.dmsTextBox19.IsModified = false;
            this.dmsTextBox19.IsSage = false;
            this.dmsTextBox19.Location = new System.Drawing.Point(372, 145);
            this.dmsTextBox19.MultiLine = false;
            this.dmsTextBox19.MultiLineSeperator = "ü";
            this.dmsTextBox19.Name = "dmsTextBox19";
            this.dmsTextBox19.Password = false;
            this.dmsTextBox19.RecordName = "Report";
            this.dmsTextBox19.SelectionStart = ((object)(0));
            this.dmsTextBox19.Size = new System.Drawing.Size(150, 22);
            this.dmsTextBox19.Svmc = 0;
            this.dmsTextBox19.TabIndex = 15;
            this.dmsTextBox19.Type = DorleVo.DmsTextBox.DataType.dbDecimal;
            this.dmsTextBox19.Vmc = 2;
            // 
            // dmsTextBox21
            // 
            this.dmsTextBox21.AccessibleName = "DorleVo.DmsTextBox";
            this.dmsTextBox21.Amc = 12;
            this.dmsTextBox21.Appearance.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.dmsTextBox21.Appearance.Options.UseFont = true;
            this.dmsTextBox21.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink;
            this.dmsTextBox21.DmsDataControl = null;
            this.dmsTextBox21.Enabled = false;
            this.dmsTextBox21.IsModified = false;
            this.dmsTextBox21.IsSage = false;
            this.dmsTextBox21.Location = new System.Drawing.Point(200, 85);
            this.dmsTextBox21.MultiLine = false;
            this.dmsTextBox21.MultiLineSeperator = "ü";
            this.dmsTextBox21.Name = "dmsTextBox21";
            this.dmsTextBox21.Password = false;
            this.dmsTextBox21.RecordName = "Report";
            this.dmsTextBox21.SelectionStart = ((object)(0));
            this.dmsTextBox21.Size = new System.Drawing.Size(152, 22);
            this.dmsTextBox21.Svmc = 0;
            this.dmsTextBox21.TabIndex = 16;
            this.dmsTextBox21.Type = DorleVo.DmsTextBox.DataType.dbDecimal;
            this.dmsTextBox21.Vmc = 0;
            // 
            // dmsTextBox17
            // 
            this.dmsTextBox17.AccessibleName = "DorleVo.DmsTextBox";
            this.dmsTextBox17.Amc = 21;
            this.dmsTextBox17.Appearance.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.dmsTextBox17.Appearance.Options.UseFont = true;
            this.dmsTextBox17.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink;
            this.dmsTextBox17.DmsDataControl = null;
            this.dmsTextBox17.Enabled = false;
            this.dmsTextBox17.IsModified = false;
            this.dmsTextBox17.IsSage = false;
            this.dmsTextBox17.Location = new System.Drawing.Point(372, 175);
            this.dmsTextBox17.MultiLine = false;
            this.dmsTextBox17.MultiLineSeperator = "ü";
            this.dmsTextBox17.Name = "dmsTextBox17";
            this.dmsTextBox17.Password = false;
            this.dmsTextBox17.RecordName = "Report";
            this.dmsTextBox17.SelectionStart = ((object)(0));
            this.dmsTextBox17.Size = new System.Drawing.Size(150, 22);
            this.dmsTextBox17.Svmc = 0;
            this.dmsTextBox17.TabIndex = 17;
            this.dmsTextBox17.Type = DorleVo.DmsTextBox.DataType.dbDecimal;
            this.dmsTextBox17.Vmc = 2;
            // 
            // dmsTextBox15
            // 
            this.dmsTextBox15.AccessibleName = "DorleVo.DmsTextBox";
            this.dmsTextBox15.Amc = 21;
            this.dmsTextBox15.Appearance.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.dmsTextBox15.Appearance.Options.UseFont = true;
            this.dmsTextBox15.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink;
            this.dmsTextBox15.DmsDataControl = null;
            this.dmsTextBox15.Enabled = false;
            this.dmsTextBox15.IsModified = false;
            this.dmsTextBox15.IsSage = false;
            this.dmsTextBox15.Location = new System.Drawing.Point(200, 175);
            this.dmsTextBox15.MultiLine = false;
            this.dmsTextBox15.MultiLineSeperator = "ü";
            this.dmsTextBox15.Name = "dmsTextBox15";
            this.dmsTextBox15.Password = false;
            this.dmsTextBox15.RecordName = "Report";
            this.dmsTextBox15.SelectionStart = ((object)(0));
            this.dmsTextBox15.Size = new System.Drawing.Size(152, 22);
            this.dmsTextBox15.Svmc = 0;
            this.dmsTextBox15.TabIndex = 18;
            this.dmsTextBox15.Type = DorleVo.DmsTextBox.DataType.dbDecimal;
            this.dmsTextBox15.Vmc = 1;
            // 
            // rptBackdatedEntries
            // 
            this.rptBackdatedEntries.AllowColumnMove = true;
            this.rptBackdatedEntries.AllowSort = true;
            this.rptBackdatedEntries.AllowUpdate = false;
            this.rptBackdatedEntries.AllowUpdateOnBlur = false;
            this.rptBackdatedEntries.AlternatingRows = false;
            this.rptBackdatedEntries.Appearance.BorderColor = System.Drawing.Color.Transparent;
            this.rptBackdatedEntries.Appearance.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.rptBackdatedEntries.Appearance.Options.UseBorderColor = true;
            this.rptBackdatedEntries.Appearance.Options.UseFont = true;
            this.rptBackdatedEntries.AutoFilter = true;
            this.rptBackdatedEntries.CaptionHeight = 17;
            this.rptBackdatedEntries.CollapseColor = System.Drawing.Color.Black;
            this.rptBackdatedEntries.Cursor = System.Windows.Forms.Cursors.Default;
            this.rptBackdatedEntries.DataMember = "";
            this.rptBackdatedEntries.DataSource = null;
            this.rptBackdatedEntries.DataView = null;
            clsDmsData1.NoEvents = false;
            clsDmsData1.OperatingSilent = false;
            clsDmsData1.SessionId = "";
            this.rptBackdatedEntries.DmsDataControl = clsDmsData1;
            this.rptBackdatedEntries.ExpandColor = System.Drawing.Color.Black;
            this.rptBackdatedEntries.FetchRowStyles = true;
            this.rptBackdatedEntries.FilterBar = false;
            this.rptBackdatedEntries.GroupBar = true;
            this.rptBackdatedEntries.GroupByCaption = "Drag a column header here to group by that column";
            this.rptBackdatedEntries.GroupSummary = DorleVo.DmsReport.GroupFooterMode.ByRow;
            this.rptBackdatedEntries.Heading = "Report";
            this.rptBackdatedEntries.Location = new System.Drawing.Point(22, 227);
            this.rptBackdatedEntries.MainViewStyle = DorleVo.DmsReport.ViewStyles.GridView;
            this.rptBackdatedEntries.MarqueeStyle = null;
            this.rptBackdatedEntries.MultiSelect = false;
            this.rptBackdatedEntries.Name = "rptBackdatedEntries";
            this.rptBackdatedEntries.ReportFont = new System.Drawing.Font("Tahoma", 8.25F);
            this.rptBackdatedEntries.ScrollTrack = false;
            this.rptBackdatedEntries.ShowSelectedCell = true;
            this.rptBackdatedEntries.Size = new System.Drawing.Size(1038, 363);
            this.rptBackdatedEntries.SourceDataView = null;
            this.rptBackdatedEntries.TabIndex = 20;
            this.rptBackdatedEntries.ToolTipController = null;
            this.rptBackdatedEntries.WrapCellPointer = true;
            // 
            // layoutControlGroup2
            // 
            this.layoutControlGroup2.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.True;
            this.layoutControlGroup2.GroupBordersVisible = false;
            this.layoutControlGroup2.Items.AddRange(new DevExpress.XtraLayout.BaseLayoutItem[] {
            this.Root1});
            this.layoutControlGroup2.Name = "Root";
            this.layoutControlGroup2.Size = new System.Drawing.Size(1082, 612);
            this.layoutControlGroup2.TextVisible = false;
            // 
            // Root1
            // 
            this.Root1.CustomizationFormText = "Root";
            this.Root1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.True;
            this.Root1.GroupBordersVisible = false;
            this.Root1.Items.AddRange(new DevExpress.XtraLayout.BaseLayoutItem[] {
            this.layoutControlGroup6,
            this.layoutControlItem24});
            this.Root1.Location = new System.Drawing.Point(0, 0);
            this.Root1.Name = "Root1";
            this.Root1.Size = new System.Drawing.Size(1062, 592);
            this.Root1.Spacing = new DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0);
            this.Root1.Text = "Root";
            this.Root1.TextVisible = false;
            // 
            // layoutControlGroup6
            // 
            this.layoutControlGroup6.CustomizationFormText = "lcGroupParams";
            this.layoutControlGroup6.Items.AddRange(new DevExpress.XtraLayout.BaseLayoutItem[] {
            this.layoutControlGroup7,
            this.layoutControlGroup8});
            this.layoutControlGroup6.Location = new System.Drawing.Point(0, 0);
            this.layoutControlGroup6.Name = "layoutControlGroup6";
            this.layoutControlGroup6.Size = new System.Drawing.Size(1042, 205);
            this.layoutControlGroup6.Text = "lcGroupParams";
            this.layoutControlGroup6.TextVisible = false;
            // 
            // layoutControlGroup7
            // 
            this.layoutControlGroup7.CustomizationFormText = "lcGroupInput";
            this.layoutControlGroup7.Items.AddRange(new DevExpress.XtraLayout.BaseLayoutItem[] {
            this.simpleLabelItem3,
            this.simpleLabelItem4,
            this.layoutControlItem13,
            this.layoutControlItem14,
            this.simpleLabelItem5,
            this.simpleLabelItem6,
            this.emptySpaceItem2,
            this.simpleLabelItem7,
            this.layoutControlItem15,
            this.layoutControlItem16,
            this.emptySpaceItem12,
            this.emptySpaceItem13,
            this.emptySpaceItem14,
            this.emptySpaceItem15,
            this.layoutControlItem17,
            this.emptySpaceItem16,
            this.emptySpaceItem17});
            this.layoutControlGroup7.Location = new System.Drawing.Point(504, 0);
            this.layoutControlGroup7.Name = "layoutControlGroup7";
            this.layoutControlGroup7.Size = new System.Drawing.Size(514, 181);
            this.layoutControlGroup7.Text = "Input";
            // 
            // simpleLabelItem3
            // 
            this.simpleLabelItem3.AllowHotTrack = false;
            this.simpleLabelItem3.CustomizationFormText = "VAT";
            this.simpleLabelItem3.Location = new System.Drawing.Point(154, 0);
            this.simpleLabelItem3.MaxSize = new System.Drawing.Size(156, 19);
            this.simpleLabelItem3.MinSize = new System.Drawing.Size(156, 19);
            this.simpleLabelItem3.Name = "simpleLabelItem3";
            this.simpleLabelItem3.Size = new System.Drawing.Size(156, 19);
            this.simpleLabelItem3.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom;
            this.simpleLabelItem3.Text = "VAT";
            this.simpleLabelItem3.TextSize = new System.Drawing.Size(131, 13);
            // 
            // simpleLabelItem4
            // 
            this.simpleLabelItem4.AllowHotTrack = false;
            this.simpleLabelItem4.CustomizationFormText = "Turnover";
            this.simpleLabelItem4.Location = new System.Drawing.Point(326, 0);
            this.simpleLabelItem4.MaxSize = new System.Drawing.Size(154, 19);
            this.simpleLabelItem4.MinSize = new System.Drawing.Size(154, 19);
            this.simpleLabelItem4.Name = "simpleLabelItem4";
            this.simpleLabelItem4.Size = new System.Drawing.Size(154, 19);
            this.simpleLabelItem4.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom;
            this.simpleLabelItem4.Text = "Turnover";
            this.simpleLabelItem4.TextSize = new System.Drawing.Size(131, 13);
            // 
            // layoutControlItem13
            // 
            this.layoutControlItem13.Control = this.dmsTextBox14;
            this.layoutControlItem13.CustomizationFormText = "layoutControlItem1";
            this.layoutControlItem13.Location = new System.Drawing.Point(154, 49);
            this.layoutControlItem13.MaxSize = new System.Drawing.Size(156, 30);
            this.layoutControlItem13.MinSize = new System.Drawing.Size(156, 30);
            this.layoutControlItem13.Name = "layoutControlItem13";
            this.layoutControlItem13.Size = new System.Drawing.Size(156, 30);
            this.layoutControlItem13.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom;
            this.layoutControlItem13.Spacing = new DevExpress.XtraLayout.Utils.Padding(0, 0, 2, 2);
            this.layoutControlItem13.Text = "layoutControlItem1";
            this.layoutControlItem13.TextSize = new System.Drawing.Size(0, 0);
            this.layoutControlItem13.TextVisible = false;
            // 
            // layoutControlItem14
            // 
            this.layoutControlItem14.Control = this.dmsTextBox13;
            this.layoutControlItem14.CustomizationFormText = "layoutControlItem3";
            this.layoutControlItem14.Location = new System.Drawing.Point(326, 19);
            this.layoutControlItem14.MaxSize = new System.Drawing.Size(154, 30);
            this.layoutControlItem14.MinSize = new System.Drawing.Size(154, 30);
            this.layoutControlItem14.Name = "layoutControlItem14";
            this.layoutControlItem14.Size = new System.Drawing.Size(154, 30);
            this.layoutControlItem14.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom;
            this.layoutControlItem14.Spacing = new DevExpress.XtraLayout.Utils.Padding(0, 0, 2, 2);
            this.layoutControlItem14.Text = "layoutControlItem3";
            this.layoutControlItem14.TextSize = new System.Drawing.Size(0, 0);
            this.layoutControlItem14.TextVisible = false;
            // 
            // simpleLabelItem5
            // 
            this.simpleLabelItem5.AllowHotTrack = false;
            this.simpleLabelItem5.CustomizationFormText = "EC Output VAT Acquisitions";
            this.simpleLabelItem5.Location = new System.Drawing.Point(0, 49);
            this.simpleLabelItem5.MaxSize = new System.Drawing.Size(154, 30);
            this.simpleLabelItem5.MinSize = new System.Drawing.Size(154, 30);
            this.simpleLabelItem5.Name = "simpleLabelItem5";
            this.simpleLabelItem5.Size = new System.Drawing.Size(154, 30);
            this.simpleLabelItem5.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom;
            this.simpleLabelItem5.Text = "EC Input VAT Acquisitions";
            this.simpleLabelItem5.TextSize = new System.Drawing.Size(131, 13);
            // 
            // simpleLabelItem6
            // 
            this.simpleLabelItem6.AllowHotTrack = false;
            this.simpleLabelItem6.CustomizationFormText = "Output";
            this.simpleLabelItem6.Location = new System.Drawing.Point(0, 19);
            this.simpleLabelItem6.MaxSize = new System.Drawing.Size(154, 30);
            this.simpleLabelItem6.MinSize = new System.Drawing.Size(154, 30);
            this.simpleLabelItem6.Name = "simpleLabelItem6";
            this.simpleLabelItem6.Size = new System.Drawing.Size(154, 30);
            this.simpleLabelItem6.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom;
            this.simpleLabelItem6.Text = "Input VAT";
            this.simpleLabelItem6.TextSize = new System.Drawing.Size(131, 13);
            // 
            // emptySpaceItem2
            // 
            this.emptySpaceItem2.AllowHotTrack = false;
            this.emptySpaceItem2.CustomizationFormText = "emptySpaceItem4";
            this.emptySpaceItem2.Location = new System.Drawing.Point(0, 0);
            this.emptySpaceItem2.MaxSize = new System.Drawing.Size(154, 19);
            this.emptySpaceItem2.MinSize = new System.Drawing.Size(154, 19);
            this.emptySpaceItem2.Name = "emptySpaceItem2";
            this.emptySpaceItem2.Size = new System.Drawing.Size(154, 19);
            this.emptySpaceItem2.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom;
            this.emptySpaceItem2.Text = "emptySpaceItem4";
            this.emptySpaceItem2.TextSize = new System.Drawing.Size(0, 0);
            // 
            // simpleLabelItem7
            // 
            this.simpleLabelItem7.AllowHotTrack = false;
            this.simpleLabelItem7.CustomizationFormText = "Total Output";
            this.simpleLabelItem7.Location = new System.Drawing.Point(0, 109);
            this.simpleLabelItem7.MaxSize = new System.Drawing.Size(154, 30);
            this.simpleLabelItem7.MinSize = new System.Drawing.Size(154, 30);
            this.simpleLabelItem7.Name = "simpleLabelItem7";
            this.simpleLabelItem7.Size = new System.Drawing.Size(154, 30);
            this.simpleLabelItem7.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom;
            this.simpleLabelItem7.Text = "Total Input";
            this.simpleLabelItem7.TextSize = new System.Drawing.Size(131, 13);
            // 
            // layoutControlItem15
            // 
            this.layoutControlItem15.Control = this.dmsTextBox18;
            this.layoutControlItem15.CustomizationFormText = "layoutControlItem5";
            this.layoutControlItem15.Location = new System.Drawing.Point(154, 19);
            this.layoutControlItem15.MaxSize = new System.Drawing.Size(156, 30);
            this.layoutControlItem15.MinSize = new System.Drawing.Size(156, 30);
            this.layoutControlItem15.Name = "layoutControlItem15";
            this.layoutControlItem15.Size = new System.Drawing.Size(156, 30);
            this.layoutControlItem15.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom;
            this.layoutControlItem15.Spacing = new DevExpress.XtraLayout.Utils.Padding(0, 0, 2, 2);
            this.layoutControlItem15.Text = "layoutControlItem5";
            this.layoutControlItem15.TextSize = new System.Drawing.Size(0, 0);
            this.layoutControlItem15.TextVisible = false;
            // 
            // layoutControlItem16
            // 
            this.layoutControlItem16.Control = this.dmsTextBox16;
            this.layoutControlItem16.CustomizationFormText = "layoutControlItem6";
            this.layoutControlItem16.Location = new System.Drawing.Point(154, 109);
            this.layoutControlItem16.MaxSize = new System.Drawing.Size(156, 30);
            this.layoutControlItem16.MinSize = new System.Drawing.Size(156, 30);
            this.layoutControlItem16.Name = "layoutControlItem16";
            this.layoutControlItem16.Size = new System.Drawing.Size(156, 30);
            this.layoutControlItem16.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom;
            this.layoutControlItem16.Spacing = new DevExpress.XtraLayout.Utils.Padding(0, 0, 2, 2);
            this.layoutControlItem16.Text = "layoutControlItem6";
            this.layoutControlItem16.TextSize = new System.Drawing.Size(0, 0);
            this.layoutControlItem16.TextVisible = false;
            // 
            // emptySpaceItem12
            // 
            this.emptySpaceItem12.AllowHotTrack = false;
            this.emptySpaceItem12.CustomizationFormText = "emptySpaceItem1";
            this.emptySpaceItem12.Location = new System.Drawing.Point(310, 0);
            this.emptySpaceItem12.MaxSize = new System.Drawing.Size(16, 139);
            this.emptySpaceItem12.MinSize = new System.Drawing.Size(16, 139);
            this.emptySpaceItem12.Name = "emptySpaceItem12";
            this.emptySpaceItem12.Size = new System.Drawing.Size(16, 139);
            this.emptySpaceItem12.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom;
            this.emptySpaceItem12.Text = "emptySpaceItem1";
            this.emptySpaceItem12.TextSize = new System.Drawing.Size(0, 0);
            // 
            // emptySpaceItem13
            // 
            this.emptySpaceItem13.AllowHotTrack = false;
            this.emptySpaceItem13.CustomizationFormText = "emptySpaceItem3";
            this.emptySpaceItem13.Location = new System.Drawing.Point(326, 49);
            this.emptySpaceItem13.MaxSize = new System.Drawing.Size(154, 30);
            this.emptySpaceItem13.MinSize = new System.Drawing.Size(154, 30);
            this.emptySpaceItem13.Name = "emptySpaceItem13";
            this.emptySpaceItem13.Size = new System.Drawing.Size(154, 30);
            this.emptySpaceItem13.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom;
            this.emptySpaceItem13.Text = "emptySpaceItem3";
            this.emptySpaceItem13.TextSize = new System.Drawing.Size(0, 0);
            // 
            // emptySpaceItem14
            // 
            this.emptySpaceItem14.AllowHotTrack = false;
            this.emptySpaceItem14.CustomizationFormText = "emptySpaceItem8";
            this.emptySpaceItem14.Location = new System.Drawing.Point(326, 79);
            this.emptySpaceItem14.MaxSize = new System.Drawing.Size(154, 30);
            this.emptySpaceItem14.MinSize = new System.Drawing.Size(154, 30);
            this.emptySpaceItem14.Name = "emptySpaceItem14";
            this.emptySpaceItem14.Size = new System.Drawing.Size(154, 30);
            this.emptySpaceItem14.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom;
            this.emptySpaceItem14.Text = "emptySpaceItem8";
            this.emptySpaceItem14.TextSize = new System.Drawing.Size(0, 0);
            // 
            // emptySpaceItem15
            // 
            this.emptySpaceItem15.AllowHotTrack = false;
            this.emptySpaceItem15.CustomizationFormText = "emptySpaceItem9";
            this.emptySpaceItem15.Location = new System.Drawing.Point(154, 79);
            this.emptySpaceItem15.MaxSize = new System.Drawing.Size(156, 30);
            this.emptySpaceItem15.MinSize = new System.Drawing.Size(156, 30);
            this.emptySpaceItem15.Name = "emptySpaceItem15";
            this.emptySpaceItem15.Size = new System.Drawing.Size(156, 30);
            this.emptySpaceItem15.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom;
            this.emptySpaceItem15.Text = "emptySpaceItem9";
            this.emptySpaceItem15.TextSize = new System.Drawing.Size(0, 0);
            // 
            // layoutControlItem17
            // 
            this.layoutControlItem17.Control = this.dmsTextBox20;
            this.layoutControlItem17.CustomizationFormText = "layoutControlItem9";
            this.layoutControlItem17.Location = new System.Drawing.Point(326, 109);
            this.layoutControlItem17.MaxSize = new System.Drawing.Size(154, 30);
            this.layoutControlItem17.MinSize = new System.Drawing.Size(154, 30);
            this.layoutControlItem17.Name = "layoutControlItem17";
            this.layoutControlItem17.Size = new System.Drawing.Size(154, 30);
            this.layoutControlItem17.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom;
            this.layoutControlItem17.Spacing = new DevExpress.XtraLayout.Utils.Padding(0, 0, 2, 2);
            this.layoutControlItem17.Text = "layoutControlItem9";
            this.layoutControlItem17.TextSize = new System.Drawing.Size(0, 0);
            this.layoutControlItem17.TextVisible = false;
            // 
            // emptySpaceItem16
            // 
            this.emptySpaceItem16.AllowHotTrack = false;
            this.emptySpaceItem16.CustomizationFormText = "emptySpaceItem10";
            this.emptySpaceItem16.Location = new System.Drawing.Point(0, 79);
            this.emptySpaceItem16.MaxSize = new System.Drawing.Size(154, 30);
            this.emptySpaceItem16.MinSize = new System.Drawing.Size(154, 30);
            this.emptySpaceItem16.Name = "emptySpaceItem16";
            this.emptySpaceItem16.Size = new System.Drawing.Size(154, 30);
            this.emptySpaceItem16.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom;
            this.emptySpaceItem16.Text = "emptySpaceItem10";
            this.emptySpaceItem16.TextSize = new System.Drawing.Size(0, 0);
            // 
            // emptySpaceItem17
            // 
            this.emptySpaceItem17.AllowHotTrack = false;
            this.emptySpaceItem17.CustomizationFormText = "emptySpaceItem11";
            this.emptySpaceItem17.Location = new System.Drawing.Point(480, 0);
            this.emptySpaceItem17.MaxSize = new System.Drawing.Size(10, 139);
            this.emptySpaceItem17.MinSize = new System.Drawing.Size(10, 139);
            this.emptySpaceItem17.Name = "emptySpaceItem17";
            this.emptySpaceItem17.Size = new System.Drawing.Size(10, 139);
            this.emptySpaceItem17.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom;
            this.emptySpaceItem17.Text = "emptySpaceItem11";
            this.emptySpaceItem17.TextSize = new System.Drawing.Size(0, 0);
            // 
            // layoutControlGroup8
            // 
            this.layoutControlGroup8.CustomizationFormText = "Output";
            this.layoutControlGroup8.Items.AddRange(new DevExpress.XtraLayout.BaseLayoutItem[] {
            this.simpleLabelItem8,
            this.simpleLabelItem9,
            this.layoutControlItem18,
            this.layoutControlItem19,
            this.simpleLabelItem10,
            this.simpleLabelItem11,
            this.emptySpaceItem18,
            this.simpleLabelItem12,
            this.layoutControlItem20,
            this.simpleLabelItem13,
            this.layoutControlItem21,
            this.layoutControlItem22,
            this.layoutControlItem23,
            this.emptySpaceItem19,
            this.emptySpaceItem20});
            this.layoutControlGroup8.Location = new System.Drawing.Point(0, 0);
            this.layoutControlGroup8.Name = "layoutControlGroup8";
            this.layoutControlGroup8.Size = new System.Drawing.Size(504, 181);
            this.layoutControlGroup8.Text = "Output";
            // 
            // simpleLabelItem8
            // 
            this.simpleLabelItem8.AllowHotTrack = false;
            this.simpleLabelItem8.CustomizationFormText = "VAT";
            this.simpleLabelItem8.Location = new System.Drawing.Point(154, 0);
            this.simpleLabelItem8.MaxSize = new System.Drawing.Size(156, 19);
            this.simpleLabelItem8.MinSize = new System.Drawing.Size(156, 19);
            this.simpleLabelItem8.Name = "simpleLabelItem8";
            this.simpleLabelItem8.Size = new System.Drawing.Size(156, 19);
            this.simpleLabelItem8.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom;
            this.simpleLabelItem8.Text = "VAT";
            this.simpleLabelItem8.TextSize = new System.Drawing.Size(131, 13);
            // 
            // simpleLabelItem9
            // 
            this.simpleLabelItem9.AllowHotTrack = false;
            this.simpleLabelItem9.CustomizationFormText = "Turnover";
            this.simpleLabelItem9.Location = new System.Drawing.Point(326, 0);
            this.simpleLabelItem9.MaxSize = new System.Drawing.Size(154, 19);
            this.simpleLabelItem9.MinSize = new System.Drawing.Size(154, 19);
            this.simpleLabelItem9.Name = "simpleLabelItem9";
            this.simpleLabelItem9.Size = new System.Drawing.Size(154, 19);
            this.simpleLabelItem9.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom;
            this.simpleLabelItem9.Text = "Turnover";
            this.simpleLabelItem9.TextSize = new System.Drawing.Size(131, 13);
            // 
            // layoutControlItem18
            // 
            this.layoutControlItem18.Control = this.dmsTextBox10;
            this.layoutControlItem18.CustomizationFormText = "layoutControlItem1";
            this.layoutControlItem18.Location = new System.Drawing.Point(154, 49);
            this.layoutControlItem18.Name = "layoutControlItem18";
            this.layoutControlItem18.Size = new System.Drawing.Size(156, 30);
            this.layoutControlItem18.Spacing = new DevExpress.XtraLayout.Utils.Padding(0, 0, 2, 2);
            this.layoutControlItem18.Text = "layoutControlItem1";
            this.layoutControlItem18.TextSize = new System.Drawing.Size(0, 0);
            this.layoutControlItem18.TextVisible = false;
            // 
            // layoutControlItem19
            // 
            this.layoutControlItem19.Control = this.dmsTextBox22;
            this.layoutControlItem19.CustomizationFormText = "layoutControlItem3";
            this.layoutControlItem19.Location = new System.Drawing.Point(326, 19);
            this.layoutControlItem19.MaxSize = new System.Drawing.Size(154, 30);
            this.layoutControlItem19.MinSize = new System.Drawing.Size(154, 30);
            this.layoutControlItem19.Name = "layoutControlItem19";
            this.layoutControlItem19.Size = new System.Drawing.Size(154, 30);
            this.layoutControlItem19.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom;
            this.layoutControlItem19.Spacing = new DevExpress.XtraLayout.Utils.Padding(0, 0, 2, 2);
            this.layoutControlItem19.Text = "layoutControlItem3";
            this.layoutControlItem19.TextSize = new System.Drawing.Size(0, 0);
            this.layoutControlItem19.TextVisible = false;
            // 
            // simpleLabelItem10
            // 
            this.simpleLabelItem10.AllowHotTrack = false;
            this.simpleLabelItem10.CustomizationFormText = "EC Output VAT Acquisitions";
            this.simpleLabelItem10.Location = new System.Drawing.Point(0, 49);
            this.simpleLabelItem10.MaxSize = new System.Drawing.Size(154, 30);
            this.simpleLabelItem10.MinSize = new System.Drawing.Size(154, 30);
            this.simpleLabelItem10.Name = "simpleLabelItem10";
            this.simpleLabelItem10.Size = new System.Drawing.Size(154, 30);
            this.simpleLabelItem10.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom;
            this.simpleLabelItem10.Text = "EC Output VAT Acquisitions";
            this.simpleLabelItem10.TextSize = new System.Drawing.Size(131, 13);
            // 
            // simpleLabelItem11
            // 
            this.simpleLabelItem11.AllowHotTrack = false;
            this.simpleLabelItem11.CustomizationFormText = "Output";
            this.simpleLabelItem11.Location = new System.Drawing.Point(0, 19);
            this.simpleLabelItem11.MaxSize = new System.Drawing.Size(154, 30);
            this.simpleLabelItem11.MinSize = new System.Drawing.Size(154, 30);
            this.simpleLabelItem11.Name = "simpleLabelItem11";
            this.simpleLabelItem11.Size = new System.Drawing.Size(154, 30);
            this.simpleLabelItem11.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom;
            this.simpleLabelItem11.Text = "Output";
            this.simpleLabelItem11.TextSize = new System.Drawing.Size(131, 13);
            // 
            // emptySpaceItem18
            // 
            this.emptySpaceItem18.AllowHotTrack = false;
            this.emptySpaceItem18.CustomizationFormText = "emptySpaceItem4";
            this.emptySpaceItem18.Location = new System.Drawing.Point(0, 0);
            this.emptySpaceItem18.MaxSize = new System.Drawing.Size(154, 19);
            this.emptySpaceItem18.MinSize = new System.Drawing.Size(154, 19);
            this.emptySpaceItem18.Name = "emptySpaceItem18";
            this.emptySpaceItem18.Size = new System.Drawing.Size(154, 19);
            this.emptySpaceItem18.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom;
            this.emptySpaceItem18.Text = "emptySpaceItem4";
            this.emptySpaceItem18.TextSize = new System.Drawing.Size(0, 0);
            // 
            // simpleLabelItem12
            // 
            this.simpleLabelItem12.AllowHotTrack = false;
            this.simpleLabelItem12.CustomizationFormText = "Margin VAT";
            this.simpleLabelItem12.Location = new System.Drawing.Point(0, 79);
            this.simpleLabelItem12.MaxSize = new System.Drawing.Size(310, 30);
            this.simpleLabelItem12.MinSize = new System.Drawing.Size(310, 30);
            this.simpleLabelItem12.Name = "simpleLabelItem12";
            this.simpleLabelItem12.Size = new System.Drawing.Size(310, 30);
            this.simpleLabelItem12.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom;
            this.simpleLabelItem12.Text = "Margin VAT";
            this.simpleLabelItem12.TextSize = new System.Drawing.Size(131, 13);
            // 
            // layoutControlItem20
            // 
            this.layoutControlItem20.Control = this.dmsTextBox19;
            this.layoutControlItem20.CustomizationFormText = "layoutControlItem4";
            this.layoutControlItem20.Location = new System.Drawing.Point(326, 79);
            this.layoutControlItem20.MaxSize = new System.Drawing.Size(154, 30);
            this.layoutControlItem20.MinSize = new System.Drawing.Size(154, 30);
            this.layoutControlItem20.Name = "layoutControlItem20";
            this.layoutControlItem20.Size = new System.Drawing.Size(154, 30);
            this.layoutControlItem20.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom;
            this.layoutControlItem20.Spacing = new DevExpress.XtraLayout.Utils.Padding(0, 0, 2, 2);
            this.layoutControlItem20.Text = "layoutControlItem4";
            this.layoutControlItem20.TextSize = new System.Drawing.Size(0, 0);
            this.layoutControlItem20.TextVisible = false;
            // 
            // simpleLabelItem13
            // 
            this.simpleLabelItem13.AllowHotTrack = false;
            this.simpleLabelItem13.CustomizationFormText = "Total Output";
            this.simpleLabelItem13.Location = new System.Drawing.Point(0, 109);
            this.simpleLabelItem13.MaxSize = new System.Drawing.Size(154, 30);
            this.simpleLabelItem13.MinSize = new System.Drawing.Size(154, 30);
            this.simpleLabelItem13.Name = "simpleLabelItem13";
            this.simpleLabelItem13.Size = new System.Drawing.Size(154, 30);
            this.simpleLabelItem13.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom;
            this.simpleLabelItem13.Text = "Total Output";
            this.simpleLabelItem13.TextSize = new System.Drawing.Size(131, 13);
            // 
            // layoutControlItem21
            // 
            this.layoutControlItem21.Control = this.dmsTextBox21;
            this.layoutControlItem21.CustomizationFormText = "layoutControlItem5";
            this.layoutControlItem21.Location = new System.Drawing.Point(154, 19);
            this.layoutControlItem21.Name = "layoutControlItem21";
            this.layoutControlItem21.Size = new System.Drawing.Size(156, 30);
            this.layoutControlItem21.Spacing = new DevExpress.XtraLayout.Utils.Padding(0, 0, 2, 2);
            this.layoutControlItem21.Text = "layoutControlItem5";
            this.layoutControlItem21.TextSize = new System.Drawing.Size(0, 0);
            this.layoutControlItem21.TextVisible = false;
            // 
            // layoutControlItem22
            // 
            this.layoutControlItem22.Control = this.dmsTextBox17;
            this.layoutControlItem22.CustomizationFormText = "layoutControlItem2";
            this.layoutControlItem22.Location = new System.Drawing.Point(326, 109);
            this.layoutControlItem22.MaxSize = new System.Drawing.Size(154, 30);
            this.layoutControlItem22.MinSize = new System.Drawing.Size(154, 30);
            this.layoutControlItem22.Name = "layoutControlItem22";
            this.layoutControlItem22.Size = new System.Drawing.Size(154, 30);
            this.layoutControlItem22.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom;
            this.layoutControlItem22.Spacing = new DevExpress.XtraLayout.Utils.Padding(0, 0, 2, 2);
            this.layoutControlItem22.Text = "layoutControlItem2";
            this.layoutControlItem22.TextSize = new System.Drawing.Size(0, 0);
            this.layoutControlItem22.TextVisible = false;
            // 
            // layoutControlItem23
            // 
            this.layoutControlItem23.Control = this.dmsTextBox15;
            this.layoutControlItem23.CustomizationFormText = "layoutControlItem6";
            this.layoutControlItem23.Location = new System.Drawing.Point(154, 109);
            this.layoutControlItem23.MaxSize = new System.Drawing.Size(156, 30);
            this.layoutControlItem23.MinSize = new System.Drawing.Size(156, 30);
            this.layoutControlItem23.Name = "layoutControlItem23";
            this.layoutControlItem23.Size = new System.Drawing.Size(156, 30);
            this.layoutControlItem23.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom;
            this.layoutControlItem23.Spacing = new DevExpress.XtraLayout.Utils.Padding(0, 0, 2, 2);
            this.layoutControlItem23.Text = "layoutControlItem6";
            this.layoutControlItem23.TextSize = new System.Drawing.Size(0, 0);
            this.layoutControlItem23.TextVisible = false;
            // 
            // emptySpaceItem19
            // 
            this.emptySpaceItem19.AllowHotTrack = false;
            this.emptySpaceItem19.CustomizationFormText = "emptySpaceItem1";
            this.emptySpaceItem19.Location = new System.Drawing.Point(310, 0);
            this.emptySpaceItem19.MaxSize = new System.Drawing.Size(16, 139);
            this.emptySpaceItem19.MinSize = new System.Drawing.Size(16, 139);
            this.emptySpaceItem19.Name = "emptySpaceItem19";
            this.emptySpaceItem19.Size = new System.Drawing.Size(16, 139);
            this.emptySpaceItem19.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom;
            this.emptySpaceItem19.Text = "emptySpaceItem1";
            this.emptySpaceItem19.TextSize = new System.Drawing.Size(0, 0);
            // 
            // emptySpaceItem20
            // 
            this.emptySpaceItem20.AllowHotTrack = false;
            this.emptySpaceItem20.CustomizationFormText = "emptySpaceItem3";
            this.emptySpaceItem20.Location = new System.Drawing.Point(326, 49);
            this.emptySpaceItem20.MaxSize = new System.Drawing.Size(154, 30);
            this.emptySpaceItem20.MinSize = new System.Drawing.Size(154, 30);
            this.emptySpaceItem20.Name = "emptySpaceItem20";
            this.emptySpaceItem20.Size = new System.Drawing.Size(154, 30);
            this.emptySpaceItem20.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom;
            this.emptySpaceItem20.Text = "emptySpaceItem3";
            this.emptySpaceItem20.TextSize = new System.Drawing.Size(0, 0);
            // 
            // layoutControlItem24
            // 
            this.layoutControlItem24.Control = this.rptBackdatedEntries;
            this.layoutControlItem24.CustomizationFormText = "layoutControlItem11";
            this.layoutControlItem24.Location = new System.Drawing.Point(0, 205);
            this.layoutControlItem24.Name = "layoutControlItem24";
            this.layoutControlItem24.Size = new System.Drawing.Size(1042, 367);
            this.layoutControlItem24.Text = "layoutControlItem11";
            this.layoutControlItem24.TextSize = new System.Drawing.Size(0, 0);
            this.layoutControlItem24.TextVisible = false;
            // 
            // tabPagePostDatedEntries
            // 
            this.tabPagePostDatedEntries.Appearance.Header.Font = new System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.tabPagePostDatedEntries.Appearance.Header.Options.UseFont = true;
            this.tabPagePostDatedEntries.Controls.Add(this.layoutControl3);
            this.tabPagePostDatedEntries.Name = "tabPagePostDatedEntries";
            this.tabPagePostDatedEntries.Size = new System.Drawing.Size(916, 629);
            this.tabPagePostDatedEntries.Text = "Post Dated Entries";
            // 
            // layoutControl3
            // 
            this.layoutControl3.Controls.Add(this.dmsTextBox9);
            this.layoutControl3.Controls.Add(this.dmsTextBox7);
            this.layoutControl3.Controls.Add(this.dmsTextBox1);
            this.layoutControl3.Controls.Add(this.dmsTextBox4);
            this.layoutControl3.Controls.Add(this.dmsTextBox12);
            this.layoutControl3.Controls.Add(this.dmsTextBox8);
            this.layoutControl3.Controls.Add(this.dmsTextBox3);
            this.layoutControl3.Controls.Add(this.dmsTextBox6);
            this.layoutControl3.Controls.Add(this.dmsTextBox2);
            this.layoutControl3.Controls.Add(this.dmsTextBox11);
            this.layoutControl3.Controls.Add(this.dmsTextBox5);
            this.layoutControl3.Controls.Add(this.rptPostVat);
            this.layoutControl3.Dock = System.Windows.Forms.DockStyle.Fill;
            this.layoutControl3.Location = new System.Drawing.Point(0, 0);
            this.layoutControl3.Name = "layoutControl3";
            this.layoutControl3.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = new System.Drawing.Rectangle(976, 375, 650, 400);
            this.layoutControl3.Root = this.layoutControlGroup3;
            this.layoutControl3.Size = new System.Drawing.Size(916, 629);
            this.layoutControl3.TabIndex = 0;
            this.layoutControl3.Text = "layoutControl3";
            // 
            // dmsTextBox9
            // 
            this.dmsTextBox9.AccessibleName = "DorleVo.DmsTextBox";
            this.dmsTextBox9.Amc = 16;
            this.dmsTextBox9.Appearance.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.dmsTextBox9.Appearance.Options.UseFont = true;
            this.dmsTextBox9.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink;
            this.dmsTextBox9.DmsDataControl = null;
            this.dmsTextBox9.Enabled = false;
            this.dmsTextBox9.IsModified = false;
            this.dmsTextBox9.IsSage = false;
            this.dmsTextBox9.Location = new System.Drawing.Point(704, 115);
            this.dmsTextBox9.MultiLine = false;
            this.dmsTextBox9.MultiLineSeperator = "ü";
            this.dmsTextBox9.Name = "dmsTextBox9";
            this.dmsTextBox9.Password = false;
            this.dmsTextBox9.RecordName = "Report";
            this.dmsTextBox9.SelectionStart = ((object)(0));
            this.dmsTextBox9.Size = new System.Drawing.Size(152, 22);
            this.dmsTextBox9.Svmc = 0;
            this.dmsTextBox9.TabIndex = 13;
            this.dmsTextBox9.Type = DorleVo.DmsTextBox.DataType.dbDecimal;
            this.dmsTextBox9.Vmc = 3;
            // 
            // dmsTextBox7
            // 
            this.dmsTextBox7.AccessibleName = "DorleVo.DmsTextBox";
            this.dmsTextBox7.Amc = 13;
            this.dmsTextBox7.Appearance.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.dmsTextBox7.Appearance.Options.UseFont = true;
            this.dmsTextBox7.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink;
            this.dmsTextBox7.DmsDataControl = null;
            this.dmsTextBox7.Enabled = false;
            this.dmsTextBox7.IsModified = false;
            this.dmsTextBox7.IsSage = false;
            this.dmsTextBox7.Location = new System.Drawing.Point(876, 85);
            this.dmsTextBox7.MultiLine = false;
            this.dmsTextBox7.MultiLineSeperator = "ü";
            this.dmsTextBox7.Name = "dmsTextBox7";
            this.dmsTextBox7.Password = false;
            this.dmsTextBox7.RecordName = "Report";
            this.dmsTextBox7.SelectionStart = ((object)(0));
            this.dmsTextBox7.Size = new System.Drawing.Size(150, 22);
            this.dmsTextBox7.Svmc = 0;
            this.dmsTextBox7.TabIndex = 14;
            this.dmsTextBox7.Type = DorleVo.DmsTextBox.DataType.dbDecimal;
            this.dmsTextBox7.Vmc = 0;
            // 
            // dmsTextBox1
            // 
            this.dmsTextBox1.AccessibleName = "DorleVo.DmsTextBox";
            this.dmsTextBox1.Amc = 11;
            this.dmsTextBox1.Appearance.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.dmsTextBox1.Appearance.Options.UseFont = true;
            this.dmsTextBox1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink;
            this.dmsTextBox1.DmsDataControl = null;
            this.dmsTextBox1.Enabled = false;
            this.dmsTextBox1.IsModified = false;
            this.dmsTextBox1.IsSage = false;
            this.dmsTextBox1.Location = new System.Drawing.Point(704, 85);
            this.dmsTextBox1.MultiLine = false;
            this.dmsTextBox1.MultiLineSeperator = "ü";
            this.dmsTextBox1.Name = "dmsTextBox1";
            this.dmsTextBox1.Password = false;
            this.dmsTextBox1.RecordName = "Report";
            this.dmsTextBox1.SelectionStart = ((object)(0));
            this.dmsTextBox1.Size = new System.Drawing.Size(152, 22);
            this.dmsTextBox1.Svmc = 0;
            this.dmsTextBox1.TabIndex = 16;
            this.dmsTextBox1.Type = DorleVo.DmsTextBox.DataType.dbDecimal;
            this.dmsTextBox1.Vmc = 0;
            // 
            // dmsTextBox4
            // 
            this.dmsTextBox4.AccessibleName = "DorleVo.DmsTextBox";
            this.dmsTextBox4.Amc = 22;
            this.dmsTextBox4.Appearance.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.dmsTextBox4.Appearance.Options.UseFont = true;
            this.dmsTextBox4.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink;
            this.dmsTextBox4.DmsDataControl = null;
            this.dmsTextBox4.Enabled = false;
            this.dmsTextBox4.IsModified = false;
            this.dmsTextBox4.IsSage = false;
            this.dmsTextBox4.Location = new System.Drawing.Point(704, 175);
            this.dmsTextBox4.MultiLine = false;
            this.dmsTextBox4.MultiLineSeperator = "ü";
            this.dmsTextBox4.Name = "dmsTextBox4";
            this.dmsTextBox4.Password = false;
            this.dmsTextBox4.RecordName = "Report";
            this.dmsTextBox4.SelectionStart = ((object)(0));
            this.dmsTextBox4.Size = new System.Drawing.Size(152, 22);
            this.dmsTextBox4.Svmc = 0;
            this.dmsTextBox4.TabIndex = 18;
            this.dmsTextBox4.Type = DorleVo.DmsTextBox.DataType.dbDecimal;
            this.dmsTextBox4.Vmc = 3;
            // 
            // dmsTextBox12
            // 
            this.dmsTextBox12.AccessibleName = "DorleVo.DmsTextBox";
            this.dmsTextBox12.Amc = 22;
            this.dmsTextBox12.Appearance.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.dmsTextBox12.Appearance.Options.UseFont = true;
            this.dmsTextBox12.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink;
            this.dmsTextBox12.DmsDataControl = null;
            this.dmsTextBox12.Enabled = false;
            this.dmsTextBox12.IsModified = false;
            this.dmsTextBox12.IsSage = false;
            this.dmsTextBox12.Location = new System.Drawing.Point(876, 175);
            this.dmsTextBox12.MultiLine = false;
            this.dmsTextBox12.MultiLineSeperator = "ü";
            this.dmsTextBox12.Name = "dmsTextBox12";
            this.dmsTextBox12.Password = false;
            this.dmsTextBox12.RecordName = "Report";
            this.dmsTextBox12.SelectionStart = ((object)(0));
            this.dmsTextBox12.Size = new System.Drawing.Size(150, 22);
            this.dmsTextBox12.Svmc = 0;
            this.dmsTextBox12.TabIndex = 19;
            this.dmsTextBox12.Type = DorleVo.DmsTextBox.DataType.dbDecimal;
            this.dmsTextBox12.Vmc = 4;
            // 
            // dmsTextBox8
            // 
            this.dmsTextBox8.AccessibleName = "DorleVo.DmsTextBox";
            this.dmsTextBox8.Amc = 16;
            this.dmsTextBox8.Appearance.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.dmsTextBox8.Appearance.Options.UseFont = true;
            this.dmsTextBox8.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink;
            this.dmsTextBox8.DmsDataControl = null;
            this.dmsTextBox8.Enabled = false;
            this.dmsTextBox8.IsModified = false;
            this.dmsTextBox8.IsSage = false;
            this.dmsTextBox8.Location = new System.Drawing.Point(200, 115);
            this.dmsTextBox8.MultiLine = false;
            this.dmsTextBox8.MultiLineSeperator = "ü";
            this.dmsTextBox8.Name = "dmsTextBox8";
            this.dmsTextBox8.Password = false;
            this.dmsTextBox8.RecordName = "Report";
            this.dmsTextBox8.SelectionStart = ((object)(0));
            this.dmsTextBox8.Size = new System.Drawing.Size(152, 22);
            this.dmsTextBox8.Svmc = 0;
            this.dmsTextBox8.TabIndex = 13;
            this.dmsTextBox8.Type = DorleVo.DmsTextBox.DataType.dbDecimal;
            this.dmsTextBox8.Vmc = 3;
            // 
            // dmsTextBox3
            // 
            this.dmsTextBox3.AccessibleName = "DorleVo.DmsTextBox";
            this.dmsTextBox3.Amc = 14;
            this.dmsTextBox3.Appearance.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.dmsTextBox3.Appearance.Options.UseFont = true;
            this.dmsTextBox3.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink;
            this.dmsTextBox3.DmsDataControl = null;
            this.dmsTextBox3.Enabled = false;
            this.dmsTextBox3.IsModified = false;
            this.dmsTextBox3.IsSage = false;
            this.dmsTextBox3.Location = new System.Drawing.Point(372, 85);
            this.dmsTextBox3.MultiLine = false;
            this.dmsTextBox3.MultiLineSeperator = "ü";
            this.dmsTextBox3.Name = "dmsTextBox3";
            this.dmsTextBox3.Password = false;
            this.dmsTextBox3.RecordName = "Report";
            this.dmsTextBox3.SelectionStart = ((object)(0));
            this.dmsTextBox3.Size = new System.Drawing.Size(150, 22);
            this.dmsTextBox3.Svmc = 0;
            this.dmsTextBox3.TabIndex = 14;
            this.dmsTextBox3.Type = DorleVo.DmsTextBox.DataType.dbDecimal;
            this.dmsTextBox3.Vmc = 0;
            // 
            // dmsTextBox6
            // 
            this.dmsTextBox6.AccessibleName = "DorleVo.DmsTextBox";
            this.dmsTextBox6.Amc = 15;
            this.dmsTextBox6.Appearance.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.dmsTextBox6.Appearance.Options.UseFont = true;
            this.dmsTextBox6.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink;
            this.dmsTextBox6.DmsDataControl = null;
            this.dmsTextBox6.Enabled = false;
            this.dmsTextBox6.IsModified = false;
            this.dmsTextBox6.IsSage = false;
            this.dmsTextBox6.Location = new System.Drawing.Point(372, 145);
            this.dmsTextBox6.MultiLine = false;
            this.dmsTextBox6.MultiLineSeperator = "ü";
            this.dmsTextBox6.Name = "dmsTextBox6";
            this.dmsTextBox6.Password = false;
            this.dmsTextBox6.RecordName = "Report";
            this.dmsTextBox6.SelectionStart = ((object)(0));
            this.dmsTextBox6.Size = new System.Drawing.Size(150, 22);
            this.dmsTextBox6.Svmc = 0;
            this.dmsTextBox6.TabIndex = 15;
            this.dmsTextBox6.Type = DorleVo.DmsTextBox.DataType.dbDecimal;
            this.dmsTextBox6.Vmc = 3;
            // 
            // dmsTextBox2
            // 
            this.dmsTextBox2.AccessibleName = "DorleVo.DmsTextBox";
            this.dmsTextBox2.Amc = 12;
            this.dmsTextBox2.Appearance.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.dmsTextBox2.Appearance.Options.UseFont = true;
            this.dmsTextBox2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink;
            this.dmsTextBox2.DmsDataControl = null;
            this.dmsTextBox2.Enabled = false;
            this.dmsTextBox2.IsModified = false;
            this.dmsTextBox2.IsSage = false;
            this.dmsTextBox2.Location = new System.Drawing.Point(200, 85);
            this.dmsTextBox2.MultiLine = false;
            this.dmsTextBox2.MultiLineSeperator = "ü";
            this.dmsTextBox2.Name = "dmsTextBox2";
            this.dmsTextBox2.Password = false;
            this.dmsTextBox2.RecordName = "Report";
            this.dmsTextBox2.SelectionStart = ((object)(0));
            this.dmsTextBox2.Size = new System.Drawing.Size(152, 22);
            this.dmsTextBox2.Svmc = 0;
            this.dmsTextBox2.TabIndex = 16;
            this.dmsTextBox2.Type = DorleVo.DmsTextBox.DataType.dbDecimal;
            this.dmsTextBox2.Vmc = 0;
            // 
            // dmsTextBox11
            // 
            this.dmsTextBox11.AccessibleName = "DorleVo.DmsTextBox";
            this.dmsTextBox11.Amc = 22;
            this.dmsTextBox11.Appearance.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.dmsTextBox11.Appearance.Options.UseFont = true;
            this.dmsTextBox11.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink;
            this.dmsTextBox11.DmsDataControl = null;
            this.dmsTextBox11.Enabled = false;
            this.dmsTextBox11.IsModified = false;
            this.dmsTextBox11.IsSage = false;
            this.dmsTextBox11.Location = new System.Drawing.Point(372, 175);
            this.dmsTextBox11.MultiLine = false;
            this.dmsTextBox11.MultiLineSeperator = "ü";
            this.dmsTextBox11.Name = "dmsTextBox11";
            this.dmsTextBox11.Password = false;
            this.dmsTextBox11.RecordName = "Report";
            this.dmsTextBox11.SelectionStart = ((object)(0));
            this.dmsTextBox11.Size = new System.Drawing.Size(150, 22);
            this.dmsTextBox11.Svmc = 0;
            this.dmsTextBox11.TabIndex = 17;
            this.dmsTextBox11.Type = DorleVo.DmsTextBox.DataType.dbDecimal;
            this.dmsTextBox11.Vmc = 2;
            // 
            // dmsTextBox5
            // 
            this.dmsTextBox5.AccessibleName = "DorleVo.DmsTextBox";
            this.dmsTextBox5.Amc = 22;
            this.dmsTextBox5.Appearance.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.dmsTextBox5.Appearance.Options.UseFont = true;
            this.dmsTextBox5.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink;
            this.dmsTextBox5.DmsDataControl = null;
            this.dmsTextBox5.Enabled = false;
            this.dmsTextBox5.IsModified = false;
            this.dmsTextBox5.IsSage = false;
            this.dmsTextBox5.Location = new System.Drawing.Point(200, 175);
            this.dmsTextBox5.MultiLine = false;
            this.dmsTextBox5.MultiLineSeperator = "ü";
            this.dmsTextBox5.Name = "dmsTextBox5";
            this.dmsTextBox5.Password = false;
            this.dmsTextBox5.RecordName = "Report";
            this.dmsTextBox5.SelectionStart = ((object)(0));
            this.dmsTextBox5.Size = new System.Drawing.Size(152, 22);
            this.dmsTextBox5.Svmc = 0;
            this.dmsTextBox5.TabIndex = 18;
            this.dmsTextBox5.Type = DorleVo.DmsTextBox.DataType.dbDecimal;
            this.dmsTextBox5.Vmc = 1;
            // 
            // rptPostVat
            // 
            this.rptPostVat.AllowColumnMove = true;
            this.rptPostVat.AllowSort = true;
            this.rptPostVat.AllowUpdate = false;
            this.rptPostVat.AllowUpdateOnBlur = false;
            this.rptPostVat.AlternatingRows = false;
            this.rptPostVat.Appearance.BorderColor = System.Drawing.Color.Transparent;
            this.rptPostVat.Appearance.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.rptPostVat.Appearance.Options.UseBorderColor = true;
            this.rptPostVat.Appearance.Options.UseFont = true;
            this.rptPostVat.AutoFilter = true;
            this.rptPostVat.CaptionHeight = 17;
            this.rptPostVat.CollapseColor = System.Drawing.Color.Black;
            this.rptPostVat.Cursor = System.Windows.Forms.Cursors.Default;
            this.rptPostVat.DataMember = "";
            this.rptPostVat.DataSource = null;
            this.rptPostVat.DataView = null;
            clsDmsData2.NoEvents = false;
            clsDmsData2.OperatingSilent = false;
            clsDmsData2.SessionId = "";
            this.rptPostVat.DmsDataControl = clsDmsData2;
            this.rptPostVat.ExpandColor = System.Drawing.Color.Black;
            this.rptPostVat.FetchRowStyles = true;
            this.rptPostVat.FilterBar = false;
            this.rptPostVat.GroupBar = true;
            this.rptPostVat.GroupByCaption = "Drag a column header here to group by that column";
            this.rptPostVat.GroupSummary = DorleVo.DmsReport.GroupFooterMode.ByRow;
            this.rptPostVat.Heading = "Report";
            this.rptPostVat.Location = new System.Drawing.Point(22, 227);
            this.rptPostVat.MainViewStyle = DorleVo.DmsReport.ViewStyles.GridView;
            this.rptPostVat.MarqueeStyle = null;
            this.rptPostVat.MultiSelect = false;
            this.rptPostVat.Name = "rptPostVat";
            this.rptPostVat.ReportFont = new System.Drawing.Font("Tahoma", 8.25F);
            this.rptPostVat.ScrollTrack = false;
            this.rptPostVat.ShowSelectedCell = true;
            this.rptPostVat.Size = new System.Drawing.Size(1038, 380);
            this.rptPostVat.SourceDataView = null;
            this.rptPostVat.TabIndex = 20;
            this.rptPostVat.ToolTipController = null;
            this.rptPostVat.WrapCellPointer = true;
            // 
            // layoutControlGroup3
            // 
            this.layoutControlGroup3.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.True;
            this.layoutControlGroup3.GroupBordersVisible = false;
            this.layoutControlGroup3.Items.AddRange(new DevExpress.XtraLayout.BaseLayoutItem[] {
            this.layoutControlGroup5});
            this.layoutControlGroup3.Name = "Root";
            this.layoutControlGroup3.Size = new System.Drawing.Size(1082, 629);
            this.layoutControlGroup3.TextVisible = false;
            // 
            // layoutControlGroup5
            // 
            this.layoutControlGroup5.CustomizationFormText = "Root";
            this.layoutControlGroup5.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.True;
            this.layoutControlGroup5.GroupBordersVisible = false;
            this.layoutControlGroup5.Items.AddRange(new DevExpress.XtraLayout.BaseLayoutItem[] {
            this.layoutControlGroup9,
            this.layoutControlItem25});
            this.layoutControlGroup5.Location = new System.Drawing.Point(0, 0);
            this.layoutControlGroup5.Name = "layoutControlGroup5";
            this.layoutControlGroup5.Size = new System.Drawing.Size(1062, 609);
            this.layoutControlGroup5.Spacing = new DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0);
            this.layoutControlGroup5.Text = "Root";
            this.layoutControlGroup5.TextVisible = false;
            // 
            // layoutControlGroup9
            // 
            this.layoutControlGroup9.CustomizationFormText = "lcGroupParams";
            this.layoutControlGroup9.Items.AddRange(new DevExpress.XtraLayout.BaseLayoutItem[] {
            this.layoutControlGroup10,
            this.layoutControlGroup11});
            this.layoutControlGroup9.Location = new System.Drawing.Point(0, 0);
            this.layoutControlGroup9.Name = "layoutControlGroup9";
            this.layoutControlGroup9.Size = new System.Drawing.Size(1042, 205);
            this.layoutControlGroup9.Text = "lcGroupParams";
            this.layoutControlGroup9.TextVisible = false;
            // 
            // layoutControlGroup10
            // 
            this.layoutControlGroup10.CustomizationFormText = "lcGroupInput";
            this.layoutControlGroup10.Items.AddRange(new DevExpress.XtraLayout.BaseLayoutItem[] {
            this.simpleLabelItem1,
            this.simpleLabelItem2,
            this.layoutControlItem2,
            this.layoutControlItem3,
            this.simpleLabelItem14,
            this.simpleLabelItem15,
            this.emptySpaceItem1,
            this.simpleLabelItem16,
            this.layoutControlItem4,
            this.layoutControlItem5,
            this.emptySpaceItem3,
            this.emptySpaceItem4,
            this.emptySpaceItem5,
            this.emptySpaceItem6,
            this.layoutControlItem6,
            this.emptySpaceItem7,
            this.emptySpaceItem8});
            this.layoutControlGroup10.Location = new System.Drawing.Point(504, 0);
            this.layoutControlGroup10.Name = "layoutControlGroup10";
            this.layoutControlGroup10.Size = new System.Drawing.Size(514, 181);
            this.layoutControlGroup10.Text = "Input";
            // 
            // simpleLabelItem1
            // 
            this.simpleLabelItem1.AllowHotTrack = false;
            this.simpleLabelItem1.CustomizationFormText = "VAT";
            this.simpleLabelItem1.Location = new System.Drawing.Point(154, 0);
            this.simpleLabelItem1.MaxSize = new System.Drawing.Size(156, 19);
            this.simpleLabelItem1.MinSize = new System.Drawing.Size(156, 19);
            this.simpleLabelItem1.Name = "simpleLabelItem1";
            this.simpleLabelItem1.Size = new System.Drawing.Size(156, 19);
            this.simpleLabelItem1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom;
            this.simpleLabelItem1.Text = "VAT";
            this.simpleLabelItem1.TextSize = new System.Drawing.Size(131, 13);
            // 
            // simpleLabelItem2
            // 
            this.simpleLabelItem2.AllowHotTrack = false;
            this.simpleLabelItem2.CustomizationFormText = "Turnover";
            this.simpleLabelItem2.Location = new System.Drawing.Point(326, 0);
            this.simpleLabelItem2.MaxSize = new System.Drawing.Size(154, 19);
            this.simpleLabelItem2.MinSize = new System.Drawing.Size(154, 19);
            this.simpleLabelItem2.Name = "simpleLabelItem2";
            this.simpleLabelItem2.Size = new System.Drawing.Size(154, 19);
            this.simpleLabelItem2.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom;
            this.simpleLabelItem2.Text = "Turnover";
            this.simpleLabelItem2.TextSize = new System.Drawing.Size(131, 13);
            // 
            // layoutControlItem2
            // 
            this.layoutControlItem2.Control = this.dmsTextBox9;
            this.layoutControlItem2.CustomizationFormText = "layoutControlItem1";
            this.layoutControlItem2.Location = new System.Drawing.Point(154, 49);
            this.layoutControlItem2.MaxSize = new System.Drawing.Size(156, 30);
            this.layoutControlItem2.MinSize = new System.Drawing.Size(156, 30);
            this.layoutControlItem2.Name = "layoutControlItem2";
            this.layoutControlItem2.Size = new System.Drawing.Size(156, 30);
            this.layoutControlItem2.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom;
            this.layoutControlItem2.Spacing = new DevExpress.XtraLayout.Utils.Padding(0, 0, 2, 2);
            this.layoutControlItem2.Text = "layoutControlItem1";
            this.layoutControlItem2.TextSize = new System.Drawing.Size(0, 0);
            this.layoutControlItem2.TextVisible = false;
            // 
            // layoutControlItem3
            // 
            this.layoutControlItem3.Control = this.dmsTextBox7;
            this.layoutControlItem3.CustomizationFormText = "layoutControlItem3";
            this.layoutControlItem3.Location = new System.Drawing.Point(326, 19);
            this.layoutControlItem3.MaxSize = new System.Drawing.Size(154, 30);
            this.layoutControlItem3.MinSize = new System.Drawing.Size(154, 30);
            this.layoutControlItem3.Name = "layoutControlItem3";
            this.layoutControlItem3.Size = new System.Drawing.Size(154, 30);
            this.layoutControlItem3.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom;
            this.layoutControlItem3.Spacing = new DevExpress.XtraLayout.Utils.Padding(0, 0, 2, 2);
            this.layoutControlItem3.TextSize = new System.Drawing.Size(0, 0);
            this.layoutControlItem3.TextVisible = false;
            // 
            // simpleLabelItem14
            // 
            this.simpleLabelItem14.AllowHotTrack = false;
            this.simpleLabelItem14.CustomizationFormText = "EC Output VAT Acquisitions";
            this.simpleLabelItem14.Location = new System.Drawing.Point(0, 49);
            this.simpleLabelItem14.MaxSize = new System.Drawing.Size(154, 30);
            this.simpleLabelItem14.MinSize = new System.Drawing.Size(154, 30);
            this.simpleLabelItem14.Name = "simpleLabelItem14";
            this.simpleLabelItem14.Size = new System.Drawing.Size(154, 30);
            this.simpleLabelItem14.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom;
            this.simpleLabelItem14.Text = "EC Input VAT Acquisitions";
            this.simpleLabelItem14.TextSize = new System.Drawing.Size(131, 13);
            // 
            // simpleLabelItem15
            // 
            this.simpleLabelItem15.AllowHotTrack = false;
            this.simpleLabelItem15.CustomizationFormText = "Output";
            this.simpleLabelItem15.Location = new System.Drawing.Point(0, 19);
            this.simpleLabelItem15.MaxSize = new System.Drawing.Size(154, 30);
            this.simpleLabelItem15.MinSize = new System.Drawing.Size(154, 30);
            this.simpleLabelItem15.Name = "simpleLabelItem15";
            this.simpleLabelItem15.Size = new System.Drawing.Size(154, 30);
            this.simpleLabelItem15.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom;
            this.simpleLabelItem15.Text = "Input VAT";
            this.simpleLabelItem15.TextSize = new System.Drawing.Size(131, 13);
            // 
            // emptySpaceItem1
            // 
            this.emptySpaceItem1.AllowHotTrack = false;
            this.emptySpaceItem1.CustomizationFormText = "emptySpaceItem4";
            this.emptySpaceItem1.Location = new System.Drawing.Point(0, 0);
            this.emptySpaceItem1.MaxSize = new System.Drawing.Size(154, 19);
            this.emptySpaceItem1.MinSize = new System.Drawing.Size(154, 19);
            this.emptySpaceItem1.Name = "emptySpaceItem1";
            this.emptySpaceItem1.Size = new System.Drawing.Size(154, 19);
            this.emptySpaceItem1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom;
            this.emptySpaceItem1.Text = "emptySpaceItem4";
            this.emptySpaceItem1.TextSize = new System.Drawing.Size(0, 0);
            // 
            // simpleLabelItem16
            // 
            this.simpleLabelItem16.AllowHotTrack = false;
            this.simpleLabelItem16.CustomizationFormText = "Total Output";
            this.simpleLabelItem16.Location = new System.Drawing.Point(0, 109);
            this.simpleLabelItem16.MaxSize = new System.Drawing.Size(154, 30);
            this.simpleLabelItem16.MinSize = new System.Drawing.Size(154, 30);
            this.simpleLabelItem16.Name = "simpleLabelItem16";
            this.simpleLabelItem16.Size = new System.Drawing.Size(154, 30);
            this.simpleLabelItem16.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom;
            this.simpleLabelItem16.Text = "Total Input";
            this.simpleLabelItem16.TextSize = new System.Drawing.Size(131, 13);
            // 
            // layoutControlItem4
            // 
            this.layoutControlItem4.Control = this.dmsTextBox1;
            this.layoutControlItem4.CustomizationFormText = "layoutControlItem5";
            this.layoutControlItem4.Location = new System.Drawing.Point(154, 19);
            this.layoutControlItem4.MaxSize = new System.Drawing.Size(156, 30);
            this.layoutControlItem4.MinSize = new System.Drawing.Size(156, 30);
            this.layoutControlItem4.Name = "layoutControlItem4";
            this.layoutControlItem4.Size = new System.Drawing.Size(156, 30);
            this.layoutControlItem4.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom;
            this.layoutControlItem4.Spacing = new DevExpress.XtraLayout.Utils.Padding(0, 0, 2, 2);
            this.layoutControlItem4.Text = "layoutControlItem5";
            this.layoutControlItem4.TextSize = new System.Drawing.Size(0, 0);
            this.layoutControlItem4.TextVisible = false;
            // 
            // layoutControlItem5
            // 
            this.layoutControlItem5.Control = this.dmsTextBox4;
            this.layoutControlItem5.CustomizationFormText = "layoutControlItem6";
            this.layoutControlItem5.Location = new System.Drawing.Point(154, 109);
            this.layoutControlItem5.MaxSize = new System.Drawing.Size(156, 30);
            this.layoutControlItem5.MinSize = new System.Drawing.Size(156, 30);
            this.layoutControlItem5.Name = "layoutControlItem5";
            this.layoutControlItem5.Size = new System.Drawing.Size(156, 30);
            this.layoutControlItem5.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom;
            this.layoutControlItem5.Spacing = new DevExpress.XtraLayout.Utils.Padding(0, 0, 2, 2);
            this.layoutControlItem5.Text = "layoutControlItem6";
            this.layoutControlItem5.TextSize = new System.Drawing.Size(0, 0);
            this.layoutControlItem5.TextVisible = false;
            // 
            // emptySpaceItem3
            // 
            this.emptySpaceItem3.AllowHotTrack = false;
            this.emptySpaceItem3.CustomizationFormText = "emptySpaceItem1";
            this.emptySpaceItem3.Location = new System.Drawing.Point(310, 0);
            this.emptySpaceItem3.MaxSize = new System.Drawing.Size(16, 139);
            this.emptySpaceItem3.MinSize = new System.Drawing.Size(16, 139);
            this.emptySpaceItem3.Name = "emptySpaceItem3";
            this.emptySpaceItem3.Size = new System.Drawing.Size(16, 139);
            this.emptySpaceItem3.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom;
            this.emptySpaceItem3.Text = "emptySpaceItem1";
            this.emptySpaceItem3.TextSize = new System.Drawing.Size(0, 0);
            // 
            // emptySpaceItem4
            // 
            this.emptySpaceItem4.AllowHotTrack = false;
            this.emptySpaceItem4.CustomizationFormText = "emptySpaceItem3";
            this.emptySpaceItem4.Location = new System.Drawing.Point(326, 49);
            this.emptySpaceItem4.MaxSize = new System.Drawing.Size(154, 30);
            this.emptySpaceItem4.MinSize = new System.Drawing.Size(154, 30);
            this.emptySpaceItem4.Name = "emptySpaceItem4";
            this.emptySpaceItem4.Size = new System.Drawing.Size(154, 30);
            this.emptySpaceItem4.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom;
            this.emptySpaceItem4.Text = "emptySpaceItem3";
            this.emptySpaceItem4.TextSize = new System.Drawing.Size(0, 0);
            // 
            // emptySpaceItem5
            // 
            this.emptySpaceItem5.AllowHotTrack = false;
            this.emptySpaceItem5.CustomizationFormText = "emptySpaceItem8";
            this.emptySpaceItem5.Location = new System.Drawing.Point(326, 79);
            this.emptySpaceItem5.MaxSize = new System.Drawing.Size(154, 30);
            this.emptySpaceItem5.MinSize = new System.Drawing.Size(154, 30);
            this.emptySpaceItem5.Name = "emptySpaceItem5";
            this.emptySpaceItem5.Size = new System.Drawing.Size(154, 30);
            this.emptySpaceItem5.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom;
            this.emptySpaceItem5.Text = "emptySpaceItem8";
            this.emptySpaceItem5.TextSize = new System.Drawing.Size(0, 0);
            // 
            // emptySpaceItem6
            // 
            this.emptySpaceItem6.AllowHotTrack = false;
            this.emptySpaceItem6.CustomizationFormText = "emptySpaceItem9";
            this.emptySpaceItem6.Location = new System.Drawing.Point(154, 79);
            this.emptySpaceItem6.MaxSize = new System.Drawing.Size(156, 30);
            this.emptySpaceItem6.MinSize = new System.Drawing.Size(156, 30);
            this.emptySpaceItem6.Name = "emptySpaceItem6";
            this.emptySpaceItem6.Size = new System.Drawing.Size(156, 30);
            this.emptySpaceItem6.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom;
            this.emptySpaceItem6.Text = "emptySpaceItem9";
            this.emptySpaceItem6.TextSize = new System.Drawing.Size(0, 0);
            // 
            // layoutControlItem6
            // 
            this.layoutControlItem6.Control = this.dmsTextBox12;
            this.layoutControlItem6.CustomizationFormText = "layoutControlItem9";
            this.layoutControlItem6.Location = new System.Drawing.Point(326, 109);
            this.layoutControlItem6.MaxSize = new System.Drawing.Size(154, 30);
            this.layoutControlItem6.MinSize = new System.Drawing.Size(154, 30);
            this.layoutControlItem6.Name = "layoutControlItem6";
            this.layoutControlItem6.Size = new System.Drawing.Size(154, 30);
            this.layoutControlItem6.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom;
            this.layoutControlItem6.Spacing = new DevExpress.XtraLayout.Utils.Padding(0, 0, 2, 2);
            this.layoutControlItem6.Text = "layoutControlItem9";
            this.layoutControlItem6.TextSize = new System.Drawing.Size(0, 0);
            this.layoutControlItem6.TextVisible = false;
            // 
            // emptySpaceItem7
            // 
            this.emptySpaceItem7.AllowHotTrack = false;
            this.emptySpaceItem7.CustomizationFormText = "emptySpaceItem10";
            this.emptySpaceItem7.Location = new System.Drawing.Point(0, 79);
            this.emptySpaceItem7.MaxSize = new System.Drawing.Size(154, 30);
            this.emptySpaceItem7.MinSize = new System.Drawing.Size(154, 30);
            this.emptySpaceItem7.Name = "emptySpaceItem7";
            this.emptySpaceItem7.Size = new System.Drawing.Size(154, 30);
            this.emptySpaceItem7.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom;
            this.emptySpaceItem7.Text = "emptySpaceItem10";
            this.emptySpaceItem7.TextSize = new System.Drawing.Size(0, 0);
            // 
            // emptySpaceItem8
            // 
            this.emptySpaceItem8.AllowHotTrack = false;
            this.emptySpaceItem8.CustomizationFormText = "emptySpaceItem11";
            this.emptySpaceItem8.Location = new System.Drawing.Point(480, 0);
            this.emptySpaceItem8.MaxSize = new System.Drawing.Size(10, 139);
            this.emptySpaceItem8.MinSize = new System.Drawing.Size(10, 139);
            this.emptySpaceItem8.Name = "emptySpaceItem8";
            this.emptySpaceItem8.Size = new System.Drawing.Size(10, 139);
            this.emptySpaceItem8.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom;
            this.emptySpaceItem8.Text = "emptySpaceItem11";
            this.emptySpaceItem8.TextSize = new System.Drawing.Size(0, 0);
            // 
            // layoutControlGroup11
            // 
            this.layoutControlGroup11.CustomizationFormText = "Output";
            this.layoutControlGroup11.Items.AddRange(new DevExpress.XtraLayout.BaseLayoutItem[] {
            this.simpleLabelItem17,
            this.simpleLabelItem18,
            this.layoutControlItem7,
            this.layoutControlItem8,
            this.simpleLabelItem19,
            this.simpleLabelItem20,
            this.emptySpaceItem9,
            this.simpleLabelItem21,
            this.layoutControlItem9,
            this.simpleLabelItem22,
            this.layoutControlItem10,
            this.layoutControlItem11,
            this.layoutControlItem12,
            this.emptySpaceItem10,
            this.emptySpaceItem11});
            this.layoutControlGroup11.Location = new System.Drawing.Point(0, 0);
            this.layoutControlGroup11.Name = "layoutControlGroup11";
            this.layoutControlGroup11.Size = new System.Drawing.Size(504, 181);
            this.layoutControlGroup11.Text = "Output";
            // 
            // simpleLabelItem17
            // 
            this.simpleLabelItem17.AllowHotTrack = false;
            this.simpleLabelItem17.CustomizationFormText = "VAT";
            this.simpleLabelItem17.Location = new System.Drawing.Point(154, 0);
            this.simpleLabelItem17.MaxSize = new System.Drawing.Size(156, 19);
            this.simpleLabelItem17.MinSize = new System.Drawing.Size(156, 19);
            this.simpleLabelItem17.Name = "simpleLabelItem17";
            this.simpleLabelItem17.Size = new System.Drawing.Size(156, 19);
            this.simpleLabelItem17.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom;
            this.simpleLabelItem17.Text = "VAT";
            this.simpleLabelItem17.TextSize = new System.Drawing.Size(131, 13);
            // 
            // simpleLabelItem18
            // 
            this.simpleLabelItem18.AllowHotTrack = false;
            this.simpleLabelItem18.CustomizationFormText = "Turnover";
            this.simpleLabelItem18.Location = new System.Drawing.Point(326, 0);
            this.simpleLabelItem18.MaxSize = new System.Drawing.Size(154, 19);
            this.simpleLabelItem18.MinSize = new System.Drawing.Size(154, 19);
            this.simpleLabelItem18.Name = "simpleLabelItem18";
            this.simpleLabelItem18.Size = new System.Drawing.Size(154, 19);
            this.simpleLabelItem18.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom;
            this.simpleLabelItem18.Text = "Turnover";
            this.simpleLabelItem18.TextSize = new System.Drawing.Size(131, 13);
            // 
            // layoutControlItem7
            // 
            this.layoutControlItem7.Control = this.dmsTextBox8;
            this.layoutControlItem7.CustomizationFormText = "layoutControlItem1";
            this.layoutControlItem7.Location = new System.Drawing.Point(154, 49);
            this.layoutControlItem7.Name = "layoutControlItem7";
            this.layoutControlItem7.Size = new System.Drawing.Size(156, 30);
            this.layoutControlItem7.Spacing = new DevExpress.XtraLayout.Utils.Padding(0, 0, 2, 2);
            this.layoutControlItem7.Text = "layoutControlItem1";
            this.layoutControlItem7.TextSize = new System.Drawing.Size(0, 0);
            this.layoutControlItem7.TextVisible = false;
            // 
            // layoutControlItem8
            // 
            this.layoutControlItem8.Control = this.dmsTextBox3;
            this.layoutControlItem8.CustomizationFormText = "layoutControlItem3";
            this.layoutControlItem8.Location = new System.Drawing.Point(326, 19);
            this.layoutControlItem8.MaxSize = new System.Drawing.Size(154, 30);
            this.layoutControlItem8.MinSize = new System.Drawing.Size(154, 30);
            this.layoutControlItem8.Name = "layoutControlItem8";
            this.layoutControlItem8.Size = new System.Drawing.Size(154, 30);
            this.layoutControlItem8.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom;
            this.layoutControlItem8.Spacing = new DevExpress.XtraLayout.Utils.Padding(0, 0, 2, 2);
            this.layoutControlItem8.Text = "layoutControlItem3";
            this.layoutControlItem8.TextSize = new System.Drawing.Size(0, 0);
            this.layoutControlItem8.TextVisible = false;
            // 
            // simpleLabelItem19
            // 
            this.simpleLabelItem19.AllowHotTrack = false;
            this.simpleLabelItem19.CustomizationFormText = "EC Output VAT Acquisitions";
            this.simpleLabelItem19.Location = new System.Drawing.Point(0, 49);
            this.simpleLabelItem19.MaxSize = new System.Drawing.Size(154, 30);
            this.simpleLabelItem19.MinSize = new System.Drawing.Size(154, 30);
            this.simpleLabelItem19.Name = "simpleLabelItem19";
            this.simpleLabelItem19.Size = new System.Drawing.Size(154, 30);
            this.simpleLabelItem19.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom;
            this.simpleLabelItem19.Text = "EC Output VAT Acquisitions";
            this.simpleLabelItem19.TextSize = new System.Drawing.Size(131, 13);
            // 
            // simpleLabelItem20
            // 
            this.simpleLabelItem20.AllowHotTrack = false;
            this.simpleLabelItem20.CustomizationFormText = "Output";
            this.simpleLabelItem20.Location = new System.Drawing.Point(0, 19);
            this.simpleLabelItem20.MaxSize = new System.Drawing.Size(154, 30);
            this.simpleLabelItem20.MinSize = new System.Drawing.Size(154, 30);
            this.simpleLabelItem20.Name = "simpleLabelItem20";
            this.simpleLabelItem20.Size = new System.Drawing.Size(154, 30);
            this.simpleLabelItem20.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom;
            this.simpleLabelItem20.Text = "Output";
            this.simpleLabelItem20.TextSize = new System.Drawing.Size(131, 13);
            // 
            // emptySpaceItem9
            // 
            this.emptySpaceItem9.AllowHotTrack = false;
            this.emptySpaceItem9.CustomizationFormText = "emptySpaceItem4";
            this.emptySpaceItem9.Location = new System.Drawing.Point(0, 0);
            this.emptySpaceItem9.MaxSize = new System.Drawing.Size(154, 19);
            this.emptySpaceItem9.MinSize = new System.Drawing.Size(154, 19);
            this.emptySpaceItem9.Name = "emptySpaceItem9";
            this.emptySpaceItem9.Size = new System.Drawing.Size(154, 19);
            this.emptySpaceItem9.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom;
            this.emptySpaceItem9.Text = "emptySpaceItem4";
            this.emptySpaceItem9.TextSize = new System.Drawing.Size(0, 0);
            // 
            // simpleLabelItem21
            // 
            this.simpleLabelItem21.AllowHotTrack = false;
            this.simpleLabelItem21.CustomizationFormText = "Margin VAT";
            this.simpleLabelItem21.Location = new System.Drawing.Point(0, 79);
            this.simpleLabelItem21.MaxSize = new System.Drawing.Size(310, 30);
            this.simpleLabelItem21.MinSize = new System.Drawing.Size(310, 30);
            this.simpleLabelItem21.Name = "simpleLabelItem21";
            this.simpleLabelItem21.Size = new System.Drawing.Size(310, 30);
            this.simpleLabelItem21.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom;
            this.simpleLabelItem21.Text = "Margin VAT";
            this.simpleLabelItem21.TextSize = new System.Drawing.Size(131, 13);
            // 
            // layoutControlItem9
            // 
            this.layoutControlItem9.Control = this.dmsTextBox6;
            this.layoutControlItem9.CustomizationFormText = "layoutControlItem4";
            this.layoutControlItem9.Location = new System.Drawing.Point(326, 79);
            this.layoutControlItem9.MaxSize = new System.Drawing.Size(154, 30);
            this.layoutControlItem9.MinSize = new System.Drawing.Size(154, 30);
            this.layoutControlItem9.Name = "layoutControlItem9";
            this.layoutControlItem9.Size = new System.Drawing.Size(154, 30);
            this.layoutControlItem9.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom;
            this.layoutControlItem9.Spacing = new DevExpress.XtraLayout.Utils.Padding(0, 0, 2, 2);
            this.layoutControlItem9.Text = "layoutControlItem4";
            this.layoutControlItem9.TextSize = new System.Drawing.Size(0, 0);
            this.layoutControlItem9.TextVisible = false;
            // 
            // simpleLabelItem22
            // 
            this.simpleLabelItem22.AllowHotTrack = false;
            this.simpleLabelItem22.CustomizationFormText = "Total Output";
            this.simpleLabelItem22.Location = new System.Drawing.Point(0, 109);
            this.simpleLabelItem22.MaxSize = new System.Drawing.Size(154, 30);
            this.simpleLabelItem22.MinSize = new System.Drawing.Size(154, 30);
            this.simpleLabelItem22.Name = "simpleLabelItem22";
            this.simpleLabelItem22.Size = new System.Drawing.Size(154, 30);
            this.simpleLabelItem22.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom;
            this.simpleLabelItem22.Text = "Total Output";
            this.simpleLabelItem22.TextSize = new System.Drawing.Size(131, 13);
            // 
            // layoutControlItem10
            // 
            this.layoutControlItem10.Control = this.dmsTextBox2;
            this.layoutControlItem10.CustomizationFormText = "layoutControlItem5";
            this.layoutControlItem10.Location = new System.Drawing.Point(154, 19);
            this.layoutControlItem10.Name = "layoutControlItem10";
            this.layoutControlItem10.Size = new System.Drawing.Size(156, 30);
            this.layoutControlItem10.Spacing = new DevExpress.XtraLayout.Utils.Padding(0, 0, 2, 2);
            this.layoutControlItem10.Text = "layoutControlItem5";
            this.layoutControlItem10.TextSize = new System.Drawing.Size(0, 0);
            this.layoutControlItem10.TextVisible = false;
            // 
            // layoutControlItem11
            // 
            this.layoutControlItem11.Control = this.dmsTextBox11;
            this.layoutControlItem11.CustomizationFormText = "layoutControlItem2";
            this.layoutControlItem11.Location = new System.Drawing.Point(326, 109);
            this.layoutControlItem11.MaxSize = new System.Drawing.Size(154, 30);
            this.layoutControlItem11.MinSize = new System.Drawing.Size(154, 30);
            this.layoutControlItem11.Name = "layoutControlItem11";
            this.layoutControlItem11.Size = new System.Drawing.Size(154, 30);
            this.layoutControlItem11.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom;
            this.layoutControlItem11.Spacing = new DevExpress.XtraLayout.Utils.Padding(0, 0, 2, 2);
            this.layoutControlItem11.Text = "layoutControlItem2";
            this.layoutControlItem11.TextSize = new System.Drawing.Size(0, 0);
            this.layoutControlItem11.TextVisible = false;
            // 
            // layoutControlItem12
            // 
            this.layoutControlItem12.Control = this.dmsTextBox5;
            this.layoutControlItem12.CustomizationFormText = "layoutControlItem6";
            this.layoutControlItem12.Location = new System.Drawing.Point(154, 109);
            this.layoutControlItem12.MaxSize = new System.Drawing.Size(156, 30);
            this.layoutControlItem12.MinSize = new System.Drawing.Size(156, 30);
            this.layoutControlItem12.Name = "layoutControlItem12";
            this.layoutControlItem12.Size = new System.Drawing.Size(156, 30);
            this.layoutControlItem12.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom;
            this.layoutControlItem12.Spacing = new DevExpress.XtraLayout.Utils.Padding(0, 0, 2, 2);
            this.layoutControlItem12.Text = "layoutControlItem6";
            this.layoutControlItem12.TextSize = new System.Drawing.Size(0, 0);
            this.layoutControlItem12.TextVisible = false;
            // 
            // emptySpaceItem10
            // 
            this.emptySpaceItem10.AllowHotTrack = false;
            this.emptySpaceItem10.CustomizationFormText = "emptySpaceItem1";
            this.emptySpaceItem10.Location = new System.Drawing.Point(310, 0);
            this.emptySpaceItem10.MaxSize = new System.Drawing.Size(16, 139);
            this.emptySpaceItem10.MinSize = new System.Drawing.Size(16, 139);
            this.emptySpaceItem10.Name = "emptySpaceItem10";
            this.emptySpaceItem10.Size = new System.Drawing.Size(16, 139);
            this.emptySpaceItem10.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom;
            this.emptySpaceItem10.Text = "emptySpaceItem1";
            this.emptySpaceItem10.TextSize = new System.Drawing.Size(0, 0);
            // 
            // emptySpaceItem11
            // 
            this.emptySpaceItem11.AllowHotTrack = false;
            this.emptySpaceItem11.CustomizationFormText = "emptySpaceItem3";
            this.emptySpaceItem11.Location = new System.Drawing.Point(326, 49);
            this.emptySpaceItem11.MaxSize = new System.Drawing.Size(154, 30);
            this.emptySpaceItem11.MinSize = new System.Drawing.Size(154, 30);
            this.emptySpaceItem11.Name = "emptySpaceItem11";
            this.emptySpaceItem11.Size = new System.Drawing.Size(154, 30);
            this.emptySpaceItem11.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom;
            this.emptySpaceItem11.Text = "emptySpaceItem3";
            this.emptySpaceItem11.TextSize = new System.Drawing.Size(0, 0);
            // 
            // layoutControlItem25
            // 
            this.layoutControlItem25.Control = this.rptPostVat;
            this.layoutControlItem25.CustomizationFormText = "layoutControlItem11";
            this.layoutControlItem25.Location = new System.Drawing.Point(0, 205);
            this.layoutControlItem25.Name = "layoutControlItem25";
            this.layoutControlItem25.Size = new System.Drawing.Size(1042, 384);
            this.layoutControlItem25.Text = "layoutControlItem11";
            this.layoutControlItem25.TextSize = new System.Drawing.Size(0, 0);
            this.layoutControlItem25.TextVisible = false;
            // 
            // tabPageEcSales
            // 
            this.tabPageEcSales.Appearance.Header.Font = new System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.tabPageEcSales.Appearance.Header.Options.UseFont = true;
            this.tabPageEcSales.Controls.Add(this.rptEcSales);
            this.tabPageEcSales.Name = "tabPageEcSales";
            this.tabPageEcSales.Size = new System.Drawing.Size(916, 629);
            this.tabPageEcSales.Text = "EC Sales Report";
            // 
            // rptEcSales
            // 
            this.rptEcSales.AllowColumnMove = true;
            this.rptEcSales.AllowSort = true;
            this.rptEcSales.AllowUpdate = false;
            this.rptEcSales.AllowUpdateOnBlur = false;
            this.rptEcSales.AlternatingRows = false;
            this.rptEcSales.Appearance.BorderColor = System.Drawing.Color.Transparent;
            this.rptEcSales.Appearance.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.rptEcSales.Appearance.Options.UseBorderColor = true;
            this.rptEcSales.Appearance.Options.UseFont = true;
            this.rptEcSales.AutoFilter = true;
            this.rptEcSales.CaptionHeight = 0;
            this.rptEcSales.CollapseColor = System.Drawing.Color.Empty;
            this.rptEcSales.Cursor = System.Windows.Forms.Cursors.Default;
            this.rptEcSales.DataMember = "";
            this.rptEcSales.DataSource = null;
            this.rptEcSales.DataView = null;
            clsDmsData3.NoEvents = false;
            clsDmsData3.OperatingSilent = false;
            clsDmsData3.SessionId = "";
            this.rptEcSales.DmsDataControl = clsDmsData3;
            this.rptEcSales.Dock = System.Windows.Forms.DockStyle.Fill;
            this.rptEcSales.ExpandColor = System.Drawing.Color.Empty;
            this.rptEcSales.FetchRowStyles = false;
            this.rptEcSales.FilterBar = false;
            this.rptEcSales.GroupBar = true;
            this.rptEcSales.GroupByCaption = null;
            this.rptEcSales.GroupSummary = DorleVo.DmsReport.GroupFooterMode.ByRow;
            this.rptEcSales.Heading = null;
            this.rptEcSales.Location = new System.Drawing.Point(0, 0);
            this.rptEcSales.MainViewStyle = DorleVo.DmsReport.ViewStyles.GridView;
            this.rptEcSales.MarqueeStyle = null;
            this.rptEcSales.MultiSelect = false;
            this.rptEcSales.Name = "rptEcSales";
            this.rptEcSales.ReportFont = new System.Drawing.Font("Tahoma", 8.25F);
            this.rptEcSales.ScrollTrack = false;
            this.rptEcSales.ShowSelectedCell = true;
            this.rptEcSales.Size = new System.Drawing.Size(916, 629);
            this.rptEcSales.SourceDataView = null;
            this.rptEcSales.TabIndex = 0;
            this.rptEcSales.ToolTipController = null;
            this.rptEcSales.WrapCellPointer = false;
            // 
            // tabPageJournalsNotOnReport
            // 
            this.tabPageJournalsNotOnReport.Appearance.Header.Font = new System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.tabPageJournalsNotOnReport.Appearance.Header.Options.UseFont = true;
            this.tabPageJournalsNotOnReport.Controls.Add(this.rptJournalsNotOnReport);
            this.tabPageJournalsNotOnReport.Name = "tabPageJournalsNotOnReport";
            this.tabPageJournalsNotOnReport.Size = new System.Drawing.Size(916, 629);
            this.tabPageJournalsNotOnReport.Text = "Journals Not On Report";
            // 
            // rptJournalsNotOnReport
            // 
            this.rptJournalsNotOnReport.AllowColumnMove = true;
            this.rptJournalsNotOnReport.AllowSort = true;
            this.rptJournalsNotOnReport.AllowUpdate = false;
            this.rptJournalsNotOnReport.AllowUpdateOnBlur = false;
            this.rptJournalsNotOnReport.AlternatingRows = false;
            this.rptJournalsNotOnReport.Appearance.BorderColor = System.Drawing.Color.Transparent;
            this.rptJournalsNotOnReport.Appearance.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.rptJournalsNotOnReport.Appearance.Options.UseBorderColor = true;
            this.rptJournalsNotOnReport.Appearance.Options.UseFont = true;
            this.rptJournalsNotOnReport.AutoFilter = true;
            this.rptJournalsNotOnReport.CaptionHeight = 0;
            this.rptJournalsNotOnReport.CollapseColor = System.Drawing.Color.Empty;
            this.rptJournalsNotOnReport.Cursor = System.Windows.Forms.Cursors.Default;
            this.rptJournalsNotOnReport.DataMember = "";
            this.rptJournalsNotOnReport.DataSource = null;
            this.rptJournalsNotOnReport.DataView = null;
            clsDmsData4.NoEvents = false;
            clsDmsData4.OperatingSilent = false;
            clsDmsData4.SessionId = "";
            this.rptJournalsNotOnReport.DmsDataControl = clsDmsData4;
            this.rptJournalsNotOnReport.Dock = System.Windows.Forms.DockStyle.Fill;
            this.rptJournalsNotOnReport.ExpandColor = System.Drawing.Color.Empty;
            this.rptJournalsNotOnReport.FetchRowStyles = false;
            this.rptJournalsNotOnReport.FilterBar = false;
            this.rptJournalsNotOnReport.GroupBar = true;
            this.rptJournalsNotOnReport.GroupByCaption = null;
            this.rptJournalsNotOnReport.GroupSummary = DorleVo.DmsReport.GroupFooterMode.ByRow;
            this.rptJournalsNotOnReport.Heading = null;
            this.rptJournalsNotOnReport.Location = new System.Drawing.Point(0, 0);
            this.rptJournalsNotOnReport.MainViewStyle = DorleVo.DmsReport.ViewStyles.GridView;
            this.rptJournalsNotOnReport.MarqueeStyle = null;
            this.rptJournalsNotOnReport.MultiSelect = false;
            this.rptJournalsNotOnReport.Name = "rptJournalsNotOnReport";
            this.rptJournalsNotOnReport.ReportFont = new System.Drawing.Font("Tahoma", 8.25F);
            this.rptJournalsNotOnReport.ScrollTrack = false;
            this.rptJournalsNotOnReport.ShowSelectedCell = true;
            this.rptJournalsNotOnReport.Size = new System.Drawing.Size(916, 629);
            this.rptJournalsNotOnReport.SourceDataView = null;
            this.rptJournalsNotOnReport.TabIndex = 1;
            this.rptJournalsNotOnReport.ToolTipController = null;
            this.rptJournalsNotOnReport.WrapCellPointer = false;
            // 
            // tabPageFullReport
            // 
            this.tabPageFullReport.Appearance.Header.Font = new System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.tabPageFullReport.Appearance.Header.Options.UseFont = true;
            this.tabPageFullReport.Controls.Add(this.rptFull);
            this.tabPageFullReport.Name = "tabPageFullReport";
            this.tabPageFullReport.Size = new System.Drawing.Size(916, 629);
            this.tabPageFullReport.Text = "Full Report";
            // 
            // rptFull
            // 
            this.rptFull.AllowColumnMove = true;
            this.rptFull.AllowSort = true;
            this.rptFull.AllowUpdate = false;
            this.rptFull.AllowUpdateOnBlur = false;
            this.rptFull.AlternatingRows = false;
            this.rptFull.Appearance.BorderColor = System.Drawing.Color.Transparent;
            this.rptFull.Appearance.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.rptFull.Appearance.Options.UseBorderColor = true;
            this.rptFull.Appearance.Options.UseFont = true;
            this.rptFull.AutoFilter = true;
            this.rptFull.CaptionHeight = 0;
            this.rptFull.CollapseColor = System.Drawing.Color.Empty;
            this.rptFull.Cursor = System.Windows.Forms.Cursors.Default;
            this.rptFull.DataMember = "";
            this.rptFull.DataSource = null;
            this.rptFull.DataView = null;
            clsDmsData5.NoEvents = false;
            clsDmsData5.OperatingSilent = false;
            clsDmsData5.SessionId = "";
            this.rptFull.DmsDataControl = clsDmsData5;
            this.rptFull.Dock = System.Windows.Forms.DockStyle.Fill;
            this.rptFull.ExpandColor = System.Drawing.Color.Empty;
            this.rptFull.FetchRowStyles = false;
            this.rptFull.FilterBar = false;
            this.rptFull.GroupBar = true;
            this.rptFull.GroupByCaption = null;
            this.rptFull.GroupSummary = DorleVo.DmsReport.GroupFooterMode.ByRow;
            this.rptFull.Heading = null;
            this.rptFull.Location = new System.Drawing.Point(0, 0);
            this.rptFull.MainViewStyle = DorleVo.DmsReport.ViewStyles.GridView;
            this.rptFull.MarqueeStyle = null;
            this.rptFull.MultiSelect = false;
            this.rptFull.Name = "rptFull";
            this.rptFull.ReportFont = new System.Drawing.Font("Tahoma", 8.25F);
            this.rptFull.ScrollTrack = false;
            this.rptFull.ShowSelectedCell = true;
            this.rptFull.Size = new System.Drawing.Size(916, 629);
            this.rptFull.SourceDataView = null;
            this.rptFull.TabIndex = 1;
            this.rptFull.ToolTipController = null;
            this.rptFull.WrapCellPointer = false;
            // 
            // layoutControlGroup1
            // 
            this.layoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.True;
            this.layoutControlGroup1.GroupBordersVisible = false;
            this.layoutControlGroup1.Items.AddRange(new DevExpress.XtraLayout.BaseLayoutItem[] {
            this.layoutControlItem1});
            this.layoutControlGroup1.Name = "Root";
            this.layoutControlGroup1.Size = new System.Drawing.Size(946, 684);
            this.layoutControlGroup1.TextVisible = false;
            // 
            // layoutControlItem1
            // 
            this.layoutControlItem1.Control = this.xtraTabControl1;
            this.layoutControlItem1.Location = new System.Drawing.Point(0, 0);
            this.layoutControlItem1.Name = "layoutControlItem1";
            this.layoutControlItem1.Size = new System.Drawing.Size(926, 664);
            this.layoutControlItem1.TextSize = new System.Drawing.Size(0, 0);
            this.layoutControlItem1.TextVisible = false;
            // 
            // gridView1
            // 
            this.gridView1.Name = "gridView1";
            // 
            // ViewFullVatReportsView
            // 
            this.AutoScaleDimensions = new System.Drawing.SizeF(6F, 13F);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            this.Controls.Add(this.layoutControl1);
            this.Name = "ViewFullVatReportsView";
            this.Size = new System.Drawing.Size(946, 684);
            ((System.ComponentModel.ISupportInitialize)(this.mvvmContext1)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.layoutControl1)).EndInit();
            this.layoutControl1.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)(this.xtraTabControl1)).EndInit();
            this.xtraTabControl1.ResumeLayout(false);
            this.tabPageBackDatedEntries.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)(this.layoutControl2)).EndInit();
            this.layoutControl2.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)(this.layoutControlGroup2)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.Root1)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.layoutControlGroup6)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.layoutControlGroup7)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.simpleLabelItem3)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.simpleLabelItem4)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.layoutControlItem13)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.layoutControlItem14)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.simpleLabelItem5)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.simpleLabelItem6)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.emptySpaceItem2)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.simpleLabelItem7)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.layoutControlItem15)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.layoutControlItem16)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.emptySpaceItem12)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.emptySpaceItem13)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.emptySpaceItem14)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.emptySpaceItem15)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.layoutControlItem17)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.emptySpaceItem16)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.emptySpaceItem17)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.layoutControlGroup8)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.simpleLabelItem8)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.simpleLabelItem9)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.layoutControlItem18)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.layoutControlItem19)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.simpleLabelItem10)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.simpleLabelItem11)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.emptySpaceItem18)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.simpleLabelItem12)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.layoutControlItem20)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.simpleLabelItem13)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.layoutControlItem21)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.layoutControlItem22)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.layoutControlItem23)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.emptySpaceItem19)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.emptySpaceItem20)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.layoutControlItem24)).EndInit();
            this.tabPagePostDatedEntries.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)(this.layoutControl3)).EndInit();
            this.layoutControl3.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)(this.layoutControlGroup3)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.layoutControlGroup5)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.layoutControlGroup9)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.layoutControlGroup10)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.simpleLabelItem1)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.simpleLabelItem2)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.layoutControlItem2)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.layoutControlItem3)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.simpleLabelItem14)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.simpleLabelItem15)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.emptySpaceItem1)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.simpleLabelItem16)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.layoutControlItem4)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.layoutControlItem5)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.emptySpaceItem3)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.emptySpaceItem4)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.emptySpaceItem5)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.emptySpaceItem6)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.layoutControlItem6)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.emptySpaceItem7)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.emptySpaceItem8)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.layoutControlGroup11)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.simpleLabelItem17)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.simpleLabelItem18)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.layoutControlItem7)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.layoutControlItem8)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.simpleLabelItem19)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.simpleLabelItem20)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.emptySpaceItem9)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.simpleLabelItem21)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.layoutControlItem9)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.simpleLabelItem22)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.layoutControlItem10)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.layoutControlItem11)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.layoutControlItem12)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.emptySpaceItem10)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.emptySpaceItem11)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.layoutControlItem25)).EndInit();
            this.tabPageEcSales.ResumeLayout(false);
            this.tabPageJournalsNotOnReport.ResumeLayout(false);
            this.tabPageFullReport.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)(this.layoutControlGroup1)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.layoutControlItem1)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.gridView1)).EndInit();
            this.ResumeLayout(false);
        }
        #endregion
    }
}
