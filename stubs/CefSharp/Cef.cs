// Stand-in for CefSharp's global types (Cef, BrowserSettings, PDF print settings, script responses):
// there is no Chromium here, so nothing renders; initialisation only records that it was asked for.
using System;

namespace CefSharp
{
    public abstract class CefSettingsBase
    {
        public bool WindowlessRenderingEnabled { get; set; }
        public string CachePath { get; set; }
    }

    public static class Cef
    {
        public static bool IsInitialized { get; private set; }

        /// <summary>
        /// Settings are ignored and no browser process starts: in this stub the call only sets
        /// IsInitialized and reports success, unlike CefSharp, which launches Chromium with these
        /// settings.
        /// </summary>
        public static bool Initialize(CefSettingsBase settings)
        {
            IsInitialized = true;
            return true;
        }
    }

    public interface IBrowserSettings { }
    public interface IRequestContext { }
    public interface IBrowser { }

    public class BrowserSettings : IBrowserSettings, IDisposable
    {
        public BrowserSettings(bool autoDispose = false) { }
        public int WindowlessFrameRate { get; set; }
        public void Dispose() { }
    }

    public enum CefPdfPrintMarginType
    {
        Default,
        None,
        Minimum,
        Custom
    }

    public class PdfPrintSettings
    {
        public bool PrintBackground { get; set; }
        public CefPdfPrintMarginType MarginType { get; set; }
        public bool Landscape { get; set; }
    }

    public class JavascriptResponse
    {
        public bool Success { get; set; }
        public object Result { get; set; }
        public string Message { get; set; }
    }

    public class LoadUrlAsyncResponse
    {
        public LoadUrlAsyncResponse(string errorCode, int httpStatusCode)
        {
            ErrorCode = errorCode;
            HttpStatusCode = httpStatusCode;
        }
        public string ErrorCode { get; private set; }
        public int HttpStatusCode { get; private set; }
        public bool Success { get { return ErrorCode == "None" && HttpStatusCode >= 200 && HttpStatusCode < 300; } }
    }
}
