/*
 * Copies an uploaded IFormFile's whole content into memory and returns it as a new byte array.
 */
using Microsoft.AspNetCore.Http;
using System.IO;

namespace Navigator.Core.Common
{
    public static class FormFileExtensions
    {
        public static byte[] ToByteArray(this IFormFile file)
        {
            using (var memoryStream = new MemoryStream())
            {
                file.CopyTo(memoryStream);
                return memoryStream.ToArray();
            }
        }
    }
}
