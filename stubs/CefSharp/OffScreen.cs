// Stand-in for CefSharp.OffScreen: the windowless browser the client uses to print a web page to PDF.
// No page is loaded (there is no renderer), so the initial load reports failure and callers take their
// error path.
using System;
using System.Drawing;
using System.Threading.Tasks;

namespace CefSharp.OffScreen
{
    public class CefSettings : CefSettingsBase { }

    public class ChromiumWebBrowser : IDisposable
    {
        public ChromiumWebBrowser(string address = "", IBrowserSettings browserSettings = null, IRequestContext requestContext = null,
            bool automaticallyCreateBrowser = true, Action<IBrowser> onAfterBrowserCreated = null, bool useLegacyRenderHandler = true)
        {
            Address = address;
        }

        public string Address { get; private set; }
        public Size Size { get; set; }

        public Task<LoadUrlAsyncResponse> WaitForInitialLoadAsync()
        {
            return Task.FromResult(new LoadUrlAsyncResponse("NotRendered", 0));
        }

        public Task<JavascriptResponse> EvaluateScriptAsync(string script)
        {
            return Task.FromResult(new JavascriptResponse { Success = false, Message = "No script engine in this stand-in." });
        }

        public Task<bool> PrintToPdfAsync(string path, PdfPrintSettings settings = null)
        {
            return Task.FromResult(false);
        }

        public void Dispose() { }
    }
}
