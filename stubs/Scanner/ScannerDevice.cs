// Stand-in for a document scanner device: the "scanned" page is the image file named by the
// environment variable NAVIGATOR_SCANNER_IMAGE, or else a blank white A4 page at 100 dpi.
using System;
using System.Drawing;
using System.IO;

namespace Scanner
{
    public class ScannerDevice
    {
        public const string ImageVariable = "NAVIGATOR_SCANNER_IMAGE";

        public Image Acquire()
        {
            var file = Environment.GetEnvironmentVariable(ImageVariable);
            if (!string.IsNullOrEmpty(file))
            {
                if (!File.Exists(file))
                    throw new FileNotFoundException("Scanner: no page in the feeder", file);
                // Copied so that the file is not held open.
                using (var source = Image.FromFile(file))
                    return new Bitmap(source);
            }

            var page = new Bitmap(827, 1169);
            page.SetResolution(100, 100);
            using (var g = Graphics.FromImage(page))
                g.Clear(Color.White);
            return page;
        }
    }
}
