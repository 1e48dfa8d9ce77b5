/*
 * Bundles a success flag, a message and an untyped data object in public fields.
 */
namespace Navigator.Common
{
    public class OperationResult
    {
        public bool Success;
        public string Message;
        public object Data;
    }
}
