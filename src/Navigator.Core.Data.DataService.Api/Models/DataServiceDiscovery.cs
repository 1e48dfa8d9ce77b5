/*
 * Model holding the array of base URLs that GetDiscoveryAsync results carry.
 */
namespace Navigator.Core.Data.DataService.Api.Models
{
    public class DataServiceDiscovery
    {
        public string[] BaseUrls { get; set; }
    }
}
