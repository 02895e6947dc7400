/*
 * Exposes supplier-return searches, print and export selects, version lookups and a phone-number
 * list from the remote wsMain SOAP service as methods on the generated client proxy. Every
 * operation has three entry points: a blocking method that calls Invoke and casts the returned
 * object array, an Async overload that forwards with a null userState, and a full Async overload
 * that creates a SendOrPostCallback the first time and hands the packed arguments to InvokeAsync.
 * When an asynchronous call ends, the base class calls the private handler for that operation,
 * which wraps the InvokeCompletedEventArgs in an operation-specific args object and raises the
 * Completed event if anyone has subscribed. The string passed to Invoke and InvokeAsync must equal
 * the C# method name, because the base class uses it to find the SOAP attribute metadata for the
 * call.
 */
namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    using System.Web.Services;
    using System.Diagnostics;
    using System.Web.Services.Protocols;
    using System.Xml.Serialization;
    using System;
    
    
    /// <remarks/>
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SupplierReturnDetailProductSearch", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SupplierReturnDetailProductSearch(int SupplierReturnID, int ReturnSiteID, int SupplierID, string ProductName, string ProductCode, string BarCode, int ProductCategoryID, int TrackableFormatID, string TrackableNumber, bool bReturnedProductsOnly, string strDealerCode, int LocationID) {
            // Invoke blocks until the response arrives and serializes this array, in order, as
            // child elements of a wrapper element named after the operation. The array order must
            // therefore match the signature order. On a server fault or transport failure it
            // throws, for example a SoapException, instead of returning.
            object[] results = this.Invoke("SupplierReturnDetailProductSearch", new object[] {
                        SupplierReturnID,
                        ReturnSiteID,
                        SupplierID,
                        ProductName,
                        ProductCode,
                        BarCode,
                        ProductCategoryID,
                        TrackableFormatID,
                        TrackableNumber,
                        bReturnedProductsOnly,
                        strDealerCode,
                        LocationID});
            // With no ref or out parameters, the result array holds only the return value at index
            // 0. An absent result element comes back as null rather than an empty DataSet, so
            // callers must handle null.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void SupplierReturnDetailProductSearchAsync(int SupplierReturnID, int ReturnSiteID, int SupplierID, string ProductName, string ProductCode, string BarCode, int ProductCategoryID, int TrackableFormatID, string TrackableNumber, bool bReturnedProductsOnly, string strDealerCode, int LocationID) {
            // This convenience overload passes null as userState, so its completed event cannot
            // tell this call apart from other pending calls of the same operation that also used
            // null.
            this.SupplierReturnDetailProductSearchAsync(SupplierReturnID, ReturnSiteID, SupplierID, ProductName, ProductCode, BarCode, ProductCategoryID, TrackableFormatID, TrackableNumber, bReturnedProductsOnly, strDealerCode, LocationID, null);
        }
        
        /// <remarks/>
        public void SupplierReturnDetailProductSearchAsync(int SupplierReturnID, int ReturnSiteID, int SupplierID, string ProductName, string ProductCode, string BarCode, int ProductCategoryID, int TrackableFormatID, string TrackableNumber, bool bReturnedProductsOnly, string strDealerCode, int LocationID, object userState) {
            // The callback delegate is created on the first asynchronous call and kept in the
            // field. Later calls reuse the same instance instead of allocating a new one.
            if ((this.SupplierReturnDetailProductSearchOperationCompleted == null)) {
                this.SupplierReturnDetailProductSearchOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSupplierReturnDetailProductSearchOperationCompleted);
            }
            // InvokeAsync returns at once. The response is delivered later through the callback,
            // posted to the synchronization context captured here when there is one (for example a
            // UI thread) and otherwise run on a thread-pool thread.
            this.InvokeAsync("SupplierReturnDetailProductSearch", new object[] {
                        SupplierReturnID,
                        ReturnSiteID,
                        SupplierID,
                        ProductName,
                        ProductCode,
                        BarCode,
                        ProductCategoryID,
                        TrackableFormatID,
                        TrackableNumber,
                        bReturnedProductsOnly,
                        strDealerCode,
                        LocationID}, this.SupplierReturnDetailProductSearchOperationCompleted, userState);
        }
        
        /// <summary>
        /// Runs when the asynchronous call ends, whether it succeeded, failed or was cancelled. The
        /// base class always passes an InvokeCompletedEventArgs as arg.
        /// </summary>
        private void OnSupplierReturnDetailProductSearchOperationCompleted(object arg) {
            // With no subscriber, the result is dropped without notice, and so is any Error. The
            // event is read at completion time, so a handler attached after the call started but
            // before it ended still runs.
            if ((this.SupplierReturnDetailProductSearchCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Results, Error, Cancelled and UserState are forwarded unchanged; the typed args
                // object is what gives the handler access to the returned DataSet.
                this.SupplierReturnDetailProductSearchCompleted(this, new SupplierReturnDetailProductSearchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SupplierReturnDetailProductSearchWithStarti" +
            "ngID", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SupplierReturnDetailProductSearchWithStartingID(int SupplierReturnID, int ReturnSiteID, int SupplierID, string ProductName, string ProductCode, string BarCode, int ProductCategoryID, int TrackableFormatID, string TrackableNumber, bool bReturnedProductsOnly, string strDealerCode, int LocationID, int intStartingDetailID) {
            // Sends the same request as SupplierReturnDetailProductSearch with intStartingDetailID
            // appended as the thirteenth element. The action string in the attribute is two
            // literals joined at compile time, so splitting it across lines does not change the
            // action sent.
            object[] results = this.Invoke("SupplierReturnDetailProductSearchWithStartingID", new object[] {
                        SupplierReturnID,
                        ReturnSiteID,
                        SupplierID,
                        ProductName,
                        ProductCode,
                        BarCode,
                        ProductCategoryID,
                        TrackableFormatID,
                        TrackableNumber,
                        bReturnedProductsOnly,
                        strDealerCode,
                        LocationID,
                        intStartingDetailID});
            // The DataSet is the only result slot; a missing element gives null here, just as in
            // the plain search.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void SupplierReturnDetailProductSearchWithStartingIDAsync(int SupplierReturnID, int ReturnSiteID, int SupplierID, string ProductName, string ProductCode, string BarCode, int ProductCategoryID, int TrackableFormatID, string TrackableNumber, bool bReturnedProductsOnly, string strDealerCode, int LocationID, int intStartingDetailID) {
            // Forwards with a null userState; the thirteen values keep the same order as in the
            // blocking call.
            this.SupplierReturnDetailProductSearchWithStartingIDAsync(SupplierReturnID, ReturnSiteID, SupplierID, ProductName, ProductCode, BarCode, ProductCategoryID, TrackableFormatID, TrackableNumber, bReturnedProductsOnly, strDealerCode, LocationID, intStartingDetailID, null);
        }
        
        /// <remarks/>
        public void SupplierReturnDetailProductSearchWithStartingIDAsync(int SupplierReturnID, int ReturnSiteID, int SupplierID, string ProductName, string ProductCode, string BarCode, int ProductCategoryID, int TrackableFormatID, string TrackableNumber, bool bReturnedProductsOnly, string strDealerCode, int LocationID, int intStartingDetailID, object userState) {
            // The callback field for this operation is separate from the plain search's field, so
            // the two operations never share a completion handler.
            if ((this.SupplierReturnDetailProductSearchWithStartingIDOperationCompleted == null)) {
                this.SupplierReturnDetailProductSearchWithStartingIDOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSupplierReturnDetailProductSearchWithStartingIDOperationCompleted);
            }
            // The operation name string must match this C# method's name exactly, or the base
            // class cannot find the attribute metadata for the call.
            this.InvokeAsync("SupplierReturnDetailProductSearchWithStartingID", new object[] {
                        SupplierReturnID,
                        ReturnSiteID,
                        SupplierID,
                        ProductName,
                        ProductCode,
                        BarCode,
                        ProductCategoryID,
                        TrackableFormatID,
                        TrackableNumber,
                        bReturnedProductsOnly,
                        strDealerCode,
                        LocationID,
                        intStartingDetailID}, this.SupplierReturnDetailProductSearchWithStartingIDOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler for the starting-ID search. Like the others, it runs once for each
        /// asynchronous call, including calls that failed or were cancelled.
        /// </summary>
        private void OnSupplierReturnDetailProductSearchWithStartingIDOperationCompleted(object arg) {
            if ((this.SupplierReturnDetailProductSearchWithStartingIDCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // A new typed args object is created for each completion, so handlers may keep it
                // without it being overwritten by a later call.
                this.SupplierReturnDetailProductSearchWithStartingIDCompleted(this, new SupplierReturnDetailProductSearchWithStartingIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SupplierReturnDetailProductSearchWithStarti" +
            "ngIDWithItems", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute(DataType="base64Binary")]
        public byte[] SupplierReturnDetailProductSearchWithStartingIDWithItems(int SupplierReturnID, int ReturnSiteID, int SupplierID, string ProductName, string ProductCode, string BarCode, int ProductCategoryID, int TrackableFormatID, string TrackableNumber, bool bReturnedProductsOnly, string strDealerCode, int LocationID, int intStartingDetailID) {
            // The request is the same thirteen values as the starting-ID search. Only the response
            // differs: the result is declared base64Binary, so the serializer decodes the base64
            // text of the response element into a byte array.
            object[] results = this.Invoke("SupplierReturnDetailProductSearchWithStartingIDWithItems", new object[] {
                        SupplierReturnID,
                        ReturnSiteID,
                        SupplierID,
                        ProductName,
                        ProductCode,
                        BarCode,
                        ProductCategoryID,
                        TrackableFormatID,
                        TrackableNumber,
                        bReturnedProductsOnly,
                        strDealerCode,
                        LocationID,
                        intStartingDetailID});
            // The decoded bytes are returned as received, with no length or format check here; an
            // absent element gives null.
            return ((byte[])(results[0]));
        }
        
        /// <remarks/>
        public void SupplierReturnDetailProductSearchWithStartingIDWithItemsAsync(int SupplierReturnID, int ReturnSiteID, int SupplierID, string ProductName, string ProductCode, string BarCode, int ProductCategoryID, int TrackableFormatID, string TrackableNumber, bool bReturnedProductsOnly, string strDealerCode, int LocationID, int intStartingDetailID) {
            // Forwards with a null userState. The decoded byte array reaches subscribers only
            // through the completed event args.
            this.SupplierReturnDetailProductSearchWithStartingIDWithItemsAsync(SupplierReturnID, ReturnSiteID, SupplierID, ProductName, ProductCode, BarCode, ProductCategoryID, TrackableFormatID, TrackableNumber, bReturnedProductsOnly, strDealerCode, LocationID, intStartingDetailID, null);
        }
        
        /// <remarks/>
        public void SupplierReturnDetailProductSearchWithStartingIDWithItemsAsync(int SupplierReturnID, int ReturnSiteID, int SupplierID, string ProductName, string ProductCode, string BarCode, int ProductCategoryID, int TrackableFormatID, string TrackableNumber, bool bReturnedProductsOnly, string strDealerCode, int LocationID, int intStartingDetailID, object userState) {
            // The callback is created lazily and kept, following the same pattern as the other
            // operations in this class.
            if ((this.SupplierReturnDetailProductSearchWithStartingIDWithItemsOperationCompleted == null)) {
                this.SupplierReturnDetailProductSearchWithStartingIDWithItemsOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSupplierReturnDetailProductSearchWithStartingIDWithItemsOperationCompleted);
            }
            // The base64 decoding applies on the asynchronous path as well, because the serializer
            // reads the same return attribute for both paths.
            this.InvokeAsync("SupplierReturnDetailProductSearchWithStartingIDWithItems", new object[] {
                        SupplierReturnID,
                        ReturnSiteID,
                        SupplierID,
                        ProductName,
                        ProductCode,
                        BarCode,
                        ProductCategoryID,
                        TrackableFormatID,
                        TrackableNumber,
                        bReturnedProductsOnly,
                        strDealerCode,
                        LocationID,
                        intStartingDetailID}, this.SupplierReturnDetailProductSearchWithStartingIDWithItemsOperationCompleted, userState);
        }
        
        /// <summary>
        /// If nothing has subscribed, the decoded bytes are discarded, and any error goes unseen.
        /// </summary>
        private void OnSupplierReturnDetailProductSearchWithStartingIDWithItemsOperationCompleted(object arg) {
            if ((this.SupplierReturnDetailProductSearchWithStartingIDWithItemsCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.SupplierReturnDetailProductSearchWithStartingIDWithItemsCompleted(this, new SupplierReturnDetailProductSearchWithStartingIDWithItemsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SupplierReturnNotifications", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SupplierReturnNotifications(int SiteID, int LocationID, int ProductCategoryID, int DepartmentID, int ProductID, string ProductName, int SupplierID, System.DateTime ReturnDateBefore, int NotificationType, int EmployeeID, int ApplicationID, string strDealerCode) {
            // ReturnDateBefore is serialized as an xs:dateTime value. Its Kind decides the zone
            // part: Utc writes Z, Local writes the machine's offset, and Unspecified writes no
            // zone at all.
            object[] results = this.Invoke("SupplierReturnNotifications", new object[] {
                        SiteID,
                        LocationID,
                        ProductCategoryID,
                        DepartmentID,
                        ProductID,
                        ProductName,
                        SupplierID,
                        ReturnDateBefore,
                        NotificationType,
                        EmployeeID,
                        ApplicationID,
                        strDealerCode});
            // Returns the first result slot cast to DataSet, or null if the response carried no
            // result element.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void SupplierReturnNotificationsAsync(int SiteID, int LocationID, int ProductCategoryID, int DepartmentID, int ProductID, string ProductName, int SupplierID, System.DateTime ReturnDateBefore, int NotificationType, int EmployeeID, int ApplicationID, string strDealerCode) {
            // Forwards all twelve filter values with a null userState; the DateTime is passed by
            // value and is not changed.
            this.SupplierReturnNotificationsAsync(SiteID, LocationID, ProductCategoryID, DepartmentID, ProductID, ProductName, SupplierID, ReturnDateBefore, NotificationType, EmployeeID, ApplicationID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void SupplierReturnNotificationsAsync(int SiteID, int LocationID, int ProductCategoryID, int DepartmentID, int ProductID, string ProductName, int SupplierID, System.DateTime ReturnDateBefore, int NotificationType, int EmployeeID, int ApplicationID, string strDealerCode, object userState) {
            // The same field guards the callback on every call, so only one callback delegate
            // exists for this operation per proxy instance.
            if ((this.SupplierReturnNotificationsOperationCompleted == null)) {
                this.SupplierReturnNotificationsOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSupplierReturnNotificationsOperationCompleted);
            }
            // The argument order here must stay aligned with the blocking overload and the
            // signature, because elements are written by position under parameter-named tags.
            this.InvokeAsync("SupplierReturnNotifications", new object[] {
                        SiteID,
                        LocationID,
                        ProductCategoryID,
                        DepartmentID,
                        ProductID,
                        ProductName,
                        SupplierID,
                        ReturnDateBefore,
                        NotificationType,
                        EmployeeID,
                        ApplicationID,
                        strDealerCode}, this.SupplierReturnNotificationsOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises SupplierReturnNotificationsCompleted with the result, error, cancel flag and
        /// userState from the finished call.
        /// </summary>
        private void OnSupplierReturnNotificationsOperationCompleted(object arg) {
            if ((this.SupplierReturnNotificationsCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.SupplierReturnNotificationsCompleted(this, new SupplierReturnNotificationsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SupplierReturnPrintSelect", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SupplierReturnPrintSelect(int SupplierReturnID, string strDealerCode) {
            // Sends two elements, SupplierReturnID and strDealerCode. A null strDealerCode is
            // serialized as an omitted element rather than an empty string.
            object[] results = this.Invoke("SupplierReturnPrintSelect", new object[] {
                        SupplierReturnID,
                        strDealerCode});
            // The result is returned as a DataSet, or null if the response element is absent.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void SupplierReturnPrintSelectAsync(int SupplierReturnID, string strDealerCode) {
            // Forwards with a null userState, so concurrent print requests for different returns
            // cannot be told apart from the event alone.
            this.SupplierReturnPrintSelectAsync(SupplierReturnID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void SupplierReturnPrintSelectAsync(int SupplierReturnID, string strDealerCode, object userState) {
            // Creates this operation's callback once and reuses it afterwards.
            if ((this.SupplierReturnPrintSelectOperationCompleted == null)) {
                this.SupplierReturnPrintSelectOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSupplierReturnPrintSelectOperationCompleted);
            }
            this.InvokeAsync("SupplierReturnPrintSelect", new object[] {
                        SupplierReturnID,
                        strDealerCode}, this.SupplierReturnPrintSelectOperationCompleted, userState);
        }
        
        /// <summary>
        /// Wraps the InvokeCompletedEventArgs in the print-select args type; nothing happens if
        /// there are no subscribers.
        /// </summary>
        private void OnSupplierReturnPrintSelectOperationCompleted(object arg) {
            if ((this.SupplierReturnPrintSelectCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.SupplierReturnPrintSelectCompleted(this, new SupplierReturnPrintSelectCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/HeadOfficeReturnPrintSelect", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet HeadOfficeReturnPrintSelect(int HeadOfficeReturnID, string strDealerCode) {
            // Same two-value shape as SupplierReturnPrintSelect, but under a different operation
            // name and with HeadOfficeReturnID as the first element's name.
            object[] results = this.Invoke("HeadOfficeReturnPrintSelect", new object[] {
                        HeadOfficeReturnID,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void HeadOfficeReturnPrintSelectAsync(int HeadOfficeReturnID, string strDealerCode) {
            // Forwards with a null userState to the full overload below.
            this.HeadOfficeReturnPrintSelectAsync(HeadOfficeReturnID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void HeadOfficeReturnPrintSelectAsync(int HeadOfficeReturnID, string strDealerCode, object userState) {
            // This operation has its own callback field, so callbacks are never mixed with those
            // of the supplier-return print.
            if ((this.HeadOfficeReturnPrintSelectOperationCompleted == null)) {
                this.HeadOfficeReturnPrintSelectOperationCompleted = new System.Threading.SendOrPostCallback(this.OnHeadOfficeReturnPrintSelectOperationCompleted);
            }
            this.InvokeAsync("HeadOfficeReturnPrintSelect", new object[] {
                        HeadOfficeReturnID,
                        strDealerCode}, this.HeadOfficeReturnPrintSelectOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises HeadOfficeReturnPrintSelectCompleted only when at least one handler is attached.
        /// </summary>
        private void OnHeadOfficeReturnPrintSelectOperationCompleted(object arg) {
            if ((this.HeadOfficeReturnPrintSelectCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.HeadOfficeReturnPrintSelectCompleted(this, new HeadOfficeReturnPrintSelectCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ReturnReceivedPrintSelect", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ReturnReceivedPrintSelect(int GRNID, string strDealerCode) {
            // The first element is named GRNID after the parameter; renaming the parameter would
            // change the element name the service receives.
            object[] results = this.Invoke("ReturnReceivedPrintSelect", new object[] {
                        GRNID,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void ReturnReceivedPrintSelectAsync(int GRNID, string strDealerCode) {
            // Forwards with a null userState.
            this.ReturnReceivedPrintSelectAsync(GRNID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ReturnReceivedPrintSelectAsync(int GRNID, string strDealerCode, object userState) {
            // Lazy, one-time creation of the callback, following the same pattern as every other
            // operation here.
            if ((this.ReturnReceivedPrintSelectOperationCompleted == null)) {
                this.ReturnReceivedPrintSelectOperationCompleted = new System.Threading.SendOrPostCallback(this.OnReturnReceivedPrintSelectOperationCompleted);
            }
            this.InvokeAsync("ReturnReceivedPrintSelect", new object[] {
                        GRNID,
                        strDealerCode}, this.ReturnReceivedPrintSelectOperationCompleted, userState);
        }
        
        /// <summary>
        /// The results array passed to the args object holds just the DataSet at index 0.
        /// </summary>
        private void OnReturnReceivedPrintSelectOperationCompleted(object arg) {
            if ((this.ReturnReceivedPrintSelectCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ReturnReceivedPrintSelectCompleted(this, new ReturnReceivedPrintSelectCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SupplierDespatchSearchPending", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SupplierDespatchSearchPending(int SupplierReturnID, string Reference, int ReturnSiteID, int SupplierID, int SupplierReturnStatusID, short RALevelID, string RANumber, int TrackableFormatID, string TrackableNumber, string strDealerCode) {
            // RALevelID is a short, so a caller holding the value in an int variable must cast it
            // explicitly. The ten values are sent in signature order.
            object[] results = this.Invoke("SupplierDespatchSearchPending", new object[] {
                        SupplierReturnID,
                        Reference,
                        ReturnSiteID,
                        SupplierID,
                        SupplierReturnStatusID,
                        RALevelID,
                        RANumber,
                        TrackableFormatID,
                        TrackableNumber,
                        strDealerCode});
            // Returns the pending-despatch DataSet, or null if the response element is absent.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void SupplierDespatchSearchPendingAsync(int SupplierReturnID, string Reference, int ReturnSiteID, int SupplierID, int SupplierReturnStatusID, short RALevelID, string RANumber, int TrackableFormatID, string TrackableNumber, string strDealerCode) {
            // Forwards the ten filter values plus a null userState; the short RALevelID keeps its
            // type.
            this.SupplierDespatchSearchPendingAsync(SupplierReturnID, Reference, ReturnSiteID, SupplierID, SupplierReturnStatusID, RALevelID, RANumber, TrackableFormatID, TrackableNumber, strDealerCode, null);
        }
        
        /// <remarks/>
        public void SupplierDespatchSearchPendingAsync(int SupplierReturnID, string Reference, int ReturnSiteID, int SupplierID, int SupplierReturnStatusID, short RALevelID, string RANumber, int TrackableFormatID, string TrackableNumber, string strDealerCode, object userState) {
            // Creates this operation's callback on first use only.
            if ((this.SupplierDespatchSearchPendingOperationCompleted == null)) {
                this.SupplierDespatchSearchPendingOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSupplierDespatchSearchPendingOperationCompleted);
            }
            // The argument array must list the values in the same order as the blocking call,
            // since both are serialized against the same method metadata.
            this.InvokeAsync("SupplierDespatchSearchPending", new object[] {
                        SupplierReturnID,
                        Reference,
                        ReturnSiteID,
                        SupplierID,
                        SupplierReturnStatusID,
                        RALevelID,
                        RANumber,
                        TrackableFormatID,
                        TrackableNumber,
                        strDealerCode}, this.SupplierDespatchSearchPendingOperationCompleted, userState);
        }
        
        /// <summary>
        /// Delivers the despatch search result, error or cancellation to subscribers, if any.
        /// </summary>
        private void OnSupplierDespatchSearchPendingOperationCompleted(object arg) {
            if ((this.SupplierDespatchSearchPendingCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.SupplierDespatchSearchPendingCompleted(this, new SupplierDespatchSearchPendingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SupplierReturnCheckCurrentItemStatus", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public void SupplierReturnCheckCurrentItemStatus(ref System.Data.DataSet dsItem, int SiteID, string strDealerCode) {
            // dsItem goes out in the request and comes back from the service. Because the method
            // returns void, the returned DataSet is at index 0 instead of after a return value.
            object[] results = this.Invoke("SupplierReturnCheckCurrentItemStatus", new object[] {
                        dsItem,
                        SiteID,
                        strDealerCode});
            // The caller's variable is replaced by the returned DataSet, not merged with the one
            // sent. Any other references kept to the original object do not see the service's
            // changes.
            dsItem = ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void SupplierReturnCheckCurrentItemStatusAsync(System.Data.DataSet dsItem, int SiteID, string strDealerCode) {
            // The asynchronous form takes dsItem by value, so the caller's variable is never
            // updated; the service's DataSet reaches subscribers only through the completed event
            // args.
            this.SupplierReturnCheckCurrentItemStatusAsync(dsItem, SiteID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void SupplierReturnCheckCurrentItemStatusAsync(System.Data.DataSet dsItem, int SiteID, string strDealerCode, object userState) {
            // Creates the item-status callback on first use only.
            if ((this.SupplierReturnCheckCurrentItemStatusOperationCompleted == null)) {
                this.SupplierReturnCheckCurrentItemStatusOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSupplierReturnCheckCurrentItemStatusOperationCompleted);
            }
            // The DataSet is serialized into the request at call time, which happens before this
            // method returns.
            this.InvokeAsync("SupplierReturnCheckCurrentItemStatus", new object[] {
                        dsItem,
                        SiteID,
                        strDealerCode}, this.SupplierReturnCheckCurrentItemStatusOperationCompleted, userState);
        }
        
        /// <summary>
        /// Passes the result array to the args object; its index 0 holds the updated DataSet, not a
        /// return value.
        /// </summary>
        private void OnSupplierReturnCheckCurrentItemStatusOperationCompleted(object arg) {
            if ((this.SupplierReturnCheckCurrentItemStatusCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.SupplierReturnCheckCurrentItemStatusCompleted(this, new SupplierReturnCheckCurrentItemStatusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SupplierReturnExportToExcel", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SupplierReturnExportToExcel(int SupplierReturnID, string strDealerCode) {
            // Sends the return's ID and the dealer code, and gets a DataSet back; no file is
            // produced on the client side by this method.
            object[] results = this.Invoke("SupplierReturnExportToExcel", new object[] {
                        SupplierReturnID,
                        strDealerCode});
            // Returns the first result slot cast to DataSet, or null if the response element is
            // absent.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void SupplierReturnExportToExcelAsync(int SupplierReturnID, string strDealerCode) {
            // Forwards with a null userState.
            this.SupplierReturnExportToExcelAsync(SupplierReturnID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void SupplierReturnExportToExcelAsync(int SupplierReturnID, string strDealerCode, object userState) {
            // Creates this operation's callback once per proxy instance.
            if ((this.SupplierReturnExportToExcelOperationCompleted == null)) {
                this.SupplierReturnExportToExcelOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSupplierReturnExportToExcelOperationCompleted);
            }
            this.InvokeAsync("SupplierReturnExportToExcel", new object[] {
                        SupplierReturnID,
                        strDealerCode}, this.SupplierReturnExportToExcelOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises SupplierReturnExportToExcelCompleted with the finished call's data when a handler
        /// exists.
        /// </summary>
        private void OnSupplierReturnExportToExcelOperationCompleted(object arg) {
            if ((this.SupplierReturnExportToExcelCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.SupplierReturnExportToExcelCompleted(this, new SupplierReturnExportToExcelCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/RetailLatestVersion", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public string RetailLatestVersion(ref string sURL, ref bool bIsCompulsory, string strDealerCode) {
            // sURL and bIsCompulsory are sent with their current values and are also received
            // back, because ref parameters travel both ways in the wrapped request.
            object[] results = this.Invoke("RetailLatestVersion", new object[] {
                        sURL,
                        bIsCompulsory,
                        strDealerCode});
            // Out values follow the return value in parameter order: index 0 is the returned
            // string, 1 is sURL and 2 is bIsCompulsory.
            sURL = ((string)(results[1]));
            // Both ref values are assigned only after Invoke returns. If it throws, the caller's
            // variables keep the values passed in.
            bIsCompulsory = ((bool)(results[2]));
            return ((string)(results[0]));
        }
        
        /// <remarks/>
        public void RetailLatestVersionAsync(string sURL, bool bIsCompulsory, string strDealerCode) {
            // The asynchronous overloads take sURL and bIsCompulsory by value. The service's
            // values for them are reachable only through the completed event args, at indexes 1
            // and 2 of its results.
            this.RetailLatestVersionAsync(sURL, bIsCompulsory, strDealerCode, null);
        }
        
        /// <remarks/>
        public void RetailLatestVersionAsync(string sURL, bool bIsCompulsory, string strDealerCode, object userState) {
            // Creates the version-check callback once and reuses it afterwards.
            if ((this.RetailLatestVersionOperationCompleted == null)) {
                this.RetailLatestVersionOperationCompleted = new System.Threading.SendOrPostCallback(this.OnRetailLatestVersionOperationCompleted);
            }
            // The two values are sent as inputs here too, matching what the blocking call sends.
            this.InvokeAsync("RetailLatestVersion", new object[] {
                        sURL,
                        bIsCompulsory,
                        strDealerCode}, this.RetailLatestVersionOperationCompleted, userState);
        }
        
        /// <summary>
        /// The args object receives the full three-slot results array, so the ref values are kept
        /// alongside the returned string.
        /// </summary>
        private void OnRetailLatestVersionOperationCompleted(object arg) {
            if ((this.RetailLatestVersionCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.RetailLatestVersionCompleted(this, new RetailLatestVersionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/RetailLatestVersionNew", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public string RetailLatestVersionNew(ref string sURL, ref bool bIsCompulsory, bool b64BitVersion, string strDealerCode) {
            // b64BitVersion is sent as input only and takes no result slot, so the indexes match
            // RetailLatestVersion: 0 is the returned string, 1 is sURL, 2 is bIsCompulsory.
            object[] results = this.Invoke("RetailLatestVersionNew", new object[] {
                        sURL,
                        bIsCompulsory,
                        b64BitVersion,
                        strDealerCode});
            // The URL is read from slot 1, after the returned string at slot 0.
            sURL = ((string)(results[1]));
            bIsCompulsory = ((bool)(results[2]));
            // The return value is read last, after both ref parameters have been written back.
            return ((string)(results[0]));
        }
        
        /// <remarks/>
        public void RetailLatestVersionNewAsync(string sURL, bool bIsCompulsory, bool b64BitVersion, string strDealerCode) {
            // Passes the 64-bit flag through with a null userState; the caller's sURL and
            // bIsCompulsory are not changed.
            this.RetailLatestVersionNewAsync(sURL, bIsCompulsory, b64BitVersion, strDealerCode, null);
        }
        
        /// <remarks/>
        public void RetailLatestVersionNewAsync(string sURL, bool bIsCompulsory, bool b64BitVersion, string strDealerCode, object userState) {
            // Uses a callback field separate from RetailLatestVersion, so the two version checks
            // complete through different handlers.
            if ((this.RetailLatestVersionNewOperationCompleted == null)) {
                this.RetailLatestVersionNewOperationCompleted = new System.Threading.SendOrPostCallback(this.OnRetailLatestVersionNewOperationCompleted);
            }
            // Four values are sent in signature order: sURL, bIsCompulsory, b64BitVersion,
            // strDealerCode.
            this.InvokeAsync("RetailLatestVersionNew", new object[] {
                        sURL,
                        bIsCompulsory,
                        b64BitVersion,
                        strDealerCode}, this.RetailLatestVersionNewOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises RetailLatestVersionNewCompleted with all three result slots when a handler is
        /// attached.
        /// </summary>
        private void OnRetailLatestVersionNewOperationCompleted(object arg) {
            if ((this.RetailLatestVersionNewCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.RetailLatestVersionNewCompleted(this, new RetailLatestVersionNewCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/PreviousPhoneNumberList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet PreviousPhoneNumberList(int CustomerID, string DealerCode) {
            // The parameter here is DealerCode rather than strDealerCode, so the request element
            // is named DealerCode; renaming the parameter would change the element name the
            // service receives.
            object[] results = this.Invoke("PreviousPhoneNumberList", new object[] {
                        CustomerID,
                        DealerCode});
            // Returns the previous-number DataSet for the customer, or null if the response
            // element is absent.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void PreviousPhoneNumberListAsync(int CustomerID, string DealerCode) {
            // Forwards with a null userState.
            this.PreviousPhoneNumberListAsync(CustomerID, DealerCode, null);
        }
        
        /// <remarks/>
        public void PreviousPhoneNumberListAsync(int CustomerID, string DealerCode, object userState) {
            // Creates the callback on the first asynchronous call only.
            if ((this.PreviousPhoneNumberListOperationCompleted == null)) {
                this.PreviousPhoneNumberListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnPreviousPhoneNumberListOperationCompleted);
            }
            this.InvokeAsync("PreviousPhoneNumberList", new object[] {
                        CustomerID,
                        DealerCode}, this.PreviousPhoneNumberListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Wraps the finished call's data in the typed args and raises
        /// PreviousPhoneNumberListCompleted if anyone is listening; otherwise the result is
        /// dropped.
        /// </summary>
        private void OnPreviousPhoneNumberListOperationCompleted(object arg) {
            if ((this.PreviousPhoneNumberListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.PreviousPhoneNumberListCompleted(this, new PreviousPhoneNumberListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
    }
}
