namespace System.Windows.Forms
{
    /// <summary>
    /// The "please wait" panel of a view: ShowProgressPanel puts a progress panel in the middle of
    /// the control, above its other controls, and CloseProgressPanel takes it away again.
    /// </summary>
    public static class ProgressPanelExtensions
    {
        private const string PanelName = "ProgressPanel";

        public static void ShowProgressPanel(this Control control)
        {
            var panel = control.Controls[PanelName];
            if (panel == null)
            {
                panel = new DevExpress.XtraWaitForm.ProgressPanel { Name = PanelName };
                control.Controls.Add(panel);
            }
            panel.Left = Math.Max(0, (control.ClientSize.Width - panel.Width) / 2);
            panel.Top = Math.Max(0, (control.ClientSize.Height - panel.Height) / 2);
            panel.Visible = true;
            panel.BringToFront();
            panel.Refresh();
        }

        public static void CloseProgressPanel(this Control control)
        {
            var panel = control.Controls[PanelName];
            if (panel != null)
            {
                control.Controls.Remove(panel);
                panel.Dispose();
            }
        }
    }
}
