/*
 * Request body naming a program and its parameter string for a program call.
 */
namespace Core.Services.Models
{
    public class CallProgRequestModel
    {
        public string ProgramName { get; set; }

        public string ProgramParameters { get; set; }
    }
}
