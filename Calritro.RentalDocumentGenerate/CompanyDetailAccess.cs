/*
 * Loads shared reference data from the remote services into public static fields in one pass.
 * LoadBasicData reads company and site tables, then system settings, then site-channel and channel
 * datasets. A failed step logs and returns, leaving later fields unchanged, so callers see a
 * partial refresh.
 */
using System;
using System.Data;
using Calritro.RentalDocumentGenerate.ServiceAccess;
using Calritro.RentalDocumentGenerate.wcfUtilityService;

namespace Calritro.RentalDocumentGenerate
{
    public static class CompanyDetailAccess
    {

        /// <summary>
        /// Set by LoadBasicData and read elsewhere without locking; null until a load succeeds.
        /// </summary>
        public static DataTable CompanyInfo;
        public static DataTable Sites;
        public static SystemSetting[] sysSettings;
        public static DataSet dsSiteChanel;
        public static DataSet dsChannel;


        public static void LoadBasicData()
        {
            try
            {
                DataSet ds = Calritro.RentalDocumentGenerate.ServiceAccess.ServiceAccessUtility.MainService.GetBaseDataForEmail(0, Calritro.RentalDocumentGenerate.ServiceAccess.ServiceAccessUtility.DealerCode);
                // An empty result stops the load before any field is touched, so earlier values
                // survive.
                if (ds == null || ds.Tables == null || ds.Tables.Count == 0)
                {
                    Calritro.APP.Utility.LogManager.LogError(new Calritro.APP.Utility.Models.LogDetail() { Exception = new Exception("Log"), Message = "Failed base info ..." });
                    return;
                }
                // Looking up a table by a missing name yields null rather than throwing, so these
                // fields can still end up null.
                CompanyInfo = ds.Tables["tblCompany"];
                Sites = ds.Tables["tblSite"];

                SystemSettingSearchParams pSearchParams = new SystemSettingSearchParams()
                {
                    SystemSettingID = new int[] { 121, 130, 6, 16, 53, 108, 109, 48, 81, 63, 120, 116, 5 }
                };
                BusinessObjectOutOfSystemSettingS1uKbDS_S systemSettingResult =
                                ServiceAccessUtility.UtilityService.SystemSettingSearch(pSearchParams, ServiceAccessUtility.UtilityAuthentication);
                // By this point the company and site fields are already replaced even though
                // settings fail here.
                if (systemSettingResult.IsError)
                {
                    Calritro.APP.Utility.LogManager.LogError(new Calritro.APP.Utility.Models.LogDetail() { Exception = new Exception("Log"), Message = "Failed System Settings ..." });
                    return;
                }
                sysSettings = systemSettingResult.BusinessObjectList;

                dsSiteChanel = Calritro.RentalDocumentGenerate.ServiceAccess.ServiceAccessUtility.MainService.CustomizableReportSiteChannelList(0, Calritro.RentalDocumentGenerate.ServiceAccess.ServiceAccessUtility.DealerCode);
                dsChannel = Calritro.RentalDocumentGenerate.ServiceAccess.ServiceAccessUtility.MainService.ChannelList(Calritro.RentalDocumentGenerate.ServiceAccess.ServiceAccessUtility.DealerCode);
            }
            catch (Exception e)
            {
                // Exceptions, including a null settings result, are swallowed, so callers must
                // check the fields themselves.
                Calritro.APP.Utility.LogManager.LogConsoleErrorWithData(new Calritro.APP.Utility.Models.LogDetail { Exception = e, Message = "LoadBasicData" }, null);
            }
            
        }
    }


}
