/*
 * Carries a single flag saying whether the server is load balanced.
 */
namespace Navigator.Core.Common
{
    public class CustomerServer
    {
        public bool IsLoadBalanced { get; set; }
    }
}
