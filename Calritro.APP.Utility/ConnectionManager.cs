using Calritro.APP.Utility.Models;
using System;
using System.Configuration;
using System.Web;

namespace Calritro.APP.Utility
{
    /// <summary>
    /// connection strings manager class
    /// </summary>
    public class ConnectionManager
    {
        #region consts
        /// <summary>
        /// Base url of the API
        /// </summary>
        public static string APIBaseUrl
        {
            get { return ConfigurationManager.AppSettings["APIBaseURL"]; }
        }

        /// <summary>
        /// To Send Email when application is in error mode
        /// </summary>
        public static bool IsEmailErrorLog
        {
            get
            {
                if (ConfigurationManager.AppSettings["IsLogEmail"] != null)
                {
                    bool LstrLogEmail = false;
                    bool.TryParse(ConfigurationManager.AppSettings["IsLogEmail"], out LstrLogEmail);
                    return LstrLogEmail;
                }
                return false;
            }
        }

        #endregion

        #region methods
        /// <summary>
        /// Method For Unique Service Names
        /// </summary>
        /// <param name="st">Enum Servicetypes</param>
        /// <returns>Returns String of the Service Name</returns>
        private static string GetServiceName(ServiceTypes st)
        {
            if (st == ServiceTypes.Stock)
                return "StockService.svc";
            else if (st == ServiceTypes.Utility)
                return "UtilityService.svc";
            else if (st == ServiceTypes.Security)
                return "SecurityService.svc";
            else if (st == ServiceTypes.Customer)
                return "CustomerService.svc";
            else if (st == ServiceTypes.Sale)
                return "SaleService.svc";
            else if (st == ServiceTypes.Payment)
                return "PaymentService.svc";
            else if (st == ServiceTypes.WareHouse)
                return "WareHouseService.svc";
            else if (st == ServiceTypes.ProductSetup)
                return "ApplicationDataSetUpService.svc";

            else
                return string.Empty;
        }

        #endregion
    }
}
