/*
 * Instance-based logging with the same four methods and message formats as the static LogManager,
 * but the dealer prefix is fixed once by the constructor instead of being read from
 * AppUtility.DealerCode at each write. Each call fetches the Enterprise Library LogWriter from its
 * container and writes error text to the "Email" category when ConnectionManager.IsEmailErrorLog
 * is on, else to "General"; request objects always go to "General" as JSON. All exceptions are
 * swallowed, so a failed write is lost without the caller knowing.
 */
using System;
using Microsoft.Practices.EnterpriseLibrary.Common.Configuration;
using Microsoft.Practices.EnterpriseLibrary.Logging;
using System.Web;
using System.Web.Script.Serialization;
using Calritro.APP.Utility.Models;

namespace Calritro.APP.Utility
{
    public class LogManagerNew
    {
        /// <summary>
        /// Prefix for every error message; an empty or null code still leaves the "::" separators
        /// in place.
        /// </summary>
        string DealerCode = "";
        public LogManagerNew(string dealerCode)
        {
            DealerCode = dealerCode;
        }

        /// <summary>
        /// LogErrors
        /// </summary>
        /// <param name="pLogDetails">pLogDetails</param>
        public void LogError(LogDetail pLogDetails)
        {
            try
            {
                // Nothing is written when logging is disabled in configuration or pLogDetails is
                // null.
                LogWriter logWriter = EnterpriseLibraryContainer.Current.GetInstance<LogWriter>();

                if (logWriter.IsLoggingEnabled() && pLogDetails != null)
                {
                    if (ConnectionManager.IsEmailErrorLog)
                    {
                        // Example: dealer "D1", message "Save failed" and exception message
                        // "Timeout" give "D1::Save failed:::Timeout"; with no exception the text
                        // ends "D1::Save failed::".
                        logWriter.Write(DealerCode + "::" + pLogDetails.Message + "::" + (pLogDetails.Exception != null ? ":" + pLogDetails.Exception.Message : string.Empty), "Email");
                    }
                    else
                    {
                        logWriter.Write(DealerCode + "::" + pLogDetails.Message + "::" + (pLogDetails.Exception != null ? ":" + pLogDetails.Exception.Message : string.Empty), "General");
                    }
                }
            }
            catch { }
        }

        /// <summary>
        /// LogRequestes
        /// </summary>
        /// <param name="requestObject">Request Object</param>
        public void LogRequest(object requestObject)
        {
            try
            {
                LogWriter logWriter = EnterpriseLibraryContainer.Current.GetInstance<LogWriter>();
                if (logWriter.IsLoggingEnabled() && requestObject != null)
                {
                    // The object is written as JSON; any serialization failure ends in the empty
                    // catch and nothing is logged.
                    JavaScriptSerializer jss = new JavaScriptSerializer();
                    logWriter.Write(jss.Serialize(requestObject), "General");
                }
            }
            catch { }
        }

        /// <summary>
        /// LogError with Request Object
        /// </summary>
        /// <param name="pLogDetails">Log Details</param>
        /// <param name="requestObject">Request Object</param>
        public void LogErrorWithData(LogDetail pLogDetails, object requestObject)
        {
            try
            {
                LogWriter logWriter = EnterpriseLibraryContainer.Current.GetInstance<LogWriter>();

                if (logWriter.IsLoggingEnabled() && pLogDetails != null)
                {
                    JavaScriptSerializer jss = new JavaScriptSerializer();
                    // Request data is added only when an exception is present. Browser and client
                    // IP are always appended directly after the preceding text; outside a request
                    // HttpContext.Current is null, the read throws and the catch drops the entry.
                    string logMessage = DealerCode + "::" + pLogDetails.Message + "::" + (pLogDetails.Exception != null ? ":" + pLogDetails.Exception.Message + " " + Environment.NewLine + "Data:::::" + (requestObject != null ? jss.Serialize(requestObject) : string.Empty) : string.Empty) + "Browser:::" + HttpContext.Current.Request.UserAgent + " ClientIP:::" + HttpContext.Current.Request.UserHostAddress;
                    if (ConnectionManager.IsEmailErrorLog)
                    {
                        logWriter.Write(logMessage, "Email");
                    }
                    else
                    {
                        logWriter.Write(logMessage, "General");
                    }
                }
            }
            catch { }
        }

        /// <summary>
        /// LogError with Request Object without Session and Http Context
        /// </summary>
        /// <param name="pLogDetails">Log Details</param>
        /// <param name="requestObject">Request Object</param>
        public void LogConsoleErrorWithData(LogDetail pLogDetails, object requestObject)
        {
            try
            {
                LogWriter logWriter = EnterpriseLibraryContainer.Current.GetInstance<LogWriter>();

                if (logWriter.IsLoggingEnabled() && pLogDetails != null)
                {
                    JavaScriptSerializer jss = new JavaScriptSerializer();
                    // Builds the same message without browser and client IP, so it works where
                    // HttpContext.Current is null.
                    string logMessage = DealerCode + "::" + pLogDetails.Message + "::" + (pLogDetails.Exception != null ? ":" + pLogDetails.Exception.Message + " " + Environment.NewLine + "Data:::::" + (requestObject != null ? jss.Serialize(requestObject) : string.Empty) : string.Empty);
                    if (ConnectionManager.IsEmailErrorLog)
                    {
                        logWriter.Write(logMessage, "Email");
                    }
                    else
                    {
                        logWriter.Write(logMessage, "General");
                    }
                }
            }
            catch { }
        }
    }
}
