/*
 * Declares the contract each plugin implements: a readable name.
 */
namespace Navigator.Plugins.Core
{
    public interface IPlugin
    {
        string Name { get; }

    }
}
