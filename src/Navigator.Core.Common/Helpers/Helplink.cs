/*
 * Pairs a form name with video and page URLs; Helplinks.Links is one shared, mutable list that
 * starts empty.
 */
using System.Collections.Generic;

namespace Navigator.Core.Common.Helpers
{
    public class Helplink
    {
        public string Form { get; set; }

        public string VideoURL { get; set; }

        public string PageURL { get; set; }
    }

    public static class Helplinks
    {
        public static List<Helplink> Links = new List<Helplink>();
    }
}
