/*
 * Holds a settable Id and Password pair behind the IConfig interface.
 */
namespace Navigator.Plugins.Finance
{
    public interface IConfig
    {
        string Id{ get; set;}
        string Password{get;set;}
    }

    public class Config:IConfig
    {
                public string Id{ get; set;}
        public string Password{get;set;}
    }


}
