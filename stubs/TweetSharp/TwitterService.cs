// Stand-in for TweetSharp: TwitterService with the timeline call the help-desk feed makes. There is no
// Twitter API client here; the timeline read returns no statuses.
using System;
using System.Collections.Generic;

namespace TweetSharp
{
    public class TwitterStatus
    {
        public DateTime CreatedDate { get; set; }
        public string Text { get; set; }
        public string TextAsHtml { get; set; }
    }

    public class ListTweetsOnUserTimelineOptions
    {
        public long? SinceId { get; set; }
        public string ScreenName { get; set; }
        public int? Count { get; set; }
    }

    public class TwitterService
    {
        public TwitterService(string consumerKey, string consumerSecret) { }

        public void AuthenticateWith(string token, string tokenSecret) { }

        public IEnumerable<TwitterStatus> ListTweetsOnUserTimeline(ListTweetsOnUserTimelineOptions options)
        {
            return new List<TwitterStatus>();
        }
    }
}
