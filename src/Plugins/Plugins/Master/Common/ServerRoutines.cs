/*
 * Names the DMS routines the VRM lookups call through DmsService.
 */
namespace Plugins.Master.Common
{
    public class ServerRoutines
    {
        public static string GetSolvaTixVehicleData => "WIN.SOLVATIX.RETRIEVE";

        public static string GetVehicleModelCodeFromVrmData => "WIN.SOLVATIX.CREATE.VEHICLE.RECORD";
    }
}
