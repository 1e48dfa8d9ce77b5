/*
 * Holds a fixed program name as a static read-only property.
 */
namespace Core.Services.DataService
{
    public static class QMProgram
    {
        public static string CheckPhantom { get { return "WIN.CHECK.PHANTOM"; } }
    }
}
