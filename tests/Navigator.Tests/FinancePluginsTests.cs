/*
 * Checks that PluginFactory.LoadFinanceProviders finds a lender add-in in the FinancePlugins
 * folder beside the test binaries, builds it with the given config repository, and returns a
 * provider that answers a proposal. The test copies its own assembly into that folder as
 * TestLender.dll, so the TestLenderProvider class below is the add-in the loader finds.
 */
using System;
using System.IO;
using System.Threading.Tasks;
using Navigator.Plugins.Finance;
using Xunit;

namespace Navigator.Tests
{
	/// <summary>A lender add-in as the folder FinancePlugins holds them.</summary>
	public class TestLenderProvider : IFinanceProviderService
	{
		private readonly IFinanceConfig _config;
		/// <summary>
		/// Asks the repository for the "TestLender" config; with the test's Configs this gives Id
		/// "TestLender-dealer".
		/// </summary>
		public TestLenderProvider(IConfigRepository repository) => _config = repository.GetConfig("TestLender");
		public string Name => "TestLender";
		/// <summary>
		/// The token is the config Id, then "/", then the quote id. For example,
		/// "TestLender-dealer" and "Q1" give "TestLender-dealer/Q1". ApplicationID echoes DealerId.
		/// </summary>
		public Task<ProposalResponse> SubmitProposalAsync(IProposal proposal) =>
			Task.FromResult(new ProposalResponse { Status = 1, ApplicationID = proposal.DealerId, ProposalToken = _config.Id + "/" + proposal.QuoteId });
		public Task ViewProposalAsync(string proposalId) => Task.CompletedTask;
	}

	public class FinancePluginsTests
	{
		private class Configs : IConfigRepository
		{
			/// <summary>
			/// Every provider name gets a config whose Id is that name plus "-dealer".
			/// </summary>
			public IFinanceConfig GetConfig(string provider) => new FinanceConfig { Id = provider + "-dealer", Password = "pw" };
		}

		[Fact]
		public async Task LoadsTheLenderAddInsAndSubmitsAProposal()
		{
			var folder = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "FinancePlugins");
			Directory.CreateDirectory(folder);
			// Overwrite is true, so a copy left behind by an earlier run does not make the copy
			// throw.
			File.Copy(typeof(TestLenderProvider).Assembly.Location, Path.Combine(folder, "TestLender.dll"), true);
			try
			{
				// Single also proves that the folder yields exactly one provider.
				var provider = Assert.Single(PluginFactory.LoadFinanceProviders(new Configs()));

				var response = await provider.SubmitProposalAsync(new Proposal { DealerId = 12, QuoteId = "Q1", Asset = new Asset { VRM = "AB12CDE" } });

				Assert.Equal("TestLender", provider.Name);
				Assert.Equal((1, 12, "TestLender-dealer/Q1"), (response.Status, response.ApplicationID, response.ProposalToken));
			}
			finally
			{
				// Runs in finally so the folder is removed even when an assertion fails.
				Directory.Delete(folder, true);
			}
		}
	}
}
