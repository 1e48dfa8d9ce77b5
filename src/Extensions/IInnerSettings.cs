/*
 * Defines the settings contract that InnerSettings fulfils: string values plus two form
 * references, each readable and writable.
 */
using System.Windows.Forms;

namespace Extensions
{
    public interface IInnerSettings
    {
        string SystemParameters { get; set; }
        string Skin { get; set; }
        Form LastForm { get; set; }
        string ServerVersion { get; set; }

        string UpgradePath { get; set; }

        Form PrevForm { get; set; }
    }
}
