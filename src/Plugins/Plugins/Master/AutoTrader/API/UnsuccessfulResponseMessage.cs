/*
 * Holds error details: a list of typed ErrorMessage entries plus a single top-level message
 * string.
 */
using System;
using System.Collections.Generic;

namespace Plugins.Master.AutoTrader.API
{
    public class UnsuccessfulResponseMessage
{
    public List<ErrorMessage> Messages { get; set; }
    public string message { get; set; }
}

public class ErrorMessage
{
    public string Type { get; set; }
    public string Message { get; set; }
}
}
