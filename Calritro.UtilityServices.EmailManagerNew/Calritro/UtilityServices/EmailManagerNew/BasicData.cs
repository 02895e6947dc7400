/*
 * Fetches email reference data from remote services through a ServiceUtility built anew from the
 * caller's emlServiceAuthentication on each call. LoadCompanyAndSiteData returns base company and
 * site data as a DataSet, and getSystemSettings returns a fixed set of system setting records. The
 * two methods share no state and can be called in any order.
 */
using System;
using System.Data;
using wcfUtilityService = Calritro.RentalDocumentGenerate.wcfUtilityService;

namespace Calritro.UtilityServices.EmailManagerNew
{
    public class BasicData
    {
        public DataSet LoadCompanyAndSiteData(emlServiceAuthentication emailAuth)
        {
            // Created before the call so that, if anything in the try block throws, the exception
            // is swallowed and an empty DataSet is returned rather than null.
            DataSet basedata = new DataSet();
            try
            {
                ServiceUtility objService = new ServiceUtility(emailAuth);
                // The dealer code comes from the ServiceUtility rather than being read from
                // emailAuth here.
                basedata = objService.MainService.GetBaseDataForEmail(0, objService.DealerCode);
            }
            catch (Exception ex)
            {

                
            }
            return basedata;
        }
      

        /// <summary>
        /// Unlike LoadCompanyAndSiteData, exceptions propagate to the caller here. A
        /// service-reported error yields null instead.
        /// </summary>
        public wcfUtilityService.SystemSetting[] getSystemSettings(emlServiceAuthentication emailAuth)
        {
            wcfUtilityService.SystemSetting[] objSysList = null;
            ServiceUtility objService = new ServiceUtility(emailAuth);
            wcfUtilityService.SystemSettingSearchParams objSysSearchPrm = new wcfUtilityService.SystemSettingSearchParams();
            // The filter holds twelve enum values cast to int plus two literal IDs, and only
            // settings with these IDs are requested.
            objSysSearchPrm.SystemSettingID = new int[] { (int)SysName.Use_A_F1_Invoice_Format,
                                                          (int)SysName.Apply_VAT_percentage,
                                                          (int)SysName.Print_Always_Recepient,
                                                          (int)SysName.DisplaySiteAddressInDocuments,
                                                          (int)SysName.Display_Vatreg_Number,
                                                          (int)SysName.Use_A_F1_StatementFormat,
                                                          (int)SysName.HideCreditLimit,
                                                          (int)SysName.Use_Alternative_Invoice,
                                                          (int)SysName.Use_Alternative_CreditNote,
                                                          (int)SysName.Print_Site_Address_On_Invoice,
                                                          (int)SysName.DisplayPaymentTermsOnInvoice,
                                                          (int)SysName.LogoNotRequired,
                                                          5,
                                                          1040
                                                        };
            wcfUtilityService.BusinessObjectOutOfSystemSettingS1uKbDS_S objSysOut = objService.UtilityService.SystemSettingSearch(objSysSearchPrm, objService.UtilityAuthentication);
            // When IsError is true the list stays null, so callers must check for null.
            if (objSysOut.IsError == false)
            {
                objSysList = objSysOut.BusinessObjectList;
            }

            return objSysList;
        }

    }
}
