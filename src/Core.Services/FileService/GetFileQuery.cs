/*
 * Query-string model carrying a byte offset and length for partial file reads.
 */
namespace Core.Services.FileService
{
    public class GetFileQuery
    {
        public int Offset { get; set; }
        public int Length { get; set; }
    }
}
