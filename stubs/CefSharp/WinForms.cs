// Stand-in for CefSharp.WinForms.ChromiumWebBrowser: a plain control that keeps the address it is
// asked to load and shows it as text (Mono's WinForms WebBrowser has no engine to hand the page on to).
using System;
using System.Drawing;
using System.Windows.Forms;

namespace CefSharp.WinForms
{
    public class ChromiumWebBrowser : Control
    {
        private bool _isBrowserInitialized;

        public ChromiumWebBrowser() : this("") { }

        public ChromiumWebBrowser(string address)
        {
            Address = address;
        }

        public string Address { get; private set; }
        public bool ActivateBrowserOnCreation { get; set; }
        public bool IsBrowserInitialized { get { return _isBrowserInitialized; } }

        public event EventHandler IsBrowserInitializedChanged;

        protected override void OnHandleCreated(EventArgs e)
        {
            base.OnHandleCreated(e);
            if (!_isBrowserInitialized)
            {
                _isBrowserInitialized = true;
                IsBrowserInitializedChanged?.Invoke(this, EventArgs.Empty);
            }
        }

        public void LoadUrl(string url)
        {
            Address = url;
            Invalidate();
        }

        protected override void OnPaint(PaintEventArgs e)
        {
            base.OnPaint(e);
            TextRenderer.DrawText(e.Graphics, Address ?? "", Font, ClientRectangle, ForeColor, TextFormatFlags.WordBreak);
        }
    }
}
