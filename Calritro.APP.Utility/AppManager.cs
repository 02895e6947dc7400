/*
 * Static helpers for a web application: per-request culture and session setup, cross-application
 * auto-login and logout URLs, reading the short-lived token those URLs carry, company permission
 * checks, employee site lookup and a site license check. The login URLs and GetLoggedInUserData
 * share one token format, an encrypted "UserID|yyyyMMddHHmmss" string, so the two must change
 * together. Applications, culture codes and company functions come from CacheManagerUtil, while
 * sites and license records come from AppUtility.UtilityService calls.
 * SetPostAuthorizeRequestSetting, IsWebApiRequest and GetServerMapPath read HttpContext.Current
 * and so need a live request.
 */
using Microsoft.Practices.ServiceLocation;
using Calritro.APP.Utility.Models;
using Calritro.APP.Utility.wcfUtility;
using System.Collections.Generic;
using System.Globalization;
using System.Linq;
using System.Security.Cryptography;
using System.Threading;
using System.Web;
using System.Web.Caching;
using System.Web.Security;
using System.Web.SessionState;
using System;
using System.ServiceModel.Security;
using System.Net.Mail;
using Microsoft.Practices.EnterpriseLibrary.Logging;

namespace Calritro.APP.Utility
{
    public class AppManager
    {
        private const string _WebApiPrefix = "api";
        /// <summary>
        /// Combined into "~/api", the prefix IsWebApiRequest checks the app-relative request path
        /// against.
        /// </summary>
        private static string _WebApiExecutionPath = string.Format("~/{0}", _WebApiPrefix);

        #region utilityAPIs
        /// <summary>
        /// Shared .NET format strings; this one uses a 12-hour clock with an AM/PM designator,
        /// while the _24 variant uses HH for a 24-hour clock.
        /// </summary>
        public static string APPICATION_DATETIME_FORMAT = "dd/MMM/yyyy hh:mm tt";
        public static string APPICATION_DATETIME_FORMAT_24 = "dd/MMM/yyyy HH:mm";
        public static string APPICATION_DATETIME_FORMAT_NOTIME = "dd/MMM/yyyy";
        public static string APPICATION_DATETIME_FORMAT_MONTHYEAR = "MMM/yyyy";
        public static string DEALER_PORTAL_APPLICATION_ID = "4";
        public static string RENTAL_PORTAL_APPLICATION_ID = "14";
        /// <summary>
        /// Runs per request after authorization: requests under ~/api get session state switched on
        /// so their code can use Session, and then the thread's UI culture is chosen so resource
        /// lookups use the selected language.
        /// </summary>
        public static void SetPostAuthorizeRequestSetting()
        {
            if (IsWebApiRequest())
            {
                HttpContext.Current.SetSessionStateBehavior(SessionStateBehavior.Required);
            }

            // Culture selection is skipped when the URL contains "startup" in any letter case, or
            // when translation is turned off.
            if (!HttpContext.Current.Request.Url.AbsoluteUri.ToLower().Contains("startup") && AppUtility.GetUseLanguageTranslation())
            {
                var reqLang = HttpContext.Current.Request["lang"];
                var langCode = "";
                // Fallback used when neither a valid parameter nor a cookie supplies a language:
                // the application-level default if one is stored, else "en".
                var defLangCode = "en";
                if (HttpContext.Current.Application[AppUtility.APPLICATION_DEFAULT_LANGUAGE] != null)
                {
                    defLangCode = HttpContext.Current.Application[AppUtility.APPLICATION_DEFAULT_LANGUAGE].ToString();
                }
                // A lang parameter is honoured only when it matches a name in the cached culture
                // list, and it is then stored in a cookie for 30 days so later requests without
                // the parameter keep the choice.
                if (!string.IsNullOrEmpty(reqLang) && CacheManagerUtil.GetCultureCodeList().Exists(i => i.Name == reqLang))
                {
                    HttpContext.Current.Response.Cookies["lang"].Expires = DateTime.Now.AddDays(30);
                    HttpContext.Current.Response.Cookies["lang"].Value = reqLang;
                    langCode = reqLang;
                }
                else
                {
                    // The cookie written on an earlier request supplies the language when there is
                    // no valid lang parameter.
                    if (HttpContext.Current.Request.Cookies["lang"] != null && HttpContext.Current.Request.Cookies["lang"].Value != null)
                    {
                        langCode = HttpContext.Current.Request.Cookies["lang"].Value;
                    }
                }

                // Example: no parameter, no cookie and no application default leaves langCode
                // empty, so the culture becomes "en".
                if (string.IsNullOrEmpty(langCode))
                {
                    Thread.CurrentThread.CurrentUICulture = new CultureInfo(defLangCode);
                }
                else
                {
                    Thread.CurrentThread.CurrentUICulture = new CultureInfo(langCode);
                }
            }
        }

        /// <summary>
        /// Builds the auto-login URL for the target application, carrying an encrypted
        /// "UserID|timestamp" token in the auth parameter. Example: QueryString "?page=2" gives
        /// "?page=2&amp;auth=&lt;token&gt;" and an empty QueryString gives "?auth=&lt;token&gt;";
        /// "?" is added only in the empty case.
        /// </summary>
        public static string GetApplicationSuccessUrl(ApplicationData appData)
        {
            try
            {
                var successUrl = string.Empty;
                var authkey = string.Empty;
                // The timestamp is local time to the second in fixed-width digits, which
                // GetLoggedInUserData parses back as a number to enforce its 120-second window.
                authkey = appData.UserID.ToString() + "|" + DateTime.Now.ToString("yyyyMMddHHmmss");
                var encMgr = new EncryptionManager();
                var encauthkey = encMgr.EncryptToString(authkey);
                string authqstring = (string.IsNullOrEmpty(appData.QueryString) ? "?" : appData.QueryString + "&") + "auth=" + encauthkey;
                // ApplicationID 0 targets the central login site and gets no fromurl parameter;
                // any other ID is resolved by GetApplicationBaseUrl, which throws if the ID is not
                // in the cached list.
                if (appData.ApplicationID == 0)
                {
                    return CacheManagerUtil.GetCentralLoginURL() + "Account/AutoLogin" + authqstring;
                }
                return GetApplicationBaseUrl(appData.ApplicationID) + "Home/AutoLogin" + authqstring + "&fromurl=" + HttpUtility.UrlEncode(appData.FromUrl);
            }
            catch (Exception ex)
            {
                throw ex;
            }
        }

        /// <summary>
        /// Produces the same encrypted "UserID|timestamp" token as GetApplicationSuccessUrl,
        /// returned on its own without a URL around it.
        /// </summary>
        public static string GetAppLoginEncryptedData(ApplicationData appData)
        {
            try
            {
                var successUrl = string.Empty;
                var authkey = string.Empty;
                authkey = appData.UserID.ToString() + "|" + DateTime.Now.ToString("yyyyMMddHHmmss");
                var encMgr = new EncryptionManager();
                var encauthkey = encMgr.EncryptToString(authkey);
                return encauthkey;
            }
            catch (Exception ex)
            {
                throw ex;
            }
        }

        /// <summary>
        /// ApplicationID 0 gives the central site's AppBarLogOut action; any other ID gives that
        /// application's Home/Logout, throwing if the ID is not in the cached list.
        /// </summary>
        public static string GetApplicationLogutUrl(ApplicationData appData)
        {
            try
            {
                if (appData.ApplicationID == 0)
                {
                    return CacheManagerUtil.GetCentralLoginURL() + "Home/AppBarLogOut";
                }
                return GetApplicationBaseUrl(appData.ApplicationID) + "Home/Logout";

            }
            catch (Exception ex)
            {
                throw ex;
            }
        }

        /// <summary>
        /// Returns false when no function matches: FirstOrDefault yields null, reading IsRightGiven
        /// then throws, and the catch turns that, like any failure loading the list, into false.
        /// </summary>
        public static bool CheckForCompanyPermission(CompanyFunctionType functionID)
        {
            try
            {
                var companyfunction = CacheManagerUtil.GetCompanyFunctionList();
                return companyfunction.Where(s => s.FunctionID == (int)functionID).FirstOrDefault().IsRightGiven;
            }
            catch (Exception)
            {
                return false;
            }
        }

        /// <summary>
        /// Reverses the token built by GetApplicationSuccessUrl: decrypts it, splits on '|' and
        /// accepts it only if its timestamp is no more than 120 seconds old. A token with no '|'
        /// returns a LoggedInData with UserID left at its default instead of failing.
        /// </summary>
        public static LoggedInData GetLoggedInUserData(string authKey)
        {
            try
            {
                long expirySeconds = 120;
                var data = new LoggedInData();
                var encMgr = new EncryptionManager();
                var encauthkey = encMgr.DecryptString(authKey);
                string[] queryStringValues = encauthkey.Split('|');
                int itemCount = 0;
                if (queryStringValues.Length > 1)
                {
                    // Both values are yyyyMMddHHmmss numbers whose numeric order matches time
                    // order because every field has fixed width, so a token stamped earlier than
                    // now minus 120 seconds compares smaller and is rejected.
                    long authQueryStringExpiryTime = long.Parse(DateTime.Now.AddSeconds(-1 * expirySeconds).ToString("yyyyMMddHHmmss"));
                    long authqueryStringDateTime = long.Parse(queryStringValues[1]);
                    if (authqueryStringDateTime < authQueryStringExpiryTime) { throw new Exception("Auth token expired"); }
                    data.UserID = Int32.Parse(queryStringValues[0]);
                }
                return data;
            }
            catch (Exception ex)
            {
                throw ex;
            }
        }

        /// <summary>
        /// First throws InvalidOperationException when appID is missing from the cached list; the
        /// URL builders above rethrow it to their callers.
        /// </summary>
        public static string GetApplicationBaseUrl(int appID)
        {
            var appList = CacheManagerUtil.ApplicationList();
            var app = appList.First(m => m.ApplicationID == appID);
            return app.BaseUrl;
        }

        /// <summary>
        /// Case-insensitive prefix match on "~/api", so a path such as "~/API/orders" counts as a
        /// Web API request too.
        /// </summary>
        private static bool IsWebApiRequest()
        {
            return HttpContext.Current.Request.AppRelativeCurrentExecutionFilePath.StartsWith(_WebApiExecutionPath, StringComparison.InvariantCultureIgnoreCase);
        }
        #endregion
        #region RemovelackUtilityServicexAPIs
        /// <summary>
        /// To get employee sales site list
        /// </summary>
        /// <param name="EmployeeID">Employee ID</param>       
        public static List<ReferenceData> GetEmployeeSiteList(int EmployeeID)
        {
            // Starts empty so that a service-reported error returns an empty list rather than
            // null; exceptions from the call itself still propagate.
            List<ReferenceData> returnData = new List<ReferenceData>();

            try
            {
                var utilSitelist = AppUtility.UtilityService.GetEmployeeSiteList(EmployeeID, AppUtility.UtilityServiceAuthentication);
                if (!utilSitelist.IsError)
                {
                    // Each returned site becomes a ReferenceData whose ID is the SiteID and whose
                    // Name is the site name.
                    returnData = utilSitelist.BusinessObjectList.ToList().ConvertAll(x => new ReferenceData { ID = x.SiteID, Name = x.Name });
                }
            }
            catch (Exception ex)
            {
                throw ex;
            }
            return returnData;
        }
        #endregion

        #region removelackLicensxValidation
        /// <summary>
        /// Checks a site's license by rebuilding a key string from the first license record the
        /// service returns, reducing it with encryptToValidate and comparing the result with
        /// LicenseNumber. No records gives false; a service error throws with the service's
        /// message.
        /// </summary>
        public static bool validateLicence(string siteCode)
        {

            var valid = false;
            var lservice = new LicenseControl();
            // Convert.ToInt32 throws FormatException for non-numeric text and gives 0 for a null
            // siteCode.
            lservice.SiteId = Convert.ToInt32(siteCode);
            var licserv = AppUtility.UtilityService.LicenceControlSelect(lservice, AppUtility.UtilityServiceAuthentication);
            if (!licserv.IsError && licserv.BusinessObjectList != null && licserv.BusinessObjectList.ToList().Count > 0)
            {
                lservice = licserv.BusinessObjectList[0];
                if (lservice != null)
                {
                    // Missing fields become empty text or 0. Example: dealer "X", site "S1", both
                    // dates null and BTrial printing as "True" give the key
                    // "X-S1-D-0M-0Y-0D-0M-0Y-0True".
                    var keyGenKey = (lservice.SDealer != null ? lservice.SDealer : "")
                             + "-" + (lservice.SiteCode != null ? lservice.SiteCode : "")
                             + "-D-" + (lservice.StartDate != null ? Convert.ToDateTime(lservice.StartDate).Day : 0)
                             + "M-" + (lservice.StartDate != null ? Convert.ToDateTime(lservice.StartDate).Month : 0)
                             + "Y-" + (lservice.StartDate != null ? Convert.ToDateTime(lservice.StartDate).Year : 0)
                             + "D-" + (lservice.ExpiryDate != null ? Convert.ToDateTime(lservice.ExpiryDate).Day : 0)
                             + "M-" + (lservice.ExpiryDate != null ? Convert.ToDateTime(lservice.ExpiryDate).Month : 0)
                             + "Y-" + (lservice.ExpiryDate != null ? Convert.ToDateTime(lservice.ExpiryDate).Year : 0)
                             + lservice.BTrial.ToString();
                    keyGenKey = encryptToValidate(keyGenKey);
                    // Both sides are compared as decimal text, so LicenseNumber must print exactly
                    // as the sum encryptToValidate produces.
                    if (keyGenKey == lservice.LicenseNumber.ToString())
                    {
                        valid = true;
                    }
                }
            }
            else if (licserv.IsError)
            {
                throw new Exception(licserv.ErrorMessage);
            }
            return valid;
        }
        /// <summary>
        /// Reduces a string to a number: for each character, its index in the table times its
        /// 1-based position times the string length times 17 is added to a running long, which is
        /// returned as decimal text. Characters that match no table entry add nothing.
        /// </summary>
        public static string encryptToValidate(string paramString)
        {
            long l = 0;
            try
            {
                int i = 0;
                bool fountIt = false;
                // Slot 0 stays null and the search starts at 1, so the usable indexes run from 1
                // to 73.
                string[] arr = new string[74];
                arr[1] = "0";
                arr[2] = "1";
                arr[3] = "2";
                arr[4] = "3";
                arr[5] = "4";
                arr[6] = "5";
                arr[7] = "6";
                arr[8] = "7";
                arr[9] = "8";
                arr[10] = "9";
                arr[11] = "a";
                arr[12] = "b";
                arr[13] = "c";
                arr[14] = "d";
                arr[15] = "e";
                arr[16] = "f";
                arr[17] = "g";
                arr[18] = "h";
                arr[19] = "i";
                arr[20] = "j";
                arr[21] = "k";
                arr[22] = "l";
                arr[23] = "m";
                arr[24] = "n";
                arr[25] = "o";
                arr[26] = "p";
                arr[27] = "q";
                arr[28] = "r";
                arr[29] = "s";
                arr[30] = "t";
                arr[31] = "u";
                arr[32] = "v";
                arr[33] = "w";
                arr[34] = "x";
                arr[35] = "y";
                arr[36] = "z";
                arr[37] = "A";
                arr[38] = "B";
                arr[39] = "C";
                arr[40] = "D";
                arr[41] = "E";
                arr[42] = "F";
                arr[43] = "G";
                arr[44] = "H";
                arr[45] = "I";
                arr[46] = "J";
                arr[47] = "K";
                arr[48] = "L";
                arr[49] = "M";
                arr[50] = "N";
                arr[51] = "O";
                arr[52] = "P";
                arr[53] = "Q";
                arr[54] = "R";
                arr[55] = "S";
                arr[56] = "T";
                arr[57] = "U";
                arr[58] = "V";
                arr[59] = "W";
                arr[60] = "X";
                arr[61] = "Y";
                arr[62] = "Z";
                arr[63] = ".";
                arr[64] = ",";
                arr[65] = " ";
                arr[66] = "#";
                arr[67] = "@";
                arr[68] = ":";
                arr[69] = ";";
                arr[70] = "(";
                arr[71] = ")";
                arr[72] = "#64";
                arr[73] = "!";

                // Example: a two-character string whose characters sit at indexes 11 and 12 sums
                // 11*1*2*17 + 12*2*2*17 = 374 + 816 = 1190.
                for (int st = 1; st <= paramString.Length; st++)
                {
                    i = 1;
                    fountIt = false;
                    // The search stops at the first matching index; reaching 74 means no entry
                    // matched, so that character contributes nothing.
                    while ((i != 74) && (!fountIt))
                    {
                        if (arr[i] == paramString.Substring((st - 1), 1))
                        {
                            l += (i * st * (paramString.Length) * 17);
                            fountIt = true;
                        }
                        else
                        {
                            i++;
                        }
                    }
                }
            }
            catch (Exception ex)
            {
                throw ex;
            }
            return l.ToString();
        }

        #endregion
        /// <summary>
        /// To get specified path in webconntext server
        /// </summary>
        /// <param name="path">Path</param>
        /// <returns>Return Path Value</returns>
        public string GetServerMapPath(string path)
        {
            // Maps a virtual path such as "~/App_Data" to a physical path on the server, so it
            // needs a live request. Unlike the rest of this class it is an instance method.
            return HttpContext.Current.Server.MapPath(path);
        }
    }
}
