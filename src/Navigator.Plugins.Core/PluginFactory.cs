/*
 * Builds a plugin instance from a runtime type name using its parameterless constructor.
 */
using System;

namespace Navigator.Plugins.Core
{
    public static class PluginFactory
    {
        public static IPlugin GetPlugin(string pluginName)
        {
            Type pluginType = Type.GetType(pluginName);
            object plugin = Activator.CreateInstance(pluginType);

            // Returns null when the created object does not implement IPlugin.
            return plugin as IPlugin;
        }
    }
}
