/*
 * Classifies usage as private buyer or business user; values start at 1, so the default 0 matches
 * no member.
 */
namespace Plugins.Master.Motorvise.Models
{
    public enum UsageType
    {
        PrivateBuyer = 1,
        BusinessUser = 2
    }
}
