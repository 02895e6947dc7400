/*
 * Wraps a set of remote SOAP operations so that callers can run them as ordinary methods and get
 * back a DataSet, count, flag, byte array or untyped status object. Each operation comes in three
 * forms: a blocking method that packs its arguments into an object array, passes them to the
 * inherited Invoke and unpacks the reply array by position; an Async overload that forwards a null
 * user state; and an Async overload that creates a callback delegate once and starts the call
 * through InvokeAsync. When a background call finishes, the matching private On…OperationCompleted
 * method casts its argument to InvokeCompletedEventArgs and raises the operation's Completed event
 * with that operation's own event-args type. Every operation sends strDealerCode as its last SOAP
 * parameter. The name strings given to Invoke and InvokeAsync must match the attributed blocking
 * methods, because the SOAP metadata is read from them.
 */
namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    using System.Diagnostics;
    using System.Web.Services;
    using System.ComponentModel;
    using System.Web.Services.Protocols;
    using System.Xml.Serialization;
    using System.Data;
    
    
    /// <remarks/>
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ExecuteLookUpQueryString", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ExecuteLookUpQueryString(string strQuery, string strDealerCode) {
            // Invoke finds the SOAP metadata by this method name and maps array elements to the
            // declared parameters by position, so the array must list strQuery and then
            // strDealerCode exactly as the signature does. The call blocks until the reply is read
            // and throws on a SOAP fault or a transport failure.
            object[] results = this.Invoke("ExecuteLookUpQueryString", new object[] {
                        strQuery,
                        strDealerCode});
            // Element zero of the reply array is the return value. A null DataSet passes through
            // the cast unchanged, while a reply that decodes to another type throws
            // InvalidCastException.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void ExecuteLookUpQueryStringAsync(string strQuery, string strDealerCode) {
            // Passing null as the user state leaves completion handlers with no state value to
            // tell overlapping calls of this operation apart.
            this.ExecuteLookUpQueryStringAsync(strQuery, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ExecuteLookUpQueryStringAsync(string strQuery, string strDealerCode, object userState) {
            // The callback delegate is built on the first async call and kept in the field, so
            // later calls reuse one instance instead of allocating a new one each time.
            if ((this.ExecuteLookUpQueryStringOperationCompleted == null)) {
                this.ExecuteLookUpQueryStringOperationCompleted = new System.Threading.SendOrPostCallback(this.OnExecuteLookUpQueryStringOperationCompleted);
            }
            // InvokeAsync returns at once. When the reply arrives, the cached delegate is posted
            // through the synchronization context captured for this call, so a UI caller gets the
            // completion on its own thread.
            this.InvokeAsync("ExecuteLookUpQueryString", new object[] {
                        strQuery,
                        strDealerCode}, this.ExecuteLookUpQueryStringOperationCompleted, userState);
        }
        
        /// <summary>
        /// Runs once for each finished async call of this operation, and receives the
        /// InvokeCompletedEventArgs that the framework builds for the cached delegate.
        /// </summary>
        private void OnExecuteLookUpQueryStringOperationCompleted(object arg) {
            // If no handler is subscribed, the reply, any error and the cancel flag are all
            // dropped without notice, so a handler must be attached before the call starts to see
            // its outcome.
            if ((this.ExecuteLookUpQueryStringCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Results, Error, Cancelled and UserState are copied as they are into the
                // operation-specific args. When Error is set or Cancelled is true, Results holds
                // no usable reply and should not be read.
                this.ExecuteLookUpQueryStringCompleted(this, new ExecuteLookUpQueryStringCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DataTypeOperatorListByFieldId", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet DataTypeOperatorListByFieldId(int intFieldId, string strDealerCode) {
            // intFieldId is boxed as an int into the array. Under the wrapped literal binding,
            // each array element becomes a child element of a request element named after the
            // operation.
            object[] results = this.Invoke("DataTypeOperatorListByFieldId", new object[] {
                        intFieldId,
                        strDealerCode});
            // Returns element zero as a DataSet. A reply of another type throws
            // InvalidCastException here instead of reaching the caller.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void DataTypeOperatorListByFieldIdAsync(int intFieldId, string strDealerCode) {
            // Delegates to the four-argument overload with a null state, so both overloads share
            // one callback and one completion path.
            this.DataTypeOperatorListByFieldIdAsync(intFieldId, strDealerCode, null);
        }
        
        /// <remarks/>
        public void DataTypeOperatorListByFieldIdAsync(int intFieldId, string strDealerCode, object userState) {
            // Same one-time delegate setup as the other operations. Each operation keeps its own
            // field, so completions of different operations never reach each other's events.
            if ((this.DataTypeOperatorListByFieldIdOperationCompleted == null)) {
                this.DataTypeOperatorListByFieldIdOperationCompleted = new System.Threading.SendOrPostCallback(this.OnDataTypeOperatorListByFieldIdOperationCompleted);
            }
            // The argument order here must match both the blocking method's signature and the
            // array in DataTypeOperatorListByFieldId, because the framework serializes by position
            // from the same metadata.
            this.InvokeAsync("DataTypeOperatorListByFieldId", new object[] {
                        intFieldId,
                        strDealerCode}, this.DataTypeOperatorListByFieldIdOperationCompleted, userState);
        }
        
        /// <summary>
        /// Turns the framework callback into the typed DataTypeOperatorListByFieldIdCompleted
        /// event.
        /// </summary>
        private void OnDataTypeOperatorListByFieldIdOperationCompleted(object arg) {
            // Skips all work when nothing listens, so no event args are allocated for an
            // unobserved call.
            if ((this.DataTypeOperatorListByFieldIdCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.DataTypeOperatorListByFieldIdCompleted(this, new DataTypeOperatorListByFieldIdCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/QueryResultFieldList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet QueryResultFieldList(int intQueryTypeId, short intResultType, string strDealerCode) {
            // The three values go out in signature order: intQueryTypeId, then intResultType,
            // which is declared as short, then strDealerCode. Reordering the array without
            // reordering the signature would send values under the wrong parameter elements.
            object[] results = this.Invoke("QueryResultFieldList", new object[] {
                        intQueryTypeId,
                        intResultType,
                        strDealerCode});
            // The cast to DataSet is the only check made on the reply.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void QueryResultFieldListAsync(int intQueryTypeId, short intResultType, string strDealerCode) {
            // Convenience overload that supplies a null user state.
            this.QueryResultFieldListAsync(intQueryTypeId, intResultType, strDealerCode, null);
        }
        
        /// <remarks/>
        public void QueryResultFieldListAsync(int intQueryTypeId, short intResultType, string strDealerCode, object userState) {
            // The null check makes the delegate creation happen once per proxy instance, not once
            // per call.
            if ((this.QueryResultFieldListOperationCompleted == null)) {
                this.QueryResultFieldListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnQueryResultFieldListOperationCompleted);
            }
            // Starts the call without blocking. The short intResultType is boxed here as it is, so
            // it keeps its declared type in the request.
            this.InvokeAsync("QueryResultFieldList", new object[] {
                        intQueryTypeId,
                        intResultType,
                        strDealerCode}, this.QueryResultFieldListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Callback for QueryResultFieldList completions.
        /// </summary>
        private void OnQueryResultFieldListOperationCompleted(object arg) {
            if ((this.QueryResultFieldListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Wraps the reply array and status into QueryResultFieldListCompletedEventArgs
                // before raising the event.
                this.QueryResultFieldListCompleted(this, new QueryResultFieldListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GetProspectQueryResult", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet GetProspectQueryResult(string strQuery, string strTableName, string strDealerCode) {
            // strQuery and strTableName are sent as plain strings in that order before
            // strDealerCode. This client passes them on unchanged and does not check or alter
            // either one.
            object[] results = this.Invoke("GetProspectQueryResult", new object[] {
                        strQuery,
                        strTableName,
                        strDealerCode});
            // Element zero holds the DataSet that the service built for the given query and table
            // name.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void GetProspectQueryResultAsync(string strQuery, string strTableName, string strDealerCode) {
            // Forwards with a null user state.
            this.GetProspectQueryResultAsync(strQuery, strTableName, strDealerCode, null);
        }
        
        /// <remarks/>
        public void GetProspectQueryResultAsync(string strQuery, string strTableName, string strDealerCode, object userState) {
            // One-time creation of the completion delegate for GetProspectQueryResult.
            if ((this.GetProspectQueryResultOperationCompleted == null)) {
                this.GetProspectQueryResultOperationCompleted = new System.Threading.SendOrPostCallback(this.OnGetProspectQueryResultOperationCompleted);
            }
            // The argument array mirrors the blocking call, so the async request is identical on
            // the wire.
            this.InvokeAsync("GetProspectQueryResult", new object[] {
                        strQuery,
                        strTableName,
                        strDealerCode}, this.GetProspectQueryResultOperationCompleted, userState);
        }
        
        /// <summary>
        /// Callback for GetProspectQueryResult completions.
        /// </summary>
        private void OnGetProspectQueryResultOperationCompleted(object arg) {
            if ((this.GetProspectQueryResultCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Raises GetProspectQueryResultCompleted with the raw results and status from the
                // framework.
                this.GetProspectQueryResultCompleted(this, new GetProspectQueryResultCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GetProspectQueryCount", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public int GetProspectQueryCount(string strQuery, string strDealerCode) {
            // Sends the query text and strDealerCode and waits for an integer reply.
            object[] results = this.Invoke("GetProspectQueryCount", new object[] {
                        strQuery,
                        strDealerCode});
            // Unboxing to int throws NullReferenceException if the reply has no value, and
            // InvalidCastException if it decoded to any other boxed type, such as a long.
            return ((int)(results[0]));
        }
        
        /// <remarks/>
        public void GetProspectQueryCountAsync(string strQuery, string strDealerCode) {
            // Forwards with a null user state.
            this.GetProspectQueryCountAsync(strQuery, strDealerCode, null);
        }
        
        /// <remarks/>
        public void GetProspectQueryCountAsync(string strQuery, string strDealerCode, object userState) {
            // One-time creation of the completion delegate for GetProspectQueryCount.
            if ((this.GetProspectQueryCountOperationCompleted == null)) {
                this.GetProspectQueryCountOperationCompleted = new System.Threading.SendOrPostCallback(this.OnGetProspectQueryCountOperationCompleted);
            }
            // Same two-element argument array as the blocking form.
            this.InvokeAsync("GetProspectQueryCount", new object[] {
                        strQuery,
                        strDealerCode}, this.GetProspectQueryCountOperationCompleted, userState);
        }
        
        /// <summary>
        /// Callback for GetProspectQueryCount completions. The integer reply stays boxed inside
        /// Results until the event args unpack it.
        /// </summary>
        private void OnGetProspectQueryCountOperationCompleted(object arg) {
            if ((this.GetProspectQueryCountCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Raises GetProspectQueryCountCompleted.
                this.GetProspectQueryCountCompleted(this, new GetProspectQueryCountCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CampaignProspectListSave", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public bool CampaignProspectListSave(System.Data.DataSet dsSource, ref int iErrorCount, string strDealerCode) {
            // iErrorCount is a ref parameter, so its current value goes out as input in second
            // place, between dsSource and strDealerCode, and the service sends a new value back.
            object[] results = this.Invoke("CampaignProspectListSave", new object[] {
                        dsSource,
                        iErrorCount,
                        strDealerCode});
            // With ref parameters, the reply array holds the return value first and then each ref
            // value in signature order, so index 1 is the new error count. It is written back
            // before the bool cast below, so if that cast throws, the caller's variable has
            // already been changed.
            iErrorCount = ((int)(results[1]));
            // Element zero is the bool result. Unboxing throws if the reply holds no value or
            // holds another type.
            return ((bool)(results[0]));
        }
        
        /// <remarks/>
        public void CampaignProspectListSaveAsync(System.Data.DataSet dsSource, int iErrorCount, string strDealerCode) {
            // The async forms take iErrorCount by value, because no caller variable can be updated
            // after the method has returned. The service's updated count arrives only inside the
            // completed event's results.
            this.CampaignProspectListSaveAsync(dsSource, iErrorCount, strDealerCode, null);
        }
        
        /// <remarks/>
        public void CampaignProspectListSaveAsync(System.Data.DataSet dsSource, int iErrorCount, string strDealerCode, object userState) {
            // One-time creation of the completion delegate for CampaignProspectListSave.
            if ((this.CampaignProspectListSaveOperationCompleted == null)) {
                this.CampaignProspectListSaveOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCampaignProspectListSaveOperationCompleted);
            }
            // The initial error count is still sent in second place, matching the ref parameter of
            // the blocking method.
            this.InvokeAsync("CampaignProspectListSave", new object[] {
                        dsSource,
                        iErrorCount,
                        strDealerCode}, this.CampaignProspectListSaveOperationCompleted, userState);
        }
        
        /// <summary>
        /// Callback for CampaignProspectListSave completions.
        /// </summary>
        private void OnCampaignProspectListSaveOperationCompleted(object arg) {
            if ((this.CampaignProspectListSaveCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The results array passed on holds the bool at index 0 and the returned error
                // count at index 1, the same layout the blocking method unpacks.
                this.CampaignProspectListSaveCompleted(this, new CampaignProspectListSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CampaignProspectList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute(DataType="base64Binary")]
        public byte[] CampaignProspectList(int intCampaignId, int intProspectTypeID, int intCallListAllocationDetailId, string strFreeTextSearch, string strCampaignProspectIdList, int intCampaignProspectStatusID, int intAgeOver, int intTopRowCount, bool bToday, bool bUseOwner, int OwnerID, bool bProcessed, ref bool bUnallocated, ref int intRecordCount, int intSiteID, bool bDisplayOtherCampaigns, string strDealerCode) {
            // Seventeen values are packed in signature order. bUnallocated and intRecordCount are
            // ref parameters, so their current values go out as input along with the rest.
            object[] results = this.Invoke("CampaignProspectList", new object[] {
                        intCampaignId,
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
            // Only the return value and the ref parameters come back, so bUnallocated, the 13th
            // argument sent, lands at index 1 of the reply array.
            bUnallocated = ((bool)(results[1]));
            // intRecordCount, the 14th argument sent, comes back at index 2. Both ref values are
            // assigned before the return cast, so they are already updated if that cast throws.
            intRecordCount = ((int)(results[2]));
            // The return element is declared base64Binary, so the serializer decodes the text into
            // raw bytes. This method returns those bytes without reading them.
            return ((byte[])(results[0]));
        }
        
        /// <remarks/>
        public void CampaignProspectListAsync(int intCampaignId, int intProspectTypeID, int intCallListAllocationDetailId, string strFreeTextSearch, string strCampaignProspectIdList, int intCampaignProspectStatusID, int intAgeOver, int intTopRowCount, bool bToday, bool bUseOwner, int OwnerID, bool bProcessed, bool bUnallocated, int intRecordCount, int intSiteID, bool bDisplayOtherCampaigns, string strDealerCode) {
            // Forwards all seventeen values and adds a null user state. Parameters that are ref in
            // the blocking form are plain values here.
            this.CampaignProspectListAsync(intCampaignId, intProspectTypeID, intCallListAllocationDetailId, strFreeTextSearch, strCampaignProspectIdList, intCampaignProspectStatusID, intAgeOver, intTopRowCount, bToday, bUseOwner, OwnerID, bProcessed, bUnallocated, intRecordCount, intSiteID, bDisplayOtherCampaigns, strDealerCode, null);
        }
        
        /// <remarks/>
        public void CampaignProspectListAsync(int intCampaignId, int intProspectTypeID, int intCallListAllocationDetailId, string strFreeTextSearch, string strCampaignProspectIdList, int intCampaignProspectStatusID, int intAgeOver, int intTopRowCount, bool bToday, bool bUseOwner, int OwnerID, bool bProcessed, bool bUnallocated, int intRecordCount, int intSiteID, bool bDisplayOtherCampaigns, string strDealerCode, object userState) {
            // One-time creation of the completion delegate for CampaignProspectList.
            if ((this.CampaignProspectListOperationCompleted == null)) {
                this.CampaignProspectListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCampaignProspectListOperationCompleted);
            }
            // The array must stay in the same seventeen-slot order as the blocking call. Adding,
            // removing or swapping one entry shifts every later value onto the wrong SOAP
            // parameter.
            this.InvokeAsync("CampaignProspectList", new object[] {
                        intCampaignId,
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
                        strDealerCode}, this.CampaignProspectListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Callback for CampaignProspectList completions.
        /// </summary>
        private void OnCampaignProspectListOperationCompleted(object arg) {
            if ((this.CampaignProspectListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The results passed on hold the byte array at index 0 and the returned
                // bUnallocated and intRecordCount at indexes 1 and 2.
                this.CampaignProspectListCompleted(this, new CampaignProspectListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CampaignProspectStatusList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet CampaignProspectStatusList(string strDealerCode) {
            // The only argument is strDealerCode, so the request element carries just that one
            // child.
            object[] results = this.Invoke("CampaignProspectStatusList", new object[] {
                        strDealerCode});
            // Returns element zero as a DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void CampaignProspectStatusListAsync(string strDealerCode) {
            // Forwards with a null user state.
            this.CampaignProspectStatusListAsync(strDealerCode, null);
        }
        
        /// <remarks/>
        public void CampaignProspectStatusListAsync(string strDealerCode, object userState) {
            // One-time creation of the completion delegate for CampaignProspectStatusList.
            if ((this.CampaignProspectStatusListOperationCompleted == null)) {
                this.CampaignProspectStatusListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCampaignProspectStatusListOperationCompleted);
            }
            // Starts the single-argument call without blocking.
            this.InvokeAsync("CampaignProspectStatusList", new object[] {
                        strDealerCode}, this.CampaignProspectStatusListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Callback for CampaignProspectStatusList completions.
        /// </summary>
        private void OnCampaignProspectStatusListOperationCompleted(object arg) {
            if ((this.CampaignProspectStatusListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Raises CampaignProspectStatusListCompleted.
                this.CampaignProspectStatusListCompleted(this, new CampaignProspectStatusListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProspecTypeList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ProspecTypeList(string strDealerCode) {
            // The operation name string must be spelled ProspecTypeList, exactly as the method is
            // named. Invoke finds the attributed method by this string, and a different spelling
            // would fail the lookup.
            object[] results = this.Invoke("ProspecTypeList", new object[] {
                        strDealerCode});
            // Returns element zero as a DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void ProspecTypeListAsync(string strDealerCode) {
            // Forwards with a null user state.
            this.ProspecTypeListAsync(strDealerCode, null);
        }
        
        /// <remarks/>
        public void ProspecTypeListAsync(string strDealerCode, object userState) {
            // One-time creation of the completion delegate for ProspecTypeList.
            if ((this.ProspecTypeListOperationCompleted == null)) {
                this.ProspecTypeListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProspecTypeListOperationCompleted);
            }
            // Uses the same operation name string as the blocking call.
            this.InvokeAsync("ProspecTypeList", new object[] {
                        strDealerCode}, this.ProspecTypeListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Callback for ProspecTypeList completions.
        /// </summary>
        private void OnProspecTypeListOperationCompleted(object arg) {
            if ((this.ProspecTypeListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Raises ProspecTypeListCompleted.
                this.ProspecTypeListCompleted(this, new ProspecTypeListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/PendingCallsNotifications", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet PendingCallsNotifications(int userId, int siteId, string strDealerCode) {
            // Sends userId and siteId as ints, then strDealerCode, in signature order.
            object[] results = this.Invoke("PendingCallsNotifications", new object[] {
                        userId,
                        siteId,
                        strDealerCode});
            // Returns element zero as a DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void PendingCallsNotificationsAsync(int userId, int siteId, string strDealerCode) {
            // Forwards with a null user state.
            this.PendingCallsNotificationsAsync(userId, siteId, strDealerCode, null);
        }
        
        /// <remarks/>
        public void PendingCallsNotificationsAsync(int userId, int siteId, string strDealerCode, object userState) {
            // One-time creation of the completion delegate for PendingCallsNotifications.
            if ((this.PendingCallsNotificationsOperationCompleted == null)) {
                this.PendingCallsNotificationsOperationCompleted = new System.Threading.SendOrPostCallback(this.OnPendingCallsNotificationsOperationCompleted);
            }
            // Same three-element array as the blocking form.
            this.InvokeAsync("PendingCallsNotifications", new object[] {
                        userId,
                        siteId,
                        strDealerCode}, this.PendingCallsNotificationsOperationCompleted, userState);
        }
        
        /// <summary>
        /// Callback for PendingCallsNotifications completions.
        /// </summary>
        private void OnPendingCallsNotificationsOperationCompleted(object arg) {
            if ((this.PendingCallsNotificationsCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Raises PendingCallsNotificationsCompleted.
                this.PendingCallsNotificationsCompleted(this, new PendingCallsNotificationsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/UnAllocatedRenewals", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet UnAllocatedRenewals(string strDealerCode) {
            // Single-argument call that blocks until the DataSet reply is read.
            object[] results = this.Invoke("UnAllocatedRenewals", new object[] {
                        strDealerCode});
            // Returns element zero as a DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void UnAllocatedRenewalsAsync(string strDealerCode) {
            // Forwards with a null user state.
            this.UnAllocatedRenewalsAsync(strDealerCode, null);
        }
        
        /// <remarks/>
        public void UnAllocatedRenewalsAsync(string strDealerCode, object userState) {
            // One-time creation of the completion delegate for UnAllocatedRenewals.
            if ((this.UnAllocatedRenewalsOperationCompleted == null)) {
                this.UnAllocatedRenewalsOperationCompleted = new System.Threading.SendOrPostCallback(this.OnUnAllocatedRenewalsOperationCompleted);
            }
            // Starts the single-argument call without blocking.
            this.InvokeAsync("UnAllocatedRenewals", new object[] {
                        strDealerCode}, this.UnAllocatedRenewalsOperationCompleted, userState);
        }
        
        /// <summary>
        /// Callback for UnAllocatedRenewals completions.
        /// </summary>
        private void OnUnAllocatedRenewalsOperationCompleted(object arg) {
            if ((this.UnAllocatedRenewalsCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Raises UnAllocatedRenewalsCompleted.
                this.UnAllocatedRenewalsCompleted(this, new UnAllocatedRenewalsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/JobList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet JobList(int intJobId, string strDealerCode) {
            // Sends intJobId and strDealerCode. This client attaches no special meaning to any
            // intJobId value and passes it through as given.
            object[] results = this.Invoke("JobList", new object[] {
                        intJobId,
                        strDealerCode});
            // Returns element zero as a DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void JobListAsync(int intJobId, string strDealerCode) {
            // Forwards with a null user state.
            this.JobListAsync(intJobId, strDealerCode, null);
        }
        
        /// <remarks/>
        public void JobListAsync(int intJobId, string strDealerCode, object userState) {
            // One-time creation of the completion delegate for JobList.
            if ((this.JobListOperationCompleted == null)) {
                this.JobListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnJobListOperationCompleted);
            }
            // Same two-element array as the blocking form.
            this.InvokeAsync("JobList", new object[] {
                        intJobId,
                        strDealerCode}, this.JobListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Callback for JobList completions.
        /// </summary>
        private void OnJobListOperationCompleted(object arg) {
            if ((this.JobListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Raises JobListCompleted.
                this.JobListCompleted(this, new JobListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GetJobStatus", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public object GetJobStatus(string strJobName, string strDealerCode) {
            // Sends the job name string and strDealerCode and blocks for the reply.
            object[] results = this.Invoke("GetJobStatus", new object[] {
                        strJobName,
                        strDealerCode});
            // Returned with no cast, as whatever object the reply decoded to, so callers must
            // check its runtime type before using it. A null reply passes through as null.
            return results[0];
        }
        
        /// <remarks/>
        public void GetJobStatusAsync(string strJobName, string strDealerCode) {
            // Forwards with a null user state.
            this.GetJobStatusAsync(strJobName, strDealerCode, null);
        }
        
        /// <remarks/>
        public void GetJobStatusAsync(string strJobName, string strDealerCode, object userState) {
            // One-time creation of the completion delegate for GetJobStatus.
            if ((this.GetJobStatusOperationCompleted == null)) {
                this.GetJobStatusOperationCompleted = new System.Threading.SendOrPostCallback(this.OnGetJobStatusOperationCompleted);
            }
            // Same two-element array as the blocking form.
            this.InvokeAsync("GetJobStatus", new object[] {
                        strJobName,
                        strDealerCode}, this.GetJobStatusOperationCompleted, userState);
        }
        
        /// <summary>
        /// Callback for GetJobStatus completions.
        /// </summary>
        private void OnGetJobStatusOperationCompleted(object arg) {
            if ((this.GetJobStatusCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Raises GetJobStatusCompleted. As in the blocking form, the status stays an
                // untyped object inside Results.
                this.GetJobStatusCompleted(this, new GetJobStatusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaveJob", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SaveJob(System.Data.DataSet dsJob, string strCampaignIdList, bool blnEnable, bool bRunNow, string strDealerCode) {
            // Five values in signature order: the job DataSet, the list string, the two flags
            // blnEnable and bRunNow, and strDealerCode. The DataSet is serialized into the
            // request, so changes the service makes to it do not appear in the caller's dsJob.
            object[] results = this.Invoke("SaveJob", new object[] {
                        dsJob,
                        strCampaignIdList,
                        blnEnable,
                        bRunNow,
                        strDealerCode});
            // The service's DataSet comes back at element zero. It is a separate object from the
            // dsJob that was sent.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void SaveJobAsync(System.Data.DataSet dsJob, string strCampaignIdList, bool blnEnable, bool bRunNow, string strDealerCode) {
            // Forwards with a null user state.
            this.SaveJobAsync(dsJob, strCampaignIdList, blnEnable, bRunNow, strDealerCode, null);
        }
        
        /// <remarks/>
        public void SaveJobAsync(System.Data.DataSet dsJob, string strCampaignIdList, bool blnEnable, bool bRunNow, string strDealerCode, object userState) {
            // One-time creation of the completion delegate for SaveJob.
            if ((this.SaveJobOperationCompleted == null)) {
                this.SaveJobOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaveJobOperationCompleted);
            }
            // The flags must keep their places in the array; swapping blnEnable and bRunNow would
            // compile and send each value under the other's name.
            this.InvokeAsync("SaveJob", new object[] {
                        dsJob,
                        strCampaignIdList,
                        blnEnable,
                        bRunNow,
                        strDealerCode}, this.SaveJobOperationCompleted, userState);
        }
        
        /// <summary>
        /// Callback for SaveJob completions.
        /// </summary>
        private void OnSaveJobOperationCompleted(object arg) {
            if ((this.SaveJobCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Raises SaveJobCompleted.
                this.SaveJobCompleted(this, new SaveJobCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CampaignJobScheduleList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet CampaignJobScheduleList(string strDealerCode) {
            // Single-argument call returning a DataSet.
            object[] results = this.Invoke("CampaignJobScheduleList", new object[] {
                        strDealerCode});
            // Returns element zero as a DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void CampaignJobScheduleListAsync(string strDealerCode) {
            // Forwards with a null user state.
            this.CampaignJobScheduleListAsync(strDealerCode, null);
        }
        
        /// <remarks/>
        public void CampaignJobScheduleListAsync(string strDealerCode, object userState) {
            // One-time creation of the completion delegate for CampaignJobScheduleList.
            if ((this.CampaignJobScheduleListOperationCompleted == null)) {
                this.CampaignJobScheduleListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCampaignJobScheduleListOperationCompleted);
            }
            // Starts the single-argument call without blocking.
            this.InvokeAsync("CampaignJobScheduleList", new object[] {
                        strDealerCode}, this.CampaignJobScheduleListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Callback for CampaignJobScheduleList completions.
        /// </summary>
        private void OnCampaignJobScheduleListOperationCompleted(object arg) {
            if ((this.CampaignJobScheduleListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Raises CampaignJobScheduleListCompleted.
                this.CampaignJobScheduleListCompleted(this, new CampaignJobScheduleListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaveCampaignJobSchedule", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SaveCampaignJobSchedule(System.Data.DataSet dsSource, string strDealerCode) {
            // dsSource is serialized into the request together with strDealerCode. The service's
            // answer comes back as a new DataSet, not as changes to dsSource.
            object[] results = this.Invoke("SaveCampaignJobSchedule", new object[] {
                        dsSource,
                        strDealerCode});
            // Returns element zero as a DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void SaveCampaignJobScheduleAsync(System.Data.DataSet dsSource, string strDealerCode) {
            // Forwards with a null user state.
            this.SaveCampaignJobScheduleAsync(dsSource, strDealerCode, null);
        }
        
        /// <remarks/>
        public void SaveCampaignJobScheduleAsync(System.Data.DataSet dsSource, string strDealerCode, object userState) {
            // One-time creation of the completion delegate for SaveCampaignJobSchedule.
            if ((this.SaveCampaignJobScheduleOperationCompleted == null)) {
                this.SaveCampaignJobScheduleOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaveCampaignJobScheduleOperationCompleted);
            }
            // Same two-element array as the blocking form.
            this.InvokeAsync("SaveCampaignJobSchedule", new object[] {
                        dsSource,
                        strDealerCode}, this.SaveCampaignJobScheduleOperationCompleted, userState);
        }
        
        /// <summary>
        /// Callback for SaveCampaignJobSchedule completions.
        /// </summary>
        private void OnSaveCampaignJobScheduleOperationCompleted(object arg) {
            if ((this.SaveCampaignJobScheduleCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Raises SaveCampaignJobScheduleCompleted.
                this.SaveCampaignJobScheduleCompleted(this, new SaveCampaignJobScheduleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/StartJobSchedule", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public int StartJobSchedule(string strJobName, string strDealerCode) {
            // Sends the job name and strDealerCode and blocks until the integer reply arrives.
            object[] results = this.Invoke("StartJobSchedule", new object[] {
                        strJobName,
                        strDealerCode});
            // Unboxes element zero to int. A missing value throws NullReferenceException and a
            // value of another type throws InvalidCastException, before the caller ever sees a
            // number.
            return ((int)(results[0]));
        }
        
        /// <remarks/>
        public void StartJobScheduleAsync(string strJobName, string strDealerCode) {
            // Forwards with a null user state.
            this.StartJobScheduleAsync(strJobName, strDealerCode, null);
        }
        
        /// <remarks/>
        public void StartJobScheduleAsync(string strJobName, string strDealerCode, object userState) {
            // One-time creation of the completion delegate for StartJobSchedule.
            if ((this.StartJobScheduleOperationCompleted == null)) {
                this.StartJobScheduleOperationCompleted = new System.Threading.SendOrPostCallback(this.OnStartJobScheduleOperationCompleted);
            }
            // Same two-element array as the blocking form.
            this.InvokeAsync("StartJobSchedule", new object[] {
                        strJobName,
                        strDealerCode}, this.StartJobScheduleOperationCompleted, userState);
        }
        
        /// <summary>
        /// Callback for StartJobSchedule completions.
        /// </summary>
        private void OnStartJobScheduleOperationCompleted(object arg) {
            if ((this.StartJobScheduleCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Raises StartJobScheduleCompleted. The int reply stays boxed in Results for the
                // event args to unpack.
                this.StartJobScheduleCompleted(this, new StartJobScheduleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
    }
}
