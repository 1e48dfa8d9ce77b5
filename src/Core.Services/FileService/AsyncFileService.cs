/*
 * Reads and writes files on the local file system for the file endpoints, returning content as
 * Base64 strings. WriteFileAsync replaces a file with given bytes, GetFileSize reports a length,
 * and ReadFileAsync reads either a byte range or the whole file. Only ReadFileAsync URL-decodes
 * its path before use.
 */
using System;
using System.IO;
using System.Net;
using System.Threading.Tasks;
using Microsoft.Extensions.Logging;

namespace Core.Services.FileService
{
    public class AsyncFileService : IAsyncFileService
    {
        private readonly ILogger<IAsyncFileService> _logger;

        public AsyncFileService(ILogger<IAsyncFileService> logger)
        {
            _logger = logger;
        }

        /// <summary>
        /// FileMode.Create overwrites an existing file and truncates it first. On any failure a
        /// generic error is logged and the exception is rethrown to the caller.
        /// </summary>
        public async Task WriteFileAsync(string serverFilePath, byte[] data)
        {
            try
            {
                using (FileStream stream = File.Open(serverFilePath, FileMode.Create))
                {
                    await stream.WriteAsync(data, 0, data.Length);
                    stream.Close();
                }
            }
            catch (Exception e)
            {
                _logger.LogError("Unable to write file");
                throw e;
            }
        }

        /// <summary>
        /// The path is used as given, with no URL decoding; a missing file raises
        /// FileNotFoundException.
        /// </summary>
        public long GetFileSize(string serverFilePath)
        {
            if (!File.Exists(serverFilePath))
            {
                throw new FileNotFoundException();
            }

            return new FileInfo(serverFilePath).Length;
        }

        /// <summary>
        /// The path is URL-decoded first, e.g. "C%3A%5Ca.txt" becomes "C:\a.txt".
        /// </summary>
        public async Task<string> ReadFileAsync(string serverFilePath, int? offset = null, int? length = null)
        {
            serverFilePath = WebUtility.UrlDecode(serverFilePath);
            if (!File.Exists(serverFilePath))
            {
                throw new FileNotFoundException("File does not exist");
            }
            // A range read happens when length is positive, or when both are set and offset is
            // positive. For example, offset null with length 5 reads 5 bytes from position 0.
            // Offset 3 with length null reads the whole file, because null > 0 is false.
            if ((offset != null && length != null && offset > 0) || length > 0)
            {
                using (FileStream stream = File.OpenRead(serverFilePath))
                {
                    byte[] fileContent = new byte[(int)length];
                    stream.Position = offset ?? 0;
                    int totalRead = 0, bytesRead;
                    // Loops because a single ReadAsync may return fewer bytes than asked. For
                    // example, offset 10 and length 100 on a 50-byte file reads 40 bytes, and only
                    // those are encoded.
                    while (totalRead < (int)length && (bytesRead = await stream.ReadAsync(fileContent, totalRead, (int)length - totalRead)) > 0)
                    {
                        totalRead += bytesRead;
                    }
                    return Convert.ToBase64String(fileContent, 0, totalRead);
                }
            }

            // FileShare.Read lets other readers open the file while it is being read.
            using (FileStream stream = new FileStream(serverFilePath, FileMode.Open, FileAccess.Read, FileShare.Read))
            {
                byte[] fileContent = new byte[stream.Length];
                await stream.ReadAsync(fileContent, 0, (int)stream.Length);
                return Convert.ToBase64String(fileContent);
            }
        }

        public async Task<string> ReadFileAsync(string serverFilePath)
        {
            return await ReadFileAsync(serverFilePath, null, null);
        }
    }
}
