namespace Navigator.Plugins.NavigatorPhone.Views
{
    partial class SingleRecord
    {
        /// <summary>
        /// Required designer variable.
        /// </summary>
        private System.ComponentModel.IContainer components = null;

        /// <summary>
        /// Clean up any resources being used.
        /// </summary>
        /// <param name="disposing">true if managed resources should be disposed; otherwise, false.</param>
        protected override void Dispose(bool disposing)
        {
            if (disposing && (components != null))
            {
                components.Dispose();
            }
            base.Dispose(disposing);
        }

        #region Windows Form Designer generated code

        /// <summary>
        /// Required method for Designer support - do not modify
        /// the contents of this method with the code editor.
        /// </summary>
        private void InitializeComponent()
        {
            System.ComponentModel.ComponentResourceManager resources = new System.ComponentModel.ComponentResourceManager(typeof(SingleRecord));
            this.BtnViewCustomer = new DevExpress.XtraEditors.SimpleButton();
            this.callerNameLB = new System.Windows.Forms.Label();
            this.newEnBTN = new System.Windows.Forms.Button();
            this.newJobBTN = new System.Windows.Forms.Button();
            this.wsReport = new DorleVo.DmsTable();
            this.seReport = new DorleVo.DmsTable();
            this.label1 = new System.Windows.Forms.Label();
            this.newCustBtn = new System.Windows.Forms.Button();
            this.phoneNoLb = new System.Windows.Forms.Label();
            this.SuspendLayout();
            // 
            // BtnViewCustomer
            // 
            this.BtnViewCustomer.ImageOptions.Image = ((System.Drawing.Image)(resources.GetObject("BtnViewCustomer.ImageOptions.Image")));
            this.BtnViewCustomer.Location = new System.Drawing.Point(812, 5);
            this.BtnViewCustomer.Margin = new System.Windows.Forms.Padding(4, 5, 4, 5);
            this.BtnViewCustomer.Name = "BtnViewCustomer";
            this.BtnViewCustomer.Size = new System.Drawing.Size(62, 68);
            this.BtnViewCustomer.TabIndex = 12;
            this.BtnViewCustomer.Click += new System.EventHandler(this.BtnViewCustomer_Click);
            // 
            // callerNameLB
            // 
            this.callerNameLB.AutoSize = true;
            this.callerNameLB.Font = new System.Drawing.Font("Microsoft Sans Serif", 15F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.callerNameLB.Location = new System.Drawing.Point(13, 78);
            this.callerNameLB.Margin = new System.Windows.Forms.Padding(4, 0, 4, 0);
            this.callerNameLB.Name = "callerNameLB";
            this.callerNameLB.Size = new System.Drawing.Size(211, 36);
            this.callerNameLB.TabIndex = 13;
            this.callerNameLB.Text = "Incoming Call: ";
            // 
            // newEnBTN
            // 
            this.newEnBTN.Location = new System.Drawing.Point(18, 560);
            this.newEnBTN.Margin = new System.Windows.Forms.Padding(4, 5, 4, 5);
            this.newEnBTN.Name = "newEnBTN";
            this.newEnBTN.Size = new System.Drawing.Size(112, 35);
            this.newEnBTN.TabIndex = 14;
            this.newEnBTN.Text = "New Enquiry";
            this.newEnBTN.UseVisualStyleBackColor = true;
            this.newEnBTN.Click += new System.EventHandler(this.newEnBTN_Click);
            // 
            // newJobBTN
            // 
            this.newJobBTN.Location = new System.Drawing.Point(18, 515);
            this.newJobBTN.Margin = new System.Windows.Forms.Padding(4, 5, 4, 5);
            this.newJobBTN.Name = "newJobBTN";
            this.newJobBTN.Size = new System.Drawing.Size(112, 35);
            this.newJobBTN.TabIndex = 15;
            this.newJobBTN.Text = "New Job";
            this.newJobBTN.UseVisualStyleBackColor = true;
            this.newJobBTN.Click += new System.EventHandler(this.newJobBTN_Click);
            // 
            // wsReport
            // 
            this.wsReport.AllowManualSort = false;
            this.wsReport.AllowMultiSelect = false;
            this.wsReport.Appearance.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.wsReport.Appearance.Options.UseFont = true;
            this.wsReport.Backcolor = System.Drawing.Color.Empty;
            this.wsReport.Checked = false;
            this.wsReport.Cols = 0;
            this.wsReport.ColumnAutoSize = true;
            this.wsReport.DmsDataControl = null;
            this.wsReport.Location = new System.Drawing.Point(18, 122);
            this.wsReport.Margin = new System.Windows.Forms.Padding(4, 5, 4, 5);
            this.wsReport.Name = "wsReport";
            this.wsReport.NoRefresh = false;
            this.wsReport.Size = new System.Drawing.Size(855, 180);
            this.wsReport.TabIndex = 16;
            this.wsReport.TableStyle = DorleVo.DmsTable.Style.Single;
            this.wsReport.RowSelected += new DorleVo.DmsTable.RowSelectedEventHandler(this.wsReport_RowSelected);
            this.wsReport.RowClick += new DorleVo.DmsTable.RowClickEventHandler(this.wsReport_RowClick);
            // 
            // seReport
            // 
            this.seReport.AllowManualSort = false;
            this.seReport.AllowMultiSelect = false;
            this.seReport.Appearance.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.seReport.Appearance.Options.UseFont = true;
            this.seReport.Backcolor = System.Drawing.Color.Empty;
            this.seReport.Checked = false;
            this.seReport.Cols = 0;
            this.seReport.ColumnAutoSize = true;
            this.seReport.DmsDataControl = null;
            this.seReport.Location = new System.Drawing.Point(18, 326);
            this.seReport.Margin = new System.Windows.Forms.Padding(4, 5, 4, 5);
            this.seReport.Name = "seReport";
            this.seReport.NoRefresh = false;
            this.seReport.Size = new System.Drawing.Size(855, 180);
            this.seReport.TabIndex = 17;
            this.seReport.TableStyle = DorleVo.DmsTable.Style.Single;
            this.seReport.RowSelected += new DorleVo.DmsTable.RowSelectedEventHandler(this.seReport_RowSelected);
            this.seReport.RowClick += new DorleVo.DmsTable.RowClickEventHandler(this.seReport_RowClick);
            // 
            // label1
            // 
            this.label1.AutoSize = true;
            this.label1.Font = new System.Drawing.Font("Microsoft Sans Serif", 15F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.label1.Location = new System.Drawing.Point(690, 78);
            this.label1.Margin = new System.Windows.Forms.Padding(4, 0, 4, 0);
            this.label1.Name = "label1";
            this.label1.Size = new System.Drawing.Size(186, 36);
            this.label1.TabIndex = 18;
            this.label1.Text = "View Record";
            // 
            // newCustBtn
            // 
            this.newCustBtn.Location = new System.Drawing.Point(140, 515);
            this.newCustBtn.Margin = new System.Windows.Forms.Padding(4, 5, 4, 5);
            this.newCustBtn.Name = "newCustBtn";
            this.newCustBtn.Size = new System.Drawing.Size(184, 35);
            this.newCustBtn.TabIndex = 19;
            this.newCustBtn.Text = "New Customer";
            this.newCustBtn.UseVisualStyleBackColor = true;
            this.newCustBtn.Click += new System.EventHandler(this.newCustBtn_Click);
            // 
            // phoneNoLb
            // 
            this.phoneNoLb.AutoSize = true;
            this.phoneNoLb.Font = new System.Drawing.Font("Microsoft Sans Serif", 15F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.phoneNoLb.Location = new System.Drawing.Point(13, 17);
            this.phoneNoLb.Margin = new System.Windows.Forms.Padding(4, 0, 4, 0);
            this.phoneNoLb.Name = "phoneNoLb";
            this.phoneNoLb.Size = new System.Drawing.Size(165, 36);
            this.phoneNoLb.TabIndex = 20;
            this.phoneNoLb.Text = "Phone No: ";
            // 
            // SingleRecord
            // 
            this.AutoScaleDimensions = new System.Drawing.SizeF(9F, 20F);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            this.ClientSize = new System.Drawing.Size(891, 645);
            this.Controls.Add(this.phoneNoLb);
            this.Controls.Add(this.newCustBtn);
            this.Controls.Add(this.label1);
            this.Controls.Add(this.seReport);
            this.Controls.Add(this.wsReport);
            this.Controls.Add(this.newJobBTN);
            this.Controls.Add(this.newEnBTN);
            this.Controls.Add(this.callerNameLB);
            this.Controls.Add(this.BtnViewCustomer);
            this.Margin = new System.Windows.Forms.Padding(4, 5, 4, 5);
            this.Name = "SingleRecord";
            this.Text = "SingleRecord";
            this.ResumeLayout(false);
            this.PerformLayout();

        }

        #endregion
        private DevExpress.XtraEditors.SimpleButton BtnViewCustomer;
        private System.Windows.Forms.Label callerNameLB;
        private System.Windows.Forms.Button newEnBTN;
        private System.Windows.Forms.Button newJobBTN;
        private DorleVo.DmsTable wsReport;
        private DorleVo.DmsTable seReport;
        private System.Windows.Forms.Label label1;
        private System.Windows.Forms.Button newCustBtn;
        private System.Windows.Forms.Label phoneNoLb;
    }
}
