using System;
using System.Configuration;
using System.Data;
using System.IO;
using System.Timers;
using Calritro.APP.Utility;
using Calritro.APP.Utility.Models;
using Calritro.UtilityServices.EmailManagerNew;
using wcfUtilityService = Calritro.RentalDocumentGenerate.wcfUtilityService;

namespace Calritro.UtilityServices.EmailManager
{
    /// <summary>
    /// Console host that loads company settings once, sends each category of mail once at startup,
    /// and then repeats each send on its own timer.
    /// </summary>
    class Program
    {
        /// <summary>
        /// These static fields are filled once by LoadBasicData; if loading fails, Main stops before
        /// any send. Each send's EmailGenerator is made from them.
        /// </summary>
        public static DataTable CompanyInfo;
        public static DataTable Sites;
        public static wcfUtilityService.SystemSetting[] sysSettings;
        public static DataSet dsSiteChanel;
        public static DataSet dsChannel;
        private static bool basicDataLoaded;
        public static DataSet BaseData;

        /// <summary>
        /// The one dealer this console sends for, from the API settings, the service clients made
        /// from that login, and the folder the senders log and build attachments in.
        /// </summary>
        public static emlServiceAuthentication Authentication = new emlServiceAuthentication
        {
            apiUserName = ConfigurationManager.AppSettings["APIUserName"],
            apiPassword = ConfigurationManager.AppSettings["APIPassword"],
            apiDealerCode = ConfigurationManager.AppSettings["APIDealerCode"],
            apiBaseUrl = ConfigurationManager.AppSettings["APIBaseURL"]
        };
        private static ServiceUtility ServiceUtility = new ServiceUtility(Authentication);
        public static LogRelatedData LogData = new LogRelatedData
        {
            FullPath = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Logs"),
            ProfileName = Authentication.apiDealerCode,
            LogFileName = "EmailManager.log"
        };

        private static void Main(string[] args)
        {
            Console.WriteLine("Start: " + DateTime.Now);
            // This must run before any send so that the settings and company data are in place for
            // the first round of mail.
            LoadBasicData();
            if (!basicDataLoaded)
            {
                Console.WriteLine("Base data not loaded, stopping: " + DateTime.Now);
                return;
            }
            Console.WriteLine("loaded data: " + DateTime.Now);
            Send(email => email.SendRentalEmail(EmailCategory.Rental));
            Send(email => email.sendPendingEmails(EmailCategory.General));
            Send(email => email.sendCampaignPendingEmails(EmailCategory.Campaign));

            var t = new System.Timers.Timer();
            t.Elapsed += new ElapsedEventHandler(t_Tick);
            t.Enabled = true;
            t.Start();
            // The interval is changed after Start. Assigning Interval restarts the count, so the
            // first General tick comes 300000 ms (5 min) after this line. Every later tick comes
            // 200000 ms (about 3.3 min) apart.
            t.Interval = 300000;

            System.Timers.Timer t2 = new System.Timers.Timer();
            t2.Elapsed += new ElapsedEventHandler(t_Tick_Campaign);
            t2.Enabled = true;
            t2.Start();
            t2.Interval = 100000;

            System.Timers.Timer t3 = new System.Timers.Timer();
            t3.Elapsed += new ElapsedEventHandler(t_Tick_rental);
            t3.Enabled = true;
            t3.Start();
            t3.Interval = 100000;
            // Keeps the process alive while the timers fire on thread-pool threads. Typing "quit"
            // ends Main.
            while (true)
            {
                var str = Console.ReadLine();
                if (str == "quit")
                {
                    return;
                }
            }
        }

        // This function triggers on some specified interval of time
        private static void t_Tick(Object sender, ElapsedEventArgs e)
        {
            Console.WriteLine("Timer DateTime: " + DateTime.Now);
            Send(email => email.sendPendingEmails(EmailCategory.General));
            System.Timers.Timer t = (System.Timers.Timer)sender;
            // Each handler resets Interval and Enabled on the timer that raised it. AutoReset
            // stays true, so a slow send can overlap the next tick.
            t.Interval = 200000;
            t.Enabled = true;
        }

        private static void t_Tick_Campaign(Object sender, ElapsedEventArgs e)

        {

            Console.WriteLine("Timer DateTime: " + DateTime.Now);

            Send(email => email.sendCampaignPendingEmails(EmailCategory.Campaign));

            System.Timers.Timer t = (System.Timers.Timer)sender;

            t.Interval = 100000;

            t.Enabled = true;

        }

        private static void t_Tick_rental(Object sender, ElapsedEventArgs e)
        {
            Console.WriteLine("Timer DateTime: " + DateTime.Now);
            Send(email => email.SendRentalEmail(EmailCategory.Rental));
            System.Timers.Timer t = (System.Timers.Timer)sender;
            t.Interval = 100000;
            t.Enabled = true;
        }

        /// <summary>
        /// Runs one send on a generator made from the loaded data. The generator logs a failed
        /// send and rethrows it for its host to see; the console logs it too and goes on.
        /// </summary>
        private static void Send(Action<EmailGenerator> send)
        {
            try
            {
                send(new EmailGenerator(Authentication, sysSettings, BaseData, LogData));
            }
            catch (Exception ex)
            {
                LogManager.LogConsoleErrorWithData(new LogDetail { Exception = ex, Message = "Program.Send" }, null);
            }
        }

        public static void LoadBasicData()
        {
            try
            {

                // Passes 0 as the first argument along with the dealer code. When the call returns
                // no tables, the settings stay unset and sending does not start.
                var ds = ServiceUtility.MainService.GetBaseDataForEmail(0, ServiceUtility.DealerCode);
                BaseData = ds;
                if (ds == null || ds.Tables == null || ds.Tables.Count == 0)
                {
                    LogManager.LogError(new LogDetail { Exception = new Exception("Log"), Message = "Failed base info ..." });
                    return;
                }
                CompanyInfo = ds.Tables["tblCompany"];
                Sites = ds.Tables["tblSite"];

                var objSearch = new wcfUtilityService.SystemSettingSearchParams
                                    {
                                        SystemSettingID = new[] { 121, 130, 6, 16, 53, 108, 109, 48, 81, 63, 120, 116, 5, 1040 }
                                    };
                var objUtil = ServiceUtility.UtilityService.SystemSettingSearch(objSearch, ServiceUtility.UtilityAuthentication);
                if (objUtil.IsError)
                {
                    LogManager.LogError(new LogDetail { Exception = new Exception("Log"), Message = "Failed System Settings ..." });
                    return;
                }
                sysSettings = objUtil.BusinessObjectList;
                dsSiteChanel = ServiceUtility.MainService.CustomizableReportSiteChannelList(0, ServiceUtility.DealerCode);
                dsChannel = ServiceUtility.MainService.ChannelList(ServiceUtility.DealerCode);
                basicDataLoaded = true;
            }
            catch (Exception ex)
            {
                // Any exception here is logged, and Main stops before sending any mail.
                LogManager.LogConsoleErrorWithData(new LogDetail { Exception = ex, Message = "LoadBasicData" }, null);
            }
        }

    }
}
