/*
 * Pairs a PostAdvertStatus value with a text message as one result.
 */
namespace Plugins.Master.AutoTrader.API
{
    public class PostAdvertResult
    {
        public PostAdvertStatus Status { get; set; }
        public string Message { get; set; }
    }
}
