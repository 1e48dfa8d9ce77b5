namespace Navigator.Plugins.NavigatorPhone.Views
{
    partial class MultipleRecords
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
            this.multitable = new DorleVo.DmsTable();
            this.callLB = new System.Windows.Forms.Label();
            this.SuspendLayout();
            // 
            // multitable
            // 
            this.multitable.AllowManualSort = false;
            this.multitable.AllowMultiSelect = false;
            this.multitable.Appearance.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.multitable.Appearance.Options.UseFont = true;
            this.multitable.Backcolor = System.Drawing.Color.Empty;
            this.multitable.Checked = false;
            this.multitable.Cols = 0;
            this.multitable.ColumnAutoSize = true;
            this.multitable.DmsDataControl = null;
            this.multitable.Location = new System.Drawing.Point(12, 84);
            this.multitable.Name = "multitable";
            this.multitable.NoRefresh = false;
            this.multitable.Size = new System.Drawing.Size(325, 208);
            this.multitable.TabIndex = 0;
            this.multitable.TableStyle = DorleVo.DmsTable.Style.Single;
            this.multitable.RowClick += new DorleVo.DmsTable.RowClickEventHandler(this.multitable_RowClick);
            // 
            // callLB
            // 
            this.callLB.AutoSize = true;
            this.callLB.Font = new System.Drawing.Font("Microsoft Sans Serif", 15F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.callLB.Location = new System.Drawing.Point(40, 13);
            this.callLB.Name = "callLB";
            this.callLB.Size = new System.Drawing.Size(0, 25);
            this.callLB.TabIndex = 1;
            // 
            // MultipleRecords
            // 
            this.AutoScaleDimensions = new System.Drawing.SizeF(6F, 13F);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            this.ClientSize = new System.Drawing.Size(350, 300);
            this.Controls.Add(this.callLB);
            this.Controls.Add(this.multitable);
            this.Name = "MultipleRecords";
            this.Text = "Form1";
            this.ResumeLayout(false);
            this.PerformLayout();

        }

        #endregion

        private DorleVo.DmsTable multitable;
        private System.Windows.Forms.Label callLB;
    }
}
