namespace Navigator.Core.Common.Logging
{
    /// <summary>
    /// Values are not contiguous; 4 is unused.
    /// </summary>
    public enum ApplicationLogLevel
    {
        Debug = 1,
        Information = 2,
        Warning = 3,
        Critical = 5,
    }
}
