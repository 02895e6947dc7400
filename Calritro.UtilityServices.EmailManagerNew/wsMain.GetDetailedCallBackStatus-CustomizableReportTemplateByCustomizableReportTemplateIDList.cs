/*
 * Turns remote SOAP operations into local method calls, each offered as a blocking method, a short
 * async overload, a full async overload and a private completion handler. The blocking form packs
 * its arguments into an object array in parameter order and passes it to the base protocol's
 * Invoke. It then casts element zero of the reply back to the declared return type. The async form
 * creates one SendOrPostCallback per operation on first use, caches it in a field and starts
 * InvokeAsync with it. When the call finishes, the handler raises that operation's Completed
 * event, but only if something has subscribed. Every operation also takes a dealer code string,
 * which is passed through unchanged.
 */
namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    using System.Diagnostics;
    using System.Web.Services;
    using System.ComponentModel;
    using System.Web.Services.Protocols;
    using System;
    using System.Xml.Serialization;
    using System.Data;
    
    
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        
        /// <summary>
        /// Starts CallBackStatusSummary without blocking the caller, and the outcome arrives
        /// through CallBackStatusSummaryCompleted. userState comes back unchanged as the event
        /// args' UserState, so a handler can tell overlapping calls apart. For example, two calls
        /// tagged "north" and "south" each report their own tag when they finish.
        /// </summary>
        public void CallBackStatusSummaryAsync(System.DateTime pFromDate, System.DateTime pToDate, int pSiteID, string pCampaignName, int pProspectStatusID, int pCampaignGroupID, string strDealerCode, object userState) {
            // The delegate is built only when the field is still null and then cached. Later calls
            // reuse the same callback instead of allocating a new one per request.
            if ((this.CallBackStatusSummaryOperationCompleted == null)) {
                this.CallBackStatusSummaryOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCallBackStatusSummaryOperationCompleted);
            }
            // InvokeAsync captures the caller's synchronization context and posts the completion
            // callback back to it. When the call starts on a UI thread, the Completed event is
            // therefore raised on that thread. The seven values must stay in the same order as the
            // parameters, because the base class matches them to SOAP parameters by position.
            this.InvokeAsync("CallBackStatusSummary", new object[] {
                        pFromDate,
                        pToDate,
                        pSiteID,
                        pCampaignName,
                        pProspectStatusID,
                        pCampaignGroupID,
                        strDealerCode}, this.CallBackStatusSummaryOperationCompleted, userState);
        }
        
        /// <summary>
        /// Receives the base class's completion data boxed as object. It copies the results, error,
        /// cancel flag and user state into the operation's own event args type, so subscribers get
        /// typed access.
        /// </summary>
        private void OnCallBackStatusSummaryOperationCompleted(object arg) {
            // With no subscriber the outcome is dropped, including any fault carried in Error, and
            // nothing is thrown or logged here.
            if ((this.CallBackStatusSummaryCompleted != null)) {
                // InvokeAsync hands its completion callback an InvokeCompletedEventArgs, so this
                // cast matches what arrives.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.CallBackStatusSummaryCompleted(this, new CallBackStatusSummaryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Uses a document/literal wrapped binding, and the first string becomes the SOAPAction
        /// header. The request body is a single element named after the operation, with each
        /// parameter written as a child element in parameter order.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GetDetailedCallBackStatus", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet GetDetailedCallBackStatus(System.DateTime pFromDate, System.DateTime pToDate, int pSiteID, string pCampaignName, int pProspectStatusID, int pCampaignGroupID, string strDealerCode) {
            // Invoke blocks the calling thread until the reply arrives, and a SOAP fault or a
            // transport failure surfaces as an exception. The two DateTime values are written as
            // xs:dateTime, so their Kind decides what is sent: a Utc value ends in Z, while an
            // Unspecified value carries no offset.
            object[] results = this.Invoke("GetDetailedCallBackStatus", new object[] {
                        pFromDate,
                        pToDate,
                        pSiteID,
                        pCampaignName,
                        pProspectStatusID,
                        pCampaignGroupID,
                        strDealerCode});
            // Element zero of the returned array is the operation's return value. Here it is a
            // DataSet rebuilt from the schema and rows in the XML reply.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Forwards to the full overload with a null userState. Results from this overload cannot
        /// be told apart by UserState when several calls are in flight.
        /// </summary>
        public void GetDetailedCallBackStatusAsync(System.DateTime pFromDate, System.DateTime pToDate, int pSiteID, string pCampaignName, int pProspectStatusID, int pCampaignGroupID, string strDealerCode) {
            this.GetDetailedCallBackStatusAsync(pFromDate, pToDate, pSiteID, pCampaignName, pProspectStatusID, pCampaignGroupID, strDealerCode, null);
        }
        
        /// <summary>
        /// Sends the same seven arguments in the same order as the blocking
        /// GetDetailedCallBackStatus. The DataSet then arrives through
        /// GetDetailedCallBackStatusCompleted instead of as a return value.
        /// </summary>
        public void GetDetailedCallBackStatusAsync(System.DateTime pFromDate, System.DateTime pToDate, int pSiteID, string pCampaignName, int pProspectStatusID, int pCampaignGroupID, string strDealerCode, object userState) {
            // This callback field is shared by every async call of this operation. Once set,
            // nothing in this class clears it.
            if ((this.GetDetailedCallBackStatusOperationCompleted == null)) {
                this.GetDetailedCallBackStatusOperationCompleted = new System.Threading.SendOrPostCallback(this.OnGetDetailedCallBackStatusOperationCompleted);
            }
            // The operation name must equal the one the blocking method passes to Invoke. The base
            // class uses this name to find that method's SOAP metadata, including its action and
            // namespaces.
            this.InvokeAsync("GetDetailedCallBackStatus", new object[] {
                        pFromDate,
                        pToDate,
                        pSiteID,
                        pCampaignName,
                        pProspectStatusID,
                        pCampaignGroupID,
                        strDealerCode}, this.GetDetailedCallBackStatusOperationCompleted, userState);
        }
        
        /// <summary>
        /// Forwards completion to subscribers of GetDetailedCallBackStatusCompleted, and runs on
        /// the context captured when the call started.
        /// </summary>
        private void OnGetDetailedCallBackStatusOperationCompleted(object arg) {
            // The subscriber check comes before the args object is built, so nothing is allocated
            // when nobody listens.
            if ((this.GetDetailedCallBackStatusCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.GetDetailedCallBackStatusCompleted(this, new GetDetailedCallBackStatusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// The return attribute declares the reply element as base64Binary. The serializer
        /// therefore decodes that element's base64 text into the byte array returned below.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/InventoryByteListByProducts", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute(DataType="base64Binary")]
        public byte[] InventoryByteListByProducts(int SiteID, string strProductIDs, string DealerCode) {
            // strProductIDs travels as one string, so any set of product IDs must already be
            // combined into it by the caller. The proxy neither splits nor checks it.
            object[] results = this.Invoke("InventoryByteListByProducts", new object[] {
                        SiteID,
                        strProductIDs,
                        DealerCode});
            // The decoded bytes are handed back as they are; this method gives them no further
            // meaning.
            return ((byte[])(results[0]));
        }
        
        /// <summary>
        /// Passes a null userState to the four-argument overload.
        /// </summary>
        public void InventoryByteListByProductsAsync(int SiteID, string strProductIDs, string DealerCode) {
            this.InventoryByteListByProductsAsync(SiteID, strProductIDs, DealerCode, null);
        }
        
        /// <summary>
        /// The byte-array result of this call is delivered through
        /// InventoryByteListByProductsCompleted, with userState echoed back.
        /// </summary>
        public void InventoryByteListByProductsAsync(int SiteID, string strProductIDs, string DealerCode, object userState) {
            if ((this.InventoryByteListByProductsOperationCompleted == null)) {
                this.InventoryByteListByProductsOperationCompleted = new System.Threading.SendOrPostCallback(this.OnInventoryByteListByProductsOperationCompleted);
            }
            this.InvokeAsync("InventoryByteListByProducts", new object[] {
                        SiteID,
                        strProductIDs,
                        DealerCode}, this.InventoryByteListByProductsOperationCompleted, userState);
        }
        
        /// <summary>
        /// Wraps the shared completion data in InventoryByteListByProductsCompletedEventArgs and
        /// raises the event only when it has subscribers.
        /// </summary>
        private void OnInventoryByteListByProductsOperationCompleted(object arg) {
            if ((this.InventoryByteListByProductsCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.InventoryByteListByProductsCompleted(this, new InventoryByteListByProductsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Takes the same three inputs as InventoryByteListByProducts, but declares a DataSet reply
        /// instead of raw bytes.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/InventoryListByProducts", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet InventoryListByProducts(int SiteID, string strProductIDs, string strDealerCode) {
            object[] results = this.Invoke("InventoryListByProducts", new object[] {
                        SiteID,
                        strProductIDs,
                        strDealerCode});
            // Element zero is cast to DataSet, matching the declared return type of this
            // operation.
            return ((System.Data.DataSet)(results[0]));
        }
        
        public void InventoryListByProductsAsync(int SiteID, string strProductIDs, string strDealerCode) {
            this.InventoryListByProductsAsync(SiteID, strProductIDs, strDealerCode, null);
        }
        
        /// <summary>
        /// Both InventoryListByProductsAsync overloads end up here, so the callback field is
        /// created by whichever of them is called first.
        /// </summary>
        public void InventoryListByProductsAsync(int SiteID, string strProductIDs, string strDealerCode, object userState) {
            if ((this.InventoryListByProductsOperationCompleted == null)) {
                this.InventoryListByProductsOperationCompleted = new System.Threading.SendOrPostCallback(this.OnInventoryListByProductsOperationCompleted);
            }
            this.InvokeAsync("InventoryListByProducts", new object[] {
                        SiteID,
                        strProductIDs,
                        strDealerCode}, this.InventoryListByProductsOperationCompleted, userState);
        }
        
        private void OnInventoryListByProductsOperationCompleted(object arg) {
            if ((this.InventoryListByProductsCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.InventoryListByProductsCompleted(this, new InventoryListByProductsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// The operation name must be identical in the action string, the Invoke call, the
        /// InvokeAsync call and the related member names. Changing it in only one place breaks the
        /// match with the remote operation or the metadata lookup.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DeapatchCollectionPendingEmailDataList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet DeapatchCollectionPendingEmailDataList(int iDespatchID, int iSaleOrderID, string strDealerCode) {
            // Both IDs are ints, so the compiler cannot catch a swap. Exchanging iDespatchID and
            // iSaleOrderID here would send each value under the other's element name.
            object[] results = this.Invoke("DeapatchCollectionPendingEmailDataList", new object[] {
                        iDespatchID,
                        iSaleOrderID,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        public void DeapatchCollectionPendingEmailDataListAsync(int iDespatchID, int iSaleOrderID, string strDealerCode) {
            this.DeapatchCollectionPendingEmailDataListAsync(iDespatchID, iSaleOrderID, strDealerCode, null);
        }
        
        /// <summary>
        /// The request stays outstanding until its Completed event fires. CancelAsync on the proxy,
        /// given the same userState, can end it early, and the event then reports Cancelled.
        /// </summary>
        public void DeapatchCollectionPendingEmailDataListAsync(int iDespatchID, int iSaleOrderID, string strDealerCode, object userState) {
            if ((this.DeapatchCollectionPendingEmailDataListOperationCompleted == null)) {
                this.DeapatchCollectionPendingEmailDataListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnDeapatchCollectionPendingEmailDataListOperationCompleted);
            }
            this.InvokeAsync("DeapatchCollectionPendingEmailDataList", new object[] {
                        iDespatchID,
                        iSaleOrderID,
                        strDealerCode}, this.DeapatchCollectionPendingEmailDataListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Cancelled is copied through from the base class, so handlers can check it before reading
        /// any result.
        /// </summary>
        private void OnDeapatchCollectionPendingEmailDataListOperationCompleted(object arg) {
            if ((this.DeapatchCollectionPendingEmailDataListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.DeapatchCollectionPendingEmailDataListCompleted(this, new DeapatchCollectionPendingEmailDataListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Sends a whole DataSet to the service, and the serializer writes both its schema and its
        /// data. The caller's table and column names therefore decide what the service receives.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/NetworkIntegrationCreditCheckSave", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public int NetworkIntegrationCreditCheckSave(System.Data.DataSet ds, string strDealerCode) {
            // The DataSet goes first and the dealer code second, matching the order of the
            // method's parameters.
            object[] results = this.Invoke("NetworkIntegrationCreditCheckSave", new object[] {
                        ds,
                        strDealerCode});
            // Element zero holds a boxed int, which this cast unboxes. No check is made here on
            // what the number means.
            return ((int)(results[0]));
        }
        
        public void NetworkIntegrationCreditCheckSaveAsync(System.Data.DataSet ds, string strDealerCode) {
            this.NetworkIntegrationCreditCheckSaveAsync(ds, strDealerCode, null);
        }
        
        /// <summary>
        /// Async form of the save; the int it returns reaches subscribers through
        /// NetworkIntegrationCreditCheckSaveCompleted.
        /// </summary>
        public void NetworkIntegrationCreditCheckSaveAsync(System.Data.DataSet ds, string strDealerCode, object userState) {
            if ((this.NetworkIntegrationCreditCheckSaveOperationCompleted == null)) {
                this.NetworkIntegrationCreditCheckSaveOperationCompleted = new System.Threading.SendOrPostCallback(this.OnNetworkIntegrationCreditCheckSaveOperationCompleted);
            }
            this.InvokeAsync("NetworkIntegrationCreditCheckSave", new object[] {
                        ds,
                        strDealerCode}, this.NetworkIntegrationCreditCheckSaveOperationCompleted, userState);
        }
        
        /// <summary>
        /// Routes the save outcome to NetworkIntegrationCreditCheckSaveCompleted. A fault from the
        /// service arrives in the event's Error rather than being thrown at this point.
        /// </summary>
        private void OnNetworkIntegrationCreditCheckSaveOperationCompleted(object arg) {
            if ((this.NetworkIntegrationCreditCheckSaveCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.NetworkIntegrationCreditCheckSaveCompleted(this, new NetworkIntegrationCreditCheckSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Four-argument lookup that returns a DataSet. Its overload below adds ConnectionType and
        /// maps to a differently named SOAP operation.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/NetworkIntegrationCreditCheckList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet NetworkIntegrationCreditCheckList(int CustomerID, int NetworkID, string PhoneNumber, string strDealerCode) {
            // Values are sent as CustomerID, NetworkID, PhoneNumber and strDealerCode, in that
            // order. PhoneNumber is sent as plain text with no formatting applied.
            object[] results = this.Invoke("NetworkIntegrationCreditCheckList", new object[] {
                        CustomerID,
                        NetworkID,
                        PhoneNumber,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Passes a null userState to the five-argument overload.
        /// </summary>
        public void NetworkIntegrationCreditCheckListAsync(int CustomerID, int NetworkID, string PhoneNumber, string strDealerCode) {
            this.NetworkIntegrationCreditCheckListAsync(CustomerID, NetworkID, PhoneNumber, strDealerCode, null);
        }
        
        public void NetworkIntegrationCreditCheckListAsync(int CustomerID, int NetworkID, string PhoneNumber, string strDealerCode, object userState) {
            if ((this.NetworkIntegrationCreditCheckListOperationCompleted == null)) {
                this.NetworkIntegrationCreditCheckListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnNetworkIntegrationCreditCheckListOperationCompleted);
            }
            this.InvokeAsync("NetworkIntegrationCreditCheckList", new object[] {
                        CustomerID,
                        NetworkID,
                        PhoneNumber,
                        strDealerCode}, this.NetworkIntegrationCreditCheckListOperationCompleted, userState);
        }
        
        private void OnNetworkIntegrationCreditCheckListOperationCompleted(object arg) {
            if ((this.NetworkIntegrationCreditCheckListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.NetworkIntegrationCreditCheckListCompleted(this, new NetworkIntegrationCreditCheckListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Two C# methods share the name NetworkIntegrationCreditCheckList, so MessageName gives
        /// this overload the distinct name NetworkIntegrationCreditCheckList1. RequestElementName
        /// and ResponseElementName put the FilterByConnectionType element names on the wire. The
        /// return attribute names the result element to match, which is where the deserializer
        /// looks for the DataSet.
        /// </summary>
        [System.Web.Services.WebMethodAttribute(MessageName="NetworkIntegrationCreditCheckList1")]
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/NetworkIntegrationCreditCheckListFilterByCon" +
            "nectionType", RequestElementName="NetworkIntegrationCreditCheckListFilterByConnectionType", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseElementName="NetworkIntegrationCreditCheckListFilterByConnectionTypeResponse", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute("NetworkIntegrationCreditCheckListFilterByConnectionTypeResult")]
        public System.Data.DataSet NetworkIntegrationCreditCheckList(int CustomerID, int NetworkID, string PhoneNumber, string strDealerCode, int ConnectionType) {
            // Invoke must be given the message name with the 1 suffix, not the C# method name.
            // That name is how the base class tells this overload from the four-argument one, and
            // the plain name would select the other method's metadata.
            object[] results = this.Invoke("NetworkIntegrationCreditCheckList1", new object[] {
                        CustomerID,
                        NetworkID,
                        PhoneNumber,
                        strDealerCode,
                        ConnectionType});
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// The async members carry the 1 suffix because the four- and five-parameter versions need
        /// separate names, events and callback fields.
        /// </summary>
        public void NetworkIntegrationCreditCheckList1Async(int CustomerID, int NetworkID, string PhoneNumber, string strDealerCode, int ConnectionType) {
            this.NetworkIntegrationCreditCheckList1Async(CustomerID, NetworkID, PhoneNumber, strDealerCode, ConnectionType, null);
        }
        
        /// <summary>
        /// Uses its own callback field and event, separate from the four-argument form. Handlers on
        /// NetworkIntegrationCreditCheckListCompleted therefore never receive results filtered by
        /// ConnectionType.
        /// </summary>
        public void NetworkIntegrationCreditCheckList1Async(int CustomerID, int NetworkID, string PhoneNumber, string strDealerCode, int ConnectionType, object userState) {
            if ((this.NetworkIntegrationCreditCheckList1OperationCompleted == null)) {
                this.NetworkIntegrationCreditCheckList1OperationCompleted = new System.Threading.SendOrPostCallback(this.OnNetworkIntegrationCreditCheckList1OperationCompleted);
            }
            // Passes the same suffixed message name as the blocking overload, so the async call
            // finds the same metadata and element names.
            this.InvokeAsync("NetworkIntegrationCreditCheckList1", new object[] {
                        CustomerID,
                        NetworkID,
                        PhoneNumber,
                        strDealerCode,
                        ConnectionType}, this.NetworkIntegrationCreditCheckList1OperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises only NetworkIntegrationCreditCheckList1Completed, with the typed args built from
        /// the base completion data.
        /// </summary>
        private void OnNetworkIntegrationCreditCheckList1OperationCompleted(object arg) {
            if ((this.NetworkIntegrationCreditCheckList1Completed != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.NetworkIntegrationCreditCheckList1Completed(this, new NetworkIntegrationCreditCheckList1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Code and strDealerCode are both strings, so their position in the array is the only
        /// thing that tells them apart on the wire.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductClassSelectByCode", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ProductClassSelectByCode(string Code, string strDealerCode) {
            object[] results = this.Invoke("ProductClassSelectByCode", new object[] {
                        Code,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Passes a null userState to the three-argument overload.
        /// </summary>
        public void ProductClassSelectByCodeAsync(string Code, string strDealerCode) {
            this.ProductClassSelectByCodeAsync(Code, strDealerCode, null);
        }
        
        public void ProductClassSelectByCodeAsync(string Code, string strDealerCode, object userState) {
            if ((this.ProductClassSelectByCodeOperationCompleted == null)) {
                this.ProductClassSelectByCodeOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProductClassSelectByCodeOperationCompleted);
            }
            this.InvokeAsync("ProductClassSelectByCode", new object[] {
                        Code,
                        strDealerCode}, this.ProductClassSelectByCodeOperationCompleted, userState);
        }
        
        private void OnProductClassSelectByCodeOperationCompleted(object arg) {
            if ((this.ProductClassSelectByCodeCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ProductClassSelectByCodeCompleted(this, new ProductClassSelectByCodeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Has the same shape as ProductClassSelectByCode but calls the category operation and
        /// reports through its own event.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductCategorySelectByCode", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ProductCategorySelectByCode(string Code, string strDealerCode) {
            object[] results = this.Invoke("ProductCategorySelectByCode", new object[] {
                        Code,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        public void ProductCategorySelectByCodeAsync(string Code, string strDealerCode) {
            this.ProductCategorySelectByCodeAsync(Code, strDealerCode, null);
        }
        
        /// <summary>
        /// Uses a field and event separate from the class lookup, so class and category requests
        /// can be in flight at once without their results being mixed.
        /// </summary>
        public void ProductCategorySelectByCodeAsync(string Code, string strDealerCode, object userState) {
            if ((this.ProductCategorySelectByCodeOperationCompleted == null)) {
                this.ProductCategorySelectByCodeOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProductCategorySelectByCodeOperationCompleted);
            }
            this.InvokeAsync("ProductCategorySelectByCode", new object[] {
                        Code,
                        strDealerCode}, this.ProductCategorySelectByCodeOperationCompleted, userState);
        }
        
        private void OnProductCategorySelectByCodeOperationCompleted(object arg) {
            if ((this.ProductCategorySelectByCodeCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ProductCategorySelectByCodeCompleted(this, new ProductCategorySelectByCodeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Three of the filters are nullable and marked IsNullable. A null value is still sent as
        /// an element, flagged as nil, instead of being left out of the request.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CustomizableReportList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet CustomizableReportList(string sTemplateName, [System.Xml.Serialization.XmlElementAttribute(IsNullable=true)] System.Nullable<int> CustomizableReportTypeID, [System.Xml.Serialization.XmlElementAttribute(IsNullable=true)] System.Nullable<int> CustomizableReportDocTypeID, [System.Xml.Serialization.XmlElementAttribute(IsNullable=true)] System.Nullable<bool> bDefault, string strDealerCode) {
            // For example, passing null for CustomizableReportTypeID and true for bDefault sends a
            // nil type element and a true default element. The template name, doc type and dealer
            // code are sent as given.
            object[] results = this.Invoke("CustomizableReportList", new object[] {
                        sTemplateName,
                        CustomizableReportTypeID,
                        CustomizableReportDocTypeID,
                        bDefault,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// These async parameters carry no serialization attributes. The nil handling comes from
        /// the blocking method's metadata, which InvokeAsync finds under the same operation name.
        /// </summary>
        public void CustomizableReportListAsync(string sTemplateName, System.Nullable<int> CustomizableReportTypeID, System.Nullable<int> CustomizableReportDocTypeID, System.Nullable<bool> bDefault, string strDealerCode) {
            this.CustomizableReportListAsync(sTemplateName, CustomizableReportTypeID, CustomizableReportDocTypeID, bDefault, strDealerCode, null);
        }
        
        /// <summary>
        /// Full async form; the five values keep the blocking method's order so they line up with
        /// its parameter metadata.
        /// </summary>
        public void CustomizableReportListAsync(string sTemplateName, System.Nullable<int> CustomizableReportTypeID, System.Nullable<int> CustomizableReportDocTypeID, System.Nullable<bool> bDefault, string strDealerCode, object userState) {
            if ((this.CustomizableReportListOperationCompleted == null)) {
                this.CustomizableReportListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCustomizableReportListOperationCompleted);
            }
            this.InvokeAsync("CustomizableReportList", new object[] {
                        sTemplateName,
                        CustomizableReportTypeID,
                        CustomizableReportDocTypeID,
                        bDefault,
                        strDealerCode}, this.CustomizableReportListOperationCompleted, userState);
        }
        
        private void OnCustomizableReportListOperationCompleted(object arg) {
            if ((this.CustomizableReportListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.CustomizableReportListCompleted(this, new CustomizableReportListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// SiteID and ChannelID are both ints, so swapping them still compiles but sends each value
        /// under the other's element.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CustomizableReportSetupList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet CustomizableReportSetupList(int SiteID, int ChannelID, string strDealerCode) {
            object[] results = this.Invoke("CustomizableReportSetupList", new object[] {
                        SiteID,
                        ChannelID,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Passes a null userState to the four-argument overload.
        /// </summary>
        public void CustomizableReportSetupListAsync(int SiteID, int ChannelID, string strDealerCode) {
            this.CustomizableReportSetupListAsync(SiteID, ChannelID, strDealerCode, null);
        }
        
        public void CustomizableReportSetupListAsync(int SiteID, int ChannelID, string strDealerCode, object userState) {
            if ((this.CustomizableReportSetupListOperationCompleted == null)) {
                this.CustomizableReportSetupListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCustomizableReportSetupListOperationCompleted);
            }
            this.InvokeAsync("CustomizableReportSetupList", new object[] {
                        SiteID,
                        ChannelID,
                        strDealerCode}, this.CustomizableReportSetupListOperationCompleted, userState);
        }
        
        private void OnCustomizableReportSetupListOperationCompleted(object arg) {
            if ((this.CustomizableReportSetupListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.CustomizableReportSetupListCompleted(this, new CustomizableReportSetupListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Returns templates for a single report type ID as a DataSet, using the same two-argument
        /// pattern as the field lookup further down.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CustomizableReportTemplateByCustomizableRe" +
            "portTypeList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet CustomizableReportTemplateByCustomizableReportTypeList(int intCustomizableReportTypeID, string strDealerCode) {
            // The type ID is sent as an int element whatever its value; zero or a negative number
            // reaches the service without any check here.
            object[] results = this.Invoke("CustomizableReportTemplateByCustomizableReportTypeList", new object[] {
                        intCustomizableReportTypeID,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        public void CustomizableReportTemplateByCustomizableReportTypeListAsync(int intCustomizableReportTypeID, string strDealerCode) {
            this.CustomizableReportTemplateByCustomizableReportTypeListAsync(intCustomizableReportTypeID, strDealerCode, null);
        }
        
        public void CustomizableReportTemplateByCustomizableReportTypeListAsync(int intCustomizableReportTypeID, string strDealerCode, object userState) {
            if ((this.CustomizableReportTemplateByCustomizableReportTypeListOperationCompleted == null)) {
                this.CustomizableReportTemplateByCustomizableReportTypeListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCustomizableReportTemplateByCustomizableReportTypeListOperationCompleted);
            }
            this.InvokeAsync("CustomizableReportTemplateByCustomizableReportTypeList", new object[] {
                        intCustomizableReportTypeID,
                        strDealerCode}, this.CustomizableReportTemplateByCustomizableReportTypeListOperationCompleted, userState);
        }
        
        private void OnCustomizableReportTemplateByCustomizableReportTypeListOperationCompleted(object arg) {
            if ((this.CustomizableReportTemplateByCustomizableReportTypeListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.CustomizableReportTemplateByCustomizableReportTypeListCompleted(this, new CustomizableReportTemplateByCustomizableReportTypeListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Saves a template DataSet and returns an int, in the same way as
        /// NetworkIntegrationCreditCheckSave.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CustomizableReportTemplateSave", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public int CustomizableReportTemplateSave(System.Data.DataSet ds, string strDealerCode) {
            object[] results = this.Invoke("CustomizableReportTemplateSave", new object[] {
                        ds,
                        strDealerCode});
            // This cast unboxes element zero as the int result of the save.
            return ((int)(results[0]));
        }
        
        public void CustomizableReportTemplateSaveAsync(System.Data.DataSet ds, string strDealerCode) {
            this.CustomizableReportTemplateSaveAsync(ds, strDealerCode, null);
        }
        
        /// <summary>
        /// The save's int result comes through CustomizableReportTemplateSaveCompleted, with
        /// userState echoed back.
        /// </summary>
        public void CustomizableReportTemplateSaveAsync(System.Data.DataSet ds, string strDealerCode, object userState) {
            if ((this.CustomizableReportTemplateSaveOperationCompleted == null)) {
                this.CustomizableReportTemplateSaveOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCustomizableReportTemplateSaveOperationCompleted);
            }
            this.InvokeAsync("CustomizableReportTemplateSave", new object[] {
                        ds,
                        strDealerCode}, this.CustomizableReportTemplateSaveOperationCompleted, userState);
        }
        
        private void OnCustomizableReportTemplateSaveOperationCompleted(object arg) {
            if ((this.CustomizableReportTemplateSaveCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.CustomizableReportTemplateSaveCompleted(this, new CustomizableReportTemplateSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Returns field rows for a report type. It takes the same two arguments as the template
        /// lookup by type, so the two can be driven from one type ID.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CustomizableReportFieldByCustomizableRepo" +
            "rtTypeList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet CustomizableReportFieldByCustomizableReportTypeList(int intCustomizableReportTypeID, string strDealerCode) {
            object[] results = this.Invoke("CustomizableReportFieldByCustomizableReportTypeList", new object[] {
                        intCustomizableReportTypeID,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        public void CustomizableReportFieldByCustomizableReportTypeListAsync(int intCustomizableReportTypeID, string strDealerCode) {
            this.CustomizableReportFieldByCustomizableReportTypeListAsync(intCustomizableReportTypeID, strDealerCode, null);
        }
        
        /// <summary>
        /// Creates the callback on first use and starts the field lookup without blocking.
        /// </summary>
        public void CustomizableReportFieldByCustomizableReportTypeListAsync(int intCustomizableReportTypeID, string strDealerCode, object userState) {
            if ((this.CustomizableReportFieldByCustomizableReportTypeListOperationCompleted == null)) {
                this.CustomizableReportFieldByCustomizableReportTypeListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCustomizableReportFieldByCustomizableReportTypeListOperationCompleted);
            }
            this.InvokeAsync("CustomizableReportFieldByCustomizableReportTypeList", new object[] {
                        intCustomizableReportTypeID,
                        strDealerCode}, this.CustomizableReportFieldByCustomizableReportTypeListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises CustomizableReportFieldByCustomizableReportTypeListCompleted only when it has a
        /// subscriber.
        /// </summary>
        private void OnCustomizableReportFieldByCustomizableReportTypeListOperationCompleted(object arg) {
            if ((this.CustomizableReportFieldByCustomizableReportTypeListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.CustomizableReportFieldByCustomizableReportTypeListCompleted(this, new CustomizableReportFieldByCustomizableReportTypeListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Keyed by a template ID rather than a type ID, but with the same two-argument shape and a
        /// DataSet result.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CustomizableReportTemplateByCustomizableRe" +
            "portTemplateIDList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet CustomizableReportTemplateByCustomizableReportTemplateIDList(int intCustomizableReportTemplateID, string strDealerCode) {
            // The template ID goes first and the dealer code second, in the order the parameters
            // are declared.
            object[] results = this.Invoke("CustomizableReportTemplateByCustomizableReportTemplateIDList", new object[] {
                        intCustomizableReportTemplateID,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Forwards to the three-argument overload with a null userState, so this call cannot be
        /// singled out by UserState.
        /// </summary>
        public void CustomizableReportTemplateByCustomizableReportTemplateIDListAsync(int intCustomizableReportTemplateID, string strDealerCode) {
            this.CustomizableReportTemplateByCustomizableReportTemplateIDListAsync(intCustomizableReportTemplateID, strDealerCode, null);
        }
    }
}
