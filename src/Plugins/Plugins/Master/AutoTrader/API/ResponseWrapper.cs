/*
 * Wraps any AutoTraderType payload with a success flag and a message.
 */
namespace Plugins.Master.AutoTrader.API
{
    public class ResponseWrapper<T> where T : AutoTraderType
    {
        public bool IsSuccess { get; set; }
        public string Message { get; set; }
        public T Data { get; set; }
    }
}
