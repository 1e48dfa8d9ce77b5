/*
 * Finds finance provider plugins at run time by loading every DLL in the FinancePlugins folder
 * under the application base directory, then creating each exported concrete type that implements
 * IFinanceProviderService.
 */
using System;
using System.IO;
using System.Linq;
using System.Reflection;
using System.Collections.Generic;

namespace Navigator.Plugins.Finance
{
    public static class PluginFactory
    {
        public static List<IFinanceProviderService> LoadFinanceProviders(IConfigRepository configRepository)
        {
            var files = Directory.GetFiles(AppDomain.CurrentDomain.BaseDirectory + "\\FinancePlugins", "*.dll");

            var args = new object[] { configRepository };

            var pluginTypes = files
                .Select(file => new { file, asm = Assembly.LoadFile(file) })
                .SelectMany(v => v.asm.GetExportedTypes(), (v, type) => new { v.file, type })
                .Where(v => typeof(IFinanceProviderService).IsAssignableFrom(v.type))
                .Where(v => !v.type.IsInterface && !v.type.IsAbstract)
                .Select(v => (IFinanceProviderService)Activator.CreateInstance(v.type, args))
                .ToList();

            return pluginTypes;
        }
    }
}
