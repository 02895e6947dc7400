#pragma warning disable 1591

namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    using System;
    using System.Web.Services;
    using System.Diagnostics;
    using System.Web.Services.Protocols;
    using System.Xml.Serialization;
    using System.ComponentModel;
    using System.Data;
    
    
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        
        /// <summary>
        /// Overload without a caller token: it passes null as userState, so several such calls may
        /// be pending at once, but none can be singled out later with CancelAsync.
        /// </summary>
        public void HansetTariffMetrixAsync(bool bFuture, int ProductCategoryID, int SupplierID, int CountryID, System.DateTime SelectedDate, int NetworkID, int BusinessTypeID, int ConnectionTypeID, string strDealerCode) {
            this.HansetTariffMetrixAsync(bFuture, ProductCategoryID, SupplierID, CountryID, SelectedDate, NetworkID, BusinessTypeID, ConnectionTypeID, strDealerCode, null);
        }
        
        /// <summary>
        /// Starts the HansetTariffMetrix request and returns at once; the outcome reaches the
        /// caller only through the HansetTariffMetrixCompleted event, raised from the handler
        /// below.
        /// </summary>
        public void HansetTariffMetrixAsync(bool bFuture, int ProductCategoryID, int SupplierID, int CountryID, System.DateTime SelectedDate, int NetworkID, int BusinessTypeID, int ConnectionTypeID, string strDealerCode, object userState) {
            // The callback delegate is built on the first async call and kept in a field, so every
            // later call reuses the same delegate instead of allocating a new one.
            if ((this.HansetTariffMetrixOperationCompleted == null)) {
                this.HansetTariffMetrixOperationCompleted = new System.Threading.SendOrPostCallback(this.OnHansetTariffMetrixOperationCompleted);
            }
            // The array must list the arguments in the order of the web method's parameters,
            // because they are serialized by position into the wrapped request element. A non-null
            // userState must not belong to another pending call on this proxy, or InvokeAsync
            // rejects it with an ArgumentException. The same object comes back in the completion
            // data.
            this.InvokeAsync("HansetTariffMetrix", new object[] {
                        bFuture,
                        ProductCategoryID,
                        SupplierID,
                        CountryID,
                        SelectedDate,
                        NetworkID,
                        BusinessTypeID,
                        ConnectionTypeID,
                        strDealerCode}, this.HansetTariffMetrixOperationCompleted, userState);
        }

        /// <summary>
        /// Runs when the async call ends. It is posted through the synchronization context captured
        /// when the call began, so in a UI application the event fires on the thread that started
        /// the call.
        /// </summary>
        private void OnHansetTariffMetrixOperationCompleted(object arg) {
            // With no subscriber, the result and any error are dropped without notice.
            if ((this.HansetTariffMetrixCompleted != null)) {
                // The base class hands this callback an InvokeCompletedEventArgs holding the raw
                // result array, any exception, the cancelled flag and the caller's token.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Error and Cancelled are passed through unchanged, so a subscriber should check
                // them before using the result.
                this.HansetTariffMetrixCompleted(this, new HansetTariffMetrixCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// The attribute sets the SOAPAction header and the request and response namespaces.
        /// Literal use with Wrapped style sends the nine parameters as child elements of one
        /// element named after the operation.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/HansetTariffMetrixByte", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute(DataType="base64Binary")]
        public byte[] HansetTariffMetrixByte(bool bFuture, int ProductCategoryID, int SupplierID, int CountryID, System.DateTime SelectedDate, int NetworkID, int BusinessTypeID, int ConnectionTypeID, string strDealerCode) {
            // Invoke blocks the calling thread until the response arrives or the proxy's Timeout
            // elapses. A SOAP fault returned by the service is thrown here as a SoapException.
            object[] results = this.Invoke("HansetTariffMetrixByte", new object[] {
                        bFuture,
                        ProductCategoryID,
                        SupplierID,
                        CountryID,
                        SelectedDate,
                        NetworkID,
                        BusinessTypeID,
                        ConnectionTypeID,
                        strDealerCode});
            // The return attribute declares the value as base64Binary, so the serializer has
            // already decoded the base64 text into this array. A nil return element casts to a
            // null array rather than throwing.
            return ((byte[])(results[0]));
        }
        
        /// <summary>
        /// Forwards null as the token, so the completion data for this call reports a null
        /// UserState.
        /// </summary>
        public void HansetTariffMetrixByteAsync(bool bFuture, int ProductCategoryID, int SupplierID, int CountryID, System.DateTime SelectedDate, int NetworkID, int BusinessTypeID, int ConnectionTypeID, string strDealerCode) {
            this.HansetTariffMetrixByteAsync(bFuture, ProductCategoryID, SupplierID, CountryID, SelectedDate, NetworkID, BusinessTypeID, ConnectionTypeID, strDealerCode, null);
        }
        
        /// <summary>
        /// Asynchronous form of HansetTariffMetrixByte with identical arguments. The byte array is
        /// delivered later through HansetTariffMetrixByteCompleted instead of being returned.
        /// </summary>
        public void HansetTariffMetrixByteAsync(bool bFuture, int ProductCategoryID, int SupplierID, int CountryID, System.DateTime SelectedDate, int NetworkID, int BusinessTypeID, int ConnectionTypeID, string strDealerCode, object userState) {
            // Each operation keeps its own callback field, so this check and assignment affect
            // only the Byte variant's delegate.
            if ((this.HansetTariffMetrixByteOperationCompleted == null)) {
                this.HansetTariffMetrixByteOperationCompleted = new System.Threading.SendOrPostCallback(this.OnHansetTariffMetrixByteOperationCompleted);
            }
            // The operation name string and the nine-element array must match the blocking method
            // above, or the async and blocking paths would send different requests.
            this.InvokeAsync("HansetTariffMetrixByte", new object[] {
                        bFuture,
                        ProductCategoryID,
                        SupplierID,
                        CountryID,
                        SelectedDate,
                        NetworkID,
                        BusinessTypeID,
                        ConnectionTypeID,
                        strDealerCode}, this.HansetTariffMetrixByteOperationCompleted, userState);
        }

        /// <summary>
        /// Bridges the base class's untyped completion callback to the typed event for the Byte
        /// variant.
        /// </summary>
        private void OnHansetTariffMetrixByteOperationCompleted(object arg) {
            if ((this.HansetTariffMetrixByteCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The typed args object receives the whole result array; the decoded bytes sit in
                // its first element, as in the blocking call.
                this.HansetTariffMetrixByteCompleted(this, new HansetTariffMetrixByteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// This variant adds ElementName and IsTariffCategory between the connection type and the
        /// dealer code, for eleven arguments in all. Like the plain Byte variant, it returns
        /// base64-decoded bytes.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/HansetTariffMetrixForAddonByte", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute(DataType="base64Binary")]
        public byte[] HansetTariffMetrixForAddonByte(bool bFuture, int ProductCategoryID, int SupplierID, int CountryID, System.DateTime SelectedDate, int NetworkID, int BusinessTypeID, int ConnectionTypeID, string ElementName, bool IsTariffCategory, string strDealerCode) {
            // ElementName and IsTariffCategory must stay ninth and tenth in this array to line up
            // with the web method's parameters. A null ElementName is still sent as an element of
            // the request.
            object[] results = this.Invoke("HansetTariffMetrixForAddonByte", new object[] {
                        bFuture,
                        ProductCategoryID,
                        SupplierID,
                        CountryID,
                        SelectedDate,
                        NetworkID,
                        BusinessTypeID,
                        ConnectionTypeID,
                        ElementName,
                        IsTariffCategory,
                        strDealerCode});
            // Element 0 is the decoded byte array; a nil return gives null here.
            return ((byte[])(results[0]));
        }
        
        public void HansetTariffMetrixForAddonByteAsync(bool bFuture, int ProductCategoryID, int SupplierID, int CountryID, System.DateTime SelectedDate, int NetworkID, int BusinessTypeID, int ConnectionTypeID, string ElementName, bool IsTariffCategory, string strDealerCode) {
            // Passes null as the token; the eleven arguments are forwarded in the same order.
            this.HansetTariffMetrixForAddonByteAsync(bFuture, ProductCategoryID, SupplierID, CountryID, SelectedDate, NetworkID, BusinessTypeID, ConnectionTypeID, ElementName, IsTariffCategory, strDealerCode, null);
        }
        
        /// <summary>
        /// Non-blocking form of the add-on lookup; the result comes only through
        /// HansetTariffMetrixForAddonByteCompleted.
        /// </summary>
        public void HansetTariffMetrixForAddonByteAsync(bool bFuture, int ProductCategoryID, int SupplierID, int CountryID, System.DateTime SelectedDate, int NetworkID, int BusinessTypeID, int ConnectionTypeID, string ElementName, bool IsTariffCategory, string strDealerCode, object userState) {
            if ((this.HansetTariffMetrixForAddonByteOperationCompleted == null)) {
                this.HansetTariffMetrixForAddonByteOperationCompleted = new System.Threading.SendOrPostCallback(this.OnHansetTariffMetrixForAddonByteOperationCompleted);
            }
            // The array order here mirrors the blocking method, eleven values ending with the
            // dealer code.
            this.InvokeAsync("HansetTariffMetrixForAddonByte", new object[] {
                        bFuture,
                        ProductCategoryID,
                        SupplierID,
                        CountryID,
                        SelectedDate,
                        NetworkID,
                        BusinessTypeID,
                        ConnectionTypeID,
                        ElementName,
                        IsTariffCategory,
                        strDealerCode}, this.HansetTariffMetrixForAddonByteOperationCompleted, userState);
        }

        /// <summary>
        /// Converts the completion data into HansetTariffMetrixForAddonByteCompletedEventArgs and
        /// raises the event if anyone has subscribed.
        /// </summary>
        private void OnHansetTariffMetrixForAddonByteOperationCompleted(object arg) {
            if ((this.HansetTariffMetrixForAddonByteCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.HansetTariffMetrixForAddonByteCompleted(this, new HansetTariffMetrixForAddonByteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Returns a bool computed by the service from an invoice, a connection, an effective date
        /// and a flag. The client does no calculation itself.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CalculateGPDailyTotal", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public bool CalculateGPDailyTotal(int InvoiceID, int ConnectionID, System.DateTime EffectiveDate, bool WithConnectedStatus, string DealerCode) {
            // EffectiveDate is written as an xs:dateTime whose time zone part depends on the
            // value's DateTimeKind. A Local value carries an offset, a Utc value carries Z, and an
            // Unspecified value carries neither.
            object[] results = this.Invoke("CalculateGPDailyTotal", new object[] {
                        InvoiceID,
                        ConnectionID,
                        EffectiveDate,
                        WithConnectedStatus,
                        DealerCode});
            // Unboxing element 0 to bool throws a NullReferenceException if the element is null,
            // so a missing result never reads as false.
            return ((bool)(results[0]));
        }
        
        public void CalculateGPDailyTotalAsync(int InvoiceID, int ConnectionID, System.DateTime EffectiveDate, bool WithConnectedStatus, string DealerCode) {
            // Token-less overload that forwards the five arguments with null.
            this.CalculateGPDailyTotalAsync(InvoiceID, ConnectionID, EffectiveDate, WithConnectedStatus, DealerCode, null);
        }
        
        /// <summary>
        /// The bool result reaches the caller only through CalculateGPDailyTotalCompleted.
        /// </summary>
        public void CalculateGPDailyTotalAsync(int InvoiceID, int ConnectionID, System.DateTime EffectiveDate, bool WithConnectedStatus, string DealerCode, object userState) {
            if ((this.CalculateGPDailyTotalOperationCompleted == null)) {
                this.CalculateGPDailyTotalOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCalculateGPDailyTotalOperationCompleted);
            }
            // Reusing one non-null userState object for two overlapping calls makes the second
            // call fail, so give each concurrent call its own token.
            this.InvokeAsync("CalculateGPDailyTotal", new object[] {
                        InvoiceID,
                        ConnectionID,
                        EffectiveDate,
                        WithConnectedStatus,
                        DealerCode}, this.CalculateGPDailyTotalOperationCompleted, userState);
        }

        /// <summary>
        /// Typed completion for CalculateGPDailyTotal; it does nothing if no handler is attached.
        /// </summary>
        private void OnCalculateGPDailyTotalOperationCompleted(object arg) {
            if ((this.CalculateGPDailyTotalCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.CalculateGPDailyTotalCompleted(this, new CalculateGPDailyTotalCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Asks the service to cancel a layaway for one sale order on behalf of an employee and
        /// reports its bool outcome. The thread is held for the whole round trip.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CancelLayaway", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public bool CancelLayaway(int SaleOrderID, int EmployeeID, string DealerCode) {
            object[] results = this.Invoke("CancelLayaway", new object[] {
                        SaleOrderID,
                        EmployeeID,
                        DealerCode});
            // As with any bool result, a null element makes this unboxing throw instead of
            // returning false.
            return ((bool)(results[0]));
        }
        
        public void CancelLayawayAsync(int SaleOrderID, int EmployeeID, string DealerCode) {
            // Convenience overload; without a token this call cannot be targeted by CancelAsync.
            this.CancelLayawayAsync(SaleOrderID, EmployeeID, DealerCode, null);
        }
        
        /// <summary>
        /// Calling CancelAsync with this call's token stops the client waiting. The server may
        /// already have applied the cancellation by then.
        /// </summary>
        public void CancelLayawayAsync(int SaleOrderID, int EmployeeID, string DealerCode, object userState) {
            if ((this.CancelLayawayOperationCompleted == null)) {
                this.CancelLayawayOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCancelLayawayOperationCompleted);
            }
            // Three values go out in parameter order: the sale order, the employee and the dealer
            // code.
            this.InvokeAsync("CancelLayaway", new object[] {
                        SaleOrderID,
                        EmployeeID,
                        DealerCode}, this.CancelLayawayOperationCompleted, userState);
        }

        /// <summary>
        /// Raises CancelLayawayCompleted with the bool result wrapped in typed args, or does
        /// nothing when no handler is attached.
        /// </summary>
        private void OnCancelLayawayOperationCompleted(object arg) {
            if ((this.CancelLayawayCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.CancelLayawayCompleted(this, new CancelLayawayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Returns a DataSet rebuilt from the response, schema and rows included. The caller gets
        /// an in-memory copy that can be read without further service calls.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/HansetTariffInMetrix", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet HansetTariffInMetrix(int iNetworkID, int iServiceProviderID, int iHandsetID, int iTariffID, string strDealerCode) {
            object[] results = this.Invoke("HansetTariffInMetrix", new object[] {
                        iNetworkID,
                        iServiceProviderID,
                        iHandsetID,
                        iTariffID,
                        strDealerCode});
            // A nil response casts to null, so callers should check the DataSet before reading its
            // tables.
            return ((System.Data.DataSet)(results[0]));
        }
        
        public void HansetTariffInMetrixAsync(int iNetworkID, int iServiceProviderID, int iHandsetID, int iTariffID, string strDealerCode) {
            // Forwards the four IDs and dealer code with a null token.
            this.HansetTariffInMetrixAsync(iNetworkID, iServiceProviderID, iHandsetID, iTariffID, strDealerCode, null);
        }
        
        /// <summary>
        /// Async lookup; the DataSet arrives through HansetTariffInMetrixCompleted.
        /// </summary>
        public void HansetTariffInMetrixAsync(int iNetworkID, int iServiceProviderID, int iHandsetID, int iTariffID, string strDealerCode, object userState) {
            if ((this.HansetTariffInMetrixOperationCompleted == null)) {
                this.HansetTariffInMetrixOperationCompleted = new System.Threading.SendOrPostCallback(this.OnHansetTariffInMetrixOperationCompleted);
            }
            // Argument order follows the blocking method: network, service provider, handset,
            // tariff, dealer code.
            this.InvokeAsync("HansetTariffInMetrix", new object[] {
                        iNetworkID,
                        iServiceProviderID,
                        iHandsetID,
                        iTariffID,
                        strDealerCode}, this.HansetTariffInMetrixOperationCompleted, userState);
        }

        /// <summary>
        /// Completion bridge for HansetTariffInMetrix.
        /// </summary>
        private void OnHansetTariffInMetrixOperationCompleted(object arg) {
            if ((this.HansetTariffInMetrixCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.HansetTariffInMetrixCompleted(this, new HansetTariffInMetrixCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// The handset and tariff ID lists are sent as plain strings; this client does not check or
        /// split them.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/HandsetTariffCombinationDetails", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet HandsetTariffCombinationDetails(string HandsetIDList, string TariffIDList, bool bFuture, int SupplierID, int CountryID, System.DateTime DateTime, string strDealerCode) {
            // Inside this method the name DateTime refers to the parameter, not the type, and it
            // is sent sixth in the array.
            object[] results = this.Invoke("HandsetTariffCombinationDetails", new object[] {
                        HandsetIDList,
                        TariffIDList,
                        bFuture,
                        SupplierID,
                        CountryID,
                        DateTime,
                        strDealerCode});
            // Returns the service's DataSet as is, or null if the response carried none.
            return ((System.Data.DataSet)(results[0]));
        }
        
        public void HandsetTariffCombinationDetailsAsync(string HandsetIDList, string TariffIDList, bool bFuture, int SupplierID, int CountryID, System.DateTime DateTime, string strDealerCode) {
            // Token-less overload of the combination lookup.
            this.HandsetTariffCombinationDetailsAsync(HandsetIDList, TariffIDList, bFuture, SupplierID, CountryID, DateTime, strDealerCode, null);
        }
        
        /// <summary>
        /// Async form of HandsetTariffCombinationDetails; the DataSet is delivered through
        /// HandsetTariffCombinationDetailsCompleted.
        /// </summary>
        public void HandsetTariffCombinationDetailsAsync(string HandsetIDList, string TariffIDList, bool bFuture, int SupplierID, int CountryID, System.DateTime DateTime, string strDealerCode, object userState) {
            if ((this.HandsetTariffCombinationDetailsOperationCompleted == null)) {
                this.HandsetTariffCombinationDetailsOperationCompleted = new System.Threading.SendOrPostCallback(this.OnHandsetTariffCombinationDetailsOperationCompleted);
            }
            // The seven values keep the order of the blocking method, with the two list strings
            // first.
            this.InvokeAsync("HandsetTariffCombinationDetails", new object[] {
                        HandsetIDList,
                        TariffIDList,
                        bFuture,
                        SupplierID,
                        CountryID,
                        DateTime,
                        strDealerCode}, this.HandsetTariffCombinationDetailsOperationCompleted, userState);
        }

        /// <summary>
        /// Typed completion for the combination lookup.
        /// </summary>
        private void OnHandsetTariffCombinationDetailsOperationCompleted(object arg) {
            if ((this.HandsetTariffCombinationDetailsCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.HandsetTariffCombinationDetailsCompleted(this, new HandsetTariffCombinationDetailsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Shares its seven-argument shape with the cash back lookup below: bFuture, handset,
        /// tariff and country IDs, bLatest, a date and the dealer code. Only the operation differs.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/HandsetTariffPriceDetails", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet HandsetTariffPriceDetails(bool bFuture, int HandsetID, int TariffID, int CountryID, bool bLatest, System.DateTime DateTime, string strDealerCode) {
            // bLatest sits fifth, between CountryID and the date, and must stay there to match the
            // web method.
            object[] results = this.Invoke("HandsetTariffPriceDetails", new object[] {
                        bFuture,
                        HandsetID,
                        TariffID,
                        CountryID,
                        bLatest,
                        DateTime,
                        strDealerCode});
            // The DataSet is returned unchanged; a nil result gives null.
            return ((System.Data.DataSet)(results[0]));
        }
        
        public void HandsetTariffPriceDetailsAsync(bool bFuture, int HandsetID, int TariffID, int CountryID, bool bLatest, System.DateTime DateTime, string strDealerCode) {
            // Forwards with a null token.
            this.HandsetTariffPriceDetailsAsync(bFuture, HandsetID, TariffID, CountryID, bLatest, DateTime, strDealerCode, null);
        }
        
        /// <summary>
        /// Async price lookup; the result comes through HandsetTariffPriceDetailsCompleted.
        /// </summary>
        public void HandsetTariffPriceDetailsAsync(bool bFuture, int HandsetID, int TariffID, int CountryID, bool bLatest, System.DateTime DateTime, string strDealerCode, object userState) {
            if ((this.HandsetTariffPriceDetailsOperationCompleted == null)) {
                this.HandsetTariffPriceDetailsOperationCompleted = new System.Threading.SendOrPostCallback(this.OnHandsetTariffPriceDetailsOperationCompleted);
            }
            this.InvokeAsync("HandsetTariffPriceDetails", new object[] {
                        bFuture,
                        HandsetID,
                        TariffID,
                        CountryID,
                        bLatest,
                        DateTime,
                        strDealerCode}, this.HandsetTariffPriceDetailsOperationCompleted, userState);
        }

        /// <summary>
        /// Completion bridge for the price lookup.
        /// </summary>
        private void OnHandsetTariffPriceDetailsOperationCompleted(object arg) {
            if ((this.HandsetTariffPriceDetailsCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.HandsetTariffPriceDetailsCompleted(this, new HandsetTariffPriceDetailsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Argument list identical to HandsetTariffPriceDetails; the two differ only in the
        /// operation they name.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/HandsetTariffCashBackDetails", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet HandsetTariffCashBackDetails(bool bFuture, int HandsetID, int TariffID, int CountryID, bool bLatest, System.DateTime DateTime, string strDealerCode) {
            // The operation name string here must match this method, or the request would go out
            // as a different operation with the same arguments.
            object[] results = this.Invoke("HandsetTariffCashBackDetails", new object[] {
                        bFuture,
                        HandsetID,
                        TariffID,
                        CountryID,
                        bLatest,
                        DateTime,
                        strDealerCode});
            // Returns the cash back DataSet from element 0, or null if none came back.
            return ((System.Data.DataSet)(results[0]));
        }
        
        public void HandsetTariffCashBackDetailsAsync(bool bFuture, int HandsetID, int TariffID, int CountryID, bool bLatest, System.DateTime DateTime, string strDealerCode) {
            // Token-less overload of the cash back lookup.
            this.HandsetTariffCashBackDetailsAsync(bFuture, HandsetID, TariffID, CountryID, bLatest, DateTime, strDealerCode, null);
        }
        
        /// <summary>
        /// Async cash back lookup; the result comes through HandsetTariffCashBackDetailsCompleted.
        /// </summary>
        public void HandsetTariffCashBackDetailsAsync(bool bFuture, int HandsetID, int TariffID, int CountryID, bool bLatest, System.DateTime DateTime, string strDealerCode, object userState) {
            if ((this.HandsetTariffCashBackDetailsOperationCompleted == null)) {
                this.HandsetTariffCashBackDetailsOperationCompleted = new System.Threading.SendOrPostCallback(this.OnHandsetTariffCashBackDetailsOperationCompleted);
            }
            this.InvokeAsync("HandsetTariffCashBackDetails", new object[] {
                        bFuture,
                        HandsetID,
                        TariffID,
                        CountryID,
                        bLatest,
                        DateTime,
                        strDealerCode}, this.HandsetTariffCashBackDetailsOperationCompleted, userState);
        }

        /// <summary>
        /// Completion bridge for the cash back lookup.
        /// </summary>
        private void OnHandsetTariffCashBackDetailsOperationCompleted(object arg) {
            if ((this.HandsetTariffCashBackDetailsCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.HandsetTariffCashBackDetailsCompleted(this, new HandsetTariffCashBackDetailsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Unlike the price and cash back lookups, this one also takes SupplierID, placed fifth
        /// between CountryID and bLatest, for eight arguments.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/HandsetTariffCommissionDetails", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet HandsetTariffCommissionDetails(bool bFuture, int HandsetID, int TariffID, int CountryID, int SupplierID, bool bLatest, System.DateTime DateTime, string strDealerCode) {
            // The eight values keep the signature order, so SupplierID precedes bLatest here as
            // well.
            object[] results = this.Invoke("HandsetTariffCommissionDetails", new object[] {
                        bFuture,
                        HandsetID,
                        TariffID,
                        CountryID,
                        SupplierID,
                        bLatest,
                        DateTime,
                        strDealerCode});
            // Returns the commission DataSet, or null on a nil result.
            return ((System.Data.DataSet)(results[0]));
        }
        
        public void HandsetTariffCommissionDetailsAsync(bool bFuture, int HandsetID, int TariffID, int CountryID, int SupplierID, bool bLatest, System.DateTime DateTime, string strDealerCode) {
            // Forwards the eight arguments with a null token.
            this.HandsetTariffCommissionDetailsAsync(bFuture, HandsetID, TariffID, CountryID, SupplierID, bLatest, DateTime, strDealerCode, null);
        }
        
        /// <summary>
        /// Async commission lookup; the result comes through
        /// HandsetTariffCommissionDetailsCompleted.
        /// </summary>
        public void HandsetTariffCommissionDetailsAsync(bool bFuture, int HandsetID, int TariffID, int CountryID, int SupplierID, bool bLatest, System.DateTime DateTime, string strDealerCode, object userState) {
            if ((this.HandsetTariffCommissionDetailsOperationCompleted == null)) {
                this.HandsetTariffCommissionDetailsOperationCompleted = new System.Threading.SendOrPostCallback(this.OnHandsetTariffCommissionDetailsOperationCompleted);
            }
            // Same eight-element order as the blocking call.
            this.InvokeAsync("HandsetTariffCommissionDetails", new object[] {
                        bFuture,
                        HandsetID,
                        TariffID,
                        CountryID,
                        SupplierID,
                        bLatest,
                        DateTime,
                        strDealerCode}, this.HandsetTariffCommissionDetailsOperationCompleted, userState);
        }

        /// <summary>
        /// Completion bridge for the commission lookup.
        /// </summary>
        private void OnHandsetTariffCommissionDetailsOperationCompleted(object arg) {
            if ((this.HandsetTariffCommissionDetailsCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.HandsetTariffCommissionDetailsCompleted(this, new HandsetTariffCommissionDetailsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Looks up cost data for one handset in one country. It needs only three arguments and no
        /// date or supplier.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/HandsetCostDetails", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet HandsetCostDetails(int HandsetID, int CountryID, string strDealerCode) {
            object[] results = this.Invoke("HandsetCostDetails", new object[] {
                        HandsetID,
                        CountryID,
                        strDealerCode});
            // Returns the cost DataSet, or null.
            return ((System.Data.DataSet)(results[0]));
        }
        
        public void HandsetCostDetailsAsync(int HandsetID, int CountryID, string strDealerCode) {
            // Token-less overload of the cost lookup.
            this.HandsetCostDetailsAsync(HandsetID, CountryID, strDealerCode, null);
        }
        
        /// <summary>
        /// Async cost lookup; the result comes through HandsetCostDetailsCompleted.
        /// </summary>
        public void HandsetCostDetailsAsync(int HandsetID, int CountryID, string strDealerCode, object userState) {
            if ((this.HandsetCostDetailsOperationCompleted == null)) {
                this.HandsetCostDetailsOperationCompleted = new System.Threading.SendOrPostCallback(this.OnHandsetCostDetailsOperationCompleted);
            }
            this.InvokeAsync("HandsetCostDetails", new object[] {
                        HandsetID,
                        CountryID,
                        strDealerCode}, this.HandsetCostDetailsOperationCompleted, userState);
        }

        /// <summary>
        /// Completion bridge for the cost lookup.
        /// </summary>
        private void OnHandsetCostDetailsOperationCompleted(object arg) {
            if ((this.HandsetCostDetailsCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.HandsetCostDetailsCompleted(this, new HandsetCostDetailsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Each DataSet is written into the request as XML with its schema and a diffgram of
        /// current and original row values, so row states reach the service. Larger DataSets make a
        /// larger request.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/HandsetTariffSave", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet HandsetTariffSave(System.Data.DataSet DSPrice, System.Data.DataSet DSCommission, System.Data.DataSet DSCostPrice, string strDealerCode) {
            // The price, commission and cost DataSets go first, second and third; swapping them
            // would send each to the wrong parameter.
            object[] results = this.Invoke("HandsetTariffSave", new object[] {
                        DSPrice,
                        DSCommission,
                        DSCostPrice,
                        strDealerCode});
            // The service answers with a new DataSet. This method does not copy anything from it
            // back into the three DataSets that were sent.
            return ((System.Data.DataSet)(results[0]));
        }
        
        public void HandsetTariffSaveAsync(System.Data.DataSet DSPrice, System.Data.DataSet DSCommission, System.Data.DataSet DSCostPrice, string strDealerCode) {
            // Token-less overload of the save.
            this.HandsetTariffSaveAsync(DSPrice, DSCommission, DSCostPrice, strDealerCode, null);
        }
        
        /// <summary>
        /// Async save; the returned DataSet arrives through HandsetTariffSaveCompleted.
        /// </summary>
        public void HandsetTariffSaveAsync(System.Data.DataSet DSPrice, System.Data.DataSet DSCommission, System.Data.DataSet DSCostPrice, string strDealerCode, object userState) {
            if ((this.HandsetTariffSaveOperationCompleted == null)) {
                this.HandsetTariffSaveOperationCompleted = new System.Threading.SendOrPostCallback(this.OnHandsetTariffSaveOperationCompleted);
            }
            // The order of the three DataSets matches the blocking save.
            this.InvokeAsync("HandsetTariffSave", new object[] {
                        DSPrice,
                        DSCommission,
                        DSCostPrice,
                        strDealerCode}, this.HandsetTariffSaveOperationCompleted, userState);
        }

        /// <summary>
        /// Completion bridge for the save.
        /// </summary>
        private void OnHandsetTariffSaveOperationCompleted(object arg) {
            if ((this.HandsetTariffSaveCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.HandsetTariffSaveCompleted(this, new HandsetTariffSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Sends a product code with a ProductID and returns the service's DataSet. Any validation
        /// logic runs in the service; this client only carries the values.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductCodeValidation", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ProductCodeValidation(string ProductCode, int ProductID, string strDealerCode) {
            object[] results = this.Invoke("ProductCodeValidation", new object[] {
                        ProductCode,
                        ProductID,
                        strDealerCode});
            // Returns the validation DataSet, or null on a nil result.
            return ((System.Data.DataSet)(results[0]));
        }
        
        public void ProductCodeValidationAsync(string ProductCode, int ProductID, string strDealerCode) {
            // Token-less overload of the code check.
            this.ProductCodeValidationAsync(ProductCode, ProductID, strDealerCode, null);
        }
        
        /// <summary>
        /// Async code check; the result comes through ProductCodeValidationCompleted.
        /// </summary>
        public void ProductCodeValidationAsync(string ProductCode, int ProductID, string strDealerCode, object userState) {
            if ((this.ProductCodeValidationOperationCompleted == null)) {
                this.ProductCodeValidationOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProductCodeValidationOperationCompleted);
            }
            this.InvokeAsync("ProductCodeValidation", new object[] {
                        ProductCode,
                        ProductID,
                        strDealerCode}, this.ProductCodeValidationOperationCompleted, userState);
        }

        /// <summary>
        /// Completion bridge for the code check.
        /// </summary>
        private void OnProductCodeValidationOperationCompleted(object arg) {
            if ((this.ProductCodeValidationCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ProductCodeValidationCompleted(this, new ProductCodeValidationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Sends a DataSet plus the dealer code and gets back a bool; the DataSet travels with its
        /// schema and diffgram, like the save.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductActiveUpdate", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public bool ProductActiveUpdate(System.Data.DataSet ds, string strDealerCode) {
            object[] results = this.Invoke("ProductActiveUpdate", new object[] {
                        ds,
                        strDealerCode});
            // A null element here makes the bool unboxing throw, as with the other bool
            // operations.
            return ((bool)(results[0]));
        }
        
        public void ProductActiveUpdateAsync(System.Data.DataSet ds, string strDealerCode) {
            // Token-less overload of the active update.
            this.ProductActiveUpdateAsync(ds, strDealerCode, null);
        }
        
        /// <summary>
        /// Async form of the active update; the bool comes through ProductActiveUpdateCompleted.
        /// </summary>
        public void ProductActiveUpdateAsync(System.Data.DataSet ds, string strDealerCode, object userState) {
            if ((this.ProductActiveUpdateOperationCompleted == null)) {
                this.ProductActiveUpdateOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProductActiveUpdateOperationCompleted);
            }
            this.InvokeAsync("ProductActiveUpdate", new object[] {
                        ds,
                        strDealerCode}, this.ProductActiveUpdateOperationCompleted, userState);
        }

        /// <summary>
        /// Completion bridge for the active update.
        /// </summary>
        private void OnProductActiveUpdateOperationCompleted(object arg) {
            if ((this.ProductActiveUpdateCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ProductActiveUpdateCompleted(this, new ProductActiveUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Mirrors ProductCodeValidation with a product name in place of the code, and also returns
        /// a DataSet.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductNameValidation", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ProductNameValidation(string ProductName, int ProductID, string strDealerCode) {
            // Three values in signature order: name, ProductID, dealer code.
            object[] results = this.Invoke("ProductNameValidation", new object[] {
                        ProductName,
                        ProductID,
                        strDealerCode});
            // Returns the DataSet from element 0, or null.
            return ((System.Data.DataSet)(results[0]));
        }
        
        public void ProductNameValidationAsync(string ProductName, int ProductID, string strDealerCode) {
            // Token-less overload of the name check.
            this.ProductNameValidationAsync(ProductName, ProductID, strDealerCode, null);
        }
        
        /// <summary>
        /// The delegate is created once and wraps OnProductNameValidationOperationCompleted; the
        /// DataSet reaches callers only through that path.
        /// </summary>
        public void ProductNameValidationAsync(string ProductName, int ProductID, string strDealerCode, object userState) {
            if ((this.ProductNameValidationOperationCompleted == null)) {
                this.ProductNameValidationOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProductNameValidationOperationCompleted);
            }
            // Same three-element order as the blocking name check.
            this.InvokeAsync("ProductNameValidation", new object[] {
                        ProductName,
                        ProductID,
                        strDealerCode}, this.ProductNameValidationOperationCompleted, userState);
        }
    }
}

#pragma warning restore 1591
