using System;

namespace Calritro.APP.Utility.Models
{
    /// <summary>
    /// One entry for LogManager / LogManagerNew: what was being done and the exception it met.
    /// </summary>
    public class LogDetail
    {
        public string Message { get; set; }

        public Exception Exception { get; set; }
    }
}
