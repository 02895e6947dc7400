/*
 * Proxy methods that forward calls to remote SOAP operations (account balance lists, history,
 * payment, invoice, voucher and GRN operations), built on the SoapHttpClientProtocol base class.
 * For all but the last operation there is a blocking method, two ...Async overloads and a private
 * completion handler. The blocking method hands its arguments to Invoke and casts the first
 * result; the async overloads start the same call through InvokeAsync, and the handler turns the
 * finished call into that operation's ...Completed event. Each operation keeps one
 * SendOrPostCallback field, created on the first async call and reused after that. Invoke and
 * InvokeAsync are both given the blocking method's name, so that method's signature and SOAP
 * attribute set the wire format for both forms.
 */
namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    using System.Web.Services;
    using System.ComponentModel;
    using System.Web.Services.Protocols;
    using System;
    using System.Xml.Serialization;
    using System.Data;

    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        
        /// <summary>
        /// Blocking call to the remote getAccountBalanceList operation. The attribute sets the
        /// SOAPAction value and the request and response namespaces. Wrapped means the ten
        /// arguments travel as child elements of one element named after the operation, with
        /// parameter names as element names, so renaming a parameter changes the request the
        /// service receives. Literal means they are written as plain XML without SOAP-encoding type
        /// markup. The calling thread waits until the response arrives, or until the base class
        /// throws, for example on a SOAP fault or a transport error.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/getAccountBalanceList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet getAccountBalanceList(bool IsdealerOrCustomer, bool Isoutstanding, string CustName, System.DateTime FromDate, System.DateTime ToDate, string reference, string strDealerCode, int iAccMgrID, int iCustomerCategoryID, int SourceID) {
            // The string must equal this method's own name, because the base class looks up the
            // serialization metadata by that name. The array must list the arguments in the same
            // order as the parameter list, since values are paired with element names by position.
            // If the two booleans were swapped here, the service would read Isoutstanding as
            // IsdealerOrCustomer with no error raised.
            object[] results = this.Invoke("getAccountBalanceList", new object[] {
                        IsdealerOrCustomer,
                        Isoutstanding,
                        CustName,
                        FromDate,
                        ToDate,
                        reference,
                        strDealerCode,
                        iAccMgrID,
                        iCustomerCategoryID,
                        SourceID});
            // Invoke returns the method's return value at index 0, with any out parameters after
            // it. The cast throws InvalidCastException if that slot holds something other than a
            // DataSet, and a null result comes back as null.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Overload without caller state. It forwards to the overload below with null as userState,
        /// so handlers of getAccountBalanceListCompleted get a null UserState and cannot tell
        /// overlapping calls apart by it.
        /// </summary>
        public void getAccountBalanceListAsync(bool IsdealerOrCustomer, bool Isoutstanding, string CustName, System.DateTime FromDate, System.DateTime ToDate, string reference, string strDealerCode, int iAccMgrID, int iCustomerCategoryID, int SourceID) {
            this.getAccountBalanceListAsync(IsdealerOrCustomer, Isoutstanding, CustName, FromDate, ToDate, reference, strDealerCode, iAccMgrID, iCustomerCategoryID, SourceID, null);
        }

        /// <summary>
        /// Starts the same remote call without blocking. The result does not come back from this
        /// method; it arrives later through OngetAccountBalanceListOperationCompleted and the
        /// getAccountBalanceListCompleted event. userState is passed through as is and returns in
        /// the event arguments, which lets a caller match each response to its request.
        /// </summary>
        public void getAccountBalanceListAsync(bool IsdealerOrCustomer, bool Isoutstanding, string CustName, System.DateTime FromDate, System.DateTime ToDate, string reference, string strDealerCode, int iAccMgrID, int iCustomerCategoryID, int SourceID, object userState) {
            // The callback delegate is built only on the first async call and kept in the field,
            // so later calls reuse one instance instead of allocating a new delegate each time.
            if ((this.getAccountBalanceListOperationCompleted == null)) {
                this.getAccountBalanceListOperationCompleted = new System.Threading.SendOrPostCallback(this.OngetAccountBalanceListOperationCompleted);
            }
            // The operation name and the argument order must match the blocking
            // getAccountBalanceList method, because InvokeAsync serializes the arguments using
            // that method's metadata. The stored callback is what the base class calls when the
            // call ends, whether it succeeded, failed or was cancelled.
            this.InvokeAsync("getAccountBalanceList", new object[] {
                        IsdealerOrCustomer,
                        Isoutstanding,
                        CustName,
                        FromDate,
                        ToDate,
                        reference,
                        strDealerCode,
                        iAccMgrID,
                        iCustomerCategoryID,
                        SourceID}, this.getAccountBalanceListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler posted through the SendOrPostCallback given to InvokeAsync. It runs
        /// on the synchronization context that was current when the call started, for a UI thread
        /// that thread. With no subscriber the handler does nothing, and the outcome, including any
        /// Error, is not passed on anywhere.
        /// </summary>
        private void OngetAccountBalanceListOperationCompleted(object arg) {
            if ((this.getAccountBalanceListCompleted != null)) {
                // The object from the base class is an InvokeCompletedEventArgs. Its Results,
                // Error, Cancelled and UserState are handed, in that order, to the
                // operation-specific event arguments that subscribers read.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.getAccountBalanceListCompleted(this, new getAccountBalanceListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <summary>
        /// Blocking call to ShowHistory with three arguments. The RequestNamespace literal is split
        /// over two lines and joined with +, a constant expression, so the attribute still gets one
        /// string equal to the namespace used by the other operations. For example, ShowHistory(5,
        /// 2, "X") sends ID=5, Type=2 and strDealerCode="X" inside one wrapped element and returns
        /// the DataSet found at results[0].
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ShowHistory", RequestNamespace="http://tempuri.org/calritroservices/" +
            "wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ShowHistory(int ID, int Type, string strDealerCode) {
            // The order ID, Type, strDealerCode matches the parameter list, which the base class
            // relies on when it pairs values with element names.
            object[] results = this.Invoke("ShowHistory", new object[] {
                        ID,
                        Type,
                        strDealerCode});
            // A response whose first result is not a DataSet makes this cast throw
            // InvalidCastException; null passes through as null.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Passes null as userState, so ShowHistoryCompleted handlers receive a null UserState for
        /// calls started here.
        /// </summary>
        public void ShowHistoryAsync(int ID, int Type, string strDealerCode) {
            this.ShowHistoryAsync(ID, Type, strDealerCode, null);
        }
        
        /// <summary>
        /// Non-blocking form of ShowHistory; the DataSet reaches the caller through the
        /// ShowHistoryCompleted event, along with the userState given here.
        /// </summary>
        public void ShowHistoryAsync(int ID, int Type, string strDealerCode, object userState) {
            // The callback field is filled once and then reused, so repeated async calls share a
            // single delegate.
            if ((this.ShowHistoryOperationCompleted == null)) {
                this.ShowHistoryOperationCompleted = new System.Threading.SendOrPostCallback(this.OnShowHistoryOperationCompleted);
            }
            // Name and argument order must match the blocking ShowHistory, whose metadata
            // InvokeAsync uses to build the request.
            this.InvokeAsync("ShowHistory", new object[] {
                        ID,
                        Type,
                        strDealerCode}, this.ShowHistoryOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises ShowHistoryCompleted only when a handler is attached; with none, the outcome of
        /// the finished call is not passed on.
        /// </summary>
        private void OnShowHistoryOperationCompleted(object arg) {
            if ((this.ShowHistoryCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Results, Error, Cancelled and UserState from the base class go into
                // ShowHistoryCompletedEventArgs in the same order as in the other handlers.
                this.ShowHistoryCompleted(this, new ShowHistoryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Blocking call to ShowHistoryForContra. It takes the same first three arguments as
        /// ShowHistory plus ContraDate and CustomerID, and is a separate remote operation with its
        /// own SOAPAction. ContraDate is written as an XML dateTime value.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ShowHistoryForContra", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ShowHistoryForContra(int ID, int Type, string strDealerCode, System.DateTime ContraDate, int CustomerID) {
            // Five values in parameter order; ContraDate and CustomerID come fourth and fifth,
            // matching their element positions in the request.
            object[] results = this.Invoke("ShowHistoryForContra", new object[] {
                        ID,
                        Type,
                        strDealerCode,
                        ContraDate,
                        CustomerID});
            // First result holds the returned DataSet; any other type makes the cast throw.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Forwards with a null userState, so ShowHistoryForContraCompleted handlers see no caller
        /// state for this call.
        /// </summary>
        public void ShowHistoryForContraAsync(int ID, int Type, string strDealerCode, System.DateTime ContraDate, int CustomerID) {
            this.ShowHistoryForContraAsync(ID, Type, strDealerCode, ContraDate, CustomerID, null);
        }
        
        /// <summary>
        /// Starts ShowHistoryForContra without blocking; the answer arrives through
        /// ShowHistoryForContraCompleted together with userState.
        /// </summary>
        public void ShowHistoryForContraAsync(int ID, int Type, string strDealerCode, System.DateTime ContraDate, int CustomerID, object userState) {
            // Lazily creates the completion delegate on first use; afterwards the stored instance
            // is reused.
            if ((this.ShowHistoryForContraOperationCompleted == null)) {
                this.ShowHistoryForContraOperationCompleted = new System.Threading.SendOrPostCallback(this.OnShowHistoryForContraOperationCompleted);
            }
            // Same name and order as the blocking method, so the request built here has the same
            // form as the one Invoke would send.
            this.InvokeAsync("ShowHistoryForContra", new object[] {
                        ID,
                        Type,
                        strDealerCode,
                        ContraDate,
                        CustomerID}, this.ShowHistoryForContraOperationCompleted, userState);
        }
        
        /// <summary>
        /// Does nothing unless a handler is attached to ShowHistoryForContraCompleted; otherwise it
        /// wraps the finished call's data in event arguments.
        /// </summary>
        private void OnShowHistoryForContraOperationCompleted(object arg) {
            if ((this.ShowHistoryForContraCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ShowHistoryForContraCompleted(this, new ShowHistoryForContraCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Blocking call to PaymentReportList with a site, a date range from DateFrom to DateTo, a
        /// payment method, a customer name and strDealerCode. The two dates are sent as XML
        /// dateTime values; any rule about how the range is bounded lies with the service.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/PaymentReportList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet PaymentReportList(int SiteID, System.DateTime DateFrom, System.DateTime DateTo, int PaymentMethodID, string CustomerName, string strDealerCode) {
            // Six values in parameter order; swapping DateFrom and DateTo here would send each
            // date under the other's element name.
            object[] results = this.Invoke("PaymentReportList", new object[] {
                        SiteID,
                        DateFrom,
                        DateTo,
                        PaymentMethodID,
                        CustomerName,
                        strDealerCode});
            // Returns the DataSet from index 0 of the results.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Forwards to the overload below with a null userState.
        /// </summary>
        public void PaymentReportListAsync(int SiteID, System.DateTime DateFrom, System.DateTime DateTo, int PaymentMethodID, string CustomerName, string strDealerCode) {
            this.PaymentReportListAsync(SiteID, DateFrom, DateTo, PaymentMethodID, CustomerName, strDealerCode, null);
        }
        
        /// <summary>
        /// Non-blocking PaymentReportList; the DataSet and userState come back through
        /// PaymentReportListCompleted.
        /// </summary>
        public void PaymentReportListAsync(int SiteID, System.DateTime DateFrom, System.DateTime DateTo, int PaymentMethodID, string CustomerName, string strDealerCode, object userState) {
            // First async call creates the callback; later calls reuse the stored delegate.
            if ((this.PaymentReportListOperationCompleted == null)) {
                this.PaymentReportListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnPaymentReportListOperationCompleted);
            }
            // Uses the blocking method's name so InvokeAsync serializes the six arguments with the
            // same metadata.
            this.InvokeAsync("PaymentReportList", new object[] {
                        SiteID,
                        DateFrom,
                        DateTo,
                        PaymentMethodID,
                        CustomerName,
                        strDealerCode}, this.PaymentReportListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises PaymentReportListCompleted only when a subscriber exists.
        /// </summary>
        private void OnPaymentReportListOperationCompleted(object arg) {
            if ((this.PaymentReportListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.PaymentReportListCompleted(this, new PaymentReportListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Blocking call to PaymentSaveWithCv2AvsCheck, the only operation in this file that
        /// returns a bool. It sends two DataSets, six integer and date values, three booleans, the
        /// Now value, an array of DataSets and strDealerCode. Each DataSet is written as its XML
        /// schema plus data, so large sets make large requests. XmlArrayItemAttribute names every
        /// element of arrDsCv2Avs DataSet inside the array element.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/PaymentSaveWithCv2AvsCheck", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public bool PaymentSaveWithCv2AvsCheck(System.Data.DataSet mdsPayments, System.Data.DataSet mdsInvoice, int SiteID, int EmployeeID, int CustomerID, int ShiftID, int WorkStationID, System.DateTime FromDate, System.DateTime ToDate, bool boolUnallocated, bool boolPLedger, bool boolSLedger, System.DateTime Now, [System.Xml.Serialization.XmlArrayItemAttribute("DataSet")] System.Data.DataSet[] arrDsCv2Avs, string strDealerCode) {
            // Fifteen values in parameter order. The three boolean flags sit next to each other,
            // so a swap among boolUnallocated, boolPLedger and boolSLedger would still serialize
            // and would only show up in the service's behaviour.
            object[] results = this.Invoke("PaymentSaveWithCv2AvsCheck", new object[] {
                        mdsPayments,
                        mdsInvoice,
                        SiteID,
                        EmployeeID,
                        CustomerID,
                        ShiftID,
                        WorkStationID,
                        FromDate,
                        ToDate,
                        boolUnallocated,
                        boolPLedger,
                        boolSLedger,
                        Now,
                        arrDsCv2Avs,
                        strDealerCode});
            // Unboxes the first result as bool; the response must carry a boolean in that slot for
            // the cast to succeed.
            return ((bool)(results[0]));
        }
        
        /// <summary>
        /// Forwards all fifteen arguments plus a null userState to the overload below.
        /// </summary>
        public void PaymentSaveWithCv2AvsCheckAsync(System.Data.DataSet mdsPayments, System.Data.DataSet mdsInvoice, int SiteID, int EmployeeID, int CustomerID, int ShiftID, int WorkStationID, System.DateTime FromDate, System.DateTime ToDate, bool boolUnallocated, bool boolPLedger, bool boolSLedger, System.DateTime Now, System.Data.DataSet[] arrDsCv2Avs, string strDealerCode) {
            this.PaymentSaveWithCv2AvsCheckAsync(mdsPayments, mdsInvoice, SiteID, EmployeeID, CustomerID, ShiftID, WorkStationID, FromDate, ToDate, boolUnallocated, boolPLedger, boolSLedger, Now, arrDsCv2Avs, strDealerCode, null);
        }
        
        /// <summary>
        /// Non-blocking form; the bool result reaches the caller through
        /// PaymentSaveWithCv2AvsCheckCompleted. This signature has no XmlArrayItemAttribute on
        /// arrDsCv2Avs, yet the array is written the same way, because InvokeAsync serializes with
        /// the blocking method's metadata.
        /// </summary>
        public void PaymentSaveWithCv2AvsCheckAsync(System.Data.DataSet mdsPayments, System.Data.DataSet mdsInvoice, int SiteID, int EmployeeID, int CustomerID, int ShiftID, int WorkStationID, System.DateTime FromDate, System.DateTime ToDate, bool boolUnallocated, bool boolPLedger, bool boolSLedger, System.DateTime Now, System.Data.DataSet[] arrDsCv2Avs, string strDealerCode, object userState) {
            // Creates the completion delegate only if the field is still null, then keeps it for
            // later calls.
            if ((this.PaymentSaveWithCv2AvsCheckOperationCompleted == null)) {
                this.PaymentSaveWithCv2AvsCheckOperationCompleted = new System.Threading.SendOrPostCallback(this.OnPaymentSaveWithCv2AvsCheckOperationCompleted);
            }
            // Same name and order as the blocking method; a mismatch would put values under the
            // wrong element names.
            this.InvokeAsync("PaymentSaveWithCv2AvsCheck", new object[] {
                        mdsPayments,
                        mdsInvoice,
                        SiteID,
                        EmployeeID,
                        CustomerID,
                        ShiftID,
                        WorkStationID,
                        FromDate,
                        ToDate,
                        boolUnallocated,
                        boolPLedger,
                        boolSLedger,
                        Now,
                        arrDsCv2Avs,
                        strDealerCode}, this.PaymentSaveWithCv2AvsCheckOperationCompleted, userState);
        }
        
        /// <summary>
        /// Turns the finished call into a PaymentSaveWithCv2AvsCheckCompleted event when a handler
        /// is attached.
        /// </summary>
        private void OnPaymentSaveWithCv2AvsCheckOperationCompleted(object arg) {
            if ((this.PaymentSaveWithCv2AvsCheckCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.PaymentSaveWithCv2AvsCheckCompleted(this, new PaymentSaveWithCv2AvsCheckCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Blocking call to SearchVoucher with a voucher reference, the bOnlyOustanding flag and
        /// strDealerCode. As in ShowHistory, the RequestNamespace is joined from two constant
        /// strings into the same namespace as the other operations. Parameter names become element
        /// names, so bOnlyOustanding is sent under exactly that name.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SearchVoucher", RequestNamespace="http://tempuri.org/calritroservices/" +
            "wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SearchVoucher(string VoucherReference, bool bOnlyOustanding, string strDealerCode) {
            // Three values in parameter order: reference, flag, then strDealerCode.
            object[] results = this.Invoke("SearchVoucher", new object[] {
                        VoucherReference,
                        bOnlyOustanding,
                        strDealerCode});
            // The DataSet at index 0 is the search result; null passes through as null.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Forwards with a null userState.
        /// </summary>
        public void SearchVoucherAsync(string VoucherReference, bool bOnlyOustanding, string strDealerCode) {
            this.SearchVoucherAsync(VoucherReference, bOnlyOustanding, strDealerCode, null);
        }
        
        /// <summary>
        /// Non-blocking SearchVoucher; the result and userState arrive through
        /// SearchVoucherCompleted.
        /// </summary>
        public void SearchVoucherAsync(string VoucherReference, bool bOnlyOustanding, string strDealerCode, object userState) {
            // Callback built once and then reused.
            if ((this.SearchVoucherOperationCompleted == null)) {
                this.SearchVoucherOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSearchVoucherOperationCompleted);
            }
            // Same name and argument order as the blocking SearchVoucher.
            this.InvokeAsync("SearchVoucher", new object[] {
                        VoucherReference,
                        bOnlyOustanding,
                        strDealerCode}, this.SearchVoucherOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises SearchVoucherCompleted only when a handler is attached.
        /// </summary>
        private void OnSearchVoucherOperationCompleted(object arg) {
            if ((this.SearchVoucherCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.SearchVoucherCompleted(this, new SearchVoucherCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Blocking call to GiftVoucherSummaryReport with a date range, a site, iVoucherVal,
        /// iGroupBy and strDealerCode. The integers go out as plain values; their meanings are set
        /// by the service, not here.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GiftVoucherSummaryReport", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet GiftVoucherSummaryReport(System.DateTime dtStartDate, System.DateTime dtEndDate, int iSiteID, int iVoucherVal, int iGroupBy, string strDealerCode) {
            // Order dtStartDate, dtEndDate, iSiteID, iVoucherVal, iGroupBy, strDealerCode,
            // matching the parameter list.
            object[] results = this.Invoke("GiftVoucherSummaryReport", new object[] {
                        dtStartDate,
                        dtEndDate,
                        iSiteID,
                        iVoucherVal,
                        iGroupBy,
                        strDealerCode});
            // Returns the report DataSet from the first result.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Forwards with a null userState.
        /// </summary>
        public void GiftVoucherSummaryReportAsync(System.DateTime dtStartDate, System.DateTime dtEndDate, int iSiteID, int iVoucherVal, int iGroupBy, string strDealerCode) {
            this.GiftVoucherSummaryReportAsync(dtStartDate, dtEndDate, iSiteID, iVoucherVal, iGroupBy, strDealerCode, null);
        }
        
        /// <summary>
        /// Non-blocking report call; the result comes back through
        /// GiftVoucherSummaryReportCompleted.
        /// </summary>
        public void GiftVoucherSummaryReportAsync(System.DateTime dtStartDate, System.DateTime dtEndDate, int iSiteID, int iVoucherVal, int iGroupBy, string strDealerCode, object userState) {
            // Creates the callback on first use only.
            if ((this.GiftVoucherSummaryReportOperationCompleted == null)) {
                this.GiftVoucherSummaryReportOperationCompleted = new System.Threading.SendOrPostCallback(this.OnGiftVoucherSummaryReportOperationCompleted);
            }
            // Same name and order as the blocking method, whose metadata builds the request.
            this.InvokeAsync("GiftVoucherSummaryReport", new object[] {
                        dtStartDate,
                        dtEndDate,
                        iSiteID,
                        iVoucherVal,
                        iGroupBy,
                        strDealerCode}, this.GiftVoucherSummaryReportOperationCompleted, userState);
        }
        
        /// <summary>
        /// Fires GiftVoucherSummaryReportCompleted only if a handler exists.
        /// </summary>
        private void OnGiftVoucherSummaryReportOperationCompleted(object arg) {
            if ((this.GiftVoucherSummaryReportCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.GiftVoucherSummaryReportCompleted(this, new GiftVoucherSummaryReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Blocking call to GiftVoucherDetailReport with two separate date ranges, one for the
        /// issued date and one for the redeemed date, plus site, iVoucherVal, iVoucherStatus and
        /// strDealerCode. Both ranges are always sent, since DateTime is a value type and cannot be
        /// left out.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GiftVoucherDetailReport", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet GiftVoucherDetailReport(System.DateTime dtIssuedDateFrom, System.DateTime dtIssuedDateTo, System.DateTime dtRedeemedDateFrom, System.DateTime dtRedeemedDateTo, int iSiteID, int iVoucherVal, int iVoucherStatus, string strDealerCode) {
            // Eight values; the four dates come first as issued-from, issued-to, redeemed-from,
            // redeemed-to, so each pair stays next to its partner as in the parameter list.
            object[] results = this.Invoke("GiftVoucherDetailReport", new object[] {
                        dtIssuedDateFrom,
                        dtIssuedDateTo,
                        dtRedeemedDateFrom,
                        dtRedeemedDateTo,
                        iSiteID,
                        iVoucherVal,
                        iVoucherStatus,
                        strDealerCode});
            // First result cast to the report DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Forwards all eight values with a null userState.
        /// </summary>
        public void GiftVoucherDetailReportAsync(System.DateTime dtIssuedDateFrom, System.DateTime dtIssuedDateTo, System.DateTime dtRedeemedDateFrom, System.DateTime dtRedeemedDateTo, int iSiteID, int iVoucherVal, int iVoucherStatus, string strDealerCode) {
            this.GiftVoucherDetailReportAsync(dtIssuedDateFrom, dtIssuedDateTo, dtRedeemedDateFrom, dtRedeemedDateTo, iSiteID, iVoucherVal, iVoucherStatus, strDealerCode, null);
        }
        
        /// <summary>
        /// Non-blocking detail report; the result arrives through GiftVoucherDetailReportCompleted.
        /// </summary>
        public void GiftVoucherDetailReportAsync(System.DateTime dtIssuedDateFrom, System.DateTime dtIssuedDateTo, System.DateTime dtRedeemedDateFrom, System.DateTime dtRedeemedDateTo, int iSiteID, int iVoucherVal, int iVoucherStatus, string strDealerCode, object userState) {
            // Callback delegate created once per proxy instance.
            if ((this.GiftVoucherDetailReportOperationCompleted == null)) {
                this.GiftVoucherDetailReportOperationCompleted = new System.Threading.SendOrPostCallback(this.OnGiftVoucherDetailReportOperationCompleted);
            }
            // Must keep the same order as the blocking call, since the base class pairs values
            // with elements by position.
            this.InvokeAsync("GiftVoucherDetailReport", new object[] {
                        dtIssuedDateFrom,
                        dtIssuedDateTo,
                        dtRedeemedDateFrom,
                        dtRedeemedDateTo,
                        iSiteID,
                        iVoucherVal,
                        iVoucherStatus,
                        strDealerCode}, this.GiftVoucherDetailReportOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises GiftVoucherDetailReportCompleted when subscribed.
        /// </summary>
        private void OnGiftVoucherDetailReportOperationCompleted(object arg) {
            if ((this.GiftVoucherDetailReportCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.GiftVoucherDetailReportCompleted(this, new GiftVoucherDetailReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Blocking call to PaymentAllocationList with three integer identifiers and strDealerCode.
        /// How the service treats a zero identifier is decided remotely; here each value is sent as
        /// given.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/PaymentAllocationList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet PaymentAllocationList(int PaymentAllocationID, int AllocatedFromPaymentID, int AllocatedToInvoiceID, string strDealerCode) {
            // Identifiers in parameter order: allocation, source payment, target invoice.
            object[] results = this.Invoke("PaymentAllocationList", new object[] {
                        PaymentAllocationID,
                        AllocatedFromPaymentID,
                        AllocatedToInvoiceID,
                        strDealerCode});
            // Returns the first result as a DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Forwards with a null userState.
        /// </summary>
        public void PaymentAllocationListAsync(int PaymentAllocationID, int AllocatedFromPaymentID, int AllocatedToInvoiceID, string strDealerCode) {
            this.PaymentAllocationListAsync(PaymentAllocationID, AllocatedFromPaymentID, AllocatedToInvoiceID, strDealerCode, null);
        }
        
        /// <summary>
        /// Non-blocking form; the result arrives through PaymentAllocationListCompleted.
        /// </summary>
        public void PaymentAllocationListAsync(int PaymentAllocationID, int AllocatedFromPaymentID, int AllocatedToInvoiceID, string strDealerCode, object userState) {
            // Lazily creates and stores the callback.
            if ((this.PaymentAllocationListOperationCompleted == null)) {
                this.PaymentAllocationListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnPaymentAllocationListOperationCompleted);
            }
            // Same name and order as the blocking method.
            this.InvokeAsync("PaymentAllocationList", new object[] {
                        PaymentAllocationID,
                        AllocatedFromPaymentID,
                        AllocatedToInvoiceID,
                        strDealerCode}, this.PaymentAllocationListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises PaymentAllocationListCompleted when a handler is attached.
        /// </summary>
        private void OnPaymentAllocationListOperationCompleted(object arg) {
            if ((this.PaymentAllocationListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.PaymentAllocationListCompleted(this, new PaymentAllocationListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Blocking call to InvoiceList with one invoice identifier and strDealerCode.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/InvoiceList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet InvoiceList(int iInvoiceID, string strDealerCode) {
            // Two values, in parameter order.
            object[] results = this.Invoke("InvoiceList", new object[] {
                        iInvoiceID,
                        strDealerCode});
            // First result cast to DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Forwards with a null userState.
        /// </summary>
        public void InvoiceListAsync(int iInvoiceID, string strDealerCode) {
            this.InvoiceListAsync(iInvoiceID, strDealerCode, null);
        }
        
        /// <summary>
        /// Non-blocking InvoiceList; the result arrives through InvoiceListCompleted.
        /// </summary>
        public void InvoiceListAsync(int iInvoiceID, string strDealerCode, object userState) {
            // Callback created on the first async call only.
            if ((this.InvoiceListOperationCompleted == null)) {
                this.InvoiceListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnInvoiceListOperationCompleted);
            }
            // Uses the blocking method's name so the request has the same form.
            this.InvokeAsync("InvoiceList", new object[] {
                        iInvoiceID,
                        strDealerCode}, this.InvoiceListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises InvoiceListCompleted when subscribed.
        /// </summary>
        private void OnInvoiceListOperationCompleted(object arg) {
            if ((this.InvoiceListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.InvoiceListCompleted(this, new InvoiceListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Blocking call to InvoiceListWithSODetails; same arguments as InvoiceList but a separate
        /// remote operation and SOAPAction.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/InvoiceListWithSODetails", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet InvoiceListWithSODetails(int iInvoiceID, string strDealerCode) {
            // Two values, in parameter order.
            object[] results = this.Invoke("InvoiceListWithSODetails", new object[] {
                        iInvoiceID,
                        strDealerCode});
            // Returns the first result as a DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Forwards with a null userState.
        /// </summary>
        public void InvoiceListWithSODetailsAsync(int iInvoiceID, string strDealerCode) {
            this.InvoiceListWithSODetailsAsync(iInvoiceID, strDealerCode, null);
        }
        
        /// <summary>
        /// Non-blocking form; the result arrives through InvoiceListWithSODetailsCompleted.
        /// </summary>
        public void InvoiceListWithSODetailsAsync(int iInvoiceID, string strDealerCode, object userState) {
            // Callback built once, then reused.
            if ((this.InvoiceListWithSODetailsOperationCompleted == null)) {
                this.InvoiceListWithSODetailsOperationCompleted = new System.Threading.SendOrPostCallback(this.OnInvoiceListWithSODetailsOperationCompleted);
            }
            // Same name and argument order as the blocking method.
            this.InvokeAsync("InvoiceListWithSODetails", new object[] {
                        iInvoiceID,
                        strDealerCode}, this.InvoiceListWithSODetailsOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises InvoiceListWithSODetailsCompleted when a handler exists.
        /// </summary>
        private void OnInvoiceListWithSODetailsOperationCompleted(object arg) {
            if ((this.InvoiceListWithSODetailsCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.InvoiceListWithSODetailsCompleted(this, new InvoiceListWithSODetailsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Blocking call to SaveGRNInvoicePaymentUpdate that sends the dsChanges DataSet and gets a
        /// DataSet back. The DataSet is written as schema plus data, so the service receives the
        /// tables and rows it holds at the time of the call.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaveGRNInvoicePaymentUpdate", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SaveGRNInvoicePaymentUpdate(System.Data.DataSet dsChanges, string strDealerCode) {
            // dsChanges first, strDealerCode second, matching the parameter list.
            object[] results = this.Invoke("SaveGRNInvoicePaymentUpdate", new object[] {
                        dsChanges,
                        strDealerCode});
            // The DataSet from the response is returned as read from the reply, separate from the
            // dsChanges argument.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Forwards with a null userState.
        /// </summary>
        public void SaveGRNInvoicePaymentUpdateAsync(System.Data.DataSet dsChanges, string strDealerCode) {
            this.SaveGRNInvoicePaymentUpdateAsync(dsChanges, strDealerCode, null);
        }
        
        /// <summary>
        /// Non-blocking save; the returned DataSet arrives through
        /// SaveGRNInvoicePaymentUpdateCompleted.
        /// </summary>
        public void SaveGRNInvoicePaymentUpdateAsync(System.Data.DataSet dsChanges, string strDealerCode, object userState) {
            // Callback created only on first use.
            if ((this.SaveGRNInvoicePaymentUpdateOperationCompleted == null)) {
                this.SaveGRNInvoicePaymentUpdateOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaveGRNInvoicePaymentUpdateOperationCompleted);
            }
            // Same name and order as the blocking method.
            this.InvokeAsync("SaveGRNInvoicePaymentUpdate", new object[] {
                        dsChanges,
                        strDealerCode}, this.SaveGRNInvoicePaymentUpdateOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises SaveGRNInvoicePaymentUpdateCompleted when subscribed.
        /// </summary>
        private void OnSaveGRNInvoicePaymentUpdateOperationCompleted(object arg) {
            if ((this.SaveGRNInvoicePaymentUpdateCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.SaveGRNInvoicePaymentUpdateCompleted(this, new SaveGRNInvoicePaymentUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Blocking call to GRNReceivableProductList with a GRN identifier, the bAll flag, a
        /// purchase order identifier, a supplier identifier and strDealerCode.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GRNReceivableProductList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet GRNReceivableProductList(int GRNID, bool bAll, int iPurchaseOrderID, int iSupplierID, string strDealerCode) {
            // Five values in parameter order; bAll sits second, between the two identifiers.
            object[] results = this.Invoke("GRNReceivableProductList", new object[] {
                        GRNID,
                        bAll,
                        iPurchaseOrderID,
                        iSupplierID,
                        strDealerCode});
            // Returns the first result as a DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Forwards with a null userState.
        /// </summary>
        public void GRNReceivableProductListAsync(int GRNID, bool bAll, int iPurchaseOrderID, int iSupplierID, string strDealerCode) {
            this.GRNReceivableProductListAsync(GRNID, bAll, iPurchaseOrderID, iSupplierID, strDealerCode, null);
        }
        
        /// <summary>
        /// Non-blocking form; the result arrives through GRNReceivableProductListCompleted.
        /// </summary>
        public void GRNReceivableProductListAsync(int GRNID, bool bAll, int iPurchaseOrderID, int iSupplierID, string strDealerCode, object userState) {
            // Callback delegate created once.
            if ((this.GRNReceivableProductListOperationCompleted == null)) {
                this.GRNReceivableProductListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnGRNReceivableProductListOperationCompleted);
            }
            // Same name and argument order as the blocking method.
            this.InvokeAsync("GRNReceivableProductList", new object[] {
                        GRNID,
                        bAll,
                        iPurchaseOrderID,
                        iSupplierID,
                        strDealerCode}, this.GRNReceivableProductListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises GRNReceivableProductListCompleted when a handler is attached.
        /// </summary>
        private void OnGRNReceivableProductListOperationCompleted(object arg) {
            if ((this.GRNReceivableProductListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.GRNReceivableProductListCompleted(this, new GRNReceivableProductListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Blocking call to GRNDetailList with a GRN identifier, a detail identifier and
        /// strDealerCode.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GRNDetailList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet GRNDetailList(int iGRNID, int iGRNDetailID, string strDealerCode) {
            // Three values, in parameter order.
            object[] results = this.Invoke("GRNDetailList", new object[] {
                        iGRNID,
                        iGRNDetailID,
                        strDealerCode});
            // First result cast to DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Forwards with a null userState.
        /// </summary>
        public void GRNDetailListAsync(int iGRNID, int iGRNDetailID, string strDealerCode) {
            this.GRNDetailListAsync(iGRNID, iGRNDetailID, strDealerCode, null);
        }
        
        /// <summary>
        /// Non-blocking form; the result arrives through GRNDetailListCompleted.
        /// </summary>
        public void GRNDetailListAsync(int iGRNID, int iGRNDetailID, string strDealerCode, object userState) {
            // Callback built on first use.
            if ((this.GRNDetailListOperationCompleted == null)) {
                this.GRNDetailListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnGRNDetailListOperationCompleted);
            }
            // Same name and order as the blocking method.
            this.InvokeAsync("GRNDetailList", new object[] {
                        iGRNID,
                        iGRNDetailID,
                        strDealerCode}, this.GRNDetailListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises GRNDetailListCompleted only when subscribed.
        /// </summary>
        private void OnGRNDetailListOperationCompleted(object arg) {
            if ((this.GRNDetailListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.GRNDetailListCompleted(this, new GRNDetailListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Blocking call to GRNDetailSave that sends a changes DataSet together with the GRN
        /// identifier and strDealerCode, and returns the DataSet from the response.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GRNDetailSave", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet GRNDetailSave(System.Data.DataSet dsChanges, int iGRNID, string strDealerCode) {
            // dsChanges, iGRNID, strDealerCode, in parameter order.
            object[] results = this.Invoke("GRNDetailSave", new object[] {
                        dsChanges,
                        iGRNID,
                        strDealerCode});
            // Returns the first result as a DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Passes the three arguments on with null as the trailing caller-state argument, the same
        /// pattern as the other forwarding overloads.
        /// </summary>
        public void GRNDetailSaveAsync(System.Data.DataSet dsChanges, int iGRNID, string strDealerCode) {
            this.GRNDetailSaveAsync(dsChanges, iGRNID, strDealerCode, null);
        }
    }
}
