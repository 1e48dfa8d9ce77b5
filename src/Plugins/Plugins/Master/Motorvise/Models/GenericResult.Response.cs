/*
 * Adds the response fields to the partial GenericResult: a numeric status, a message and raw
 * content.
 */
namespace Plugins.Master.Motorvise.Models
{
    public partial class GenericResult
    {
        public int ResponseStatus { get; set; }
        public string ResponseMessage { get; set; }
        public string ResponseContent { get; set; }
    }
}
