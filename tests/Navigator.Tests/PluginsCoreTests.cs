/*
 * Checks that the plugin factory builds a plugin instance from an assembly-qualified type name and
 * that the instance reports its own name.
 */
using Navigator.Plugins.Core;
using Xunit;

namespace Navigator.Tests
{
	public class NamedTestPlugin : IPlugin
	{
		public string Name => "Named";
	}

	public class PluginsCoreTests
	{
		[Fact]
		public void CreatesAPlugInByItsTypeName()
		{
			var plugin = PluginFactory.GetPlugin(typeof(NamedTestPlugin).AssemblyQualifiedName);

			Assert.IsType<NamedTestPlugin>(plugin);
			Assert.Equal("Named", plugin.Name);
		}
	}
}
