namespace Plugins.Master.Common
{
    /// <summary>
    /// Base of all plugin implementations
    /// </summary>
    public abstract class PluginBase : IPlugin
    {
        /// <summary>
        /// The name of the Plugin
        /// </summary>
        public string Name { get; protected set; }
    }
}
