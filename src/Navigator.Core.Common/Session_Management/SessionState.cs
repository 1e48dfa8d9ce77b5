/*
 * Lists the stages a Navigator session can be in.
 */
namespace Navigator.Core.Common.Session_Management
{
    public enum SessionState
    {
        LoggedOn,
        HandShakeComplete,
        Disconnected,
        Faulted,
    }
}
