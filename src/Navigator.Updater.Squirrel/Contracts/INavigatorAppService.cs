using System.Threading.Tasks;

namespace Navigator.Updater.Contracts
{
    /// <summary>
    /// The running app: tells its own and its server's version, and hears of update progress.
    /// </summary>
    public interface INavigatorAppService : IUpdateReporter
    {
        Task<SemanticVersion> GetClientVersionAsync();

        Task<SemanticVersion> GetServerVersionAsync();
    }
}
