/*
 * Lists transport kinds; Socket comes first, so it is the default value.
 */
namespace Navigator.Core.Common
{
    public enum TransportType
    {
        Socket,
        Http,
        HttpBalanced,
        Rest,
        SSL,
    }
}
