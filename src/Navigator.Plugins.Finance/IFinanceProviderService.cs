/*
 * Contracts for finance plugins: a repository that returns settings by provider name, and a
 * provider service that submits proposals and views them by id.
 */
using System.Threading.Tasks;

namespace Navigator.Plugins.Finance{
    
    public interface IConfigRepository
    {
        IFinanceConfig GetConfig(string provider);
    }

    public interface IFinanceProviderService{
        string Name { get; }
        Task<ProposalResponse> SubmitProposalAsync(IProposal proposal);
        Task ViewProposalAsync(string proposalId);
    }

}
