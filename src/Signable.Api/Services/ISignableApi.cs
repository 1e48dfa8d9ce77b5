/*
 * Declares the envelope-posting call that SignableApi implements.
 */
using Signable.Api.Models;
using System.Threading.Tasks;

namespace Signable.Api.Services
{
    public interface ISignableApi
    {
        Task<SignableGenericResponse> PostEnvelopeAsync(Envelope envelope);

    }
}
