/*
 * Controller contract for the file endpoints. It covers whole-file and ranged reads (range bound
 * from the query), file size lookup, and uploads taking a FileFormModel.
 */
using System.Threading.Tasks;
using Core.Services.Models;
using Microsoft.AspNetCore.Mvc;

namespace Core.Services.FileService
{
    public interface IFilesController
    {
        Task<ActionResult<string>> GetFileAsync(string serverFilePath);

        Task<ActionResult<string>> GetFileAsync(string serverFilePath, [FromQuery] GetFileQuery getFileQuery);

        Task<ActionResult<long>> GetFileSizeAsync(string serverFilePath);

        Task<IActionResult> PostFileAsync(FileFormModel fileModel);
    }
}
