namespace Navigator.Plugins.Finance
{
    /// <summary>
    /// Decision payload of a DecisionRequest; the code names no member of it.
    /// </summary>
    public interface IDecision
    {
    }
}
