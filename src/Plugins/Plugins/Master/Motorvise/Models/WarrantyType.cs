/*
 * Warranty kinds numbered from 1; NotApplicable is its own member, and the default 0 matches no
 * member.
 */
namespace Plugins.Master.Motorvise.Models
{
    public enum WarrantyType
    {
        Extended = 1,
        NetworkQ = 2,
        NotApplicable = 3
    }
}
