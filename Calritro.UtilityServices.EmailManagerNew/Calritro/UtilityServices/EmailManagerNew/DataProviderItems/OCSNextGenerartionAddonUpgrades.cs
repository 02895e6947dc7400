/*
 * Pushes updates from an OCS upgrade import onto sale order lines by calling one of two stored
 * procedures through DBManager: one for trackable item tracking info, one for SIM info. Each
 * public method builds a fresh list of named parameters from its arguments and runs the procedure
 * as a non-query. Any exception is logged and turned into a false return instead of being thrown.
 * Every call records the same fixed remarks text. The six-argument overloads send the same values
 * as the five-argument ones plus @SERVICE_FLAG, and the class keeps no state between calls.
 */
using System;
using System.Collections.Generic;
using System.Data;
using System.Data.SqlClient;
using System.Data.Common;

namespace Calritro.UtilityServices.EmailManagerNew.DataProviderItems
{
    /// <summary>
    /// Has no fields, so each call stands alone and depends only on the static DBManager and
    /// Utilities.Log.
    /// </summary>
    public class OCSNextGenerartionAddonUpgrades
    {
        /// <summary>
        /// Points the sale order line, identified by order ID and sequence number, at a trackable
        /// item OID. Returns false if building the parameters or running the procedure throws.
        /// </summary>
        public bool UpdateSaleOrderLineTrackableItemsByOCSImport(string strOrderId, string strTrackableOID, int intUserId, int intSeqNo, string strSimStatusIndicator)
        {
            try
            {
                List<DbParameter> objParamList = new List<DbParameter>();

                objParamList.Add(DBManager.CreateParameter("@SO_ID", SqlDbType.Char, strOrderId, 10));
                objParamList.Add(DBManager.CreateParameter("@SOL_SEQ_NO", SqlDbType.Int, intSeqNo, 10));
                objParamList.Add(DBManager.CreateParameter("@TRACK_OID", SqlDbType.Char, strTrackableOID, 30));
                objParamList.Add(DBManager.CreateParameter("@USER_ID", SqlDbType.Int, intUserId, 10));
                // Every update from this class records this fixed remarks text, and callers cannot
                // supply their own.
                objParamList.Add(DBManager.CreateParameter("@REMARKS", SqlDbType.Char, "OVERRIDE BY OCS UPGRADE IMPORT", 2000));
                // The SIM status is sent as NChar with size 4, unlike the Char parameters above.
                objParamList.Add(DBManager.CreateParameter("@SIM_STATUS", SqlDbType.NChar, strSimStatusIndicator, 4));


                // No result or row count is read back, so true means only that the call did not
                // throw, not that any row changed.
                DBManager.executeNonQuerySP("usp_RB_SaleOrderLine_UpdateTrackingInfoByOCSImport", objParamList);

                return true;
            }
            catch (Exception ex)
            {
                // Only ex.Message is logged, so the stack trace and any inner exception are lost.
                Utilities.Log.WriteError("Exception in UpdateSaleOrderLineTrackableItemsByOCSImport: " + ex.Message);
                return false;
            }
        }
        public bool UpdateSaleOrderLineSimCardStatusByOCSImport(string strOrderId, string strSimSerialNo, int intUserId, int intSeqNo, string strSimStatusIndicator)
        {
            try
            {
                List<DbParameter> objParamList = new List<DbParameter>();

                objParamList.Add(DBManager.CreateParameter("@SO_ID", SqlDbType.Char, strOrderId, 10));
                objParamList.Add(DBManager.CreateParameter("@TRACK_OID", SqlDbType.Char, strSimSerialNo, 30));
                objParamList.Add(DBManager.CreateParameter("@USER_ID", SqlDbType.Int, intUserId, 10));
                objParamList.Add(DBManager.CreateParameter("@SOL_SEQ_NO", SqlDbType.Int, intSeqNo, 10));
                objParamList.Add(DBManager.CreateParameter("@REMARKS", SqlDbType.Char, "OVERRIDE BY OCS UPGRADE IMPORT", 2000));
                objParamList.Add(DBManager.CreateParameter("@SIM_STATUS", SqlDbType.NChar, strSimStatusIndicator, 4));

                DBManager.executeNonQuerySP("usp_RB_SaleOrderLine_UpdateSIMInfoByOCSImport", objParamList);

                return true;
            }
            catch (Exception ex)
            {
                Utilities.Log.WriteError("Exception in UpdateSaleOrderLineSimCardStatusByOCSImport: " + ex.Message);
                return false;
            }
        }
        /// <summary>
        /// Overload that also sends a service flag. It calls the same procedure as the
        /// five-argument version with the same remarks.
        /// </summary>
        public bool UpdateSaleOrderLineTrackableItemsByOCSImport(string strOrderId, string strTrackableOID, int intUserId, int intSeqNo, string strSimStatusIndicator,int serviceFlag)
        {
            try
            {
                List<DbParameter> objParamList = new List<DbParameter>();

                objParamList.Add(DBManager.CreateParameter("@SO_ID", SqlDbType.Char, strOrderId, 10));
                objParamList.Add(DBManager.CreateParameter("@SOL_SEQ_NO", SqlDbType.Int, intSeqNo, 10));
                objParamList.Add(DBManager.CreateParameter("@TRACK_OID", SqlDbType.Char, strTrackableOID, 30));
                objParamList.Add(DBManager.CreateParameter("@USER_ID", SqlDbType.Int, intUserId, 10));
                objParamList.Add(DBManager.CreateParameter("@REMARKS", SqlDbType.Char, "OVERRIDE BY OCS UPGRADE IMPORT", 2000));
                objParamList.Add(DBManager.CreateParameter("@SIM_STATUS", SqlDbType.NChar, strSimStatusIndicator, 4));
                objParamList.Add(DBManager.CreateParameter("@SERVICE_FLAG", SqlDbType.Int, serviceFlag, 1));


                DBManager.executeNonQuerySP("usp_RB_SaleOrderLine_UpdateTrackingInfoByOCSImport", objParamList);

                return true;
            }
            catch (Exception ex)
            {
                Utilities.Log.WriteError("Exception in UpdateSaleOrderLineTrackableItemsByOCSImport: " + ex.Message);
                return false;
            }
        }
        public bool UpdateSaleOrderLineSimCardStatusByOCSImport(string strOrderId, string strSimSerialNo, int intUserId, int intSeqNo, string strSimStatusIndicator, int serviceFlag)
        {
            try
            {
                List<DbParameter> objParamList = new List<DbParameter>();

                objParamList.Add(DBManager.CreateParameter("@SO_ID", SqlDbType.Char, strOrderId, 10));
                objParamList.Add(DBManager.CreateParameter("@TRACK_OID", SqlDbType.Char, strSimSerialNo, 30));
                objParamList.Add(DBManager.CreateParameter("@USER_ID", SqlDbType.Int, intUserId, 10));
                objParamList.Add(DBManager.CreateParameter("@SOL_SEQ_NO", SqlDbType.Int, intSeqNo, 10));
                objParamList.Add(DBManager.CreateParameter("@REMARKS", SqlDbType.Char, "OVERRIDE BY OCS UPGRADE IMPORT", 2000));
                objParamList.Add(DBManager.CreateParameter("@SIM_STATUS", SqlDbType.NChar, strSimStatusIndicator, 4));
                objParamList.Add(DBManager.CreateParameter("@SERVICE_FLAG", SqlDbType.Int, serviceFlag, 1));

                // Calls the same SIM info procedure as the five-argument overload, with
                // @SERVICE_FLAG added.
                DBManager.executeNonQuerySP("usp_RB_SaleOrderLine_UpdateSIMInfoByOCSImport", objParamList);

                return true;
            }
            catch (Exception ex)
            {
                // Uses the same method name in the log as the other overload, so a log line does
                // not show which overload failed.
                Utilities.Log.WriteError("Exception in UpdateSaleOrderLineSimCardStatusByOCSImport: " + ex.Message);
                return false;
            }
        }

    }
}
