using System.Threading.Tasks;

namespace Plugins.Master.Common
{
    /// <summary>
    /// Implemented by components that record their own usage.
    /// </summary>
    public interface ITrackable
    {
        /// <summary>
        /// Performs updates to log usage.
        /// </summary>
        Task LogUsageAsync();
    }   
}
