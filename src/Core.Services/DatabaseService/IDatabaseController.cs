/*
 * Controller contract exposing program calls over HTTP with an ActionResult reply.
 */
using System.Threading.Tasks;
using Core.Services.Models;
using Microsoft.AspNetCore.Mvc;

namespace Core.Services.DatabaseService
{
    public interface IDatabaseController
    {
        Task<ActionResult<string>> CallProgAsync(CallProgRequestModel callProgModel);
    }
}
