/*
 * Pairs a string identifier with its description text.
 */
namespace Navigator.Core.Common
{
    public class LookupItem
    {
        public string Id { get; set; }

        public string Description { get; set; }
    }
}
