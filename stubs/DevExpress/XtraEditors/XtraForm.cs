// Stand-in for DevExpress DevExpress.XtraEditors (not served by any registry): called members only, on Windows Forms.
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;
using DevExpress.Utils;
using DevExpress.LookAndFeel;

namespace DevExpress.XtraEditors
{
	public enum FormBorderEffect { Default, None, Shadow, Glow }

	/// <summary>Settings for all the suite's controls of the application.</summary>
	public static class WindowsFormsSettings
	{
		public static Font DefaultFont { get; set; } = Control.DefaultFont;
		public static float TouchScaleFactor { get; set; } = 1f;
		/// <summary>
		/// These DPI-awareness and render-mode calls are empty in this stub, while the real ones
		/// change how the application scales and paints.
		/// </summary>
		public static void SetPerMonitorDpiAware() { }
		public static void SetDPIAware() { }
		public static void EnableFormSkins() { DevExpress.Skins.SkinManager.EnableFormSkins(); }
		public static void ForceDirectXPaint() { }
		public static void ForceGDIPlusPaint() { }
	}

	public class FormIconOptions
	{
		public Image Image { get; set; }
		public Image LargeImage { get; set; }
		public Icon Icon { get; set; }
		public Utils.Svg.SvgImage SvgImage { get; set; }
		public bool ShowIcon { get; set; } = true;
	}

	/// <summary>The suite's form: a plain Form with look-and-feel settings kept.</summary>
	public class XtraForm : Form
	{
		public XtraForm() { }
		public UserLookAndFeel LookAndFeel { get; } = new UserLookAndFeel();
		public AppearanceObject Appearance { get; } = new AppearanceObject();
		public FormIconOptions IconOptions { get; } = new FormIconOptions();
		public FormBorderEffect FormBorderEffect { get; set; }
		public string MdiChildCaptionFormatString { get; set; } = "{1} - {0}";
		public string HtmlText { get => Text; set => Text = value; }
		/// <summary>
		/// This stub returns null here, while the real form creates a skin painter for its border,
		/// so skins never draw this form's frame.
		/// </summary>
		protected virtual Skins.XtraForm.FormPainter CreateFormBorderPainter() => null;
	}

	public class XtraUserControl : UserControl, ISupportInitialize
	{
		public XtraUserControl() { }
		public void BeginInit() { }
		public void EndInit() { }
		public UserLookAndFeel LookAndFeel { get; } = new UserLookAndFeel();
		public AppearanceObject Appearance { get; } = new AppearanceObject();
	}

	public class XtraScrollableControl : ScrollableControl
	{
		public XtraScrollableControl() { AutoScroll = true; }
		public UserLookAndFeel LookAndFeel { get; } = new UserLookAndFeel();
		public AppearanceObject Appearance { get; } = new AppearanceObject();
		public new ScrollBarBase VerticalScroll => new ScrollBarBase(base.VerticalScroll);
		public new ScrollBarBase HorizontalScroll => new ScrollBarBase(base.HorizontalScroll);
		public event XtraScrollEventHandler Scroll;
		protected override void OnScroll(ScrollEventArgs se) { base.OnScroll(se); Scroll?.Invoke(this, new XtraScrollEventArgs(se.Type, se.NewValue, se.ScrollOrientation)); }
	}
	/// <summary>Scroll bar properties of a scrollable control.</summary>
	public class ScrollBarBase
	{
		readonly ScrollProperties p;
		public ScrollBarBase(ScrollProperties p) { this.p = p; }
		public int Value { get => p.Value; set => p.Value = value; }
		public int Maximum { get => p.Maximum; set => p.Maximum = value; }
		public int Minimum { get => p.Minimum; set => p.Minimum = value; }
		public int LargeChange { get => p.LargeChange; set => p.LargeChange = value; }
		public int SmallChange { get => p.SmallChange; set => p.SmallChange = value; }
		public bool Visible { get => p.Visible; set => p.Visible = value; }
	}
	public class XtraScrollEventArgs : ScrollEventArgs
	{
		public XtraScrollEventArgs(ScrollEventType type, int newValue, ScrollOrientation orientation) : base(type, newValue, orientation) { }
	}
	public delegate void XtraScrollEventHandler(object sender, XtraScrollEventArgs e);

	// ---- message box and dialog ----
	public class XtraMessageShowingArgs : EventArgs
	{
		public XtraMessageShowingArgs(XtraForm form, Dictionary<DialogResult, Control> buttons) { Form = form; Buttons = buttons; }
		public XtraForm Form { get; }
		public Dictionary<DialogResult, Control> Buttons { get; }
		public string Caption { get => Form.Text; set => Form.Text = value; }
	}
	public delegate void XtraMessageShowingEventHandler(object sender, XtraMessageShowingArgs e);

	public class XtraBaseArgs
	{
		public IWin32Window Owner { get; set; }
		public string Caption { get; set; } = "";
		public DialogResult[] Buttons { get; set; }
		public int DefaultButtonIndex { get; set; }
		public Icon Icon { get; set; }
		public UserLookAndFeel LookAndFeel { get; set; }
		public event XtraMessageShowingEventHandler Showing;
		internal void RaiseShowing(XtraMessageShowingArgs e) { Showing?.Invoke(this, e); }
	}
	public class XtraMessageBoxArgs : XtraBaseArgs
	{
		public XtraMessageBoxArgs() { }
		public XtraMessageBoxArgs(IWin32Window owner, string text, string caption, DialogResult[] buttons, Icon icon, int defaultButtonIndex) { Owner = owner; Text = text; Caption = caption; Buttons = buttons; Icon = icon; DefaultButtonIndex = defaultButtonIndex; }
		public string Text { get; set; } = "";
		public bool AllowHtmlText { get; set; }
	}
	public class XtraDialogArgs : XtraBaseArgs
	{
		public XtraDialogArgs() { }
		public XtraDialogArgs(IWin32Window owner, Control content, string caption, DialogResult[] buttons) : this(owner, content, caption, buttons, 0) { }
		public XtraDialogArgs(IWin32Window owner, Control content, string caption, DialogResult[] buttons, int defaultButtonIndex) { Owner = owner; Content = content; Caption = caption; Buttons = buttons; DefaultButtonIndex = defaultButtonIndex; }
		public Control Content { get; set; }
	}

	/// <summary>Shows a control in a modal window with the given buttons.</summary>
	public static class XtraDialog
	{
		public static DialogResult Show(XtraDialogArgs args) => ShowModal(args, args.Content);

		/// <summary>Shows content above a row of the args' buttons in a modal form; Showing handlers see the form and buttons first.</summary>
		internal static DialogResult ShowModal(XtraBaseArgs args, Control content)
		{
			using (var form = new XtraForm { Text = args.Caption, StartPosition = FormStartPosition.CenterParent, MinimizeBox = false, MaximizeBox = false, ShowInTaskbar = false })
			{
				var buttons = new Dictionary<DialogResult, Control>();
				var bar = new FlowLayoutPanel { Dock = DockStyle.Bottom, FlowDirection = FlowDirection.RightToLeft, AutoSize = true };
				var results = args.Buttons ?? new[] { DialogResult.OK };
				for (int i = results.Length - 1; i >= 0; i--)
				{
					// Each button is captioned with its DialogResult name, such as "Yes" or
					// "Cancel", while the real dialog uses localized captions.
					var b = new SimpleButton { Text = results[i].ToString(), DialogResult = results[i] };
					buttons[results[i]] = b;
					bar.Controls.Add(b);
				}
				if (content != null)
				{
					if (content is Form f) f.TopLevel = false;
					form.ClientSize = new Size(Math.Max(content.Width, 200), content.Height + 40);
					content.Dock = DockStyle.Fill;
					form.Controls.Add(content);
					content.Visible = true;
				}
				form.Controls.Add(bar);
				if (args.DefaultButtonIndex >= 0 && args.DefaultButtonIndex < results.Length) form.AcceptButton = (IButtonControl)buttons[results[args.DefaultButtonIndex]];
				args.RaiseShowing(new XtraMessageShowingArgs(form, buttons));
				// A style change set on the form's appearance applies to its text.
				var delta = form.Appearance.FontStyleDelta;
				if (delta != FontStyle.Regular && content != null) content.Font = new Font(content.Font, content.Font.Style | delta);
				var result = args.Owner != null ? form.ShowDialog(args.Owner) : form.ShowDialog();
				form.Controls.Remove(content);
				return result;
			}
		}
		public static DialogResult Show(Control content, string caption) => Show(new XtraDialogArgs(null, content, caption, new[] { DialogResult.OK }));
		public static DialogResult Show(Control content, string caption, MessageBoxButtons buttons) => Show(new XtraDialogArgs(null, content, caption, ButtonsOf(buttons)));
		public static DialogResult Show(IWin32Window owner, Control content, string caption, MessageBoxButtons buttons) => Show(new XtraDialogArgs(owner, content, caption, ButtonsOf(buttons)));
		internal static DialogResult[] ButtonsOf(MessageBoxButtons b)
		{
			switch (b)
			{
				case MessageBoxButtons.OKCancel: return new[] { DialogResult.OK, DialogResult.Cancel };
				case MessageBoxButtons.YesNo: return new[] { DialogResult.Yes, DialogResult.No };
				case MessageBoxButtons.YesNoCancel: return new[] { DialogResult.Yes, DialogResult.No, DialogResult.Cancel };
				case MessageBoxButtons.RetryCancel: return new[] { DialogResult.Retry, DialogResult.Cancel };
				case MessageBoxButtons.AbortRetryIgnore: return new[] { DialogResult.Abort, DialogResult.Retry, DialogResult.Ignore };
				default: return new[] { DialogResult.OK };
			}
		}
	}

	/// <summary>Message box of the suite: shown through the WinForms MessageBox.</summary>
	public static class XtraMessageBox
	{
		public static DefaultBoolean AllowHtmlText { get; set; }
		public static DialogResult Show(string text) => MessageBox.Show(text);
		public static DialogResult Show(string text, string caption) => MessageBox.Show(text, caption);
		public static DialogResult Show(string text, string caption, MessageBoxButtons buttons) => MessageBox.Show(text, caption, buttons);
		public static DialogResult Show(string text, string caption, MessageBoxButtons buttons, MessageBoxIcon icon) => MessageBox.Show(text, caption, buttons, icon);
		public static DialogResult Show(string text, string caption, MessageBoxButtons buttons, MessageBoxIcon icon, MessageBoxDefaultButton defaultButton) => MessageBox.Show(text, caption, buttons, icon, defaultButton);
		public static DialogResult Show(IWin32Window owner, string text) => MessageBox.Show(owner, text);
		public static DialogResult Show(IWin32Window owner, string text, string caption) => MessageBox.Show(owner, text, caption);
		public static DialogResult Show(IWin32Window owner, string text, string caption, MessageBoxButtons buttons) => MessageBox.Show(owner, text, caption, buttons);
		public static DialogResult Show(IWin32Window owner, string text, string caption, MessageBoxButtons buttons, MessageBoxIcon icon) => MessageBox.Show(owner, text, caption, buttons, icon);
		public static DialogResult Show(IWin32Window owner, string text, string caption, MessageBoxButtons buttons, MessageBoxIcon icon, MessageBoxDefaultButton defaultButton) => MessageBox.Show(owner, text, caption, buttons, icon, defaultButton);
		/// <summary>
		/// The look-and-feel argument is ignored here, and every overload shows the plain WinForms
		/// MessageBox, while the real message box is skinned.
		/// </summary>
		public static DialogResult Show(UserLookAndFeel lookAndFeel, string text, string caption, MessageBoxButtons buttons, MessageBoxIcon icon) => MessageBox.Show(text, caption, buttons, icon);
		/// <summary>Shows the args' text and buttons in a modal form (so Showing handlers can change it).</summary>
		public static DialogResult Show(XtraMessageBoxArgs args)
		{
			// The label is always 420 by 90 pixels and the args' Icon and AllowHtmlText are
			// ignored, while the real message box sizes itself to its text and shows the icon.
			var label = new Label { Text = args.Text, AutoSize = false, Padding = new Padding(12), Size = new Size(420, 90) };
			return XtraDialog.ShowModal(args, label);
		}
	}

	/// <summary>Open-file dialog of the suite, on the WinForms OpenFileDialog.</summary>
	public class XtraOpenFileDialog : Component
	{
		readonly OpenFileDialog dlg = new OpenFileDialog();
		public XtraOpenFileDialog() { }
		public XtraOpenFileDialog(IContainer container) { container?.Add(this); }
		public string FileName { get => dlg.FileName; set => dlg.FileName = value; }
		public string[] FileNames => dlg.FileNames;
		public string Filter { get => dlg.Filter; set => dlg.Filter = value; }
		public int FilterIndex { get => dlg.FilterIndex; set => dlg.FilterIndex = value; }
		public string InitialDirectory { get => dlg.InitialDirectory; set => dlg.InitialDirectory = value; }
		public string Title { get => dlg.Title; set => dlg.Title = value; }
		public bool Multiselect { get => dlg.Multiselect; set => dlg.Multiselect = value; }
		public bool CheckFileExists { get => dlg.CheckFileExists; set => dlg.CheckFileExists = value; }
		public bool RestoreDirectory { get => dlg.RestoreDirectory; set => dlg.RestoreDirectory = value; }
		public string DefaultExt { get => dlg.DefaultExt; set => dlg.DefaultExt = value; }
		public DialogResult ShowDialog() => dlg.ShowDialog();
		public DialogResult ShowDialog(IWin32Window owner) => dlg.ShowDialog(owner);
		protected override void Dispose(bool disposing) { if (disposing) dlg.Dispose(); base.Dispose(disposing); }
	}
}
