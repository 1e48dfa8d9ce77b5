// Stand-in for DevExpress DevExpress.XtraSplashScreen (not served by any registry): called members only, on Windows Forms.
using System;
using System.ComponentModel;
using System.Windows.Forms;

namespace DevExpress.XtraSplashScreen
{
	/// <summary>Form shown by SplashScreenManager; commands reach it through ProcessCommand.</summary>
	public class SplashScreen : XtraEditors.XtraForm
	{
		public SplashScreen() { FormBorderStyle = FormBorderStyle.None; StartPosition = FormStartPosition.CenterScreen; ShowInTaskbar = false; }
		public virtual void ProcessCommand(Enum cmd, object arg) { }
	}

	public enum SplashFormStartPosition { Default, Manual, CenterScreen }

	/// <summary>Shows one splash or wait form at a time (on the calling thread) and passes commands to it.</summary>
	public class SplashScreenManager : Component
	{
		static SplashScreenManager current;
		Form form;
		public SplashScreenManager() { }
		public SplashScreenManager(IContainer container) { container?.Add(this); }
		public SplashScreenManager(Form parentForm, Type splashFormType, bool useFadeIn, bool useFadeOut) { ParentForm = parentForm; ActiveSplashFormTypeInfo = splashFormType; }
		public static SplashScreenManager Default => current;
		public Form ParentForm { get; set; }
		public Type ActiveSplashFormTypeInfo { get; set; }
		public bool IsSplashFormVisible => form != null && !form.IsDisposed && form.Visible;
		public SplashFormStartPosition SplashFormStartPosition { get; set; }
		public static void ShowForm(Type type, bool useFadeIn, bool useFadeOut) { ShowForm(null, type, useFadeIn, useFadeOut, false); }
		public static void ShowForm(Form parentForm, Type type, bool useFadeIn, bool useFadeOut, bool throwExceptionIfAlreadyOpened)
		{
			if (current != null && current.IsSplashFormVisible)
			{
				if (throwExceptionIfAlreadyOpened) throw new InvalidOperationException("Splash Form has already been opened.");
				return;
			}
			// The fade flags are ignored and the form is shown on the calling thread in this stub,
			// while DevExpress shows splash forms on a separate thread and can fade them in and
			// out.
			current = new SplashScreenManager(parentForm, type, useFadeIn, useFadeOut);
			current.ShowFormCore();
		}
		public static void CloseForm(bool throwExceptionIfAlreadyClosed)
		{
			if (current == null || !current.IsSplashFormVisible)
			{
				if (throwExceptionIfAlreadyClosed) throw new InvalidOperationException("Splash Form has already been closed.");
				return;
			}
			current.CloseFormCore();
		}
		void ShowFormCore()
		{
			form = (Form)Activator.CreateInstance(ActiveSplashFormTypeInfo);
			if (ParentForm != null && !ParentForm.IsDisposed) { form.StartPosition = FormStartPosition.CenterParent; form.Show(ParentForm); }
			else form.Show();
			form.Refresh();
		}
		void CloseFormCore() { form.Close(); form.Dispose(); form = null; }
		public void SendCommand(Enum cmd, object arg)
		{
			if (form is SplashScreen s) s.ProcessCommand(cmd, arg);
			else if (form is XtraWaitForm.WaitForm w) w.ProcessCommand(cmd, arg);
			form?.Refresh();
		}
	}
}
