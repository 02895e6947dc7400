using System.Configuration;

namespace Calritro.APP.Utility
{
    public class AppUtility
    {
        /// <summary>
        /// The dealer the program works for, as its API login names it (appSettings APIDealerCode).
        /// </summary>
        public static string DealerCode
        {
            get { return ConfigurationManager.AppSettings["APIDealerCode"]; }
        }
    }
}
