/*
 * Exposes remote SOAP operations as typed client calls on SoapHttpClientProtocol; they cover
 * product commission, bar codes, class tax rates, price set-up, product search, tariffs,
 * additional commission and repository synchronisation details. Each blocking method packs its
 * arguments in declaration order into an object array, calls Invoke and casts the first element of
 * the reply. Its Async pair starts the same request without blocking. A private handler then turns
 * the base class's InvokeCompletedEventArgs into an operation-specific Completed event. The only
 * state involved is one SendOrPostCallback field per operation, created on the first async call
 * and reused, plus the event that callers subscribe to.
 */
using System;
using System.Data;
using System.Web.Services;
using System.Web.Services.Protocols;
using System.ComponentModel;
using System.Diagnostics;
using System.Xml.Serialization;
using System.Xml.Schema;


namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {

        /// <summary>
        /// Starts the SaveProductCommissionCountry request and returns at once; the outcome arrives
        /// later through SaveProductCommissionCountryCompleted, never as a return value or a thrown
        /// service error. The base class looks up the SOAP metadata by the operation-name string,
        /// so that string must match a method of that name on this proxy.
        /// </summary>
        public void SaveProductCommissionCountryAsync(System.Data.DataSet dsChanges, string strDealerCode, object userState) {
            // The callback delegate is created once per proxy instance and kept in the field, so
            // later calls reuse it instead of allocating a new one. It must exist before
            // InvokeAsync runs, because the base class calls it when a response, an error or a
            // cancellation comes back.
            if ((this.SaveProductCommissionCountryOperationCompleted == null)) {
                this.SaveProductCommissionCountryOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaveProductCommissionCountryOperationCompleted);
            }
            // userState is handed back unchanged in the completed event args. A caller running
            // several requests at once uses it to tell their completions apart, and it is the
            // token the base class's CancelAsync takes to cancel a pending request.
            this.InvokeAsync("SaveProductCommissionCountry", new object[] {
                        dsChanges,
                        strDealerCode}, this.SaveProductCommissionCountryOperationCompleted, userState);
        }
        
        /// <summary>
        /// Runs when the asynchronous request ends, whether it succeeded, failed in transport,
        /// faulted on the server or was cancelled; arg is the InvokeCompletedEventArgs supplied by
        /// the base class.
        /// </summary>
        private void OnSaveProductCommissionCountryOperationCompleted(object arg) {
            // With no subscriber, the results and any Error are discarded right here. A caller who
            // needs the outcome must attach SaveProductCommissionCountryCompleted before the
            // response can arrive, in practice before calling the Async method.
            if ((this.SaveProductCommissionCountryCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Results, Error, Cancelled and UserState are passed on as they are into the
                // operation's own event args type. The sender is the proxy itself, so one handler
                // can serve several proxies and still know which one finished.
                this.SaveProductCommissionCountryCompleted(this, new SaveProductCommissionCountryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Literal use with the wrapped parameter style puts a single element named after the
        /// operation in the request body. Its children are named after the C# parameters, in order.
        /// Renaming or reordering a parameter here therefore changes the XML the service receives.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductCommissionCountrySave", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public bool ProductCommissionCountrySave(System.Data.DataSet dsChanges, bool bNewSupplier, string strDealerCode) {
            // Blocks the calling thread until the whole response is read. A SOAP fault from the
            // service surfaces as SoapException and a transport failure as WebException, not as a
            // false return.
            object[] results = this.Invoke("ProductCommissionCountrySave", new object[] {
                        dsChanges,
                        bNewSupplier,
                        strDealerCode});
            // Element zero of the reply holds the operation's return value. Unboxing it to bool
            // means a null or non-boolean value throws instead of yielding false.
            return ((bool)(results[0]));
        }

        /// <summary>
        /// Convenience overload that passes a null userState; completions of such calls carry null
        /// and cannot be told apart by their state.
        /// </summary>
        public void ProductCommissionCountrySaveAsync(System.Data.DataSet dsChanges, bool bNewSupplier, string strDealerCode) {
            this.ProductCommissionCountrySaveAsync(dsChanges, bNewSupplier, strDealerCode, null);
        }
        
        /// <summary>
        /// Unlike ProductCommissionCountrySave, this never returns the bool or throws a service
        /// fault on the caller's thread. Both reach ProductCommissionCountrySaveCompleted through
        /// the event args, as Results[0] or Error.
        /// </summary>
        public void ProductCommissionCountrySaveAsync(System.Data.DataSet dsChanges, bool bNewSupplier, string strDealerCode, object userState) {
            // Shared by every asynchronous ProductCommissionCountrySave call on this proxy; it is
            // created on first use and then kept.
            if ((this.ProductCommissionCountrySaveOperationCompleted == null)) {
                this.ProductCommissionCountrySaveOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProductCommissionCountrySaveOperationCompleted);
            }
            // The base class serializes these values against the signature of
            // ProductCommissionCountrySave, found by this name. The array must therefore keep the
            // same count and order: dsChanges, bNewSupplier, strDealerCode.
            this.InvokeAsync("ProductCommissionCountrySave", new object[] {
                        dsChanges,
                        bNewSupplier,
                        strDealerCode}, this.ProductCommissionCountrySaveOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises ProductCommissionCountrySaveCompleted only when it has at least one subscriber;
        /// otherwise the reply, including any error, goes nowhere.
        /// </summary>
        private void OnProductCommissionCountrySaveOperationCompleted(object arg) {
            if ((this.ProductCommissionCountrySaveCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ProductCommissionCountrySaveCompleted(this, new ProductCommissionCountrySaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// All five values are sent on every call. dtEffectiveDate is a non-nullable DateTime, so
        /// it cannot be left out and always goes over the wire as an xsd:dateTime.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductCommissionCountryDelete", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public bool ProductCommissionCountryDelete(int iProductID, int iSupplierID, int iCountryID, System.DateTime dtEffectiveDate, string strDealerCode) {
            // The three ints and the DateTime are boxed into the array. Their positions must stay
            // iProductID, iSupplierID, iCountryID, dtEffectiveDate, strDealerCode to line up with
            // the parameter elements above.
            object[] results = this.Invoke("ProductCommissionCountryDelete", new object[] {
                        iProductID,
                        iSupplierID,
                        iCountryID,
                        dtEffectiveDate,
                        strDealerCode});
            // A false reply returns normally, so callers learn of a refused delete only by
            // checking the value; faults still throw from Invoke.
            return ((bool)(results[0]));
        }
        
        /// <summary>
        /// Same five arguments as the blocking delete, with a null userState added.
        /// </summary>
        public void ProductCommissionCountryDeleteAsync(int iProductID, int iSupplierID, int iCountryID, System.DateTime dtEffectiveDate, string strDealerCode) {
            this.ProductCommissionCountryDeleteAsync(iProductID, iSupplierID, iCountryID, dtEffectiveDate, strDealerCode, null);
        }
        
        public void ProductCommissionCountryDeleteAsync(int iProductID, int iSupplierID, int iCountryID, System.DateTime dtEffectiveDate, string strDealerCode, object userState) {
            if ((this.ProductCommissionCountryDeleteOperationCompleted == null)) {
                this.ProductCommissionCountryDeleteOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProductCommissionCountryDeleteOperationCompleted);
            }
            // Mirrors the argument order of ProductCommissionCountryDelete exactly. Swapping two
            // of the int identifiers would still compile and would silently send them under the
            // wrong element names.
            this.InvokeAsync("ProductCommissionCountryDelete", new object[] {
                        iProductID,
                        iSupplierID,
                        iCountryID,
                        dtEffectiveDate,
                        strDealerCode}, this.ProductCommissionCountryDeleteOperationCompleted, userState);
        }
        
        /// <summary>
        /// Packages the delete outcome into ProductCommissionCountryDeleteCompletedEventArgs;
        /// Results[0] holds the boxed bool when Error is null.
        /// </summary>
        private void OnProductCommissionCountryDeleteOperationCompleted(object arg) {
            if ((this.ProductCommissionCountryDeleteCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ProductCommissionCountryDeleteCompleted(this, new ProductCommissionCountryDeleteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Returns a DataSet rather than a success flag, so the caller gets whatever tables the
        /// service sends back after the save. The DataSet argument is written with its schema and a
        /// diffgram, so each row's state travels with it.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductBarCodeSave", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ProductBarCodeSave(System.Data.DataSet dsChanges, int iProductID, string strDealerCode) {
            object[] results = this.Invoke("ProductBarCodeSave", new object[] {
                        dsChanges,
                        iProductID,
                        strDealerCode});
            // A reference cast: if element zero is null, the result is null rather than an
            // exception, so callers should check it before reading tables.
            return ((System.Data.DataSet)(results[0]));
        }
        
        public void ProductBarCodeSaveAsync(System.Data.DataSet dsChanges, int iProductID, string strDealerCode) {
            this.ProductBarCodeSaveAsync(dsChanges, iProductID, strDealerCode, null);
        }
        
        /// <summary>
        /// Starts ProductBarCodeSave without blocking; the returned DataSet, if any, reaches the
        /// caller only through ProductBarCodeSaveCompleted.
        /// </summary>
        public void ProductBarCodeSaveAsync(System.Data.DataSet dsChanges, int iProductID, string strDealerCode, object userState) {
            if ((this.ProductBarCodeSaveOperationCompleted == null)) {
                this.ProductBarCodeSaveOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProductBarCodeSaveOperationCompleted);
            }
            this.InvokeAsync("ProductBarCodeSave", new object[] {
                        dsChanges,
                        iProductID,
                        strDealerCode}, this.ProductBarCodeSaveOperationCompleted, userState);
        }
        
        /// <summary>
        /// Fires ProductBarCodeSaveCompleted with the raw Results array; the DataSet sits at index
        /// zero, as in the blocking path.
        /// </summary>
        private void OnProductBarCodeSaveOperationCompleted(object arg) {
            if ((this.ProductBarCodeSaveCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ProductBarCodeSaveCompleted(this, new ProductBarCodeSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// A lookup by a single product identifier plus strDealerCode, which every operation here
        /// sends as its last argument.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductBarCodeList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ProductBarCodeList(int iProductID, string strDealerCode) {
            object[] results = this.Invoke("ProductBarCodeList", new object[] {
                        iProductID,
                        strDealerCode});
            // Same cast as the other list calls; an empty or missing result comes back as null
            // rather than an empty DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
        
        public void ProductBarCodeListAsync(int iProductID, string strDealerCode) {
            this.ProductBarCodeListAsync(iProductID, strDealerCode, null);
        }
        
        /// <summary>
        /// Passing the same userState object to overlapping calls leaves their completions
        /// indistinguishable in ProductBarCodeListCompleted.
        /// </summary>
        public void ProductBarCodeListAsync(int iProductID, string strDealerCode, object userState) {
            if ((this.ProductBarCodeListOperationCompleted == null)) {
                this.ProductBarCodeListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProductBarCodeListOperationCompleted);
            }
            this.InvokeAsync("ProductBarCodeList", new object[] {
                        iProductID,
                        strDealerCode}, this.ProductBarCodeListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Delivers the bar code list to ProductBarCodeListCompleted subscribers; nothing is cached
        /// on the proxy.
        /// </summary>
        private void OnProductBarCodeListOperationCompleted(object arg) {
            if ((this.ProductBarCodeListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ProductBarCodeListCompleted(this, new ProductBarCodeListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Keyed by iProductClassID, not by a product ID, unlike the neighbouring product calls;
        /// passing a product ID here still compiles because both are int.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductClassTaxRateList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ProductClassTaxRateList(int iProductClassID, string strDealerCode) {
            object[] results = this.Invoke("ProductClassTaxRateList", new object[] {
                        iProductClassID,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        public void ProductClassTaxRateListAsync(int iProductClassID, string strDealerCode) {
            this.ProductClassTaxRateListAsync(iProductClassID, strDealerCode, null);
        }
        
        /// <summary>
        /// Async form of ProductClassTaxRateList; its two values are sent in the same order as the
        /// blocking call.
        /// </summary>
        public void ProductClassTaxRateListAsync(int iProductClassID, string strDealerCode, object userState) {
            if ((this.ProductClassTaxRateListOperationCompleted == null)) {
                this.ProductClassTaxRateListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProductClassTaxRateListOperationCompleted);
            }
            this.InvokeAsync("ProductClassTaxRateList", new object[] {
                        iProductClassID,
                        strDealerCode}, this.ProductClassTaxRateListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises ProductClassTaxRateListCompleted, copying the base class's completion fields
        /// unchanged.
        /// </summary>
        private void OnProductClassTaxRateListOperationCompleted(object arg) {
            if ((this.ProductClassTaxRateListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ProductClassTaxRateListCompleted(this, new ProductClassTaxRateListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// bFuture is declared int, so it is serialized as an xsd:int, not as a boolean.
        /// isupplierID keeps that exact casing as its wire element name.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductPriceSetUpList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ProductPriceSetUpList(int iProductID, int isupplierID, System.DateTime dEffectiveDate, int bFuture, string strDealerCode) {
            // Five values in signature order. Both dates here are plain DateTime values, so the
            // Kind of dEffectiveDate governs how its offset is written.
            object[] results = this.Invoke("ProductPriceSetUpList", new object[] {
                        iProductID,
                        isupplierID,
                        dEffectiveDate,
                        bFuture,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        public void ProductPriceSetUpListAsync(int iProductID, int isupplierID, System.DateTime dEffectiveDate, int bFuture, string strDealerCode) {
            this.ProductPriceSetUpListAsync(iProductID, isupplierID, dEffectiveDate, bFuture, strDealerCode, null);
        }
        
        /// <summary>
        /// Async form of ProductPriceSetUpList; the int value of bFuture is passed through exactly
        /// as given, with no conversion.
        /// </summary>
        public void ProductPriceSetUpListAsync(int iProductID, int isupplierID, System.DateTime dEffectiveDate, int bFuture, string strDealerCode, object userState) {
            if ((this.ProductPriceSetUpListOperationCompleted == null)) {
                this.ProductPriceSetUpListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProductPriceSetUpListOperationCompleted);
            }
            this.InvokeAsync("ProductPriceSetUpList", new object[] {
                        iProductID,
                        isupplierID,
                        dEffectiveDate,
                        bFuture,
                        strDealerCode}, this.ProductPriceSetUpListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Hands the price set-up DataSet, or the failure, to ProductPriceSetUpListCompleted
        /// subscribers.
        /// </summary>
        private void OnProductPriceSetUpListOperationCompleted(object arg) {
            if ((this.ProductPriceSetUpListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ProductPriceSetUpListCompleted(this, new ProductPriceSetUpListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// ProductTypeID has no prefix, and the wrapped style uses parameter names as element
        /// names, so the service receives an element called exactly ProductTypeID.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductPriceCheckEffectiveDate", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ProductPriceCheckEffectiveDate(System.DateTime dtSelectedDate, int iProductID, int ProductTypeID, string strDealerCode) {
            object[] results = this.Invoke("ProductPriceCheckEffectiveDate", new object[] {
                        dtSelectedDate,
                        iProductID,
                        ProductTypeID,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        public void ProductPriceCheckEffectiveDateAsync(System.DateTime dtSelectedDate, int iProductID, int ProductTypeID, string strDealerCode) {
            this.ProductPriceCheckEffectiveDateAsync(dtSelectedDate, iProductID, ProductTypeID, strDealerCode, null);
        }
        
        /// <summary>
        /// Async form of ProductPriceCheckEffectiveDate; dtSelectedDate goes first, matching the
        /// blocking signature.
        /// </summary>
        public void ProductPriceCheckEffectiveDateAsync(System.DateTime dtSelectedDate, int iProductID, int ProductTypeID, string strDealerCode, object userState) {
            if ((this.ProductPriceCheckEffectiveDateOperationCompleted == null)) {
                this.ProductPriceCheckEffectiveDateOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProductPriceCheckEffectiveDateOperationCompleted);
            }
            this.InvokeAsync("ProductPriceCheckEffectiveDate", new object[] {
                        dtSelectedDate,
                        iProductID,
                        ProductTypeID,
                        strDealerCode}, this.ProductPriceCheckEffectiveDateOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises ProductPriceCheckEffectiveDateCompleted with the reply or the failure.
        /// </summary>
        private void OnProductPriceCheckEffectiveDateOperationCompleted(object arg) {
            if ((this.ProductPriceCheckEffectiveDateCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ProductPriceCheckEffectiveDateCompleted(this, new ProductPriceCheckEffectiveDateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Unlike ProductPriceCheckEffectiveDate, this sends no date at all, only the product,
        /// PriceTypeID and strDealerCode. Any date used is chosen by the service, not by this
        /// client.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductPriceCheckEffectiveDateServer", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ProductPriceCheckEffectiveDateServer(int iProductID, int PriceTypeID, string strDealerCode) {
            object[] results = this.Invoke("ProductPriceCheckEffectiveDateServer", new object[] {
                        iProductID,
                        PriceTypeID,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        public void ProductPriceCheckEffectiveDateServerAsync(int iProductID, int PriceTypeID, string strDealerCode) {
            this.ProductPriceCheckEffectiveDateServerAsync(iProductID, PriceTypeID, strDealerCode, null);
        }
        
        /// <summary>
        /// Async form; the completion goes to ProductPriceCheckEffectiveDateServerCompleted, not to
        /// the event of the date-taking variant.
        /// </summary>
        public void ProductPriceCheckEffectiveDateServerAsync(int iProductID, int PriceTypeID, string strDealerCode, object userState) {
            if ((this.ProductPriceCheckEffectiveDateServerOperationCompleted == null)) {
                this.ProductPriceCheckEffectiveDateServerOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProductPriceCheckEffectiveDateServerOperationCompleted);
            }
            this.InvokeAsync("ProductPriceCheckEffectiveDateServer", new object[] {
                        iProductID,
                        PriceTypeID,
                        strDealerCode}, this.ProductPriceCheckEffectiveDateServerOperationCompleted, userState);
        }
        
        /// <summary>
        /// Kept separate from the handler of the date-taking check, so subscribers to one event
        /// never see replies of the other.
        /// </summary>
        private void OnProductPriceCheckEffectiveDateServerOperationCompleted(object arg) {
            if ((this.ProductPriceCheckEffectiveDateServerCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ProductPriceCheckEffectiveDateServerCompleted(this, new ProductPriceCheckEffectiveDateServerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// The trackable number is sent as a string. A null value is left out of the request rather
        /// than sent as an empty element.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductSearchByTrackableNumber", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ProductSearchByTrackableNumber(string sTrackableNumber, string strDealerCode) {
            object[] results = this.Invoke("ProductSearchByTrackableNumber", new object[] {
                        sTrackableNumber,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        public void ProductSearchByTrackableNumberAsync(string sTrackableNumber, string strDealerCode) {
            this.ProductSearchByTrackableNumberAsync(sTrackableNumber, strDealerCode, null);
        }
        
        /// <summary>
        /// Async form of the trackable-number search; its result DataSet arrives in
        /// ProductSearchByTrackableNumberCompleted.
        /// </summary>
        public void ProductSearchByTrackableNumberAsync(string sTrackableNumber, string strDealerCode, object userState) {
            if ((this.ProductSearchByTrackableNumberOperationCompleted == null)) {
                this.ProductSearchByTrackableNumberOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProductSearchByTrackableNumberOperationCompleted);
            }
            this.InvokeAsync("ProductSearchByTrackableNumber", new object[] {
                        sTrackableNumber,
                        strDealerCode}, this.ProductSearchByTrackableNumberOperationCompleted, userState);
        }
        
        /// <summary>
        /// Delivers the search result; Cancelled is set when the request was cancelled through
        /// CancelAsync with this call's userState.
        /// </summary>
        private void OnProductSearchByTrackableNumberOperationCompleted(object arg) {
            if ((this.ProductSearchByTrackableNumberCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ProductSearchByTrackableNumberCompleted(this, new ProductSearchByTrackableNumberCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Sends the free-text phrase, a category name and iRestrictiveLevel exactly as given. No
        /// trimming, splitting or validation happens on the client side.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductSearchFullText", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ProductSearchFullText(string sNameAsWordPhraseSentence, string sProductCategoryName, int iRestrictiveLevel, string strDealerCode) {
            // Two strings come first in this array. Swapping sNameAsWordPhraseSentence and
            // sProductCategoryName compiles silently but sends each under the other's element
            // name.
            object[] results = this.Invoke("ProductSearchFullText", new object[] {
                        sNameAsWordPhraseSentence,
                        sProductCategoryName,
                        iRestrictiveLevel,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        public void ProductSearchFullTextAsync(string sNameAsWordPhraseSentence, string sProductCategoryName, int iRestrictiveLevel, string strDealerCode) {
            this.ProductSearchFullTextAsync(sNameAsWordPhraseSentence, sProductCategoryName, iRestrictiveLevel, strDealerCode, null);
        }
        
        /// <summary>
        /// Async form of the full-text search; long-running searches leave the caller's thread free
        /// until ProductSearchFullTextCompleted fires.
        /// </summary>
        public void ProductSearchFullTextAsync(string sNameAsWordPhraseSentence, string sProductCategoryName, int iRestrictiveLevel, string strDealerCode, object userState) {
            if ((this.ProductSearchFullTextOperationCompleted == null)) {
                this.ProductSearchFullTextOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProductSearchFullTextOperationCompleted);
            }
            this.InvokeAsync("ProductSearchFullText", new object[] {
                        sNameAsWordPhraseSentence,
                        sProductCategoryName,
                        iRestrictiveLevel,
                        strDealerCode}, this.ProductSearchFullTextOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises ProductSearchFullTextCompleted with whatever rows the service returned, or with
        /// the failure.
        /// </summary>
        private void OnProductSearchFullTextOperationCompleted(object arg) {
            if ((this.ProductSearchFullTextCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ProductSearchFullTextCompleted(this, new ProductSearchFullTextCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Fetches tariff details for one product; the reply is returned as a DataSet without
        /// inspection.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GetTariffDetails", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet GetTariffDetails(int iProductID, string strDealerCode) {
            object[] results = this.Invoke("GetTariffDetails", new object[] {
                        iProductID,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        public void GetTariffDetailsAsync(int iProductID, string strDealerCode) {
            this.GetTariffDetailsAsync(iProductID, strDealerCode, null);
        }
        
        /// <summary>
        /// Async form of GetTariffDetails; the same two values are sent in the same order.
        /// </summary>
        public void GetTariffDetailsAsync(int iProductID, string strDealerCode, object userState) {
            if ((this.GetTariffDetailsOperationCompleted == null)) {
                this.GetTariffDetailsOperationCompleted = new System.Threading.SendOrPostCallback(this.OnGetTariffDetailsOperationCompleted);
            }
            this.InvokeAsync("GetTariffDetails", new object[] {
                        iProductID,
                        strDealerCode}, this.GetTariffDetailsOperationCompleted, userState);
        }
        
        /// <summary>
        /// Routes the tariff details to GetTariffDetailsCompleted subscribers.
        /// </summary>
        private void OnGetTariffDetailsOperationCompleted(object arg) {
            if ((this.GetTariffDetailsCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.GetTariffDetailsCompleted(this, new GetTariffDetailsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Same argument shape as GetTariffDetails but a different operation name. The name string
        /// is what selects the server operation, so copying one call into the other silently
        /// changes which operation runs.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/TariffProductList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet TariffProductList(int iProductID, string strDealerCode) {
            object[] results = this.Invoke("TariffProductList", new object[] {
                        iProductID,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        public void TariffProductListAsync(int iProductID, string strDealerCode) {
            this.TariffProductListAsync(iProductID, strDealerCode, null);
        }
        
        public void TariffProductListAsync(int iProductID, string strDealerCode, object userState) {
            if ((this.TariffProductListOperationCompleted == null)) {
                this.TariffProductListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnTariffProductListOperationCompleted);
            }
            this.InvokeAsync("TariffProductList", new object[] {
                        iProductID,
                        strDealerCode}, this.TariffProductListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises TariffProductListCompleted with the list or the failure.
        /// </summary>
        private void OnTariffProductListOperationCompleted(object arg) {
            if ((this.TariffProductListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.TariffProductListCompleted(this, new TariffProductListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Sends a whole DataSet, dsProduct, and returns another. The input is serialized at call
        /// time, so changes made to it after the call starts are not sent.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/TariffProductFindProductClass", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet TariffProductFindProductClass(System.Data.DataSet dsProduct, string strDealerCode) {
            object[] results = this.Invoke("TariffProductFindProductClass", new object[] {
                        dsProduct,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        public void TariffProductFindProductClassAsync(System.Data.DataSet dsProduct, string strDealerCode) {
            this.TariffProductFindProductClassAsync(dsProduct, strDealerCode, null);
        }
        
        /// <summary>
        /// Async form of TariffProductFindProductClass. dsProduct is read when the request is
        /// written, so it should not be modified until the completion event fires.
        /// </summary>
        public void TariffProductFindProductClassAsync(System.Data.DataSet dsProduct, string strDealerCode, object userState) {
            if ((this.TariffProductFindProductClassOperationCompleted == null)) {
                this.TariffProductFindProductClassOperationCompleted = new System.Threading.SendOrPostCallback(this.OnTariffProductFindProductClassOperationCompleted);
            }
            this.InvokeAsync("TariffProductFindProductClass", new object[] {
                        dsProduct,
                        strDealerCode}, this.TariffProductFindProductClassOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises TariffProductFindProductClassCompleted; the returned DataSet is a new object
        /// deserialized from the reply, not dsProduct.
        /// </summary>
        private void OnTariffProductFindProductClassOperationCompleted(object arg) {
            if ((this.TariffProductFindProductClassCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.TariffProductFindProductClassCompleted(this, new TariffProductFindProductClassCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Saves through the same argument shape as TariffProductFindProductClass. Only the
        /// operation name string distinguishes a save from a lookup.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/TariffProductSave", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet TariffProductSave(System.Data.DataSet dsProduct, string strDealerCode) {
            object[] results = this.Invoke("TariffProductSave", new object[] {
                        dsProduct,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        public void TariffProductSaveAsync(System.Data.DataSet dsProduct, string strDealerCode) {
            this.TariffProductSaveAsync(dsProduct, strDealerCode, null);
        }
        
        /// <summary>
        /// Async form of TariffProductSave; the saved result reaches TariffProductSaveCompleted.
        /// </summary>
        public void TariffProductSaveAsync(System.Data.DataSet dsProduct, string strDealerCode, object userState) {
            if ((this.TariffProductSaveOperationCompleted == null)) {
                this.TariffProductSaveOperationCompleted = new System.Threading.SendOrPostCallback(this.OnTariffProductSaveOperationCompleted);
            }
            this.InvokeAsync("TariffProductSave", new object[] {
                        dsProduct,
                        strDealerCode}, this.TariffProductSaveOperationCompleted, userState);
        }
        
        /// <summary>
        /// Delivers the save reply; callers should check Error before treating the returned DataSet
        /// as persisted.
        /// </summary>
        private void OnTariffProductSaveOperationCompleted(object arg) {
            if ((this.TariffProductSaveCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.TariffProductSaveCompleted(this, new TariffProductSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Lists products by iConnectionDefinitionID rather than by a product or supplier
        /// identifier.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/AdditionalCommissionProductList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet AdditionalCommissionProductList(int iConnectionDefinitionID, string strDealerCode) {
            object[] results = this.Invoke("AdditionalCommissionProductList", new object[] {
                        iConnectionDefinitionID,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        public void AdditionalCommissionProductListAsync(int iConnectionDefinitionID, string strDealerCode) {
            this.AdditionalCommissionProductListAsync(iConnectionDefinitionID, strDealerCode, null);
        }
        
        /// <summary>
        /// Async form of AdditionalCommissionProductList; it is routed through its own completion
        /// field and event.
        /// </summary>
        public void AdditionalCommissionProductListAsync(int iConnectionDefinitionID, string strDealerCode, object userState) {
            if ((this.AdditionalCommissionProductListOperationCompleted == null)) {
                this.AdditionalCommissionProductListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnAdditionalCommissionProductListOperationCompleted);
            }
            this.InvokeAsync("AdditionalCommissionProductList", new object[] {
                        iConnectionDefinitionID,
                        strDealerCode}, this.AdditionalCommissionProductListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises AdditionalCommissionProductListCompleted with the list or the failure.
        /// </summary>
        private void OnAdditionalCommissionProductListOperationCompleted(object arg) {
            if ((this.AdditionalCommissionProductListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.AdditionalCommissionProductListCompleted(this, new AdditionalCommissionProductListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Takes two dealer-code strings, LocalDealerCode and strDealerCode, alongside
        /// iSynchronisedType. Both codes are sent under their own element names, so their order in
        /// the signature also fixes their meaning on the wire.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/LastRepositorySynchronisedDetails", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet LastRepositorySynchronisedDetails(int iSynchronisedType, string LocalDealerCode, string strDealerCode) {
            // LocalDealerCode and strDealerCode are both strings and adjacent, so swapping them at
            // a call site or in this array compiles silently but sends each value under the
            // other's element name.
            object[] results = this.Invoke("LastRepositorySynchronisedDetails", new object[] {
                        iSynchronisedType,
                        LocalDealerCode,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        public void LastRepositorySynchronisedDetailsAsync(int iSynchronisedType, string LocalDealerCode, string strDealerCode) {
            this.LastRepositorySynchronisedDetailsAsync(iSynchronisedType, LocalDealerCode, strDealerCode, null);
        }
        
        /// <summary>
        /// Async form of LastRepositorySynchronisedDetails; its three values keep the blocking
        /// call's order.
        /// </summary>
        public void LastRepositorySynchronisedDetailsAsync(int iSynchronisedType, string LocalDealerCode, string strDealerCode, object userState) {
            if ((this.LastRepositorySynchronisedDetailsOperationCompleted == null)) {
                this.LastRepositorySynchronisedDetailsOperationCompleted = new System.Threading.SendOrPostCallback(this.OnLastRepositorySynchronisedDetailsOperationCompleted);
            }
            this.InvokeAsync("LastRepositorySynchronisedDetails", new object[] {
                        iSynchronisedType,
                        LocalDealerCode,
                        strDealerCode}, this.LastRepositorySynchronisedDetailsOperationCompleted, userState);
        }
        
        /// <summary>
        /// Last completion handler in this set; like the others, it forwards the reply to its event
        /// only when someone has subscribed.
        /// </summary>
        private void OnLastRepositorySynchronisedDetailsOperationCompleted(object arg) {
            if ((this.LastRepositorySynchronisedDetailsCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Raises LastRepositorySynchronisedDetailsCompleted. The sync details DataSet, if
                // any, is Results[0] when neither Error nor Cancelled is set.
                this.LastRepositorySynchronisedDetailsCompleted(this, new LastRepositorySynchronisedDetailsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
    }
}
