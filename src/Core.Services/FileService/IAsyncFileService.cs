/*
 * Contract for async file writes and whole-file or ranged reads that return Base64 text.
 */
using System.Threading.Tasks;

namespace Core.Services.FileService
{
    public interface IAsyncFileService : IFileService
    {
        Task WriteFileAsync(string serverFilePath, byte[] data);

        Task<string> ReadFileAsync(string serverFilePath, int? offset = null, int? length = null);

        Task<string> ReadFileAsync(string serverFilePath);
    }
}
