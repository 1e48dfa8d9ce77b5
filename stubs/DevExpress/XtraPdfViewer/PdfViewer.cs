// Stand-in for DevExpress DevExpress.XtraPdfViewer and DevExpress.Pdf (not served by any registry): called members only, on Windows Forms.
// No PDF renderer is to be had here: the viewer keeps the document, counts its pages, names it on screen, and hands printing to the system (the print verb on Windows, lp elsewhere).
using System;
using System.ComponentModel;
using System.Diagnostics;
using System.Drawing;
using System.Drawing.Printing;
using System.IO;
using System.Text;
using System.Text.RegularExpressions;
using System.Windows.Forms;

namespace DevExpress.Pdf
{
	public enum PdfPrintPageOrientation { Auto, Portrait, Landscape }
	public enum PdfPrintScaleMode { Fit, ActualSize, CustomScale }
	public class PdfPrinterSettings
	{
		public PdfPrinterSettings() : this(new PrinterSettings()) { }
		public PdfPrinterSettings(PrinterSettings settings) { Settings = settings; }
		public PrinterSettings Settings { get; }
		public PdfPrintPageOrientation PageOrientation { get; set; }
		public PdfPrintScaleMode ScaleMode { get; set; }
		public float Scale { get; set; } = 100;
		public int[] PageNumbers { get; set; }
	}
}

namespace DevExpress.XtraPdfViewer
{
	public enum PdfZoomMode { Custom, ActualSize, FitToWidth, FitToVisible, PageLevel }
	public enum PdfCursorMode { SelectTool, HandTool, MarqueeZoom, Custom }
	public enum PdfNavigationPaneVisibility { Default, Hidden, Collapsed, Visible, Expanded }
	public enum PdfNavigationPanePageVisibility { Default, None, All, Bookmarks, Pages, Attachments }

	/// <summary>Holds a loaded PDF document: its page count and file; shows its name.</summary>
	public class PdfViewer : UserControl
	{
		readonly Label caption = new Label { Dock = DockStyle.Fill, TextAlign = ContentAlignment.MiddleCenter };
		string documentPath, tempPath;
		public PdfViewer() { Controls.Add(caption); }
		public PdfZoomMode ZoomMode { get; set; }
		public PdfCursorMode CursorMode { get; set; }
		public PdfNavigationPaneVisibility NavigationPaneInitialVisibility { get; set; }
		public PdfNavigationPanePageVisibility NavigationPanePageVisibility { get; set; }
		public bool HighlightFormFields { get; set; }
		public bool ShowPrintStatusDialog { get; set; } = true;
		public int PageCount { get; private set; }
		public bool IsDocumentOpened => documentPath != null;

		public void LoadDocument(string path)
		{
			CloseDocument();
			documentPath = path;
			Read(File.ReadAllBytes(path));
		}
		public void LoadDocument(Stream stream)
		{
			CloseDocument();
			var ms = new MemoryStream();
			stream.CopyTo(ms);
			tempPath = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N") + ".pdf");
			File.WriteAllBytes(tempPath, ms.ToArray());
			documentPath = tempPath;
			Read(ms.ToArray());
		}
		void Read(byte[] data)
		{
			// Pages are counted by matching page objects in the raw bytes, not by parsing the
			// document as DevExpress does.
			PageCount = Regex.Matches(Encoding.ASCII.GetString(data), @"/Type\s*/Page(?![a-zA-Z])").Count;
			caption.Text = Path.GetFileName(documentPath) + Environment.NewLine + PageCount + " page(s)";
		}
		public void CloseDocument()
		{
			documentPath = null; PageCount = 0; caption.Text = "";
			if (tempPath != null) { try { File.Delete(tempPath); } catch (IOException) { } tempPath = null; }
		}
		public void Print() { Print(new DevExpress.Pdf.PdfPrinterSettings()); }
		/// <summary>
		/// The file is handed to the shell print verb or lp, with a wait of up to a minute. Only
		/// the printer name is taken from the settings, so page numbers, orientation, scale and
		/// ShowPrintStatusDialog are ignored, unlike DevExpress, which prints the pages it renders.
		/// </summary>
		public void Print(DevExpress.Pdf.PdfPrinterSettings settings)
		{
			if (documentPath == null) return;
			var printer = settings?.Settings?.PrinterName;
			ProcessStartInfo psi;
			if (Environment.OSVersion.Platform == PlatformID.Win32NT)
			{
				psi = new ProcessStartInfo(documentPath) { Verb = "print", UseShellExecute = true, CreateNoWindow = true, WindowStyle = ProcessWindowStyle.Hidden };
				if (!string.IsNullOrEmpty(printer)) { psi.Verb = "printto"; psi.Arguments = "\"" + printer + "\""; }
			}
			else psi = new ProcessStartInfo("lp", (string.IsNullOrEmpty(printer) ? "" : "-d \"" + printer + "\" ") + "\"" + documentPath + "\"") { UseShellExecute = false };
			try { Process.Start(psi)?.WaitForExit(60000); }
			catch (Win32Exception) { }
		}
		protected override void Dispose(bool disposing) { if (disposing) CloseDocument(); base.Dispose(disposing); }
	}
}

namespace DevExpress.XtraPdfViewer.Bars
{
	public class PdfBarController : Component, ISupportInitialize
	{
		public PdfBarController() { }
		public PdfBarController(IContainer container) { container?.Add(this); }
		public System.Collections.Generic.List<DevExpress.XtraBars.BarItem> BarItems { get; } = new System.Collections.Generic.List<DevExpress.XtraBars.BarItem>();
		public void BeginInit() { }
		public void EndInit() { }
	}
	public class PdfExportFormDataBarItem : DevExpress.XtraBars.BarButtonItem { }
	public class PdfImportFormDataBarItem : DevExpress.XtraBars.BarButtonItem { }
}
