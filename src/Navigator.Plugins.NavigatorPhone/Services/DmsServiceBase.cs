/*
 * Gives each service instance its own DMS data object for records and program calls.
 */
namespace Navigator.Plugins.NavigatorPhone.Services
{
    public  abstract class DmsServiceBase{

      protected readonly  DorleVo.clsDmsData _dms;
        public DmsServiceBase()
        {
            this._dms = new DorleVo.clsDmsData();
        }//ctor
    }//class
}//n
