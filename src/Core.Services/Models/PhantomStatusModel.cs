/*
 * Defines the status strings for a background process and a model describing one such process.
 */
using System;

namespace Core.Services.Models
{
    /// <summary>
    /// Each property returns the same literal on every read, so the values can be compared against
    /// the Status field.
    /// </summary>
    public static class PhantomProcessStatus
    {
        public static string Completed { get { return "Completed"; } }
        public static string Queued { get { return "Queued"; } }
        public static string Running { get { return "Running"; } }
        public static string NotFound { get { return "NotFound"; } }
    }

    public class PhantomStatusModel
    {
        public string Id { get; set; }
        public DateTime Started { get; set; }
        public DateTime? Ended { get; set; }
        public string Status { get; set; }
        public string Uri { get; set; }
        public string Owner { get; set; }
        public int CheckInterval { get; set; }
    }
}
