/*
 * Marks a vehicle as new or used; values start at 1, so the default 0 matches neither.
 */
namespace Plugins.Master.Motorvise.Models
{
    public enum VehicleType
    {
        New = 1,
        Used = 2
    }
}
