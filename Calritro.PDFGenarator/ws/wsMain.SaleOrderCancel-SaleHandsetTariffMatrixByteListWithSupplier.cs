/*
 * Calls a remote SOAP service to cancel, validate and correct sale orders and to fetch sale and
 * handset-tariff matrix data. Each operation has a blocking form and an event-based asynchronous
 * form. Blocking methods hand their arguments to the base class Invoke, which sends the request on
 * the calling thread and returns the decoded response as an object array whose first element is
 * cast to the declared return type. Asynchronous methods create one SendOrPostCallback per
 * operation on first use and start the request with InvokeAsync. On completion, a private handler
 * turns the outcome into the matching public event, so the callback fields and events are the
 * state the two halves share.
 */
namespace Calritro.PDFGenarator.ws {
    using System;
    using System.Web.Services;
    using System.Xml.Serialization;
    using System.ComponentModel;
    using System.Data;
    
    
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        
        /// <summary>
        /// Completion callback for CancelSaleOrders calls. Like each SendOrPostCallback field
        /// below, it stays null until the first asynchronous call of its operation creates it, and
        /// every later call of that operation on this instance reuses it.
        /// </summary>
        private System.Threading.SendOrPostCallback CancelSaleOrdersOperationCompleted;
        
        private System.Threading.SendOrPostCallback SaleOrderCancelOperationCompleted;
        
        private System.Threading.SendOrPostCallback SaleOrderCancelValidateOperationCompleted;
        
        private System.Threading.SendOrPostCallback CorrectSaleOrderStatusOperationCompleted;
        
        private System.Threading.SendOrPostCallback SaleMatrixInitialDataListOperationCompleted;
        
        private System.Threading.SendOrPostCallback SaleDealMatrixInitialDataListOperationCompleted;
        
        private System.Threading.SendOrPostCallback SaleHandsetTariffMatrixListOperationCompleted;
        
        private System.Threading.SendOrPostCallback SaleHandsetTariffMatrixByteListOperationCompleted;
        
        private System.Threading.SendOrPostCallback HandsetTariffMatrixListForPivotOperationCompleted;
        
        private System.Threading.SendOrPostCallback RegeneratecombinationsOperationCompleted;
        
        /// <summary>
        /// The last of the callback fields, for SaleHandsetTariffMatrixByteListWithSupplier; each
        /// field pairs with exactly one On...OperationCompleted handler and one event below.
        /// </summary>
        private System.Threading.SendOrPostCallback SaleHandsetTariffMatrixByteListWithSupplierOperationCompleted;

        /// <summary>
        /// Raised when an asynchronous CancelSaleOrders call ends, whether it succeeded, failed or
        /// was cancelled. Each event here is raised only by its own private completion handler, and
        /// an asynchronous call's result or error reaches the caller only through it.
        /// </summary>
        public event CancelSaleOrdersCompletedEventHandler CancelSaleOrdersCompleted;
        
        public event SaleOrderCancelCompletedEventHandler SaleOrderCancelCompleted;
        
        public event SaleOrderCancelValidateCompletedEventHandler SaleOrderCancelValidateCompleted;
        
        public event CorrectSaleOrderStatusCompletedEventHandler CorrectSaleOrderStatusCompleted;
        
        public event SaleMatrixInitialDataListCompletedEventHandler SaleMatrixInitialDataListCompleted;
        
        public event SaleDealMatrixInitialDataListCompletedEventHandler SaleDealMatrixInitialDataListCompleted;
        
        public event SaleHandsetTariffMatrixListCompletedEventHandler SaleHandsetTariffMatrixListCompleted;
        
        public event SaleHandsetTariffMatrixByteListCompletedEventHandler SaleHandsetTariffMatrixByteListCompleted;
        
        public event HandsetTariffMatrixListForPivotCompletedEventHandler HandsetTariffMatrixListForPivotCompleted;
        
        public event RegeneratecombinationsCompletedEventHandler RegeneratecombinationsCompleted;
        
        /// <summary>
        /// Subscribe before starting SaleHandsetTariffMatrixByteListWithSupplierAsync; if no
        /// handler is attached when the response arrives, that outcome is lost.
        /// </summary>
        public event SaleHandsetTariffMatrixByteListWithSupplierCompletedEventHandler SaleHandsetTariffMatrixByteListWithSupplierCompleted;
        
        /// <summary>
        /// Starts CancelSaleOrders without blocking. The arguments are sent in this order: the sale
        /// order id array, employee id, update date and dealer code. userState comes back unchanged
        /// in the event arguments, so a handler can tell overlapping calls apart, and it is the key
        /// that CancelAsync takes to abandon this call.
        /// </summary>
        public void CancelSaleOrdersAsync(int[] SOIDs, int EmployeeID, System.DateTime dtUpdateDate, string strDealerCode, object userState) {
            // Creating the delegate once avoids a new allocation per call. It binds to this
            // instance's handler, so completions always come back to this object's event.
            if ((this.CancelSaleOrdersOperationCompleted == null)) {
                this.CancelSaleOrdersOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCancelSaleOrdersOperationCompleted);
            }
            // InvokeAsync returns at once. When the response arrives, the base class posts the
            // callback through the synchronization context captured when the call started, so in a
            // UI application the event runs on the thread that made the call.
            this.InvokeAsync("CancelSaleOrders", new object[] {
                        SOIDs,
                        EmployeeID,
                        dtUpdateDate,
                        strDealerCode}, this.CancelSaleOrdersOperationCompleted, userState);
        }
        
        /// <summary>
        /// Converts the base class's completion data into the operation-specific event arguments.
        /// If nobody has subscribed to CancelSaleOrdersCompleted, the outcome, including any error,
        /// is discarded without notice.
        /// </summary>
        private void OnCancelSaleOrdersOperationCompleted(object arg) {
            if ((this.CancelSaleOrdersCompleted != null)) {
                // The posted argument is the InvokeCompletedEventArgs built by InvokeAsync, so the
                // cast holds for callbacks created in CancelSaleOrdersAsync.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Results, Error, Cancelled and UserState are passed through as received; when
                // Error is set or Cancelled is true, Results carries no usable answer.
                this.CancelSaleOrdersCompleted(this, new CancelSaleOrdersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// The attribute fixes the SOAPAction header and the request and response namespaces. With
        /// literal use and wrapped style, the arguments go out as child elements of a
        /// SaleOrderCancel element named after the parameters, so renaming a parameter changes the
        /// message the service receives.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderCancel", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public bool SaleOrderCancel(int iSaleOrderID, System.DateTime dtUpdateDate, int iLoginEmployeeID, string strDealerCode) {
            // Invoke finds this method's serialization metadata through the name string and maps
            // the array onto the parameters by position, so the string must equal the method name
            // and the array order must match the signature. A SOAP fault or transport failure is
            // thrown from here as an exception rather than returned as false.
            object[] results = this.Invoke("SaleOrderCancel", new object[] {
                        iSaleOrderID,
                        dtUpdateDate,
                        iLoginEmployeeID,
                        strDealerCode});
            // The wrapped response holds one return value, read from element zero and unboxed to
            // bool.
            return ((bool)(results[0]));
        }
        
        /// <summary>
        /// Overload without a state object: it passes null as userState, so the completion handler
        /// cannot distinguish concurrent calls started through it.
        /// </summary>
        public void SaleOrderCancelAsync(int iSaleOrderID, System.DateTime dtUpdateDate, int iLoginEmployeeID, string strDealerCode) {
            this.SaleOrderCancelAsync(iSaleOrderID, dtUpdateDate, iLoginEmployeeID, strDealerCode, null);
        }
        
        /// <summary>
        /// Same request as SaleOrderCancel, but the result arrives through SaleOrderCancelCompleted
        /// instead of a return value; supply a distinct userState for each call that may overlap
        /// another.
        /// </summary>
        public void SaleOrderCancelAsync(int iSaleOrderID, System.DateTime dtUpdateDate, int iLoginEmployeeID, string strDealerCode, object userState) {
            if ((this.SaleOrderCancelOperationCompleted == null)) {
                this.SaleOrderCancelOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaleOrderCancelOperationCompleted);
            }
            // The array keeps the synchronous signature's order (sale order id, update date, login
            // employee id, dealer code) because InvokeAsync reads the same method metadata as
            // Invoke.
            this.InvokeAsync("SaleOrderCancel", new object[] {
                        iSaleOrderID,
                        dtUpdateDate,
                        iLoginEmployeeID,
                        strDealerCode}, this.SaleOrderCancelOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises SaleOrderCancelCompleted with the outcome; does nothing when no handler is
        /// attached.
        /// </summary>
        private void OnSaleOrderCancelOperationCompleted(object arg) {
            if ((this.SaleOrderCancelCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.SaleOrderCancelCompleted(this, new SaleOrderCancelCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Request wrapper is SaleOrderCancelValidate with two child elements, the sale order id
        /// and dealer code, in that order.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderCancelValidate", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public bool SaleOrderCancelValidate(int iSaleOrderID, string strDealerCode) {
            // Only two values are sent, so the array must have exactly these two elements in
            // signature order for Invoke to serialize it.
            object[] results = this.Invoke("SaleOrderCancelValidate", new object[] {
                        iSaleOrderID,
                        strDealerCode});
            // The service's answer comes back as a single boolean in element zero; network or
            // fault errors are thrown instead.
            return ((bool)(results[0]));
        }
        
        /// <summary>
        /// Starts SaleOrderCancelValidate with a null state object; the answer is delivered through
        /// SaleOrderCancelValidateCompleted.
        /// </summary>
        public void SaleOrderCancelValidateAsync(int iSaleOrderID, string strDealerCode) {
            this.SaleOrderCancelValidateAsync(iSaleOrderID, strDealerCode, null);
        }
        
        /// <summary>
        /// Creates the validation callback on first use, then sends the same two arguments as the
        /// blocking form.
        /// </summary>
        public void SaleOrderCancelValidateAsync(int iSaleOrderID, string strDealerCode, object userState) {
            if ((this.SaleOrderCancelValidateOperationCompleted == null)) {
                this.SaleOrderCancelValidateOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaleOrderCancelValidateOperationCompleted);
            }
            // The userState given here is what the event arguments' UserState returns to the
            // handler.
            this.InvokeAsync("SaleOrderCancelValidate", new object[] {
                        iSaleOrderID,
                        strDealerCode}, this.SaleOrderCancelValidateOperationCompleted, userState);
        }
        
        /// <summary>
        /// Forwards the validation outcome to SaleOrderCancelValidateCompleted subscribers, if any.
        /// </summary>
        private void OnSaleOrderCancelValidateOperationCompleted(object arg) {
            if ((this.SaleOrderCancelValidateCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.SaleOrderCancelValidateCompleted(this, new SaleOrderCancelValidateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Same wrapped literal binding as the other operations; the request element is
        /// CorrectSaleOrderStatus in the service namespace.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CorrectSaleOrderStatus", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public bool CorrectSaleOrderStatus(int iSaleOrderID, string strDealerCode) {
            // Sends the sale order id and dealer code and waits on the calling thread for the
            // reply.
            object[] results = this.Invoke("CorrectSaleOrderStatus", new object[] {
                        iSaleOrderID,
                        strDealerCode});
            // The boolean reply is taken from element zero of the decoded response.
            return ((bool)(results[0]));
        }
        
        /// <summary>
        /// Null-state overload of CorrectSaleOrderStatusAsync.
        /// </summary>
        public void CorrectSaleOrderStatusAsync(int iSaleOrderID, string strDealerCode) {
            this.CorrectSaleOrderStatusAsync(iSaleOrderID, strDealerCode, null);
        }
        
        /// <summary>
        /// Starts CorrectSaleOrderStatus in the background and reports through
        /// CorrectSaleOrderStatusCompleted.
        /// </summary>
        public void CorrectSaleOrderStatusAsync(int iSaleOrderID, string strDealerCode, object userState) {
            if ((this.CorrectSaleOrderStatusOperationCompleted == null)) {
                this.CorrectSaleOrderStatusOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCorrectSaleOrderStatusOperationCompleted);
            }
            // The operation name string must match the blocking method's name exactly, because it
            // selects the serialization metadata.
            this.InvokeAsync("CorrectSaleOrderStatus", new object[] {
                        iSaleOrderID,
                        strDealerCode}, this.CorrectSaleOrderStatusOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises CorrectSaleOrderStatusCompleted only when a handler is attached.
        /// </summary>
        private void OnCorrectSaleOrderStatusOperationCompleted(object arg) {
            if ((this.CorrectSaleOrderStatusCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.CorrectSaleOrderStatusCompleted(this, new CorrectSaleOrderStatusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// The response element is read back into a System.Data.DataSet by the XML serializer, so
        /// the caller receives a DataSet object built from the reply.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleMatrixInitialDataList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SaleMatrixInitialDataList(string strDealerCode) {
            // A single argument, the dealer code, forms the whole request body.
            object[] results = this.Invoke("SaleMatrixInitialDataList", new object[] {
                        strDealerCode});
            // Element zero is cast to DataSet; its tables and columns are whatever the service's
            // reply describes.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Null-state overload of SaleMatrixInitialDataListAsync.
        /// </summary>
        public void SaleMatrixInitialDataListAsync(string strDealerCode) {
            this.SaleMatrixInitialDataListAsync(strDealerCode, null);
        }
        
        /// <summary>
        /// Background form of SaleMatrixInitialDataList; the DataSet arrives in
        /// SaleMatrixInitialDataListCompleted's event arguments.
        /// </summary>
        public void SaleMatrixInitialDataListAsync(string strDealerCode, object userState) {
            if ((this.SaleMatrixInitialDataListOperationCompleted == null)) {
                this.SaleMatrixInitialDataListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaleMatrixInitialDataListOperationCompleted);
            }
            // One-element argument array matching the single dealer code parameter.
            this.InvokeAsync("SaleMatrixInitialDataList", new object[] {
                        strDealerCode}, this.SaleMatrixInitialDataListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Wraps the completion data in SaleMatrixInitialDataListCompletedEventArgs and raises the
        /// event if anyone listens.
        /// </summary>
        private void OnSaleMatrixInitialDataListOperationCompleted(object arg) {
            if ((this.SaleMatrixInitialDataListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.SaleMatrixInitialDataListCompleted(this, new SaleMatrixInitialDataListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Request element SaleDealMatrixInitialDataList carries the site id followed by the dealer
        /// code.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleDealMatrixInitialDataList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SaleDealMatrixInitialDataList(int SiteID, string strDealerCode) {
            // Site id precedes the dealer code here, matching the signature; swapping them would
            // not compile because their types differ.
            object[] results = this.Invoke("SaleDealMatrixInitialDataList", new object[] {
                        SiteID,
                        strDealerCode});
            // Returns the DataSet found in element zero of the reply.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Null-state overload of SaleDealMatrixInitialDataListAsync.
        /// </summary>
        public void SaleDealMatrixInitialDataListAsync(int SiteID, string strDealerCode) {
            this.SaleDealMatrixInitialDataListAsync(SiteID, strDealerCode, null);
        }
        
        /// <summary>
        /// Background form; the callback is created on first use and reused afterward.
        /// </summary>
        public void SaleDealMatrixInitialDataListAsync(int SiteID, string strDealerCode, object userState) {
            if ((this.SaleDealMatrixInitialDataListOperationCompleted == null)) {
                this.SaleDealMatrixInitialDataListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaleDealMatrixInitialDataListOperationCompleted);
            }
            // Arguments keep the signature order, as InvokeAsync maps them by position.
            this.InvokeAsync("SaleDealMatrixInitialDataList", new object[] {
                        SiteID,
                        strDealerCode}, this.SaleDealMatrixInitialDataListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises SaleDealMatrixInitialDataListCompleted with results, error, cancellation flag and
        /// state.
        /// </summary>
        private void OnSaleDealMatrixInitialDataListOperationCompleted(object arg) {
            if ((this.SaleDealMatrixInitialDataListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.SaleDealMatrixInitialDataListCompleted(this, new SaleDealMatrixInitialDataListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Twelve parameters are sent as twelve wrapped child elements; seven adjacent ints and
        /// several bools share types, so a misordered call still compiles and silently sends wrong
        /// filters.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleHandsetTariffMatrixList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SaleHandsetTariffMatrixList(int CountryID, int SiteID, int NetworkID, int ServiceProviderID, int ConnectionTypeID, int BusinessTypeID, int ManufactureID, bool bDisplayGP, string sCurrencySymbol, string strDealerCode, bool bAllowNonSaleStaffCommission, bool bOverrideHansetTariffRestriction) {
            // The array order must track the signature exactly: seven ids, then the display flag,
            // currency symbol, dealer code and two boolean switches.
            object[] results = this.Invoke("SaleHandsetTariffMatrixList", new object[] {
                        CountryID,
                        SiteID,
                        NetworkID,
                        ServiceProviderID,
                        ConnectionTypeID,
                        BusinessTypeID,
                        ManufactureID,
                        bDisplayGP,
                        sCurrencySymbol,
                        strDealerCode,
                        bAllowNonSaleStaffCommission,
                        bOverrideHansetTariffRestriction});
            // The matrix comes back as a DataSet in element zero.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Null-state overload of SaleHandsetTariffMatrixListAsync.
        /// </summary>
        public void SaleHandsetTariffMatrixListAsync(int CountryID, int SiteID, int NetworkID, int ServiceProviderID, int ConnectionTypeID, int BusinessTypeID, int ManufactureID, bool bDisplayGP, string sCurrencySymbol, string strDealerCode, bool bAllowNonSaleStaffCommission, bool bOverrideHansetTariffRestriction) {
            this.SaleHandsetTariffMatrixListAsync(CountryID, SiteID, NetworkID, ServiceProviderID, ConnectionTypeID, BusinessTypeID, ManufactureID, bDisplayGP, sCurrencySymbol, strDealerCode, bAllowNonSaleStaffCommission, bOverrideHansetTariffRestriction, null);
        }
        
        /// <summary>
        /// Background form of SaleHandsetTariffMatrixList; the DataSet arrives through
        /// SaleHandsetTariffMatrixListCompleted.
        /// </summary>
        public void SaleHandsetTariffMatrixListAsync(int CountryID, int SiteID, int NetworkID, int ServiceProviderID, int ConnectionTypeID, int BusinessTypeID, int ManufactureID, bool bDisplayGP, string sCurrencySymbol, string strDealerCode, bool bAllowNonSaleStaffCommission, bool bOverrideHansetTariffRestriction, object userState) {
            if ((this.SaleHandsetTariffMatrixListOperationCompleted == null)) {
                this.SaleHandsetTariffMatrixListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaleHandsetTariffMatrixListOperationCompleted);
            }
            // The same twelve values in the same positional order as the blocking call.
            this.InvokeAsync("SaleHandsetTariffMatrixList", new object[] {
                        CountryID,
                        SiteID,
                        NetworkID,
                        ServiceProviderID,
                        ConnectionTypeID,
                        BusinessTypeID,
                        ManufactureID,
                        bDisplayGP,
                        sCurrencySymbol,
                        strDealerCode,
                        bAllowNonSaleStaffCommission,
                        bOverrideHansetTariffRestriction}, this.SaleHandsetTariffMatrixListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Forwards the matrix outcome to SaleHandsetTariffMatrixListCompleted subscribers.
        /// </summary>
        private void OnSaleHandsetTariffMatrixListOperationCompleted(object arg) {
            if ((this.SaleHandsetTariffMatrixListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.SaleHandsetTariffMatrixListCompleted(this, new SaleHandsetTariffMatrixListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Same arguments as SaleHandsetTariffMatrixList, but the return is declared as
        /// base64Binary: the service sends base64 text, which the serializer decodes to bytes, and
        /// interpreting those bytes is left to the caller.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleHandsetTariffMatrixByteList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute(DataType="base64Binary")]
        public byte[] SaleHandsetTariffMatrixByteList(int CountryID, int SiteID, int NetworkID, int ServiceProviderID, int ConnectionTypeID, int BusinessTypeID, int ManufactureID, bool bDisplayGP, string sCurrencySymbol, string strDealerCode, bool bAllowNonSaleStaffCommission, bool bOverrideHansetTariffRestriction) {
            // Twelve arguments in signature order; a mismatch in count or order breaks
            // serialization or sends wrong values.
            object[] results = this.Invoke("SaleHandsetTariffMatrixByteList", new object[] {
                        CountryID,
                        SiteID,
                        NetworkID,
                        ServiceProviderID,
                        ConnectionTypeID,
                        BusinessTypeID,
                        ManufactureID,
                        bDisplayGP,
                        sCurrencySymbol,
                        strDealerCode,
                        bAllowNonSaleStaffCommission,
                        bOverrideHansetTariffRestriction});
            // The decoded byte array is read from element zero of the reply.
            return ((byte[])(results[0]));
        }
        
        /// <summary>
        /// Null-state overload of SaleHandsetTariffMatrixByteListAsync.
        /// </summary>
        public void SaleHandsetTariffMatrixByteListAsync(int CountryID, int SiteID, int NetworkID, int ServiceProviderID, int ConnectionTypeID, int BusinessTypeID, int ManufactureID, bool bDisplayGP, string sCurrencySymbol, string strDealerCode, bool bAllowNonSaleStaffCommission, bool bOverrideHansetTariffRestriction) {
            this.SaleHandsetTariffMatrixByteListAsync(CountryID, SiteID, NetworkID, ServiceProviderID, ConnectionTypeID, BusinessTypeID, ManufactureID, bDisplayGP, sCurrencySymbol, strDealerCode, bAllowNonSaleStaffCommission, bOverrideHansetTariffRestriction, null);
        }
        
        /// <summary>
        /// Background form; the byte array is delivered through
        /// SaleHandsetTariffMatrixByteListCompleted.
        /// </summary>
        public void SaleHandsetTariffMatrixByteListAsync(int CountryID, int SiteID, int NetworkID, int ServiceProviderID, int ConnectionTypeID, int BusinessTypeID, int ManufactureID, bool bDisplayGP, string sCurrencySymbol, string strDealerCode, bool bAllowNonSaleStaffCommission, bool bOverrideHansetTariffRestriction, object userState) {
            if ((this.SaleHandsetTariffMatrixByteListOperationCompleted == null)) {
                this.SaleHandsetTariffMatrixByteListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaleHandsetTariffMatrixByteListOperationCompleted);
            }
            // Same positional order as the blocking method, since InvokeAsync uses its metadata.
            this.InvokeAsync("SaleHandsetTariffMatrixByteList", new object[] {
                        CountryID,
                        SiteID,
                        NetworkID,
                        ServiceProviderID,
                        ConnectionTypeID,
                        BusinessTypeID,
                        ManufactureID,
                        bDisplayGP,
                        sCurrencySymbol,
                        strDealerCode,
                        bAllowNonSaleStaffCommission,
                        bOverrideHansetTariffRestriction}, this.SaleHandsetTariffMatrixByteListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises SaleHandsetTariffMatrixByteListCompleted when a handler is attached.
        /// </summary>
        private void OnSaleHandsetTariffMatrixByteListOperationCompleted(object arg) {
            if ((this.SaleHandsetTariffMatrixByteListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.SaleHandsetTariffMatrixByteListCompleted(this, new SaleHandsetTariffMatrixByteListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Extends the byte-list request with two more flags and an employee id appended at the
        /// end, fifteen elements in all; the reply is again base64 decoded to bytes.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/HandsetTariffMatrixListForPivot", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute(DataType="base64Binary")]
        public byte[] HandsetTariffMatrixListForPivot(int CountryID, int SiteID, int NetworkID, int ServiceProviderID, int ConnectionTypeID, int BusinessTypeID, int ManufactureID, bool bDisplayGP, string sCurrencySymbol, string strDealerCode, bool bAllowNonSaleStaffCommission, bool bOverrideHansetTariffRestriction, bool bIsInMatrix, bool bIsInHandsetTariffRestriction, int EmployeeID) {
            // The extra bIsInMatrix, bIsInHandsetTariffRestriction and EmployeeID values follow
            // the twelve shared arguments, in that order.
            object[] results = this.Invoke("HandsetTariffMatrixListForPivot", new object[] {
                        CountryID,
                        SiteID,
                        NetworkID,
                        ServiceProviderID,
                        ConnectionTypeID,
                        BusinessTypeID,
                        ManufactureID,
                        bDisplayGP,
                        sCurrencySymbol,
                        strDealerCode,
                        bAllowNonSaleStaffCommission,
                        bOverrideHansetTariffRestriction,
                        bIsInMatrix,
                        bIsInHandsetTariffRestriction,
                        EmployeeID});
            // The decoded bytes are read from element zero.
            return ((byte[])(results[0]));
        }
        
        /// <summary>
        /// Null-state overload of HandsetTariffMatrixListForPivotAsync.
        /// </summary>
        public void HandsetTariffMatrixListForPivotAsync(int CountryID, int SiteID, int NetworkID, int ServiceProviderID, int ConnectionTypeID, int BusinessTypeID, int ManufactureID, bool bDisplayGP, string sCurrencySymbol, string strDealerCode, bool bAllowNonSaleStaffCommission, bool bOverrideHansetTariffRestriction, bool bIsInMatrix, bool bIsInHandsetTariffRestriction, int EmployeeID) {
            this.HandsetTariffMatrixListForPivotAsync(CountryID, SiteID, NetworkID, ServiceProviderID, ConnectionTypeID, BusinessTypeID, ManufactureID, bDisplayGP, sCurrencySymbol, strDealerCode, bAllowNonSaleStaffCommission, bOverrideHansetTariffRestriction, bIsInMatrix, bIsInHandsetTariffRestriction, EmployeeID, null);
        }
        
        /// <summary>
        /// Background form of HandsetTariffMatrixListForPivot; results arrive through
        /// HandsetTariffMatrixListForPivotCompleted.
        /// </summary>
        public void HandsetTariffMatrixListForPivotAsync(int CountryID, int SiteID, int NetworkID, int ServiceProviderID, int ConnectionTypeID, int BusinessTypeID, int ManufactureID, bool bDisplayGP, string sCurrencySymbol, string strDealerCode, bool bAllowNonSaleStaffCommission, bool bOverrideHansetTariffRestriction, bool bIsInMatrix, bool bIsInHandsetTariffRestriction, int EmployeeID, object userState) {
            if ((this.HandsetTariffMatrixListForPivotOperationCompleted == null)) {
                this.HandsetTariffMatrixListForPivotOperationCompleted = new System.Threading.SendOrPostCallback(this.OnHandsetTariffMatrixListForPivotOperationCompleted);
            }
            // Fifteen values, ordered as in the signature.
            this.InvokeAsync("HandsetTariffMatrixListForPivot", new object[] {
                        CountryID,
                        SiteID,
                        NetworkID,
                        ServiceProviderID,
                        ConnectionTypeID,
                        BusinessTypeID,
                        ManufactureID,
                        bDisplayGP,
                        sCurrencySymbol,
                        strDealerCode,
                        bAllowNonSaleStaffCommission,
                        bOverrideHansetTariffRestriction,
                        bIsInMatrix,
                        bIsInHandsetTariffRestriction,
                        EmployeeID}, this.HandsetTariffMatrixListForPivotOperationCompleted, userState);
        }
        
        /// <summary>
        /// Forwards the pivot data outcome to HandsetTariffMatrixListForPivotCompleted subscribers.
        /// </summary>
        private void OnHandsetTariffMatrixListForPivotOperationCompleted(object arg) {
            if ((this.HandsetTariffMatrixListForPivotCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.HandsetTariffMatrixListForPivotCompleted(this, new HandsetTariffMatrixListForPivotCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// The operation name uses a lowercase c, and that exact spelling is what the action
        /// header, wrapper element and Invoke name string carry.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/Regeneratecombinations", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public bool Regeneratecombinations(int CountryID, int SiteID, int NetworkID, int ServiceProviderID, int ConnectionTypeID, int BusinessTypeID, int ManufactureID, string strDealerCode) {
            // Sends seven ids and the dealer code; the name string must keep the method's exact
            // casing to find its metadata.
            object[] results = this.Invoke("Regeneratecombinations", new object[] {
                        CountryID,
                        SiteID,
                        NetworkID,
                        ServiceProviderID,
                        ConnectionTypeID,
                        BusinessTypeID,
                        ManufactureID,
                        strDealerCode});
            // The service's boolean reply is read from element zero.
            return ((bool)(results[0]));
        }
        
        /// <summary>
        /// Null-state overload of RegeneratecombinationsAsync.
        /// </summary>
        public void RegeneratecombinationsAsync(int CountryID, int SiteID, int NetworkID, int ServiceProviderID, int ConnectionTypeID, int BusinessTypeID, int ManufactureID, string strDealerCode) {
            this.RegeneratecombinationsAsync(CountryID, SiteID, NetworkID, ServiceProviderID, ConnectionTypeID, BusinessTypeID, ManufactureID, strDealerCode, null);
        }
        
        /// <summary>
        /// Background form; the boolean arrives through RegeneratecombinationsCompleted.
        /// </summary>
        public void RegeneratecombinationsAsync(int CountryID, int SiteID, int NetworkID, int ServiceProviderID, int ConnectionTypeID, int BusinessTypeID, int ManufactureID, string strDealerCode, object userState) {
            if ((this.RegeneratecombinationsOperationCompleted == null)) {
                this.RegeneratecombinationsOperationCompleted = new System.Threading.SendOrPostCallback(this.OnRegeneratecombinationsOperationCompleted);
            }
            // Eight arguments in the same order as the blocking call.
            this.InvokeAsync("Regeneratecombinations", new object[] {
                        CountryID,
                        SiteID,
                        NetworkID,
                        ServiceProviderID,
                        ConnectionTypeID,
                        BusinessTypeID,
                        ManufactureID,
                        strDealerCode}, this.RegeneratecombinationsOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises RegeneratecombinationsCompleted only when subscribed.
        /// </summary>
        private void OnRegeneratecombinationsOperationCompleted(object arg) {
            if ((this.RegeneratecombinationsCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.RegeneratecombinationsCompleted(this, new RegeneratecombinationsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// The two string literals join into one SOAPAction value; it must equal the action the
        /// service expects, so the trailing empty piece changes nothing.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleHandsetTariffMatrixByteListWithSupplier" +
            "", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute(DataType="base64Binary")]
        public byte[] SaleHandsetTariffMatrixByteListWithSupplier(int CountryID, int SiteID, int NetworkID, int ServiceProviderID, int ConnectionTypeID, int BusinessTypeID, int ManufactureID, bool bDisplayGP, string sCurrencySymbol, string strDealerCode, int SupplierID, bool bAllowNonSaleStaffCommission) {
            // The array follows this method's own order, with SupplierID as the eleventh element
            // and the commission flag last.
            object[] results = this.Invoke("SaleHandsetTariffMatrixByteListWithSupplier", new object[] {
                        CountryID,
                        SiteID,
                        NetworkID,
                        ServiceProviderID,
                        ConnectionTypeID,
                        BusinessTypeID,
                        ManufactureID,
                        bDisplayGP,
                        sCurrencySymbol,
                        strDealerCode,
                        SupplierID,
                        bAllowNonSaleStaffCommission});
            // The decoded byte array is read from element zero of the reply.
            return ((byte[])(results[0]));
        }
        
        /// <summary>
        /// Null-state overload of SaleHandsetTariffMatrixByteListWithSupplierAsync.
        /// </summary>
        public void SaleHandsetTariffMatrixByteListWithSupplierAsync(int CountryID, int SiteID, int NetworkID, int ServiceProviderID, int ConnectionTypeID, int BusinessTypeID, int ManufactureID, bool bDisplayGP, string sCurrencySymbol, string strDealerCode, int SupplierID, bool bAllowNonSaleStaffCommission) {
            this.SaleHandsetTariffMatrixByteListWithSupplierAsync(CountryID, SiteID, NetworkID, ServiceProviderID, ConnectionTypeID, BusinessTypeID, ManufactureID, bDisplayGP, sCurrencySymbol, strDealerCode, SupplierID, bAllowNonSaleStaffCommission, null);
        }
        
        /// <summary>
        /// Background form; creates its callback on first use and reports through
        /// SaleHandsetTariffMatrixByteListWithSupplierCompleted.
        /// </summary>
        public void SaleHandsetTariffMatrixByteListWithSupplierAsync(int CountryID, int SiteID, int NetworkID, int ServiceProviderID, int ConnectionTypeID, int BusinessTypeID, int ManufactureID, bool bDisplayGP, string sCurrencySymbol, string strDealerCode, int SupplierID, bool bAllowNonSaleStaffCommission, object userState) {
            if ((this.SaleHandsetTariffMatrixByteListWithSupplierOperationCompleted == null)) {
                this.SaleHandsetTariffMatrixByteListWithSupplierOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaleHandsetTariffMatrixByteListWithSupplierOperationCompleted);
            }
            // Keeps the supplier-specific order, with SupplierID before the commission flag, as
            // the blocking method does.
            this.InvokeAsync("SaleHandsetTariffMatrixByteListWithSupplier", new object[] {
                        CountryID,
                        SiteID,
                        NetworkID,
                        ServiceProviderID,
                        ConnectionTypeID,
                        BusinessTypeID,
                        ManufactureID,
                        bDisplayGP,
                        sCurrencySymbol,
                        strDealerCode,
                        SupplierID,
                        bAllowNonSaleStaffCommission}, this.SaleHandsetTariffMatrixByteListWithSupplierOperationCompleted, userState);
        }
        
        /// <summary>
        /// Wraps the completion data for the supplier variant and raises its event if a handler is
        /// attached.
        /// </summary>
        private void OnSaleHandsetTariffMatrixByteListWithSupplierOperationCompleted(object arg) {
            if ((this.SaleHandsetTariffMatrixByteListWithSupplierCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // UserState is returned unchanged so the handler can match this result to the call
                // that started it.
                this.SaleHandsetTariffMatrixByteListWithSupplierCompleted(this, new SaleHandsetTariffMatrixByteListWithSupplierCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
    }
}
