/*
 * Client calls for a group of SOAP operations on the wsMain web service: customer listings,
 * product-supplier links and costs, and product price protection. Each operation follows one
 * pattern: a blocking method packs its arguments into an object array in parameter order, passes
 * it to Invoke under the operation's name, and casts the first result element back to a DataSet or
 * bool. Every operation except the last also has two asynchronous overloads; the shorter one
 * forwards with a null userState, and the longer one creates a SendOrPostCallback once, stores it
 * in a per-operation field and hands it to InvokeAsync. When the call finishes, the matching
 * On...OperationCompleted method wraps the InvokeCompletedEventArgs in a typed completed event and
 * raises it, but only if a handler is subscribed. The callback fields and completed events belong
 * to the proxy instance, so every call made through that instance shares them.
 */
namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    using System.Data;
    using System;
    using System.Web.Services;
    using System.Diagnostics;
    using System.Web.Services.Protocols;
    using System.Xml.Serialization;
    
    
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        
        /// <summary>
        /// The action URI goes into the SOAPAction header, and Wrapped plus Literal means the
        /// request is one element named after the operation in the given namespace, with one child
        /// element per parameter. The SoapHeader attribute makes the proxy send the value of the
        /// member cCalritroAuthenticationValue as a SOAP header with this call. Only the three
        /// customer-listing operations carry it, so none of the later calls send that header.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CustomerListAll", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [System.Web.Services.Protocols.SoapHeaderAttribute("cCalritroAuthenticationValue")]
        public System.Data.DataSet CustomerListAll(int CustomerID, string strDealerCode) {
            // Invoke blocks the calling thread until the response arrives. A SOAP fault from the
            // server is thrown as a SoapException, and a transport failure is thrown as a
            // WebException. Invoke finds this method's SOAP metadata by the name string, and it
            // maps the array to the parameters by position, so the array order must match the
            // signature.
            object[] results = this.Invoke("CustomerListAll", new object[] {
                        CustomerID,
                        strDealerCode});
            // Index 0 holds the deserialized return value. No operation here has out or ref
            // parameters, so no later index is read.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Forwards with a null userState. With a null state, a handler can't tell concurrent calls
        /// of this operation apart, and CancelAsync can't single this call out.
        /// </summary>
        public void CustomerListAllAsync(int CustomerID, string strDealerCode) {
            this.CustomerListAllAsync(CustomerID, strDealerCode, null);
        }
        
        /// <summary>
        /// The userState comes back unchanged in the completed event's UserState. It is also the
        /// key CancelAsync takes to cancel this particular call.
        /// </summary>
        public void CustomerListAllAsync(int CustomerID, string strDealerCode, object userState) {
            // The callback delegate is built on the first asynchronous call and then reused for
            // every later call of this operation on the same instance, which avoids a new
            // allocation per call.
            if ((this.CustomerListAllOperationCompleted == null)) {
                this.CustomerListAllOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCustomerListAllOperationCompleted);
            }
            // InvokeAsync returns at once. The completion callback is posted through the
            // synchronization context that was current when the call started, so a call started on
            // a UI thread raises its event on that thread.
            this.InvokeAsync("CustomerListAll", new object[] {
                        CustomerID,
                        strDealerCode}, this.CustomerListAllOperationCompleted, userState);
        }
        
        /// <summary>
        /// Runs once for each finished asynchronous call, whether it succeeded, failed or was
        /// cancelled. The arg is the InvokeCompletedEventArgs built by InvokeAsync.
        /// </summary>
        private void OnCustomerListAllOperationCompleted(object arg) {
            // With no subscriber, the result and any Error are dropped silently. A handler
            // attached after the call completes will not see it, so subscribe before starting the
            // call.
            if ((this.CustomerListAllCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Results, Error, Cancelled and UserState are copied into the typed arguments.
                // Handlers should check Error and Cancelled before they use the result.
                this.CustomerListAllCompleted(this, new CustomerListAllCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// This is a C# overload of CustomerListAll, so WebMethod MessageName gives it the distinct
        /// name CustomerListAll1, which the proxy uses to tell the two methods apart. On the wire,
        /// the request element is CustomerListAllWithCreditCheck and the result element is
        /// CustomerListAllWithCreditCheckResult, so the service sees those names and not the C#
        /// name. The same authentication header is sent as for the two-argument form.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CustomerListAllWithCreditCheck", RequestElementName="CustomerListAllWithCreditCheck", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseElementName="CustomerListAllWithCreditCheckResponse", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [System.Web.Services.Protocols.SoapHeaderAttribute("cCalritroAuthenticationValue")]
        [return: System.Xml.Serialization.XmlElementAttribute("CustomerListAllWithCreditCheckResult")]
        [System.Web.Services.WebMethodAttribute(MessageName="CustomerListAll1")]
        public System.Data.DataSet CustomerListAll(int CustomerID, bool bCheckCreditTerms, string strDealerCode) {
            // This must be "CustomerListAll1", not "CustomerListAll". The plain name would resolve
            // to the two-argument overload, and the three-item array would not match that
            // signature.
            object[] results = this.Invoke("CustomerListAll1", new object[] {
                        CustomerID,
                        bCheckCreditTerms,
                        strDealerCode});
            // The cast is the same as in the two-argument form, but the value comes from the
            // CustomerListAllWithCreditCheckResult element.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// The asynchronous forms and their event carry the "1" suffix of the MessageName, so they
        /// stay apart from the two-argument operation's CustomerListAllAsync and
        /// CustomerListAllCompleted.
        /// </summary>
        public void CustomerListAll1Async(int CustomerID, bool bCheckCreditTerms, string strDealerCode) {
            this.CustomerListAll1Async(CustomerID, bCheckCreditTerms, strDealerCode, null);
        }
        
        /// <summary>
        /// The bCheckCreditTerms flag is sent second, between CustomerID and strDealerCode,
        /// matching the blocking overload.
        /// </summary>
        public void CustomerListAll1Async(int CustomerID, bool bCheckCreditTerms, string strDealerCode, object userState) {
            // This operation has its own callback field, separate from CustomerListAll's, so the
            // completions of the two overloads raise different events.
            if ((this.CustomerListAll1OperationCompleted == null)) {
                this.CustomerListAll1OperationCompleted = new System.Threading.SendOrPostCallback(this.OnCustomerListAll1OperationCompleted);
            }
            // The operation name and argument order must stay identical to the blocking overload,
            // because both go through the same SOAP metadata lookup.
            this.InvokeAsync("CustomerListAll1", new object[] {
                        CustomerID,
                        bCheckCreditTerms,
                        strDealerCode}, this.CustomerListAll1OperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises CustomerListAll1Completed only. A subscriber to CustomerListAllCompleted is not
        /// told when this overload finishes.
        /// </summary>
        private void OnCustomerListAll1OperationCompleted(object arg) {
            if ((this.CustomerListAll1Completed != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The UserState passed here is the object given to CustomerListAll1Async, or null
                // from the shorter overload.
                this.CustomerListAll1Completed(this, new CustomerListAll1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Takes the same two arguments as the two-argument CustomerListAll but is a separate
        /// server operation. It also sends the cCalritroAuthenticationValue header.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CustomerListAllWithoutAddresses", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [System.Web.Services.Protocols.SoapHeaderAttribute("cCalritroAuthenticationValue")]
        public System.Data.DataSet CustomerListAllWithoutAddresses(int CustomerID, string strDealerCode) {
            // The operation name matches the C# method name here, since no MessageName or element
            // name overrides it.
            object[] results = this.Invoke("CustomerListAllWithoutAddresses", new object[] {
                        CustomerID,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Forwards with a null userState, as the other short overloads do.
        /// </summary>
        public void CustomerListAllWithoutAddressesAsync(int CustomerID, string strDealerCode) {
            this.CustomerListAllWithoutAddressesAsync(CustomerID, strDealerCode, null);
        }
        
        /// <summary>
        /// Starts the call and returns before the DataSet arrives. The DataSet is delivered only
        /// through CustomerListAllWithoutAddressesCompleted.
        /// </summary>
        public void CustomerListAllWithoutAddressesAsync(int CustomerID, string strDealerCode, object userState) {
            if ((this.CustomerListAllWithoutAddressesOperationCompleted == null)) {
                this.CustomerListAllWithoutAddressesOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCustomerListAllWithoutAddressesOperationCompleted);
            }
            this.InvokeAsync("CustomerListAllWithoutAddresses", new object[] {
                        CustomerID,
                        strDealerCode}, this.CustomerListAllWithoutAddressesOperationCompleted, userState);
        }
        
        /// <summary>
        /// Unlike the blocking method, errors from the asynchronous path are not thrown. They reach
        /// the caller only as Error in the event arguments.
        /// </summary>
        private void OnCustomerListAllWithoutAddressesOperationCompleted(object arg) {
            if ((this.CustomerListAllWithoutAddressesCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.CustomerListAllWithoutAddressesCompleted(this, new CustomerListAllWithoutAddressesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// No SoapHeader attribute is present, so this request carries no authentication header
        /// even when cCalritroAuthenticationValue is set. The supplier ID comes before the product
        /// ID in this signature.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SuppliersProductList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SuppliersProductList(int iSupplierID, int iProductID, string strDealerCode) {
            // The order iSupplierID, iProductID, strDealerCode must match the parameters. Swapping
            // the two ints would still compile but send wrong values.
            object[] results = this.Invoke("SuppliersProductList", new object[] {
                        iSupplierID,
                        iProductID,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Forwards with a null userState.
        /// </summary>
        public void SuppliersProductListAsync(int iSupplierID, int iProductID, string strDealerCode) {
            this.SuppliersProductListAsync(iSupplierID, iProductID, strDealerCode, null);
        }
        
        /// <summary>
        /// The argument order and types are the same as the blocking SuppliersProductList.
        /// </summary>
        public void SuppliersProductListAsync(int iSupplierID, int iProductID, string strDealerCode, object userState) {
            if ((this.SuppliersProductListOperationCompleted == null)) {
                this.SuppliersProductListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSuppliersProductListOperationCompleted);
            }
            // The same three values go into the request, in the same order, as in the blocking
            // call.
            this.InvokeAsync("SuppliersProductList", new object[] {
                        iSupplierID,
                        iProductID,
                        strDealerCode}, this.SuppliersProductListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises SuppliersProductListCompleted when a handler is attached.
        /// </summary>
        private void OnSuppliersProductListOperationCompleted(object arg) {
            if ((this.SuppliersProductListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.SuppliersProductListCompleted(this, new SuppliersProductListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Has the same parameter list and order as SuppliersProductList but calls a different
        /// server operation, ListActiveProductSupplier. Picking the wrong one of the two would
        /// still compile.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ListActiveProductSupplier", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ListActiveProductSupplier(int iSupplierID, int iProductID, string strDealerCode) {
            // The array order is supplier, then product, then dealer code.
            object[] results = this.Invoke("ListActiveProductSupplier", new object[] {
                        iSupplierID,
                        iProductID,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Forwards with a null userState.
        /// </summary>
        public void ListActiveProductSupplierAsync(int iSupplierID, int iProductID, string strDealerCode) {
            this.ListActiveProductSupplierAsync(iSupplierID, iProductID, strDealerCode, null);
        }
        
        /// <summary>
        /// Lazily creates the shared callback, then starts the call, as in the other asynchronous
        /// overloads.
        /// </summary>
        public void ListActiveProductSupplierAsync(int iSupplierID, int iProductID, string strDealerCode, object userState) {
            if ((this.ListActiveProductSupplierOperationCompleted == null)) {
                this.ListActiveProductSupplierOperationCompleted = new System.Threading.SendOrPostCallback(this.OnListActiveProductSupplierOperationCompleted);
            }
            this.InvokeAsync("ListActiveProductSupplier", new object[] {
                        iSupplierID,
                        iProductID,
                        strDealerCode}, this.ListActiveProductSupplierOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises ListActiveProductSupplierCompleted when a handler is attached.
        /// </summary>
        private void OnListActiveProductSupplierOperationCompleted(object arg) {
            if ((this.ListActiveProductSupplierCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ListActiveProductSupplierCompleted(this, new ListActiveProductSupplierCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Takes a product-supplier ID, a DateTime and a bool flag. The DateTime is written by
        /// XmlSerializer as xs:dateTime, where a Utc value gets a Z suffix, a Local value gets the
        /// machine's offset, and an Unspecified value gets no zone at all.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductSupplierCostForSynchronizing", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ProductSupplierCostForSynchronizing(int iProductSupplierID, System.DateTime EffectiveDate, bool Latest, string strDealerCode) {
            // The four values are sent in signature order. EffectiveDate and Latest keep their XML
            // element names, so renaming the C# parameters would change the request.
            object[] results = this.Invoke("ProductSupplierCostForSynchronizing", new object[] {
                        iProductSupplierID,
                        EffectiveDate,
                        Latest,
                        strDealerCode});
            // The DataSet is returned as deserialized from the first result element.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Forwards with a null userState.
        /// </summary>
        public void ProductSupplierCostForSynchronizingAsync(int iProductSupplierID, System.DateTime EffectiveDate, bool Latest, string strDealerCode) {
            this.ProductSupplierCostForSynchronizingAsync(iProductSupplierID, EffectiveDate, Latest, strDealerCode, null);
        }
        
        /// <summary>
        /// The EffectiveDate is serialized when the call starts, so changing the caller's variable
        /// afterwards has no effect on the request.
        /// </summary>
        public void ProductSupplierCostForSynchronizingAsync(int iProductSupplierID, System.DateTime EffectiveDate, bool Latest, string strDealerCode, object userState) {
            if ((this.ProductSupplierCostForSynchronizingOperationCompleted == null)) {
                this.ProductSupplierCostForSynchronizingOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProductSupplierCostForSynchronizingOperationCompleted);
            }
            // Passes the same four values, in the same order, as the blocking method.
            this.InvokeAsync("ProductSupplierCostForSynchronizing", new object[] {
                        iProductSupplierID,
                        EffectiveDate,
                        Latest,
                        strDealerCode}, this.ProductSupplierCostForSynchronizingOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises ProductSupplierCostForSynchronizingCompleted when a handler is attached.
        /// </summary>
        private void OnProductSupplierCostForSynchronizingOperationCompleted(object arg) {
            if ((this.ProductSupplierCostForSynchronizingCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ProductSupplierCostForSynchronizingCompleted(this, new ProductSupplierCostForSynchronizingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Takes a single product-supplier ID plus the dealer code, unlike ProductSupplierCostList,
        /// which takes a product and a country.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductSupplierCostListForID", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ProductSupplierCostListForID(int iProductSupplierID, string strDealerCode) {
            // Two values are sent, in signature order.
            object[] results = this.Invoke("ProductSupplierCostListForID", new object[] {
                        iProductSupplierID,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Forwards with a null userState.
        /// </summary>
        public void ProductSupplierCostListForIDAsync(int iProductSupplierID, string strDealerCode) {
            this.ProductSupplierCostListForIDAsync(iProductSupplierID, strDealerCode, null);
        }
        
        /// <summary>
        /// Creates the shared callback on first use, then starts the call.
        /// </summary>
        public void ProductSupplierCostListForIDAsync(int iProductSupplierID, string strDealerCode, object userState) {
            if ((this.ProductSupplierCostListForIDOperationCompleted == null)) {
                this.ProductSupplierCostListForIDOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProductSupplierCostListForIDOperationCompleted);
            }
            this.InvokeAsync("ProductSupplierCostListForID", new object[] {
                        iProductSupplierID,
                        strDealerCode}, this.ProductSupplierCostListForIDOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises ProductSupplierCostListForIDCompleted when a handler is attached.
        /// </summary>
        private void OnProductSupplierCostListForIDOperationCompleted(object arg) {
            if ((this.ProductSupplierCostListForIDCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ProductSupplierCostListForIDCompleted(this, new ProductSupplierCostListForIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Here the product ID comes first and the supplier ID second, the opposite of
        /// SuppliersProductList and ListActiveProductSupplier. Callers passing positional ints must
        /// follow this order.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/LatestSupplierProductCostList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet LatestSupplierProductCostList(int iProductID, int iSupplierID, string strDealerCode) {
            // The array follows the product-then-supplier order of the signature.
            object[] results = this.Invoke("LatestSupplierProductCostList", new object[] {
                        iProductID,
                        iSupplierID,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Forwards with a null userState, keeping the product-then-supplier order.
        /// </summary>
        public void LatestSupplierProductCostListAsync(int iProductID, int iSupplierID, string strDealerCode) {
            this.LatestSupplierProductCostListAsync(iProductID, iSupplierID, strDealerCode, null);
        }
        
        /// <summary>
        /// The argument order is the same as the blocking LatestSupplierProductCostList.
        /// </summary>
        public void LatestSupplierProductCostListAsync(int iProductID, int iSupplierID, string strDealerCode, object userState) {
            if ((this.LatestSupplierProductCostListOperationCompleted == null)) {
                this.LatestSupplierProductCostListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnLatestSupplierProductCostListOperationCompleted);
            }
            this.InvokeAsync("LatestSupplierProductCostList", new object[] {
                        iProductID,
                        iSupplierID,
                        strDealerCode}, this.LatestSupplierProductCostListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises LatestSupplierProductCostListCompleted when a handler is attached.
        /// </summary>
        private void OnLatestSupplierProductCostListOperationCompleted(object arg) {
            if ((this.LatestSupplierProductCostListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.LatestSupplierProductCostListCompleted(this, new LatestSupplierProductCostListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Takes a product ID and a country ID, with no supplier. Both are plain ints sent as
        /// xs:int elements.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductSupplierCostList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ProductSupplierCostList(int iProductID, int iCountryID, string strDealerCode) {
            // The order is product, country, then dealer code.
            object[] results = this.Invoke("ProductSupplierCostList", new object[] {
                        iProductID,
                        iCountryID,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Forwards with a null userState.
        /// </summary>
        public void ProductSupplierCostListAsync(int iProductID, int iCountryID, string strDealerCode) {
            this.ProductSupplierCostListAsync(iProductID, iCountryID, strDealerCode, null);
        }
        
        /// <summary>
        /// Creates the callback on first use and reuses it for every later call of this operation.
        /// </summary>
        public void ProductSupplierCostListAsync(int iProductID, int iCountryID, string strDealerCode, object userState) {
            if ((this.ProductSupplierCostListOperationCompleted == null)) {
                this.ProductSupplierCostListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProductSupplierCostListOperationCompleted);
            }
            this.InvokeAsync("ProductSupplierCostList", new object[] {
                        iProductID,
                        iCountryID,
                        strDealerCode}, this.ProductSupplierCostListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises ProductSupplierCostListCompleted when a handler is attached.
        /// </summary>
        private void OnProductSupplierCostListOperationCompleted(object arg) {
            if ((this.ProductSupplierCostListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ProductSupplierCostListCompleted(this, new ProductSupplierCostListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Has six parameters, the most of any operation here. bIsFuture and iCheckExistance are
        /// both ints and go out as xs:int. dtEffectiveDate follows the same DateTimeKind rules as
        /// the other DateTime parameters.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductSupplierCostListForSetUp", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ProductSupplierCostListForSetUp(int iProductID, int iSupplierID, System.DateTime dtEffectiveDate, int bIsFuture, int iCheckExistance, string strDealerCode) {
            // All six values must stay in signature order. Several neighbouring ints, such as
            // iProductID and iSupplierID, or bIsFuture and iCheckExistance, could be swapped
            // without a compile error.
            object[] results = this.Invoke("ProductSupplierCostListForSetUp", new object[] {
                        iProductID,
                        iSupplierID,
                        dtEffectiveDate,
                        bIsFuture,
                        iCheckExistance,
                        strDealerCode});
            // Returns the DataSet from the first result element.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Forwards all six arguments with a null userState.
        /// </summary>
        public void ProductSupplierCostListForSetUpAsync(int iProductID, int iSupplierID, System.DateTime dtEffectiveDate, int bIsFuture, int iCheckExistance, string strDealerCode) {
            this.ProductSupplierCostListForSetUpAsync(iProductID, iSupplierID, dtEffectiveDate, bIsFuture, iCheckExistance, strDealerCode, null);
        }
        
        /// <summary>
        /// Mirrors the blocking method's six parameters and adds userState.
        /// </summary>
        public void ProductSupplierCostListForSetUpAsync(int iProductID, int iSupplierID, System.DateTime dtEffectiveDate, int bIsFuture, int iCheckExistance, string strDealerCode, object userState) {
            if ((this.ProductSupplierCostListForSetUpOperationCompleted == null)) {
                this.ProductSupplierCostListForSetUpOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProductSupplierCostListForSetUpOperationCompleted);
            }
            // The array order must match the blocking Invoke call.
            this.InvokeAsync("ProductSupplierCostListForSetUp", new object[] {
                        iProductID,
                        iSupplierID,
                        dtEffectiveDate,
                        bIsFuture,
                        iCheckExistance,
                        strDealerCode}, this.ProductSupplierCostListForSetUpOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises ProductSupplierCostListForSetUpCompleted when a handler is attached.
        /// </summary>
        private void OnProductSupplierCostListForSetUpOperationCompleted(object arg) {
            if ((this.ProductSupplierCostListForSetUpCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ProductSupplierCostListForSetUpCompleted(this, new ProductSupplierCostListForSetUpCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Sends a whole DataSet as a parameter. XmlSerializer writes a DataSet with its schema and
        /// a diffgram, so the row states (added, modified, deleted) reach the server along with the
        /// values. It returns a DataSet rather than a bool, unlike the cost and supplier saves
        /// below.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaveProductSupplier", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SaveProductSupplier(System.Data.DataSet dsChanges, string strDealerCode) {
            // dsChanges is serialized when Invoke runs. Edits made to it during the call from
            // another thread could change what is sent.
            object[] results = this.Invoke("SaveProductSupplier", new object[] {
                        dsChanges,
                        strDealerCode});
            // The returned DataSet is a new object deserialized from the response, not the
            // dsChanges instance that was passed in.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Forwards with a null userState.
        /// </summary>
        public void SaveProductSupplierAsync(System.Data.DataSet dsChanges, string strDealerCode) {
            this.SaveProductSupplierAsync(dsChanges, strDealerCode, null);
        }
        
        /// <summary>
        /// The DataSet is serialized on the background request, so the caller should not change
        /// dsChanges until the completed event fires.
        /// </summary>
        public void SaveProductSupplierAsync(System.Data.DataSet dsChanges, string strDealerCode, object userState) {
            if ((this.SaveProductSupplierOperationCompleted == null)) {
                this.SaveProductSupplierOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaveProductSupplierOperationCompleted);
            }
            this.InvokeAsync("SaveProductSupplier", new object[] {
                        dsChanges,
                        strDealerCode}, this.SaveProductSupplierOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises SaveProductSupplierCompleted when a handler is attached.
        /// </summary>
        private void OnSaveProductSupplierOperationCompleted(object arg) {
            if ((this.SaveProductSupplierCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.SaveProductSupplierCompleted(this, new SaveProductSupplierCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Also sends a DataSet of changes, but the reply is a single boolean.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductSupplierCostSave", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public bool ProductSupplierCostSave(System.Data.DataSet dsChanges, string strDealerCode) {
            // The two values are sent in the order dsChanges, then strDealerCode.
            object[] results = this.Invoke("ProductSupplierCostSave", new object[] {
                        dsChanges,
                        strDealerCode});
            // results[0] is a boxed bool, and the cast unboxes it.
            return ((bool)(results[0]));
        }
        
        /// <summary>
        /// Forwards with a null userState.
        /// </summary>
        public void ProductSupplierCostSaveAsync(System.Data.DataSet dsChanges, string strDealerCode) {
            this.ProductSupplierCostSaveAsync(dsChanges, strDealerCode, null);
        }
        
        /// <summary>
        /// Creates the shared callback on first use, then starts the call.
        /// </summary>
        public void ProductSupplierCostSaveAsync(System.Data.DataSet dsChanges, string strDealerCode, object userState) {
            if ((this.ProductSupplierCostSaveOperationCompleted == null)) {
                this.ProductSupplierCostSaveOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProductSupplierCostSaveOperationCompleted);
            }
            this.InvokeAsync("ProductSupplierCostSave", new object[] {
                        dsChanges,
                        strDealerCode}, this.ProductSupplierCostSaveOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises ProductSupplierCostSaveCompleted when a handler is attached.
        /// </summary>
        private void OnProductSupplierCostSaveOperationCompleted(object arg) {
            if ((this.ProductSupplierCostSaveCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ProductSupplierCostSaveCompleted(this, new ProductSupplierCostSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Has the same shape as ProductSupplierCostSave, a DataSet plus dealer code returning
        /// bool, but calls the separate ProductSupplierCostSaveBySyncronizing operation. The
        /// spelling of the name string must match the server operation exactly.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductSupplierCostSaveBySyncronizing", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public bool ProductSupplierCostSaveBySyncronizing(System.Data.DataSet dsChanges, string strDealerCode) {
            // The operation name must match the method name spelled exactly as it is, because
            // Invoke looks up the metadata by this string.
            object[] results = this.Invoke("ProductSupplierCostSaveBySyncronizing", new object[] {
                        dsChanges,
                        strDealerCode});
            return ((bool)(results[0]));
        }
        
        /// <summary>
        /// Forwards with a null userState.
        /// </summary>
        public void ProductSupplierCostSaveBySyncronizingAsync(System.Data.DataSet dsChanges, string strDealerCode) {
            this.ProductSupplierCostSaveBySyncronizingAsync(dsChanges, strDealerCode, null);
        }
        
        /// <summary>
        /// The same DataSet timing rule applies as for the other asynchronous saves: leave
        /// dsChanges unchanged until completion.
        /// </summary>
        public void ProductSupplierCostSaveBySyncronizingAsync(System.Data.DataSet dsChanges, string strDealerCode, object userState) {
            if ((this.ProductSupplierCostSaveBySyncronizingOperationCompleted == null)) {
                this.ProductSupplierCostSaveBySyncronizingOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProductSupplierCostSaveBySyncronizingOperationCompleted);
            }
            this.InvokeAsync("ProductSupplierCostSaveBySyncronizing", new object[] {
                        dsChanges,
                        strDealerCode}, this.ProductSupplierCostSaveBySyncronizingOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises ProductSupplierCostSaveBySyncronizingCompleted when a handler is attached.
        /// </summary>
        private void OnProductSupplierCostSaveBySyncronizingOperationCompleted(object arg) {
            if ((this.ProductSupplierCostSaveBySyncronizingCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ProductSupplierCostSaveBySyncronizingCompleted(this, new ProductSupplierCostSaveBySyncronizingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Besides the DataSet, sends the bNewSupplier flag and the iSupplierID value, and returns
        /// a bool.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductSupplierSave", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public bool ProductSupplierSave(System.Data.DataSet dsChanges, bool bNewSupplier, int iSupplierID, string strDealerCode) {
            // The four values go out in signature order: dsChanges, bNewSupplier, iSupplierID,
            // strDealerCode.
            object[] results = this.Invoke("ProductSupplierSave", new object[] {
                        dsChanges,
                        bNewSupplier,
                        iSupplierID,
                        strDealerCode});
            return ((bool)(results[0]));
        }
        
        /// <summary>
        /// Forwards with a null userState.
        /// </summary>
        public void ProductSupplierSaveAsync(System.Data.DataSet dsChanges, bool bNewSupplier, int iSupplierID, string strDealerCode) {
            this.ProductSupplierSaveAsync(dsChanges, bNewSupplier, iSupplierID, strDealerCode, null);
        }
        
        /// <summary>
        /// The argument order matches the blocking ProductSupplierSave.
        /// </summary>
        public void ProductSupplierSaveAsync(System.Data.DataSet dsChanges, bool bNewSupplier, int iSupplierID, string strDealerCode, object userState) {
            if ((this.ProductSupplierSaveOperationCompleted == null)) {
                this.ProductSupplierSaveOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProductSupplierSaveOperationCompleted);
            }
            this.InvokeAsync("ProductSupplierSave", new object[] {
                        dsChanges,
                        bNewSupplier,
                        iSupplierID,
                        strDealerCode}, this.ProductSupplierSaveOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises ProductSupplierSaveCompleted when a handler is attached.
        /// </summary>
        private void OnProductSupplierSaveOperationCompleted(object arg) {
            if ((this.ProductSupplierSaveCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ProductSupplierSaveCompleted(this, new ProductSupplierSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Keyed by the product-supplier ID, like ProductSupplierCostListForID, but calls the
        /// price-protection operation.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductPriceProtectionListForID", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ProductPriceProtectionListForID(int iProductSupplierID, string strDealerCode) {
            // Two values are sent, in signature order.
            object[] results = this.Invoke("ProductPriceProtectionListForID", new object[] {
                        iProductSupplierID,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Forwards with a null userState.
        /// </summary>
        public void ProductPriceProtectionListForIDAsync(int iProductSupplierID, string strDealerCode) {
            this.ProductPriceProtectionListForIDAsync(iProductSupplierID, strDealerCode, null);
        }
        
        /// <summary>
        /// Creates the shared callback on first use, then starts the call.
        /// </summary>
        public void ProductPriceProtectionListForIDAsync(int iProductSupplierID, string strDealerCode, object userState) {
            if ((this.ProductPriceProtectionListForIDOperationCompleted == null)) {
                this.ProductPriceProtectionListForIDOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProductPriceProtectionListForIDOperationCompleted);
            }
            this.InvokeAsync("ProductPriceProtectionListForID", new object[] {
                        iProductSupplierID,
                        strDealerCode}, this.ProductPriceProtectionListForIDOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises ProductPriceProtectionListForIDCompleted when a handler is attached.
        /// </summary>
        private void OnProductPriceProtectionListForIDOperationCompleted(object arg) {
            if ((this.ProductPriceProtectionListForIDCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ProductPriceProtectionListForIDCompleted(this, new ProductPriceProtectionListForIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Takes a product and a country, in the same order as ProductSupplierCostList.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductPriceProtectionList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ProductPriceProtectionList(int iProductID, int iCountryID, string strDealerCode) {
            // The order is product, country, then dealer code.
            object[] results = this.Invoke("ProductPriceProtectionList", new object[] {
                        iProductID,
                        iCountryID,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// Forwards with a null userState.
        /// </summary>
        public void ProductPriceProtectionListAsync(int iProductID, int iCountryID, string strDealerCode) {
            this.ProductPriceProtectionListAsync(iProductID, iCountryID, strDealerCode, null);
        }
        
        /// <summary>
        /// Creates the callback on first use and reuses it for every later call of this operation.
        /// </summary>
        public void ProductPriceProtectionListAsync(int iProductID, int iCountryID, string strDealerCode, object userState) {
            if ((this.ProductPriceProtectionListOperationCompleted == null)) {
                this.ProductPriceProtectionListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProductPriceProtectionListOperationCompleted);
            }
            this.InvokeAsync("ProductPriceProtectionList", new object[] {
                        iProductID,
                        iCountryID,
                        strDealerCode}, this.ProductPriceProtectionListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises ProductPriceProtectionListCompleted when a handler is attached.
        /// </summary>
        private void OnProductPriceProtectionListOperationCompleted(object arg) {
            if ((this.ProductPriceProtectionListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ProductPriceProtectionListCompleted(this, new ProductPriceProtectionListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Unlike every other operation here, this one has only a blocking form, so calling it
        /// holds the caller's thread until the reply or a fault arrives. It sends a DataSet of
        /// changes and gets a DataSet back.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductPriceProtectionSetupSave", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ProductPriceProtectionSetupSave(System.Data.DataSet dsChanges, string strDealerCode) {
            // A SOAP fault from this save surfaces as a SoapException thrown from this call.
            object[] results = this.Invoke("ProductPriceProtectionSetupSave", new object[] {
                        dsChanges,
                        strDealerCode});
            // Returns the DataSet deserialized from the response, a separate object from
            // dsChanges.
            return ((System.Data.DataSet)(results[0]));
        }
    }
}
