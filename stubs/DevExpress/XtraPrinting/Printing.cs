// Stand-in for DevExpress DevExpress.XtraPrinting (not served by any registry): called members only, on Windows Forms.
using System;
using System.ComponentModel;
using System.Drawing;
using System.Drawing.Imaging;
using System.Drawing.Printing;
using System.Windows.Forms;

namespace DevExpress.XtraPrinting
{
	/// <summary>A control that a link can print: it is drawn as it shows on screen.</summary>
	public interface IPrintable { }

	public enum VerticalContentSplitting { Exact, Smart }

	public class PrintingSystemBase : Component { }
	public class PrintingSystem : PrintingSystemBase { }

	public class CsvExportOptions
	{
		public bool QuoteStringsWithSeparators { get; set; }
	}
	public class ImageExportOptions
	{
		public ImageFormat Format { get; set; } = ImageFormat.Png;
		public int Resolution { get; set; } = 96;
	}

	/// <summary>Prints or previews its component (a control) as it is drawn, one page, scaled to the page.</summary>
	public class PrintableComponentLink : Component
	{
		public PrintableComponentLink() { }
		public PrintableComponentLink(PrintingSystemBase ps) { PrintingSystemBase = ps; }
		public PrintingSystemBase PrintingSystemBase { get; set; }
		public IPrintable Component { get; set; }
		public bool Landscape { get; set; }
		public DevExpress.Drawing.Printing.DXPaperKind PaperKind { get; set; }
		public VerticalContentSplitting VerticalContentSplitting { get; set; }
		public Margins Margins { get; set; } = new Margins(100, 100, 100, 100);

		Bitmap Snapshot()
		{
			var c = Component as Control;
			if (c == null || c.Width <= 0 || c.Height <= 0) return null;
			var bmp = new Bitmap(c.Width, c.Height);
			c.DrawToBitmap(bmp, new Rectangle(Point.Empty, c.Size));
			return bmp;
		}
		PrintDocument Document()
		{
			var doc = new PrintDocument();
			doc.DefaultPageSettings.Landscape = Landscape;
			doc.DefaultPageSettings.Margins = Margins;
			if (PaperKind == DevExpress.Drawing.Printing.DXPaperKind.A4 && doc.PrinterSettings.IsValid)
				foreach (PaperSize s in doc.PrinterSettings.PaperSizes) if (s.Kind == System.Drawing.Printing.PaperKind.A4) { doc.DefaultPageSettings.PaperSize = s; break; }
			doc.PrintPage += (s, e) =>
			{
				using (var bmp = Snapshot())
				{
					if (bmp == null) return;
					var r = e.MarginBounds;
					float scale = Math.Min(1f, Math.Min((float)r.Width / bmp.Width, (float)r.Height / bmp.Height));
					e.Graphics.DrawImage(bmp, r.X, r.Y, bmp.Width * scale, bmp.Height * scale);
				}
			};
			return doc;
		}
		public void ShowPreviewDialog()
		{
			using (var doc = Document())
			{
				if (doc.PrinterSettings.IsValid)
				{
					using (var dlg = new PrintPreviewDialog { Document = doc, Width = 900, Height = 700 }) dlg.ShowDialog();
					return;
				}
			}
			// No printer to lay pages out for: the preview is the component's picture.
			using (var bmp = Snapshot())
			using (var f = new Form { Text = "Preview", Width = 900, Height = 700, StartPosition = FormStartPosition.CenterScreen })
			{
				f.Controls.Add(new PictureBox { Dock = DockStyle.Fill, Image = bmp, SizeMode = PictureBoxSizeMode.Zoom, BackColor = Color.White });
				f.ShowDialog();
			}
		}
		/// <summary>
		/// The look and feel is ignored, and the plain preview dialog opens in place of
		/// DevExpress's ribbon preview form.
		/// </summary>
		public void ShowRibbonPreview(DevExpress.LookAndFeel.UserLookAndFeel lookAndFeel) { ShowPreviewDialog(); }
		/// <summary>
		/// Saves the on-screen snapshot, and writes no file when the control has no size, where
		/// DevExpress exports the rendered document.
		/// </summary>
		public void ExportToImage(string filePath, ImageExportOptions options)
		{
			using (var bmp = Snapshot())
			{
				if (bmp == null) return;
				bmp.SetResolution(options?.Resolution ?? 96, options?.Resolution ?? 96);
				bmp.Save(filePath, options?.Format ?? ImageFormat.Png);
			}
		}
	}
}

namespace DevExpress.Drawing.Printing
{
	public enum DXPaperKind { Custom = 0, Letter = 1, Legal = 5, A3 = 8, A4 = 9, A5 = 11 }
}

namespace DevExpress.Drawing
{
	public class DXFont
	{
		public DXFont(string familyName, float size) { Name = familyName; Size = size; }
		public DXFont(string familyName, float size, DXFontStyle style) : this(familyName, size) { Style = style; }
		public string Name { get; }
		public float Size { get; }
		public DXFontStyle Style { get; }
	}
	[Flags] public enum DXFontStyle { Regular = 0, Bold = 1, Italic = 2, Underline = 4, Strikeout = 8 }
}
