/*
 * Entry points of the phone plugin: a modal settings dialog, event data that carries a phone
 * number, a factory that loads a phone service provider from an assembly path, and a reader for
 * the phone settings file.
 */
using Navigator.NavigatorPhone.Core;
using Navigator.Plugins.NavigatorPhone.Models;
using Navigator.Plugins.NavigatorPhone.Models.Config;
using System;
using System.IO;
using System.Linq;
using System.Reflection;
using System.Windows.Forms;

namespace Navigator.Plugins.NavigatorPhone
{
    public class NavigatorPhone
    {
        public void ShowPhoneConfigurationForm()
        {
            using (var phoneConfigurationForm = new PhoneConfigurationForm())
            {
                phoneConfigurationForm.ShowDialog();
            }
        }
    }

    public class CallEventArgs : EventArgs
    {
        public string PhoneNumber { get; set; }
    }


    public static class PhoneServiceFactory
    {
        public static IPhoneServiceProvider Create(string dllName, Navigator.Core.Common.Logging.IApplicationLogger logger, string tapiLine = null)
        {
            var assembly = Assembly.LoadFrom(dllName);
            var types = assembly.GetTypes();

            var interfaceType = typeof (IPhoneServiceProvider);
            // Single throws unless exactly one type in the assembly can be assigned to
            // IPhoneServiceProvider. That type needs a public constructor that takes the line
            // first and then the logger.
            var type = types.Where(p => interfaceType.IsAssignableFrom(p)).Single();
            return (IPhoneServiceProvider) Activator.CreateInstance(type, tapiLine,logger);
        }
        public static PhoneConfig ReadPhoneConfig()
        {
            // When the settings file is missing the result is null, so callers must handle a
            // missing configuration.
            if (File.Exists(PhoneEnvironment.SpecialFolder.CtiDirectory + @"\PhoneSettings.json"))
            {
                using (StreamReader stream = File.OpenText(PhoneEnvironment.SpecialFolder.CtiDirectory + @"\PhoneSettings.json"))
                {
                    return
                        (PhoneConfig) new Newtonsoft.Json.JsonSerializer().Deserialize(stream, typeof (PhoneConfig));
                }
            }
            else
            {
                return null;
            }

        }
    }
}
