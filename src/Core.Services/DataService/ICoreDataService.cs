/*
 * Contract that callers use for program calls and for reading, measuring and uploading files on a
 * remote server.
 */
using System.Threading.Tasks;

namespace Core.Services.DataService
{
    public interface ICoreDataService
    {
        Task<string> CallProgAsync(string progName, string progParams);

        Task PostFileAsync(string serverFilePath, byte[] data);

        Task<byte[]> GetFileAsync(string serverFilePath);

        Task<byte[]> GetFileAsync(string serverFilePath, int offset, int length);

        Task<long> GetFileSizeAsync(string serverFilePath);
    }
}
