/*
 * Contract for getting the size of a file at a server path.
 */
namespace Core.Services.FileService
{
    public interface IFileService
    {
        long GetFileSize(string serverFilePath);
    }
}
