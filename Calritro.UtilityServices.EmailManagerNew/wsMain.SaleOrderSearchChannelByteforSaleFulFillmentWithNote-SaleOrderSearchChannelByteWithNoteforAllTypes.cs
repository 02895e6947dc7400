/*
 * Wraps seven remote search operations of the wsMain SOAP service, each offered as a blocking call
 * and as an event-based asynchronous call. A blocking method packs its arguments into an object
 * array in signature order and passes it to the SoapHttpClientProtocol base class. The base class
 * serializes a document/literal wrapped request, posts it, and returns the response elements; the
 * first element is cast to the declared return type. The two asynchronous overloads of each
 * operation converge on one method, which lazily creates a per-operation SendOrPostCallback field
 * and starts InvokeAsync. When the call ends, the private On...OperationCompleted method
 * repackages the InvokeCompletedEventArgs and raises the matching public Completed event. Five
 * operations return base64-decoded bytes and two return a DataSet.
 */
namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    using System.Diagnostics;
    using System.Web.Services;
    using System.ComponentModel;
    using System.Web.Services.Protocols;
    using System;
    using System.Xml.Serialization;
    using System.Data;
    
    
    /// <remarks/>
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        
        /// <summary>
        /// Completion callback for the asynchronous
        /// SaleOrderSearchChannelByteforSaleFulFillmentWithNote call. It starts null, is created on
        /// the first asynchronous call, and is then reused by every later call on this instance.
        /// Each of the seven operations here has its own field of this kind, so every completion
        /// reaches the On...OperationCompleted method of its own operation and no other.
        /// </summary>
        private System.Threading.SendOrPostCallback SaleOrderSearchChannelByteforSaleFulFillmentWithNoteOperationCompleted;
        
        /// <summary>
        /// Callback for the WithNotes variant. It is kept apart from the WithNote field above
        /// because the two operations raise different Completed events that carry different
        /// event-argument types.
        /// </summary>
        private System.Threading.SendOrPostCallback SaleOrderSearchChannelByteforSaleFulFillmentWithNotesOperationCompleted;
        
        /// <summary>
        /// Callback for the returnable-only search with one note. Its handler wraps a results array
        /// whose value is a DataSet, not a byte array.
        /// </summary>
        private System.Threading.SendOrPostCallback SaleOrderSearchForChannelReturnableOnlyWithNoteOperationCompleted;
        
        /// <summary>
        /// Callback for the returnable-only WithNotes search. It is routed to its own handler like
        /// the others.
        /// </summary>
        private System.Threading.SendOrPostCallback SaleOrderSearchForChannelReturnableOnlyWithNotesOperationCompleted;
        
        /// <summary>
        /// Callback for the channel byte search with a note. It pairs with
        /// OnSaleOrderSearchChannelByteWithNoteOperationCompleted.
        /// </summary>
        private System.Threading.SendOrPostCallback SaleOrderSearchChannelByteWithNoteOperationCompleted;
        
        /// <summary>
        /// Callback for the channel byte WithNotes search. It pairs with
        /// OnSaleOrderSearchChannelByteWithNotesOperationCompleted.
        /// </summary>
        private System.Threading.SendOrPostCallback SaleOrderSearchChannelByteWithNotesOperationCompleted;
        
        /// <summary>
        /// Callback for the all-types channel byte search. Its handler raises the
        /// SaleOrderSearchChannelByteWithNoteforAllTypesCompleted event declared with the class's
        /// other events.
        /// </summary>
        private System.Threading.SendOrPostCallback SaleOrderSearchChannelByteWithNoteforAllTypesOperationCompleted;
        
        
        
        
        
        
        
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderSearchChannelByteforSaleFulFillm" +
            "entWithNote", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute(DataType="base64Binary")]
        public byte[] SaleOrderSearchChannelByteforSaleFulFillmentWithNote(string sSaleOrderRef, string sInvoiceRef, int iSiteID, int iOrderStatusID, System.DateTime dtStartDate, System.DateTime dtEndDate, string sProductCode, string sPostCode, string sCustomerName, int iEmployeeID, string Mobile, int ChannelID, string CustomerCode, string CustomerOrderReferenece, string strDealerCode, bool isSaleFulFillment, string Note, int LoginUser) {
            // Invoke looks up the SOAP metadata by the method-name string, so that string must
            // equal this method's name. The array must follow the parameter list exactly, because
            // element i is written under the name of parameter i. Swapping two values of the same
            // type, such as sProductCode and sPostCode, would compile and run but send each value
            // under the other's element name. Here there are 18 values, with strDealerCode placed
            // before isSaleFulFillment, Note and LoginUser.
            object[] results = this.Invoke("SaleOrderSearchChannelByteforSaleFulFillmentWithNote", new object[] {
                        sSaleOrderRef,
                        sInvoiceRef,
                        iSiteID,
                        iOrderStatusID,
                        dtStartDate,
                        dtEndDate,
                        sProductCode,
                        sPostCode,
                        sCustomerName,
                        iEmployeeID,
                        Mobile,
                        ChannelID,
                        CustomerCode,
                        CustomerOrderReferenece,
                        strDealerCode,
                        isSaleFulFillment,
                        Note,
                        LoginUser});
            // results holds one entry per response element, and the single return value sits at
            // index 0. The return is marked base64Binary, so the base class has already decoded
            // the XML text into a byte array. A SOAP fault never reaches this line, because Invoke
            // throws a SoapException instead.
            return ((byte[])(results[0]));
        }
        
        /// <remarks/>
        public void SaleOrderSearchChannelByteforSaleFulFillmentWithNoteAsync(string sSaleOrderRef, string sInvoiceRef, int iSiteID, int iOrderStatusID, System.DateTime dtStartDate, System.DateTime dtEndDate, string sProductCode, string sPostCode, string sCustomerName, int iEmployeeID, string Mobile, int ChannelID, string CustomerCode, string CustomerOrderReferenece, string strDealerCode, bool isSaleFulFillment, string Note, int LoginUser) {
            // Convenience overload that forwards every argument unchanged and passes null as
            // userState. With a null state, a completion handler cannot tell this call apart from
            // other concurrent calls of the same operation.
            this.SaleOrderSearchChannelByteforSaleFulFillmentWithNoteAsync(sSaleOrderRef, sInvoiceRef, iSiteID, iOrderStatusID, dtStartDate, dtEndDate, sProductCode, sPostCode, sCustomerName, iEmployeeID, Mobile, ChannelID, CustomerCode, CustomerOrderReferenece, strDealerCode, isSaleFulFillment, Note, LoginUser, null);
        }
        
        /// <remarks/>
        public void SaleOrderSearchChannelByteforSaleFulFillmentWithNoteAsync(string sSaleOrderRef, string sInvoiceRef, int iSiteID, int iOrderStatusID, System.DateTime dtStartDate, System.DateTime dtEndDate, string sProductCode, string sPostCode, string sCustomerName, int iEmployeeID, string Mobile, int ChannelID, string CustomerCode, string CustomerOrderReferenece, string strDealerCode, bool isSaleFulFillment, string Note, int LoginUser, object userState) {
            // The delegate is built only when the field is still null. After that, the cached
            // instance is reused, so repeated asynchronous calls do not allocate a new callback
            // each time.
            if ((this.SaleOrderSearchChannelByteforSaleFulFillmentWithNoteOperationCompleted == null)) {
                // The callback targets this instance's private handler, so the completion is
                // always raised from the same proxy object that started the call.
                this.SaleOrderSearchChannelByteforSaleFulFillmentWithNoteOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaleOrderSearchChannelByteforSaleFulFillmentWithNoteOperationCompleted);
            }
            // InvokeAsync returns at once while the request proceeds in the background. When the
            // response or an error arrives, the base class calls the cached callback with an
            // InvokeCompletedEventArgs. It posts that call through the synchronization context
            // that was current when this method ran, so under a UI context the handler runs on
            // that context's thread. userState travels with the request and comes back unchanged.
            this.InvokeAsync("SaleOrderSearchChannelByteforSaleFulFillmentWithNote", new object[] {
                        sSaleOrderRef,
                        sInvoiceRef,
                        iSiteID,
                        iOrderStatusID,
                        dtStartDate,
                        dtEndDate,
                        sProductCode,
                        sPostCode,
                        sCustomerName,
                        iEmployeeID,
                        Mobile,
                        ChannelID,
                        CustomerCode,
                        CustomerOrderReferenece,
                        strDealerCode,
                        isSaleFulFillment,
                        Note,
                        LoginUser}, this.SaleOrderSearchChannelByteforSaleFulFillmentWithNoteOperationCompleted, userState);
        }
        
        /// <summary>
        /// Runs once per asynchronous call, whether it succeeded, failed or was cancelled. If
        /// nothing is subscribed to the Completed event, the outcome, including any error, is
        /// dropped without a trace.
        /// </summary>
        private void OnSaleOrderSearchChannelByteforSaleFulFillmentWithNoteOperationCompleted(object arg) {
            if ((this.SaleOrderSearchChannelByteforSaleFulFillmentWithNoteCompleted != null)) {
                // The cast holds because the base class hands InvokeCompletedEventArgs to
                // callbacks registered through InvokeAsync.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Results, Error, Cancelled and UserState are copied into the operation's own
                // event-args type, which gives subscribers typed access to the value in Results. A
                // subscriber should check Error and Cancelled before reading that value.
                this.SaleOrderSearchChannelByteforSaleFulFillmentWithNoteCompleted(this, new SaleOrderSearchChannelByteforSaleFulFillmentWithNoteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderSearchChannelByteforSaleFulFillm" +
            "entWithNotes", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute(DataType="base64Binary")]
        public byte[] SaleOrderSearchChannelByteforSaleFulFillmentWithNotes(string sSaleOrderRef, string sInvoiceRef, int iSiteID, int iOrderStatusID, System.DateTime dtStartDate, System.DateTime dtEndDate, string sProductCode, string sPostCode, string sCustomerName, int iEmployeeID, string Mobile, int ChannelID, string CustomerCode, string CustomerOrderReferenece, string strDealerCode, bool isSaleFulFillment, string Note, int LoginUser, bool bShowAll, bool bSaleSearchCall, int SupplierRespondStatus, bool bStartWith) {
            // Same search as the WithNote operation plus four more values: bShowAll,
            // bSaleSearchCall, SupplierRespondStatus and bStartWith, for 22 in all. They go under
            // a separate SOAP action, so the server sees a different method, not an overload. The
            // first 18 keep the WithNote order, so the two lists stay aligned up to LoginUser.
            object[] results = this.Invoke("SaleOrderSearchChannelByteforSaleFulFillmentWithNotes", new object[] {
                        sSaleOrderRef,
                        sInvoiceRef,
                        iSiteID,
                        iOrderStatusID,
                        dtStartDate,
                        dtEndDate,
                        sProductCode,
                        sPostCode,
                        sCustomerName,
                        iEmployeeID,
                        Mobile,
                        ChannelID,
                        CustomerCode,
                        CustomerOrderReferenece,
                        strDealerCode,
                        isSaleFulFillment,
                        Note,
                        LoginUser,
                        bShowAll,
                        bSaleSearchCall,
                        SupplierRespondStatus,
                        bStartWith});
            // The base64 response element arrives here already decoded, and index 0 holds it
            // because the wrapped response has one return element.
            return ((byte[])(results[0]));
        }
        
        /// <remarks/>
        public void SaleOrderSearchChannelByteforSaleFulFillmentWithNotesAsync(string sSaleOrderRef, string sInvoiceRef, int iSiteID, int iOrderStatusID, System.DateTime dtStartDate, System.DateTime dtEndDate, string sProductCode, string sPostCode, string sCustomerName, int iEmployeeID, string Mobile, int ChannelID, string CustomerCode, string CustomerOrderReferenece, string strDealerCode, bool isSaleFulFillment, string Note, int LoginUser, bool bShowAll, bool bSaleSearchCall, int SupplierRespondStatus, bool bStartWith) {
            // Passes null as userState. Callers who need to match completions to requests should
            // use the overload below with a distinct state object.
            this.SaleOrderSearchChannelByteforSaleFulFillmentWithNotesAsync(sSaleOrderRef, sInvoiceRef, iSiteID, iOrderStatusID, dtStartDate, dtEndDate, sProductCode, sPostCode, sCustomerName, iEmployeeID, Mobile, ChannelID, CustomerCode, CustomerOrderReferenece, strDealerCode, isSaleFulFillment, Note, LoginUser, bShowAll, bSaleSearchCall, SupplierRespondStatus, bStartWith, null);
        }
        
        /// <remarks/>
        public void SaleOrderSearchChannelByteforSaleFulFillmentWithNotesAsync(string sSaleOrderRef, string sInvoiceRef, int iSiteID, int iOrderStatusID, System.DateTime dtStartDate, System.DateTime dtEndDate, string sProductCode, string sPostCode, string sCustomerName, int iEmployeeID, string Mobile, int ChannelID, string CustomerCode, string CustomerOrderReferenece, string strDealerCode, bool isSaleFulFillment, string Note, int LoginUser, bool bShowAll, bool bSaleSearchCall, int SupplierRespondStatus, bool bStartWith, object userState) {
            // The null check means the first asynchronous WithNotes call creates the callback, and
            // every later call reuses it.
            if ((this.SaleOrderSearchChannelByteforSaleFulFillmentWithNotesOperationCompleted == null)) {
                this.SaleOrderSearchChannelByteforSaleFulFillmentWithNotesOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaleOrderSearchChannelByteforSaleFulFillmentWithNotesOperationCompleted);
            }
            // The 22 values are sent in signature order, followed by the cached callback and the
            // caller's state. Leaving out any value or reordering them would misalign every
            // following element name.
            this.InvokeAsync("SaleOrderSearchChannelByteforSaleFulFillmentWithNotes", new object[] {
                        sSaleOrderRef,
                        sInvoiceRef,
                        iSiteID,
                        iOrderStatusID,
                        dtStartDate,
                        dtEndDate,
                        sProductCode,
                        sPostCode,
                        sCustomerName,
                        iEmployeeID,
                        Mobile,
                        ChannelID,
                        CustomerCode,
                        CustomerOrderReferenece,
                        strDealerCode,
                        isSaleFulFillment,
                        Note,
                        LoginUser,
                        bShowAll,
                        bSaleSearchCall,
                        SupplierRespondStatus,
                        bStartWith}, this.SaleOrderSearchChannelByteforSaleFulFillmentWithNotesOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler for the WithNotes search. Without a subscriber, both the byte result
        /// and any error are discarded.
        /// </summary>
        private void OnSaleOrderSearchChannelByteforSaleFulFillmentWithNotesOperationCompleted(object arg) {
            if ((this.SaleOrderSearchChannelByteforSaleFulFillmentWithNotesCompleted != null)) {
                // The base class supplies InvokeCompletedEventArgs here because that is the type
                // it posts to InvokeAsync callbacks.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Raises the WithNotes Completed event, with this proxy as sender. The Results
                // array is passed as-is, so its element 0 is the decoded byte array or null when
                // the call failed.
                this.SaleOrderSearchChannelByteforSaleFulFillmentWithNotesCompleted(this, new SaleOrderSearchChannelByteforSaleFulFillmentWithNotesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderSearchForChannelReturnableOnlyWit" +
            "hNote", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SaleOrderSearchForChannelReturnableOnlyWithNote(string sSaleOrderRef, string sInvoiceRef, int iSiteID, int iOrderStatusID, System.DateTime dtStartDate, System.DateTime dtEndDate, string sProductCode, string sPostCode, string sCustomerName, int iEmployeeID, string Mobile, int ChannelID, string CustomerCode, string CustomerOrderReferenece, bool ReturnableSalesOnly, bool bAllTypes, bool bSaleRePrint, string Note, int LoginUser, string strDealerCode) {
            // Unlike the byte-returning searches, this operation's response is a serialized
            // DataSet, which the base class rebuilds into a DataSet object. Twenty values are
            // sent. strDealerCode comes last here, whereas the fulfillment searches carry it right
            // after CustomerOrderReferenece.
            object[] results = this.Invoke("SaleOrderSearchForChannelReturnableOnlyWithNote", new object[] {
                        sSaleOrderRef,
                        sInvoiceRef,
                        iSiteID,
                        iOrderStatusID,
                        dtStartDate,
                        dtEndDate,
                        sProductCode,
                        sPostCode,
                        sCustomerName,
                        iEmployeeID,
                        Mobile,
                        ChannelID,
                        CustomerCode,
                        CustomerOrderReferenece,
                        ReturnableSalesOnly,
                        bAllTypes,
                        bSaleRePrint,
                        Note,
                        LoginUser,
                        strDealerCode});
            // The DataSet is rebuilt from the schema and data in the response, so its tables and
            // columns follow what the server sent, not any type declared in this client.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void SaleOrderSearchForChannelReturnableOnlyWithNoteAsync(string sSaleOrderRef, string sInvoiceRef, int iSiteID, int iOrderStatusID, System.DateTime dtStartDate, System.DateTime dtEndDate, string sProductCode, string sPostCode, string sCustomerName, int iEmployeeID, string Mobile, int ChannelID, string CustomerCode, string CustomerOrderReferenece, bool ReturnableSalesOnly, bool bAllTypes, bool bSaleRePrint, string Note, int LoginUser, string strDealerCode) {
            // Forwards all twenty arguments with a null state. Completion is reported only through
            // the returnable-only WithNote Completed event.
            this.SaleOrderSearchForChannelReturnableOnlyWithNoteAsync(sSaleOrderRef, sInvoiceRef, iSiteID, iOrderStatusID, dtStartDate, dtEndDate, sProductCode, sPostCode, sCustomerName, iEmployeeID, Mobile, ChannelID, CustomerCode, CustomerOrderReferenece, ReturnableSalesOnly, bAllTypes, bSaleRePrint, Note, LoginUser, strDealerCode, null);
        }
        
        /// <remarks/>
        public void SaleOrderSearchForChannelReturnableOnlyWithNoteAsync(string sSaleOrderRef, string sInvoiceRef, int iSiteID, int iOrderStatusID, System.DateTime dtStartDate, System.DateTime dtEndDate, string sProductCode, string sPostCode, string sCustomerName, int iEmployeeID, string Mobile, int ChannelID, string CustomerCode, string CustomerOrderReferenece, bool ReturnableSalesOnly, bool bAllTypes, bool bSaleRePrint, string Note, int LoginUser, string strDealerCode, object userState) {
            // Creates the returnable-only WithNote callback on first use and reuses it afterwards.
            if ((this.SaleOrderSearchForChannelReturnableOnlyWithNoteOperationCompleted == null)) {
                this.SaleOrderSearchForChannelReturnableOnlyWithNoteOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaleOrderSearchForChannelReturnableOnlyWithNoteOperationCompleted);
            }
            // Starts the background call. The argument order matches the blocking method above,
            // including ReturnableSalesOnly, bAllTypes and bSaleRePrint between
            // CustomerOrderReferenece and Note.
            this.InvokeAsync("SaleOrderSearchForChannelReturnableOnlyWithNote", new object[] {
                        sSaleOrderRef,
                        sInvoiceRef,
                        iSiteID,
                        iOrderStatusID,
                        dtStartDate,
                        dtEndDate,
                        sProductCode,
                        sPostCode,
                        sCustomerName,
                        iEmployeeID,
                        Mobile,
                        ChannelID,
                        CustomerCode,
                        CustomerOrderReferenece,
                        ReturnableSalesOnly,
                        bAllTypes,
                        bSaleRePrint,
                        Note,
                        LoginUser,
                        strDealerCode}, this.SaleOrderSearchForChannelReturnableOnlyWithNoteOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler for the returnable-only WithNote search. It does nothing when no
        /// handler is attached.
        /// </summary>
        private void OnSaleOrderSearchForChannelReturnableOnlyWithNoteOperationCompleted(object arg) {
            if ((this.SaleOrderSearchForChannelReturnableOnlyWithNoteCompleted != null)) {
                // Cast from the callback argument, which the base class fills with the outcome of
                // InvokeAsync.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The event args receive the raw Results array. The DataSet in it is the one
                // rebuilt by the base class, or absent when Error is set.
                this.SaleOrderSearchForChannelReturnableOnlyWithNoteCompleted(this, new SaleOrderSearchForChannelReturnableOnlyWithNoteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderSearchForChannelReturnableOnlyWit" +
            "hNotes", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SaleOrderSearchForChannelReturnableOnlyWithNotes(string sSaleOrderRef, string sInvoiceRef, int iSiteID, int iOrderStatusID, System.DateTime dtStartDate, System.DateTime dtEndDate, string sProductCode, string sPostCode, string sCustomerName, int iEmployeeID, string Mobile, int ChannelID, string CustomerCode, string CustomerOrderReferenece, bool ReturnableSalesOnly, bool bAllTypes, bool bSaleRePrint, string Note, int LoginUser, bool bShowAll, bool bSaleSearchCall, int iChannelID, bool bRetailReturn, bool bStartWith, string sProductBarCode, string strDealerCode) {
            // The widest request in this class, with 26 values. It carries both ChannelID and
            // iChannelID; each goes out as its own element under its own parameter name, and
            // nothing here ties one to the other. sProductBarCode and strDealerCode sit at the
            // end, after bStartWith.
            object[] results = this.Invoke("SaleOrderSearchForChannelReturnableOnlyWithNotes", new object[] {
                        sSaleOrderRef,
                        sInvoiceRef,
                        iSiteID,
                        iOrderStatusID,
                        dtStartDate,
                        dtEndDate,
                        sProductCode,
                        sPostCode,
                        sCustomerName,
                        iEmployeeID,
                        Mobile,
                        ChannelID,
                        CustomerCode,
                        CustomerOrderReferenece,
                        ReturnableSalesOnly,
                        bAllTypes,
                        bSaleRePrint,
                        Note,
                        LoginUser,
                        bShowAll,
                        bSaleSearchCall,
                        iChannelID,
                        bRetailReturn,
                        bStartWith,
                        sProductBarCode,
                        strDealerCode});
            // The DataSet arrives already rebuilt from the response XML. Index 0 is the only
            // return element of this wrapped response.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void SaleOrderSearchForChannelReturnableOnlyWithNotesAsync(string sSaleOrderRef, string sInvoiceRef, int iSiteID, int iOrderStatusID, System.DateTime dtStartDate, System.DateTime dtEndDate, string sProductCode, string sPostCode, string sCustomerName, int iEmployeeID, string Mobile, int ChannelID, string CustomerCode, string CustomerOrderReferenece, bool ReturnableSalesOnly, bool bAllTypes, bool bSaleRePrint, string Note, int LoginUser, bool bShowAll, bool bSaleSearchCall, int iChannelID, bool bRetailReturn, bool bStartWith, string sProductBarCode, string strDealerCode) {
            // Null-state forwarder for the 26-argument returnable-only search. Concurrent calls
            // started this way share no distinguishing token.
            this.SaleOrderSearchForChannelReturnableOnlyWithNotesAsync(sSaleOrderRef, sInvoiceRef, iSiteID, iOrderStatusID, dtStartDate, dtEndDate, sProductCode, sPostCode, sCustomerName, iEmployeeID, Mobile, ChannelID, CustomerCode, CustomerOrderReferenece, ReturnableSalesOnly, bAllTypes, bSaleRePrint, Note, LoginUser, bShowAll, bSaleSearchCall, iChannelID, bRetailReturn, bStartWith, sProductBarCode, strDealerCode, null);
        }
        
        /// <remarks/>
        public void SaleOrderSearchForChannelReturnableOnlyWithNotesAsync(string sSaleOrderRef, string sInvoiceRef, int iSiteID, int iOrderStatusID, System.DateTime dtStartDate, System.DateTime dtEndDate, string sProductCode, string sPostCode, string sCustomerName, int iEmployeeID, string Mobile, int ChannelID, string CustomerCode, string CustomerOrderReferenece, bool ReturnableSalesOnly, bool bAllTypes, bool bSaleRePrint, string Note, int LoginUser, bool bShowAll, bool bSaleSearchCall, int iChannelID, bool bRetailReturn, bool bStartWith, string sProductBarCode, string strDealerCode, object userState) {
            // Lazily creates and then reuses the callback for this operation, separately from the
            // single-note returnable search.
            if ((this.SaleOrderSearchForChannelReturnableOnlyWithNotesOperationCompleted == null)) {
                this.SaleOrderSearchForChannelReturnableOnlyWithNotesOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaleOrderSearchForChannelReturnableOnlyWithNotesOperationCompleted);
            }
            // Sends the same 26 values as the blocking call in the same order. Inserting a new
            // value anywhere but the position the service expects would shift every later element
            // name.
            this.InvokeAsync("SaleOrderSearchForChannelReturnableOnlyWithNotes", new object[] {
                        sSaleOrderRef,
                        sInvoiceRef,
                        iSiteID,
                        iOrderStatusID,
                        dtStartDate,
                        dtEndDate,
                        sProductCode,
                        sPostCode,
                        sCustomerName,
                        iEmployeeID,
                        Mobile,
                        ChannelID,
                        CustomerCode,
                        CustomerOrderReferenece,
                        ReturnableSalesOnly,
                        bAllTypes,
                        bSaleRePrint,
                        Note,
                        LoginUser,
                        bShowAll,
                        bSaleSearchCall,
                        iChannelID,
                        bRetailReturn,
                        bStartWith,
                        sProductBarCode,
                        strDealerCode}, this.SaleOrderSearchForChannelReturnableOnlyWithNotesOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler for the returnable-only WithNotes search. An unsubscribed event
        /// silently loses both the result and any error.
        /// </summary>
        private void OnSaleOrderSearchForChannelReturnableOnlyWithNotesOperationCompleted(object arg) {
            if ((this.SaleOrderSearchForChannelReturnableOnlyWithNotesCompleted != null)) {
                // The argument is the InvokeCompletedEventArgs produced for this operation's
                // InvokeAsync call.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Hands the DataSet-bearing Results, the Error, the Cancelled flag and the
                // caller's state to subscribers through the operation-specific args type.
                this.SaleOrderSearchForChannelReturnableOnlyWithNotesCompleted(this, new SaleOrderSearchForChannelReturnableOnlyWithNotesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderSearchChannelByteWithNote", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute(DataType="base64Binary")]
        public byte[] SaleOrderSearchChannelByteWithNote(string sSaleOrderRef, string sInvoiceRef, int iSiteID, int iOrderStatusID, System.DateTime dtStartDate, System.DateTime dtEndDate, string sProductCode, string sPostCode, string sCustomerName, int iEmployeeID, string Mobile, int ChannelID, string CustomerCode, string CustomerOrderReferenece, string Note, int LoginUser, bool bStartWith, string strDealerCode) {
            // Eighteen values in signature order. bStartWith and strDealerCode follow LoginUser,
            // and this operation sends no fulfillment or returnable flag.
            object[] results = this.Invoke("SaleOrderSearchChannelByteWithNote", new object[] {
                        sSaleOrderRef,
                        sInvoiceRef,
                        iSiteID,
                        iOrderStatusID,
                        dtStartDate,
                        dtEndDate,
                        sProductCode,
                        sPostCode,
                        sCustomerName,
                        iEmployeeID,
                        Mobile,
                        ChannelID,
                        CustomerCode,
                        CustomerOrderReferenece,
                        Note,
                        LoginUser,
                        bStartWith,
                        strDealerCode});
            // The byte array here is the base64 response element after decoding by the base class.
            return ((byte[])(results[0]));
        }
        
        /// <remarks/>
        public void SaleOrderSearchChannelByteWithNoteAsync(string sSaleOrderRef, string sInvoiceRef, int iSiteID, int iOrderStatusID, System.DateTime dtStartDate, System.DateTime dtEndDate, string sProductCode, string sPostCode, string sCustomerName, int iEmployeeID, string Mobile, int ChannelID, string CustomerCode, string CustomerOrderReferenece, string Note, int LoginUser, bool bStartWith, string strDealerCode) {
            // Forwards with a null userState, so completions of overlapping calls can only be told
            // apart by their content.
            this.SaleOrderSearchChannelByteWithNoteAsync(sSaleOrderRef, sInvoiceRef, iSiteID, iOrderStatusID, dtStartDate, dtEndDate, sProductCode, sPostCode, sCustomerName, iEmployeeID, Mobile, ChannelID, CustomerCode, CustomerOrderReferenece, Note, LoginUser, bStartWith, strDealerCode, null);
        }
        
        /// <remarks/>
        public void SaleOrderSearchChannelByteWithNoteAsync(string sSaleOrderRef, string sInvoiceRef, int iSiteID, int iOrderStatusID, System.DateTime dtStartDate, System.DateTime dtEndDate, string sProductCode, string sPostCode, string sCustomerName, int iEmployeeID, string Mobile, int ChannelID, string CustomerCode, string CustomerOrderReferenece, string Note, int LoginUser, bool bStartWith, string strDealerCode, object userState) {
            // The first asynchronous call creates the callback for this operation, and later calls
            // reuse it.
            if ((this.SaleOrderSearchChannelByteWithNoteOperationCompleted == null)) {
                this.SaleOrderSearchChannelByteWithNoteOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaleOrderSearchChannelByteWithNoteOperationCompleted);
            }
            // Same eighteen values as the blocking form, followed by the cached callback and the
            // state object, which comes back in the Completed event.
            this.InvokeAsync("SaleOrderSearchChannelByteWithNote", new object[] {
                        sSaleOrderRef,
                        sInvoiceRef,
                        iSiteID,
                        iOrderStatusID,
                        dtStartDate,
                        dtEndDate,
                        sProductCode,
                        sPostCode,
                        sCustomerName,
                        iEmployeeID,
                        Mobile,
                        ChannelID,
                        CustomerCode,
                        CustomerOrderReferenece,
                        Note,
                        LoginUser,
                        bStartWith,
                        strDealerCode}, this.SaleOrderSearchChannelByteWithNoteOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler for the channel byte search with a note. It raises the event only
        /// when a subscriber exists.
        /// </summary>
        private void OnSaleOrderSearchChannelByteWithNoteOperationCompleted(object arg) {
            if ((this.SaleOrderSearchChannelByteWithNoteCompleted != null)) {
                // The callback argument is the InvokeCompletedEventArgs built by the base class
                // when the background call ended.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Wraps the outcome in SaleOrderSearchChannelByteWithNoteCompletedEventArgs. The
                // byte array is reachable through it only when the call did not fail.
                this.SaleOrderSearchChannelByteWithNoteCompleted(this, new SaleOrderSearchChannelByteWithNoteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderSearchChannelByteWithNotes", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute(DataType="base64Binary")]
        public byte[] SaleOrderSearchChannelByteWithNotes(string sSaleOrderRef, string sInvoiceRef, int iSiteID, int iOrderStatusID, System.DateTime dtStartDate, System.DateTime dtEndDate, string sProductCode, string sPostCode, string sCustomerName, int iEmployeeID, string Mobile, int ChannelID, string CustomerCode, string CustomerOrderReferenece, string Note, int LoginUser, bool bShowAll, bool bSaleSearchCall, string strDealerCode) {
            // Nineteen values. It has bShowAll and bSaleSearchCall where the single-note channel
            // search has bStartWith, and strDealerCode is again last.
            object[] results = this.Invoke("SaleOrderSearchChannelByteWithNotes", new object[] {
                        sSaleOrderRef,
                        sInvoiceRef,
                        iSiteID,
                        iOrderStatusID,
                        dtStartDate,
                        dtEndDate,
                        sProductCode,
                        sPostCode,
                        sCustomerName,
                        iEmployeeID,
                        Mobile,
                        ChannelID,
                        CustomerCode,
                        CustomerOrderReferenece,
                        Note,
                        LoginUser,
                        bShowAll,
                        bSaleSearchCall,
                        strDealerCode});
            // Index 0 holds the decoded bytes from the single return element.
            return ((byte[])(results[0]));
        }
        
        /// <remarks/>
        public void SaleOrderSearchChannelByteWithNotesAsync(string sSaleOrderRef, string sInvoiceRef, int iSiteID, int iOrderStatusID, System.DateTime dtStartDate, System.DateTime dtEndDate, string sProductCode, string sPostCode, string sCustomerName, int iEmployeeID, string Mobile, int ChannelID, string CustomerCode, string CustomerOrderReferenece, string Note, int LoginUser, bool bShowAll, bool bSaleSearchCall, string strDealerCode) {
            // Null-state forwarder. The asynchronous contract is otherwise the same as the
            // overload below.
            this.SaleOrderSearchChannelByteWithNotesAsync(sSaleOrderRef, sInvoiceRef, iSiteID, iOrderStatusID, dtStartDate, dtEndDate, sProductCode, sPostCode, sCustomerName, iEmployeeID, Mobile, ChannelID, CustomerCode, CustomerOrderReferenece, Note, LoginUser, bShowAll, bSaleSearchCall, strDealerCode, null);
        }
        
        /// <remarks/>
        public void SaleOrderSearchChannelByteWithNotesAsync(string sSaleOrderRef, string sInvoiceRef, int iSiteID, int iOrderStatusID, System.DateTime dtStartDate, System.DateTime dtEndDate, string sProductCode, string sPostCode, string sCustomerName, int iEmployeeID, string Mobile, int ChannelID, string CustomerCode, string CustomerOrderReferenece, string Note, int LoginUser, bool bShowAll, bool bSaleSearchCall, string strDealerCode, object userState) {
            // Creates the channel byte WithNotes callback once per proxy instance and reuses it
            // afterwards.
            if ((this.SaleOrderSearchChannelByteWithNotesOperationCompleted == null)) {
                this.SaleOrderSearchChannelByteWithNotesOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaleOrderSearchChannelByteWithNotesOperationCompleted);
            }
            // The nineteen values follow the blocking method's order. The cached callback and
            // userState are appended for the base class.
            this.InvokeAsync("SaleOrderSearchChannelByteWithNotes", new object[] {
                        sSaleOrderRef,
                        sInvoiceRef,
                        iSiteID,
                        iOrderStatusID,
                        dtStartDate,
                        dtEndDate,
                        sProductCode,
                        sPostCode,
                        sCustomerName,
                        iEmployeeID,
                        Mobile,
                        ChannelID,
                        CustomerCode,
                        CustomerOrderReferenece,
                        Note,
                        LoginUser,
                        bShowAll,
                        bSaleSearchCall,
                        strDealerCode}, this.SaleOrderSearchChannelByteWithNotesOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler for the channel byte WithNotes search. A missing subscriber means the
        /// outcome is discarded.
        /// </summary>
        private void OnSaleOrderSearchChannelByteWithNotesOperationCompleted(object arg) {
            if ((this.SaleOrderSearchChannelByteWithNotesCompleted != null)) {
                // The base class supplies InvokeCompletedEventArgs for every InvokeAsync
                // completion, so this cast matches what it posts.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Raises the WithNotes Completed event with the raw Results, the Error, the
                // Cancelled flag and the caller's state.
                this.SaleOrderSearchChannelByteWithNotesCompleted(this, new SaleOrderSearchChannelByteWithNotesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderSearchChannelByteWithNotef" +
            "orAllTypes", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute(DataType="base64Binary")]
        public byte[] SaleOrderSearchChannelByteWithNoteforAllTypes(string sSaleOrderRef, string sInvoiceRef, int iSiteID, int iOrderStatusID, System.DateTime dtStartDate, System.DateTime dtEndDate, string sProductCode, string sPostCode, string sCustomerName, int iEmployeeID, string Mobile, int ChannelID, string CustomerCode, string CustomerOrderReferenece, string Note, int LoginUser, bool AllTypes, bool bWithInvoiceDetails, bool bStartWith, string strDealerCode) {
            // Twenty values: the channel search fields, then Note and LoginUser, then the AllTypes
            // and bWithInvoiceDetails flags, then bStartWith and strDealerCode. The SOAP action in
            // the attribute above is split into two string pieces that join into one URI, and the
            // service matches on the joined string.
            object[] results = this.Invoke("SaleOrderSearchChannelByteWithNoteforAllTypes", new object[] {
                        sSaleOrderRef,
                        sInvoiceRef,
                        iSiteID,
                        iOrderStatusID,
                        dtStartDate,
                        dtEndDate,
                        sProductCode,
                        sPostCode,
                        sCustomerName,
                        iEmployeeID,
                        Mobile,
                        ChannelID,
                        CustomerCode,
                        CustomerOrderReferenece,
                        Note,
                        LoginUser,
                        AllTypes,
                        bWithInvoiceDetails,
                        bStartWith,
                        strDealerCode});
            // The decoded byte array from the single response element. A fault would already have
            // thrown inside Invoke.
            return ((byte[])(results[0]));
        }
        
        /// <remarks/>
        public void SaleOrderSearchChannelByteWithNoteforAllTypesAsync(string sSaleOrderRef, string sInvoiceRef, int iSiteID, int iOrderStatusID, System.DateTime dtStartDate, System.DateTime dtEndDate, string sProductCode, string sPostCode, string sCustomerName, int iEmployeeID, string Mobile, int ChannelID, string CustomerCode, string CustomerOrderReferenece, string Note, int LoginUser, bool AllTypes, bool bWithInvoiceDetails, bool bStartWith, string strDealerCode) {
            // Forwards every argument with a null userState to the full asynchronous overload.
            this.SaleOrderSearchChannelByteWithNoteforAllTypesAsync(sSaleOrderRef, sInvoiceRef, iSiteID, iOrderStatusID, dtStartDate, dtEndDate, sProductCode, sPostCode, sCustomerName, iEmployeeID, Mobile, ChannelID, CustomerCode, CustomerOrderReferenece, Note, LoginUser, AllTypes, bWithInvoiceDetails, bStartWith, strDealerCode, null);
        }
        
        /// <remarks/>
        public void SaleOrderSearchChannelByteWithNoteforAllTypesAsync(string sSaleOrderRef, string sInvoiceRef, int iSiteID, int iOrderStatusID, System.DateTime dtStartDate, System.DateTime dtEndDate, string sProductCode, string sPostCode, string sCustomerName, int iEmployeeID, string Mobile, int ChannelID, string CustomerCode, string CustomerOrderReferenece, string Note, int LoginUser, bool AllTypes, bool bWithInvoiceDetails, bool bStartWith, string strDealerCode, object userState) {
            // The all-types callback is created on the first asynchronous call and reused by each
            // later one.
            if ((this.SaleOrderSearchChannelByteWithNoteforAllTypesOperationCompleted == null)) {
                this.SaleOrderSearchChannelByteWithNoteforAllTypesOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaleOrderSearchChannelByteWithNoteforAllTypesOperationCompleted);
            }
            // Sends the twenty values in signature order. Completion comes back through
            // OnSaleOrderSearchChannelByteWithNoteforAllTypesOperationCompleted via the cached
            // callback.
            this.InvokeAsync("SaleOrderSearchChannelByteWithNoteforAllTypes", new object[] {
                        sSaleOrderRef,
                        sInvoiceRef,
                        iSiteID,
                        iOrderStatusID,
                        dtStartDate,
                        dtEndDate,
                        sProductCode,
                        sPostCode,
                        sCustomerName,
                        iEmployeeID,
                        Mobile,
                        ChannelID,
                        CustomerCode,
                        CustomerOrderReferenece,
                        Note,
                        LoginUser,
                        AllTypes,
                        bWithInvoiceDetails,
                        bStartWith,
                        strDealerCode}, this.SaleOrderSearchChannelByteWithNoteforAllTypesOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler for the all-types search. A handler added to
        /// SaleOrderSearchChannelByteWithNoteforAllTypesCompleted gets the outcome; with none
        /// attached, the outcome is dropped.
        /// </summary>
        private void OnSaleOrderSearchChannelByteWithNoteforAllTypesOperationCompleted(object arg) {
            if ((this.SaleOrderSearchChannelByteWithNoteforAllTypesCompleted != null)) {
                // The argument is the InvokeCompletedEventArgs produced for this operation's
                // background call.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Builds SaleOrderSearchChannelByteWithNoteforAllTypesCompletedEventArgs from the
                // four completion values and raises the event with this proxy as sender.
                this.SaleOrderSearchChannelByteWithNoteforAllTypesCompleted(this, new SaleOrderSearchChannelByteWithNoteforAllTypesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
    }
}
