#pragma warning disable 1591

namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    using System;
    using System.Web.Services;
    using System.Diagnostics;
    using System.Web.Services.Protocols;
    using System.Xml.Serialization;
    using System.ComponentModel;
    using System.Data;
    
    
    /// <remarks/>
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CampaignGroupSave", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet CampaignGroupSave(System.Data.DataSet dsChanges, string strDealerCode) {
            // Invoke blocks the calling thread until the reply arrives and matches the array to
            // the method's parameters by position, so dsChanges must stay first and strDealerCode
            // second, as in the signature. A SOAP fault returned by the server surfaces here as a
            // thrown SoapException rather than as a return value.
            object[] results = this.Invoke("CampaignGroupSave", new object[] {
                        dsChanges,
                        strDealerCode});
            // Element 0 of the reply array is the operation's return value; this operation has no
            // ref parameters, so nothing else in the array is read. If the reply carries no
            // DataSet, the cast yields null and the caller receives null.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void CampaignGroupSaveAsync(System.Data.DataSet dsChanges, string strDealerCode) {
            // Supplies null as userState and otherwise forwards the arguments unchanged, so both
            // overloads share one code path and one completion callback.
            this.CampaignGroupSaveAsync(dsChanges, strDealerCode, null);
        }
        
        /// <remarks/>
        public void CampaignGroupSaveAsync(System.Data.DataSet dsChanges, string strDealerCode, object userState) {
            // The callback delegate is built only on the first asynchronous call; later
            // CampaignGroupSaveAsync calls find the field already set and reuse the same delegate
            // instance.
            if ((this.CampaignGroupSaveOperationCompleted == null)) {
                this.CampaignGroupSaveOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCampaignGroupSaveOperationCompleted);
            }
            // InvokeAsync returns at once. When the request finishes, the stored callback is
            // posted through the synchronization context that was current at this call, for
            // example a UI thread, with the results, any error, the cancel flag and the userState
            // given here.
            this.InvokeAsync("CampaignGroupSave", new object[] {
                        dsChanges,
                        strDealerCode}, this.CampaignGroupSaveOperationCompleted, userState);
        }
        
        /// <summary>
        /// Runs as the completion callback posted by the protocol base class, which hands it an
        /// InvokeCompletedEventArgs as its single argument.
        /// </summary>
        private void OnCampaignGroupSaveOperationCompleted(object arg) {
            // With no subscriber to CampaignGroupSaveCompleted, the outcome of the call, including
            // any error, is dropped without notice.
            if ((this.CampaignGroupSaveCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Results, Error, Cancelled and UserState are passed through unchanged into the
                // operation-specific event arguments. A failure on the asynchronous path is
                // delivered here instead of being thrown, so subscribers learn of it only through
                // these arguments.
                this.CampaignGroupSaveCompleted(this, new CampaignGroupSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CampaignList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet CampaignList(int CampaignID, string strDealerCode) {
            // CampaignID goes first and strDealerCode second, matching the signature, because
            // Invoke pairs the array elements with the parameters by position.
            object[] results = this.Invoke("CampaignList", new object[] {
                        CampaignID,
                        strDealerCode});
            // Element 0 is the returned DataSet; a missing value in the reply passes through the
            // cast as null.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void CampaignListAsync(int CampaignID, string strDealerCode) {
            // Shorthand overload: a null userState means the caller does not tag this request and
            // cannot use UserState to tell concurrent CampaignList completions apart.
            this.CampaignListAsync(CampaignID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void CampaignListAsync(int CampaignID, string strDealerCode, object userState) {
            // Same first-use set-up as for the other operations, but stored in a field of its own,
            // so a CampaignList completion raises only CampaignListCompleted.
            if ((this.CampaignListOperationCompleted == null)) {
                this.CampaignListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCampaignListOperationCompleted);
            }
            // The array repeats the blocking call's order; the delegate and userState travel
            // alongside the arguments and are not sent to the server.
            this.InvokeAsync("CampaignList", new object[] {
                        CampaignID,
                        strDealerCode}, this.CampaignListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Receives the base class's completion arguments for a CampaignList request once the reply
        /// or an error is in.
        /// </summary>
        private void OnCampaignListOperationCompleted(object arg) {
            // Skips the event when nobody has subscribed, so the result of that request is
            // discarded.
            if ((this.CampaignListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The raw Results array is handed on as it arrived, with the DataSet at element 0
                // as in the blocking call.
                this.CampaignListCompleted(this, new CampaignListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaveCampaignForPreviousCustomer", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SaveCampaignForPreviousCustomer(System.Data.DataSet dsChanges, string strDealerCode) {
            // dsChanges is serialized into the request first and strDealerCode second, in the same
            // shape as CampaignGroupSave but under a different SOAP action.
            object[] results = this.Invoke("SaveCampaignForPreviousCustomer", new object[] {
                        dsChanges,
                        strDealerCode});
            // The DataSet the server returns is what the caller receives; dsChanges is not
            // reassigned by this method.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void SaveCampaignForPreviousCustomerAsync(System.Data.DataSet dsChanges, string strDealerCode) {
            // Forwards with a null userState to the full overload, which owns the callback set-up.
            this.SaveCampaignForPreviousCustomerAsync(dsChanges, strDealerCode, null);
        }
        
        /// <remarks/>
        public void SaveCampaignForPreviousCustomerAsync(System.Data.DataSet dsChanges, string strDealerCode, object userState) {
            // Creates the completion delegate only once; its field is reused by every later
            // SaveCampaignForPreviousCustomerAsync call on this instance.
            if ((this.SaveCampaignForPreviousCustomerOperationCompleted == null)) {
                this.SaveCampaignForPreviousCustomerOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaveCampaignForPreviousCustomerOperationCompleted);
            }
            // Starts the request without waiting; completion arrives through
            // OnSaveCampaignForPreviousCustomerOperationCompleted.
            this.InvokeAsync("SaveCampaignForPreviousCustomer", new object[] {
                        dsChanges,
                        strDealerCode}, this.SaveCampaignForPreviousCustomerOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion callback for SaveCampaignForPreviousCustomer requests, run on the context
        /// captured when InvokeAsync was called.
        /// </summary>
        private void OnSaveCampaignForPreviousCustomerOperationCompleted(object arg) {
            // An unsubscribed event means the returned DataSet and any error of that request are
            // ignored.
            if ((this.SaveCampaignForPreviousCustomerCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Error and Cancelled are copied straight through, so a failed request still
                // raises the event, carrying the failure instead of a result.
                this.SaveCampaignForPreviousCustomerCompleted(this, new SaveCampaignForPreviousCustomerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaveCampaign", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SaveCampaign(System.Data.DataSet dsChanges, ref int iErrorCount, string strDealerCode) {
            // iErrorCount is a ref parameter, so its current value is sent with the request as an
            // input too, in the middle position that the signature gives it.
            object[] results = this.Invoke("SaveCampaign", new object[] {
                        dsChanges,
                        iErrorCount,
                        strDealerCode});
            // Element 1 holds the ref value returned by the server and overwrites the caller's
            // variable before the DataSet is returned. Example: a caller passing 0 whose reply
            // carries 3 sees iErrorCount become 3; if Invoke throws, this line is never reached
            // and the caller's variable keeps the value it passed.
            iErrorCount = ((int)(results[1]));
            // Element 0 is still the return value; ref values always follow it in the reply array.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void SaveCampaignAsync(System.Data.DataSet dsChanges, int iErrorCount, string strDealerCode) {
            // The asynchronous forms take iErrorCount by value, so the updated count cannot flow
            // back through this parameter; it reaches the caller only inside the Results array of
            // the completion event.
            this.SaveCampaignAsync(dsChanges, iErrorCount, strDealerCode, null);
        }
        
        /// <remarks/>
        public void SaveCampaignAsync(System.Data.DataSet dsChanges, int iErrorCount, string strDealerCode, object userState) {
            // Builds the SaveCampaign completion delegate once and keeps it for every later
            // asynchronous save on this instance.
            if ((this.SaveCampaignOperationCompleted == null)) {
                this.SaveCampaignOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaveCampaignOperationCompleted);
            }
            // iErrorCount is sent in the same middle position as in the blocking call, so the
            // server sees the same request shape on both paths.
            this.InvokeAsync("SaveCampaign", new object[] {
                        dsChanges,
                        iErrorCount,
                        strDealerCode}, this.SaveCampaignOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion callback for SaveCampaign requests started by SaveCampaignAsync.
        /// </summary>
        private void OnSaveCampaignOperationCompleted(object arg) {
            // Without a subscriber the returned DataSet and error count are lost, since this path
            // writes no caller variable.
            if ((this.SaveCampaignCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Results keeps the layout of the blocking call: element 0 is the DataSet and
                // element 1 the count returned for iErrorCount.
                this.SaveCampaignCompleted(this, new SaveCampaignCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaveCampaignCompressed", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute(DataType="base64Binary")]
        public byte[] SaveCampaignCompressed([System.Xml.Serialization.XmlElementAttribute(DataType="base64Binary")] byte[] arrData, ref int iErrorCount, string strDealerCode) {
            // arrData is written into the request as a base64Binary element, as its parameter
            // attribute declares, and the return element is decoded the same way into a byte
            // array; this method does not look inside the bytes in either direction.
            object[] results = this.Invoke("SaveCampaignCompressed", new object[] {
                        arrData,
                        iErrorCount,
                        strDealerCode});
            // As in SaveCampaign, element 1 is the returned iErrorCount and is written back to the
            // caller before the byte array is returned.
            iErrorCount = ((int)(results[1]));
            // Element 0 is the decoded return value; a missing one comes back as null after the
            // cast.
            return ((byte[])(results[0]));
        }
        
        /// <remarks/>
        public void SaveCampaignCompressedAsync(byte[] arrData, int iErrorCount, string strDealerCode) {
            // Forwards with a null userState; the count is passed by value on this path.
            this.SaveCampaignCompressedAsync(arrData, iErrorCount, strDealerCode, null);
        }
        
        /// <remarks/>
        public void SaveCampaignCompressedAsync(byte[] arrData, int iErrorCount, string strDealerCode, object userState) {
            // Sets up the SaveCampaignCompressed completion delegate on the first asynchronous
            // call only.
            if ((this.SaveCampaignCompressedOperationCompleted == null)) {
                this.SaveCampaignCompressedOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaveCampaignCompressedOperationCompleted);
            }
            // The byte array and count travel as in the blocking call; the updated count appears
            // only in the completion's Results at element 1.
            this.InvokeAsync("SaveCampaignCompressed", new object[] {
                        arrData,
                        iErrorCount,
                        strDealerCode}, this.SaveCampaignCompressedOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion callback for SaveCampaignCompressed requests.
        /// </summary>
        private void OnSaveCampaignCompressedOperationCompleted(object arg) {
            // Nothing is raised without a subscriber, so the returned bytes of that request are
            // dropped.
            if ((this.SaveCampaignCompressedCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The raw Results array, with the bytes at element 0 and the count at element 1,
                // goes to the event arguments unchanged.
                this.SaveCampaignCompressedCompleted(this, new SaveCampaignCompressedCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CampaignSearch", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet CampaignSearch(int CampaignID, string sName, string sCampaignCode, int iCampaignStatusID, int iCampaignChannelID, int iCampaignCategoryID, int iCampaignGroupID, int iCallListAllocationTypeID, string sManagerEmployee, System.DateTime dtStartDate, System.DateTime dtEndDate, string strDealerCode, bool bNotCompleted, string strOwnerName, int iLoginUserID) {
            // All fifteen values are sent on every call. The IDs, bNotCompleted, iLoginUserID and
            // the two dates are value types and cannot be null, so each of them always carries
            // some value; only the string arguments can be null.
            object[] results = this.Invoke("CampaignSearch", new object[] {
                        CampaignID,
                        sName,
                        sCampaignCode,
                        iCampaignStatusID,
                        iCampaignChannelID,
                        iCampaignCategoryID,
                        iCampaignGroupID,
                        iCallListAllocationTypeID,
                        sManagerEmployee,
                        dtStartDate,
                        dtEndDate,
                        strDealerCode,
                        bNotCompleted,
                        strOwnerName,
                        iLoginUserID});
            // This search has no ref parameters, so only element 0, the DataSet, is read from the
            // reply.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void CampaignSearchAsync(int CampaignID, string sName, string sCampaignCode, int iCampaignStatusID, int iCampaignChannelID, int iCampaignCategoryID, int iCampaignGroupID, int iCallListAllocationTypeID, string sManagerEmployee, System.DateTime dtStartDate, System.DateTime dtEndDate, string strDealerCode, bool bNotCompleted, string strOwnerName, int iLoginUserID) {
            // Forwards all fifteen arguments unchanged plus a null userState, so this overload and
            // the next must keep the same parameter order.
            this.CampaignSearchAsync(CampaignID, sName, sCampaignCode, iCampaignStatusID, iCampaignChannelID, iCampaignCategoryID, iCampaignGroupID, iCallListAllocationTypeID, sManagerEmployee, dtStartDate, dtEndDate, strDealerCode, bNotCompleted, strOwnerName, iLoginUserID, null);
        }
        
        /// <remarks/>
        public void CampaignSearchAsync(int CampaignID, string sName, string sCampaignCode, int iCampaignStatusID, int iCampaignChannelID, int iCampaignCategoryID, int iCampaignGroupID, int iCallListAllocationTypeID, string sManagerEmployee, System.DateTime dtStartDate, System.DateTime dtEndDate, string strDealerCode, bool bNotCompleted, string strOwnerName, int iLoginUserID, object userState) {
            // Creates the CampaignSearch completion delegate once and reuses it for every later
            // search started on this instance.
            if ((this.CampaignSearchOperationCompleted == null)) {
                this.CampaignSearchOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCampaignSearchOperationCompleted);
            }
            // The array repeats the blocking call's order exactly; adding or moving a parameter
            // means changing both signatures and both arrays together, or the two paths would send
            // different requests.
            this.InvokeAsync("CampaignSearch", new object[] {
                        CampaignID,
                        sName,
                        sCampaignCode,
                        iCampaignStatusID,
                        iCampaignChannelID,
                        iCampaignCategoryID,
                        iCampaignGroupID,
                        iCallListAllocationTypeID,
                        sManagerEmployee,
                        dtStartDate,
                        dtEndDate,
                        strDealerCode,
                        bNotCompleted,
                        strOwnerName,
                        iLoginUserID}, this.CampaignSearchOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion callback for CampaignSearch requests.
        /// </summary>
        private void OnCampaignSearchOperationCompleted(object arg) {
            // A search finished with no subscriber leaves no trace, since nothing is stored on
            // this path.
            if ((this.CampaignSearchCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Passes the reply and status through unchanged, with the DataSet at element 0.
                this.CampaignSearchCompleted(this, new CampaignSearchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CampaignCodeValidation", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet CampaignCodeValidation(string CampaignCode, int CampaignID, string strDealerCode) {
            // CampaignCode comes before CampaignID in this operation, unlike the list calls where
            // the ID leads; the array follows this signature.
            object[] results = this.Invoke("CampaignCodeValidation", new object[] {
                        CampaignCode,
                        CampaignID,
                        strDealerCode});
            // The outcome of the check is returned as a DataSet at element 0; this method does not
            // interpret it.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void CampaignCodeValidationAsync(string CampaignCode, int CampaignID, string strDealerCode) {
            // Forwards to the full overload with a null userState.
            this.CampaignCodeValidationAsync(CampaignCode, CampaignID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void CampaignCodeValidationAsync(string CampaignCode, int CampaignID, string strDealerCode, object userState) {
            // Builds the CampaignCodeValidation completion delegate on first use only.
            if ((this.CampaignCodeValidationOperationCompleted == null)) {
                this.CampaignCodeValidationOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCampaignCodeValidationOperationCompleted);
            }
            // Starts the check without blocking; its outcome arrives through
            // CampaignCodeValidationCompleted.
            this.InvokeAsync("CampaignCodeValidation", new object[] {
                        CampaignCode,
                        CampaignID,
                        strDealerCode}, this.CampaignCodeValidationOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion callback for CampaignCodeValidation requests.
        /// </summary>
        private void OnCampaignCodeValidationOperationCompleted(object arg) {
            // No subscriber means the outcome of the check is never seen.
            if ((this.CampaignCodeValidationCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Results, Error, Cancelled and UserState move into the event arguments unchanged.
                this.CampaignCodeValidationCompleted(this, new CampaignCodeValidationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CampaignCodeAndNameValidation", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet CampaignCodeAndNameValidation(string CampaignCode, string CampaignName, int CampaignID, string strDealerCode) {
            // Four values are sent in signature order: code, name, ID, then strDealerCode.
            object[] results = this.Invoke("CampaignCodeAndNameValidation", new object[] {
                        CampaignCode,
                        CampaignName,
                        CampaignID,
                        strDealerCode});
            // Only element 0 is read, since no parameter here is ref.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void CampaignCodeAndNameValidationAsync(string CampaignCode, string CampaignName, int CampaignID, string strDealerCode) {
            // Same shorthand as the other operations: a null userState is supplied.
            this.CampaignCodeAndNameValidationAsync(CampaignCode, CampaignName, CampaignID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void CampaignCodeAndNameValidationAsync(string CampaignCode, string CampaignName, int CampaignID, string strDealerCode, object userState) {
            // First-use creation of the CampaignCodeAndNameValidation completion delegate, reused
            // afterwards.
            if ((this.CampaignCodeAndNameValidationOperationCompleted == null)) {
                this.CampaignCodeAndNameValidationOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCampaignCodeAndNameValidationOperationCompleted);
            }
            // The array order must stay the same as in the blocking call so both paths send the
            // same request.
            this.InvokeAsync("CampaignCodeAndNameValidation", new object[] {
                        CampaignCode,
                        CampaignName,
                        CampaignID,
                        strDealerCode}, this.CampaignCodeAndNameValidationOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion callback for CampaignCodeAndNameValidation requests.
        /// </summary>
        private void OnCampaignCodeAndNameValidationOperationCompleted(object arg) {
            if ((this.CampaignCodeAndNameValidationCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Raises the operation's event with the unchanged reply data and status.
                this.CampaignCodeAndNameValidationCompleted(this, new CampaignCodeAndNameValidationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CampaignNameValidation", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet CampaignNameValidation(string CampaignName, int CampaignID, string strDealerCode) {
            // CampaignName comes first, then CampaignID and strDealerCode, matching the signature
            // position by position.
            object[] results = this.Invoke("CampaignNameValidation", new object[] {
                        CampaignName,
                        CampaignID,
                        strDealerCode});
            // Returns element 0 as a DataSet, or null if the reply has none.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void CampaignNameValidationAsync(string CampaignName, int CampaignID, string strDealerCode) {
            // Forwards with a null userState.
            this.CampaignNameValidationAsync(CampaignName, CampaignID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void CampaignNameValidationAsync(string CampaignName, int CampaignID, string strDealerCode, object userState) {
            // The CampaignNameValidation completion delegate is created once and then shared by
            // all later calls.
            if ((this.CampaignNameValidationOperationCompleted == null)) {
                this.CampaignNameValidationOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCampaignNameValidationOperationCompleted);
            }
            // Starts the request and returns at once.
            this.InvokeAsync("CampaignNameValidation", new object[] {
                        CampaignName,
                        CampaignID,
                        strDealerCode}, this.CampaignNameValidationOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion callback for CampaignNameValidation requests.
        /// </summary>
        private void OnCampaignNameValidationOperationCompleted(object arg) {
            if ((this.CampaignNameValidationCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Results and status pass unchanged into the event arguments.
                this.CampaignNameValidationCompleted(this, new CampaignNameValidationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CampaignProspectAccountManagerList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet CampaignProspectAccountManagerList(int CampaignID, string strDealerCode) {
            // CampaignID then strDealerCode are sent; the reply's DataSet is the only result.
            object[] results = this.Invoke("CampaignProspectAccountManagerList", new object[] {
                        CampaignID,
                        strDealerCode});
            // Element 0 is returned as is.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void CampaignProspectAccountManagerListAsync(int CampaignID, string strDealerCode) {
            // Forwards with a null userState.
            this.CampaignProspectAccountManagerListAsync(CampaignID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void CampaignProspectAccountManagerListAsync(int CampaignID, string strDealerCode, object userState) {
            // Creates this operation's completion delegate on first use only.
            if ((this.CampaignProspectAccountManagerListOperationCompleted == null)) {
                this.CampaignProspectAccountManagerListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCampaignProspectAccountManagerListOperationCompleted);
            }
            // Queues the request; completion is reported through
            // CampaignProspectAccountManagerListCompleted.
            this.InvokeAsync("CampaignProspectAccountManagerList", new object[] {
                        CampaignID,
                        strDealerCode}, this.CampaignProspectAccountManagerListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion callback for CampaignProspectAccountManagerList requests.
        /// </summary>
        private void OnCampaignProspectAccountManagerListOperationCompleted(object arg) {
            if ((this.CampaignProspectAccountManagerListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Passes the reply and status through unchanged.
                this.CampaignProspectAccountManagerListCompleted(this, new CampaignProspectAccountManagerListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ListCampaignProspectList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ListCampaignProspectList(int CampaignID, string strDealerCode) {
            // Sends CampaignID and strDealerCode in signature order.
            object[] results = this.Invoke("ListCampaignProspectList", new object[] {
                        CampaignID,
                        strDealerCode});
            // Returns the DataSet at element 0.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void ListCampaignProspectListAsync(int CampaignID, string strDealerCode) {
            // Forwards with a null userState.
            this.ListCampaignProspectListAsync(CampaignID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ListCampaignProspectListAsync(int CampaignID, string strDealerCode, object userState) {
            // First-use set-up of the ListCampaignProspectList completion delegate.
            if ((this.ListCampaignProspectListOperationCompleted == null)) {
                this.ListCampaignProspectListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnListCampaignProspectListOperationCompleted);
            }
            // Starts the request; the result arrives later through
            // ListCampaignProspectListCompleted.
            this.InvokeAsync("ListCampaignProspectList", new object[] {
                        CampaignID,
                        strDealerCode}, this.ListCampaignProspectListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion callback for ListCampaignProspectList requests.
        /// </summary>
        private void OnListCampaignProspectListOperationCompleted(object arg) {
            if ((this.ListCampaignProspectListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Hands the unchanged reply and status to subscribers.
                this.ListCampaignProspectListCompleted(this, new ListCampaignProspectListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CampaignProspectListByCustomerLeadID", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet CampaignProspectListByCustomerLeadID(int OwnerID, int ProspectTypeID, string strDealerCode) {
            // Keyed by OwnerID and ProspectTypeID rather than by a CampaignID; the two are sent in
            // that order, ahead of strDealerCode.
            object[] results = this.Invoke("CampaignProspectListByCustomerLeadID", new object[] {
                        OwnerID,
                        ProspectTypeID,
                        strDealerCode});
            // Returns element 0 as a DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void CampaignProspectListByCustomerLeadIDAsync(int OwnerID, int ProspectTypeID, string strDealerCode) {
            // Forwards with a null userState.
            this.CampaignProspectListByCustomerLeadIDAsync(OwnerID, ProspectTypeID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void CampaignProspectListByCustomerLeadIDAsync(int OwnerID, int ProspectTypeID, string strDealerCode, object userState) {
            // Creates the completion delegate for this lookup once.
            if ((this.CampaignProspectListByCustomerLeadIDOperationCompleted == null)) {
                this.CampaignProspectListByCustomerLeadIDOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCampaignProspectListByCustomerLeadIDOperationCompleted);
            }
            // The three values go in the same order as in the blocking call.
            this.InvokeAsync("CampaignProspectListByCustomerLeadID", new object[] {
                        OwnerID,
                        ProspectTypeID,
                        strDealerCode}, this.CampaignProspectListByCustomerLeadIDOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion callback for CampaignProspectListByCustomerLeadID requests.
        /// </summary>
        private void OnCampaignProspectListByCustomerLeadIDOperationCompleted(object arg) {
            if ((this.CampaignProspectListByCustomerLeadIDCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Passes the reply and status through unchanged.
                this.CampaignProspectListByCustomerLeadIDCompleted(this, new CampaignProspectListByCustomerLeadIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CampaignProspectListAdvancedAllocationDetailList" +
            "", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet CampaignProspectListAdvancedAllocationDetailList(int CampaignID, string strDealerCode) {
            // The action string in the attribute above is split over two lines with an empty
            // string appended, which leaves the action text unchanged.
            object[] results = this.Invoke("CampaignProspectListAdvancedAllocationDetailList", new object[] {
                        CampaignID,
                        strDealerCode});
            // Returns element 0 as a DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void CampaignProspectListAdvancedAllocationDetailListAsync(int CampaignID, string strDealerCode) {
            // Forwards with a null userState.
            this.CampaignProspectListAdvancedAllocationDetailListAsync(CampaignID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void CampaignProspectListAdvancedAllocationDetailListAsync(int CampaignID, string strDealerCode, object userState) {
            // Creates this operation's completion delegate once and keeps it for later calls.
            if ((this.CampaignProspectListAdvancedAllocationDetailListOperationCompleted == null)) {
                this.CampaignProspectListAdvancedAllocationDetailListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCampaignProspectListAdvancedAllocationDetailListOperationCompleted);
            }
            // Starts the request without waiting for the reply.
            this.InvokeAsync("CampaignProspectListAdvancedAllocationDetailList", new object[] {
                        CampaignID,
                        strDealerCode}, this.CampaignProspectListAdvancedAllocationDetailListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion callback for CampaignProspectListAdvancedAllocationDetailList requests.
        /// </summary>
        private void OnCampaignProspectListAdvancedAllocationDetailListOperationCompleted(object arg) {
            if ((this.CampaignProspectListAdvancedAllocationDetailListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Passes the reply and status through unchanged.
                this.CampaignProspectListAdvancedAllocationDetailListCompleted(this, new CampaignProspectListAdvancedAllocationDetailListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CampaignLookUpList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute(DataType="base64Binary")]
        public byte[] CampaignLookUpList(int CampaignID, int intProspectTypeID, int intCallListAllocationDetailId, string strFreeTextSearch, string strCampaignProspectIdList, int intCampaignProspectStatusID, int intAgeOver, int intTopRowCount, bool bToday, bool bUseOwner, int OwnerID, bool bProcessed, ref bool bUnallocated, ref int intRecordCount, int intSiteID, bool bDisplayOtherCampaigns, string strDealerCode) {
            // Seventeen values are sent in signature order; bUnallocated and intRecordCount are
            // ref parameters, so their current values go out with the request as inputs too.
            object[] results = this.Invoke("CampaignLookUpList", new object[] {
                        CampaignID,
                        intProspectTypeID,
                        intCallListAllocationDetailId,
                        strFreeTextSearch,
                        strCampaignProspectIdList,
                        intCampaignProspectStatusID,
                        intAgeOver,
                        intTopRowCount,
                        bToday,
                        bUseOwner,
                        OwnerID,
                        bProcessed,
                        bUnallocated,
                        intRecordCount,
                        intSiteID,
                        bDisplayOtherCampaigns,
                        strDealerCode});
            // The ref values come back after the return value in the order they appear in the
            // signature: element 1 is bUnallocated and element 2 is intRecordCount. Example: a
            // reply holding some bytes, true and 250 sets bUnallocated to true and intRecordCount
            // to 250, then returns the bytes.
            bUnallocated = ((bool)(results[1]));
            intRecordCount = ((int)(results[2]));
            // The result is a base64Binary element decoded into a byte array, not a DataSet as
            // most operations in this class return.
            return ((byte[])(results[0]));
        }
        
        /// <remarks/>
        public void CampaignLookUpListAsync(int CampaignID, int intProspectTypeID, int intCallListAllocationDetailId, string strFreeTextSearch, string strCampaignProspectIdList, int intCampaignProspectStatusID, int intAgeOver, int intTopRowCount, bool bToday, bool bUseOwner, int OwnerID, bool bProcessed, bool bUnallocated, int intRecordCount, int intSiteID, bool bDisplayOtherCampaigns, string strDealerCode) {
            // Forwards all seventeen values plus a null userState; the two ref values are passed
            // by value on this path.
            this.CampaignLookUpListAsync(CampaignID, intProspectTypeID, intCallListAllocationDetailId, strFreeTextSearch, strCampaignProspectIdList, intCampaignProspectStatusID, intAgeOver, intTopRowCount, bToday, bUseOwner, OwnerID, bProcessed, bUnallocated, intRecordCount, intSiteID, bDisplayOtherCampaigns, strDealerCode, null);
        }
        
        /// <remarks/>
        public void CampaignLookUpListAsync(int CampaignID, int intProspectTypeID, int intCallListAllocationDetailId, string strFreeTextSearch, string strCampaignProspectIdList, int intCampaignProspectStatusID, int intAgeOver, int intTopRowCount, bool bToday, bool bUseOwner, int OwnerID, bool bProcessed, bool bUnallocated, int intRecordCount, int intSiteID, bool bDisplayOtherCampaigns, string strDealerCode, object userState) {
            // Builds the CampaignLookUpList completion delegate on first use only.
            if ((this.CampaignLookUpListOperationCompleted == null)) {
                this.CampaignLookUpListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCampaignLookUpListOperationCompleted);
            }
            // bUnallocated and intRecordCount are sent by value here, so the values the server
            // returns for them are reachable only through Results at positions 1 and 2 in the
            // completion event.
            this.InvokeAsync("CampaignLookUpList", new object[] {
                        CampaignID,
                        intProspectTypeID,
                        intCallListAllocationDetailId,
                        strFreeTextSearch,
                        strCampaignProspectIdList,
                        intCampaignProspectStatusID,
                        intAgeOver,
                        intTopRowCount,
                        bToday,
                        bUseOwner,
                        OwnerID,
                        bProcessed,
                        bUnallocated,
                        intRecordCount,
                        intSiteID,
                        bDisplayOtherCampaigns,
                        strDealerCode}, this.CampaignLookUpListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion callback for CampaignLookUpList requests.
        /// </summary>
        private void OnCampaignLookUpListOperationCompleted(object arg) {
            if ((this.CampaignLookUpListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Results keeps the blocking call's layout: bytes at element 0, then the two
                // returned ref values.
                this.CampaignLookUpListCompleted(this, new CampaignLookUpListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CampaignChannelList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet CampaignChannelList(int CampaignChannelID, string strDealerCode) {
            // Sends CampaignChannelID and strDealerCode in signature order.
            object[] results = this.Invoke("CampaignChannelList", new object[] {
                        CampaignChannelID,
                        strDealerCode});
            // Returns element 0 as a DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void CampaignChannelListAsync(int CampaignChannelID, string strDealerCode) {
            // Forwards with a null userState.
            this.CampaignChannelListAsync(CampaignChannelID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void CampaignChannelListAsync(int CampaignChannelID, string strDealerCode, object userState) {
            // Creates the CampaignChannelList completion delegate once for this instance.
            if ((this.CampaignChannelListOperationCompleted == null)) {
                this.CampaignChannelListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCampaignChannelListOperationCompleted);
            }
            // Starts the request; completion comes through CampaignChannelListCompleted.
            this.InvokeAsync("CampaignChannelList", new object[] {
                        CampaignChannelID,
                        strDealerCode}, this.CampaignChannelListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion callback for CampaignChannelList requests.
        /// </summary>
        private void OnCampaignChannelListOperationCompleted(object arg) {
            if ((this.CampaignChannelListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Passes the reply and status through unchanged to subscribers.
                this.CampaignChannelListCompleted(this, new CampaignChannelListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
    }
}

#pragma warning restore 1591
