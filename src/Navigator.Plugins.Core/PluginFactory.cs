using System;

namespace Navigator.Plugins.Core
{
    public static class PluginFactory
    {
        public static IPlugin GetPlugin(string pluginName)
        {
            string PluginType = pluginName;

            Type deepQType = Type.GetType(PluginType);
            // Needs a public parameterless constructor on the resolved type.
            object deepObj = Activator.CreateInstance(deepQType);

            // The as cast yields null rather than throwing when the created object does not
            // implement IPlugin.
            IPlugin myPlugin = deepObj as IPlugin;
            return myPlugin;
        }
    }
}
