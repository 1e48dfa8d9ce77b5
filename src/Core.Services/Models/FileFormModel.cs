/*
 * Upload body pairing a destination path with the file content encoded as Base64.
 */
namespace Core.Services.Models
{
    public class FileFormModel
    {
        public string DestinationFilePath { get; set; }
        public string FileContent { get; set; }
    }
}
