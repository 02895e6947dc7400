/*
 * Calls a remote SOAP service for customer address, contact, customer-type and dealer lookups,
 * using the SoapHttpClientProtocol base class. Each operation has a blocking method that passes
 * its arguments, in declared order, to Invoke and casts the first returned element to a DataSet or
 * a byte array. Each operation also has async overloads that start InvokeAsync instead. The
 * userState overloads create a SendOrPostCallback field on first use, which routes the finished
 * call into a private handler. That handler wraps the outcome in an operation-specific args object
 * and raises the matching public event, so handlers must be attached before the async call.
 */
namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {

    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {

        /// <summary>
        /// Delegate passed to InvokeAsync for CustomerAddressList. It stays null until the first
        /// async call on this instance and is then reused by every later call, so all completions
        /// of that operation go through OnCustomerAddressListOperationCompleted.
        /// </summary>
        private System.Threading.SendOrPostCallback CustomerAddressListOperationCompleted;

        /// <summary>
        /// Callback for the two-argument CustomerAddressListCompressed operation. It is created
        /// lazily in the same way as the field above.
        /// </summary>
        private System.Threading.SendOrPostCallback CustomerAddressListCompressedOperationCompleted;

        /// <summary>
        /// Kept separate from the field above because the three-argument overload runs under the
        /// message name CustomerAddressListCompressed1. Its completions must raise
        /// CustomerAddressListCompressed1Completed, not the two-argument event.
        /// </summary>
        private System.Threading.SendOrPostCallback CustomerAddressListCompressed1OperationCompleted;

        /// <summary>
        /// Callback for CustomerAddressByteList. It is null until CustomerAddressByteListAsync
        /// first runs with a userState argument.
        /// </summary>
        private System.Threading.SendOrPostCallback CustomerAddressByteListOperationCompleted;

        /// <summary>
        /// Callback for CustomerAddressByteListForSale, shared by every async call of that
        /// operation on this instance.
        /// </summary>
        private System.Threading.SendOrPostCallback CustomerAddressByteListForSaleOperationCompleted;

        /// <summary>
        /// Callback for CustomerTypeList, created on first async use.
        /// </summary>
        private System.Threading.SendOrPostCallback CustomerTypeListOperationCompleted;

        /// <summary>
        /// Callback for CustomerContactList. It routes completions to
        /// OnCustomerContactListOperationCompleted.
        /// </summary>
        private System.Threading.SendOrPostCallback CustomerContactListOperationCompleted;

        /// <summary>
        /// Callback for CustomerContactListCompressed, reused across calls once created.
        /// </summary>
        private System.Threading.SendOrPostCallback CustomerContactListCompressedOperationCompleted;

        /// <summary>
        /// Callback for CustomerSearchSale. The async path of that operation also carries the SOAP
        /// header described at the synchronous method.
        /// </summary>
        private System.Threading.SendOrPostCallback CustomerSearchSaleOperationCompleted;

        /// <summary>
        /// Callback for the two-argument DealerListForSale operation.
        /// </summary>
        private System.Threading.SendOrPostCallback DealerListForSaleOperationCompleted;

        /// <summary>
        /// Callback for the three-argument DealerListForSale overload, whose message name is
        /// DealerListForSale1. A separate field is needed so its completions reach
        /// DealerListForSale1Completed.
        /// </summary>
        private System.Threading.SendOrPostCallback DealerListForSale1OperationCompleted;

        /// <summary>
        /// Callback for DealerSearchForDisplay, created on first async use.
        /// </summary>
        private System.Threading.SendOrPostCallback DealerSearchForDisplayOperationCompleted;

        /// <summary>
        /// Callback for DealerSearchWithVatNumberForDistribution. It routes completions to
        /// OnDealerSearchWithVatNumberForDistributionOperationCompleted.
        /// </summary>
        private System.Threading.SendOrPostCallback DealerSearchWithVatNumberForDistributionOperationCompleted;

        /// <remarks/>
        public event CustomerAddressListCompletedEventHandler CustomerAddressListCompleted;

        /// <remarks/>
        public event CustomerAddressListCompressedCompletedEventHandler CustomerAddressListCompressedCompleted;

        /// <remarks/>
        public event CustomerAddressListCompressed1CompletedEventHandler CustomerAddressListCompressed1Completed;

        /// <remarks/>
        public event CustomerAddressByteListCompletedEventHandler CustomerAddressByteListCompleted;

        /// <remarks/>
        public event CustomerAddressByteListForSaleCompletedEventHandler CustomerAddressByteListForSaleCompleted;

        /// <remarks/>
        public event CustomerTypeListCompletedEventHandler CustomerTypeListCompleted;

        /// <remarks/>
        public event CustomerContactListCompletedEventHandler CustomerContactListCompleted;

        /// <remarks/>
        public event CustomerContactListCompressedCompletedEventHandler CustomerContactListCompressedCompleted;

        /// <remarks/>
        public event CustomerSearchSaleCompletedEventHandler CustomerSearchSaleCompleted;

        /// <remarks/>
        public event DealerListForSaleCompletedEventHandler DealerListForSaleCompleted;

        /// <remarks/>
        public event DealerListForSale1CompletedEventHandler DealerListForSale1Completed;

        /// <remarks/>
        public event DealerSearchForDisplayCompletedEventHandler DealerSearchForDisplayCompleted;

        /// <remarks/>
        public event DealerSearchWithVatNumberForDistributionCompletedEventHandler DealerSearchWithVatNumberForDistributionCompleted;

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CustomerAddressList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet CustomerAddressList(int iID, string strDealerCode) {
            // Invoke sends the request and blocks until the reply has been read. The object array
            // is matched to this method's parameters by position, so iID must stay before
            // strDealerCode. A SOAP fault or transport failure surfaces here as an exception, not
            // as a return value.
            object[] results = this.Invoke("CustomerAddressList", new object[] {
                        iID,
                        strDealerCode});
            // Element 0 is the deserialized return value. This method has no out or ref
            // parameters, so nothing else is in the array. If the reply carries no value, the cast
            // yields null, and callers should check before reading tables.
            return ((System.Data.DataSet)(results[0]));
        }

        /// <remarks/>
        public void CustomerAddressListAsync(int iID, string strDealerCode) {
            // Passing null as userState means this call cannot be singled out later by
            // CancelAsync, and the completion args report a null UserState.
            this.CustomerAddressListAsync(iID, strDealerCode, null);
        }

        /// <remarks/>
        public void CustomerAddressListAsync(int iID, string strDealerCode, object userState) {
            // The delegate is built only when the field is still null. Later calls reuse it, so
            // each async call after the first costs just this null test.
            if ((this.CustomerAddressListOperationCompleted == null)) {
                // The delegate binds the private handler below to this instance. Completions
                // therefore raise events on this proxy object, not on a copy.
                this.CustomerAddressListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCustomerAddressListOperationCompleted);
            }
            // InvokeAsync returns at once. When the reply, an error or a cancellation arrives, the
            // callback runs through the synchronization context captured at this call, so a UI
            // caller gets the event on its own thread. A non-null userState that is still pending
            // from an earlier call is rejected by the base class.
            this.InvokeAsync("CustomerAddressList", new object[] {
                        iID,
                        strDealerCode}, this.CustomerAddressListOperationCompleted, userState);
        }

        /// <summary>
        /// Runs once for every finished async CustomerAddressList call. It does the same work
        /// whether the call succeeded, failed or was cancelled.
        /// </summary>
        private void OnCustomerAddressListOperationCompleted(object arg) {
            // With no subscriber, the outcome is dropped without notice, including any exception
            // held in Error. Attach the handler before calling CustomerAddressListAsync.
            if ((this.CustomerAddressListCompleted != null)) {
                // The base class always hands an InvokeCompletedEventArgs to this callback. The
                // cast only recovers its Results, Error, Cancelled and UserState values.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // All four values are copied into the operation's own args type, with this proxy
                // as sender. UserState is the object given to the Async call, which lets a handler
                // match replies to requests.
                this.CustomerAddressListCompleted(this, new CustomerAddressListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CustomerAddressListCompressed", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute(DataType="base64Binary")]
        public byte[] CustomerAddressListCompressed(int iID, string strDealerCode) {
            // The same positional rule applies: iID first, then strDealerCode. The SOAP action and
            // the request element both use the operation name unchanged.
            object[] results = this.Invoke("CustomerAddressListCompressed", new object[] {
                        iID,
                        strDealerCode});
            // The return attribute marks the element as base64Binary, so the XML serializer turns
            // the base64 text of the reply into raw bytes. Nothing in this method decompresses or
            // parses them; that is left to the caller.
            return ((byte[])(results[0]));
        }

        /// <remarks/>
        public void CustomerAddressListCompressedAsync(int iID, string strDealerCode) {
            // Forwards with a null userState. The result arrives only through
            // CustomerAddressListCompressedCompleted.
            this.CustomerAddressListCompressedAsync(iID, strDealerCode, null);
        }

        /// <remarks/>
        public void CustomerAddressListCompressedAsync(int iID, string strDealerCode, object userState) {
            // Same lazy creation as the other operations. The check runs on every call, but the
            // delegate is built only once.
            if ((this.CustomerAddressListCompressedOperationCompleted == null)) {
                this.CustomerAddressListCompressedOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCustomerAddressListCompressedOperationCompleted);
            }
            // The string must match the operation's name, because the base class looks up the
            // method's SOAP metadata by it.
            this.InvokeAsync("CustomerAddressListCompressed", new object[] {
                        iID,
                        strDealerCode}, this.CustomerAddressListCompressedOperationCompleted, userState);
        }

        /// <summary>
        /// Completion handler for the two-argument compressed address list.
        /// </summary>
        private void OnCustomerAddressListCompressedOperationCompleted(object arg) {
            // A subscriber to CustomerAddressListCompressed1Completed is not notified here. The
            // two overloads report on separate events.
            if ((this.CustomerAddressListCompressedCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The copied Results array holds the byte array as its first element, the same as
                // in the blocking call.
                this.CustomerAddressListCompressedCompleted(this, new CustomerAddressListCompressedCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <remarks/>
        [System.Web.Services.WebMethodAttribute(MessageName="CustomerAddressListCompressed1")]
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CustomerAddressListCompressedWithActiveFlag", RequestElementName="CustomerAddressListCompressedWithActiveFlag", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseElementName="CustomerAddressListCompressedWithActiveFlagResponse", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute("CustomerAddressListCompressedWithActiveFlagResult", DataType="base64Binary")]
        public byte[] CustomerAddressListCompressed(int iID, string strDealerCode, bool bStatus) {
            // The string is the MessageName, not the C# name. Both overloads are called
            // CustomerAddressListCompressed, and the base class finds methods by message name, so
            // the C# name would select the two-argument operation's metadata. On the wire, the
            // request element and SOAP action use CustomerAddressListCompressedWithActiveFlag
            // instead.
            object[] results = this.Invoke("CustomerAddressListCompressed1", new object[] {
                        iID,
                        strDealerCode,
                        bStatus});
            // The bytes are read from the element named
            // CustomerAddressListCompressedWithActiveFlagResult, as the return attribute states.
            return ((byte[])(results[0]));
        }

        /// <remarks/>
        public void CustomerAddressListCompressed1Async(int iID, string strDealerCode, bool bStatus) {
            // The asynchronous methods carry the 1 suffix, which keeps them apart from the
            // two-argument CustomerAddressListCompressedAsync overloads. Their results arrive on
            // CustomerAddressListCompressed1Completed.
            this.CustomerAddressListCompressed1Async(iID, strDealerCode, bStatus, null);
        }

        /// <remarks/>
        public void CustomerAddressListCompressed1Async(int iID, string strDealerCode, bool bStatus, object userState) {
            // Uses the CustomerAddressListCompressed1 field, not the two-argument one, so
            // completions reach the right handler.
            if ((this.CustomerAddressListCompressed1OperationCompleted == null)) {
                this.CustomerAddressListCompressed1OperationCompleted = new System.Threading.SendOrPostCallback(this.OnCustomerAddressListCompressed1OperationCompleted);
            }
            // Three values in declared order. Here bStatus travels as the third element, after
            // strDealerCode.
            this.InvokeAsync("CustomerAddressListCompressed1", new object[] {
                        iID,
                        strDealerCode,
                        bStatus}, this.CustomerAddressListCompressed1OperationCompleted, userState);
        }

        /// <summary>
        /// Handler for the three-argument compressed operation only.
        /// </summary>
        private void OnCustomerAddressListCompressed1OperationCompleted(object arg) {
            if ((this.CustomerAddressListCompressed1Completed != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Wraps the outcome in CustomerAddressListCompressed1CompletedEventArgs and raises
                // the event that belongs to the message name, not to the C# method name.
                this.CustomerAddressListCompressed1Completed(this, new CustomerAddressListCompressed1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CustomerAddressByteList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute(DataType="base64Binary")]
        public byte[] CustomerAddressByteList(int iID, string strDealerCode) {
            // Takes the same two arguments, in the same order, as CustomerAddressList, but the
            // reply is declared as base64Binary rather than a DataSet.
            object[] results = this.Invoke("CustomerAddressByteList", new object[] {
                        iID,
                        strDealerCode});
            // The raw bytes are returned as received, and any further decoding is up to the
            // caller.
            return ((byte[])(results[0]));
        }

        /// <remarks/>
        public void CustomerAddressByteListAsync(int iID, string strDealerCode) {
            // Forwards with a null userState. A completed handler cannot tell concurrent calls
            // apart by UserState.
            this.CustomerAddressByteListAsync(iID, strDealerCode, null);
        }

        /// <remarks/>
        public void CustomerAddressByteListAsync(int iID, string strDealerCode, object userState) {
            // Created once per instance on first async use.
            if ((this.CustomerAddressByteListOperationCompleted == null)) {
                this.CustomerAddressByteListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCustomerAddressByteListOperationCompleted);
            }
            // The operation name must match the method above for the base class to find its SOAP
            // metadata.
            this.InvokeAsync("CustomerAddressByteList", new object[] {
                        iID,
                        strDealerCode}, this.CustomerAddressByteListOperationCompleted, userState);
        }

        /// <summary>
        /// Runs when a CustomerAddressByteList call finishes, fails or is cancelled.
        /// </summary>
        private void OnCustomerAddressByteListOperationCompleted(object arg) {
            if ((this.CustomerAddressByteListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Raises CustomerAddressByteListCompleted with this proxy as sender.
                this.CustomerAddressByteListCompleted(this, new CustomerAddressByteListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CustomerAddressByteListForSale", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute(DataType="base64Binary")]
        public byte[] CustomerAddressByteListForSale(int iID, int iChannelID, int iSaleOrderID, string strDealerCode) {
            // Four positional values. iChannelID and iSaleOrderID are both int, so swapping them
            // still compiles but sends each value under the other name. For example, a call with
            // (5, 2, 900, code) sends iChannelID as 2 and iSaleOrderID as 900.
            object[] results = this.Invoke("CustomerAddressByteListForSale", new object[] {
                        iID,
                        iChannelID,
                        iSaleOrderID,
                        strDealerCode});
            // The first element is the base64-decoded byte array.
            return ((byte[])(results[0]));
        }

        /// <remarks/>
        public void CustomerAddressByteListForSaleAsync(int iID, int iChannelID, int iSaleOrderID, string strDealerCode) {
            // Forwards all four values plus a null userState, keeping their order.
            this.CustomerAddressByteListForSaleAsync(iID, iChannelID, iSaleOrderID, strDealerCode, null);
        }

        /// <remarks/>
        public void CustomerAddressByteListForSaleAsync(int iID, int iChannelID, int iSaleOrderID, string strDealerCode, object userState) {
            // Created lazily, as for the other operations.
            if ((this.CustomerAddressByteListForSaleOperationCompleted == null)) {
                this.CustomerAddressByteListForSaleOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCustomerAddressByteListForSaleOperationCompleted);
            }
            // The array order must match the order used by the blocking method, or the server
            // receives the ints swapped.
            this.InvokeAsync("CustomerAddressByteListForSale", new object[] {
                        iID,
                        iChannelID,
                        iSaleOrderID,
                        strDealerCode}, this.CustomerAddressByteListForSaleOperationCompleted, userState);
        }

        /// <summary>
        /// Completion handler for CustomerAddressByteListForSale.
        /// </summary>
        private void OnCustomerAddressByteListForSaleOperationCompleted(object arg) {
            if ((this.CustomerAddressByteListForSaleCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Copies the base-class results into
                // CustomerAddressByteListForSaleCompletedEventArgs before raising the event.
                this.CustomerAddressByteListForSaleCompleted(this, new CustomerAddressByteListForSaleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CustomerTypeList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet CustomerTypeList(int iCustomerTypeID, bool bDisplayInCustomer, bool bDisplayInDealer, string strDealerCode) {
            // bDisplayInCustomer and bDisplayInDealer are adjacent bool parameters. Passing them
            // in the wrong order compiles and quietly changes which flag the service sees.
            object[] results = this.Invoke("CustomerTypeList", new object[] {
                        iCustomerTypeID,
                        bDisplayInCustomer,
                        bDisplayInDealer,
                        strDealerCode});
            // The reply element is cast to a DataSet. A missing value yields null rather than an
            // empty set.
            return ((System.Data.DataSet)(results[0]));
        }

        /// <remarks/>
        public void CustomerTypeListAsync(int iCustomerTypeID, bool bDisplayInCustomer, bool bDisplayInDealer, string strDealerCode) {
            // Forwards to the userState overload with null.
            this.CustomerTypeListAsync(iCustomerTypeID, bDisplayInCustomer, bDisplayInDealer, strDealerCode, null);
        }

        /// <remarks/>
        public void CustomerTypeListAsync(int iCustomerTypeID, bool bDisplayInCustomer, bool bDisplayInDealer, string strDealerCode, object userState) {
            // Delegate built once for this instance, then reused.
            if ((this.CustomerTypeListOperationCompleted == null)) {
                this.CustomerTypeListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCustomerTypeListOperationCompleted);
            }
            // Four values in declared order: the type id, both display flags, then the dealer
            // code.
            this.InvokeAsync("CustomerTypeList", new object[] {
                        iCustomerTypeID,
                        bDisplayInCustomer,
                        bDisplayInDealer,
                        strDealerCode}, this.CustomerTypeListOperationCompleted, userState);
        }

        /// <summary>
        /// Handler for finished CustomerTypeList calls.
        /// </summary>
        private void OnCustomerTypeListOperationCompleted(object arg) {
            if ((this.CustomerTypeListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Raises CustomerTypeListCompleted only when at least one handler is attached.
                this.CustomerTypeListCompleted(this, new CustomerTypeListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CustomerContactList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet CustomerContactList(int iID, string strDealerCode) {
            // Same parameter shape as CustomerAddressList, with iID first and strDealerCode
            // second, but it calls the CustomerContactList operation.
            object[] results = this.Invoke("CustomerContactList", new object[] {
                        iID,
                        strDealerCode});
            // The contact data comes back as a DataSet from element 0.
            return ((System.Data.DataSet)(results[0]));
        }

        /// <remarks/>
        public void CustomerContactListAsync(int iID, string strDealerCode) {
            // A null userState means CancelAsync cannot target this particular call.
            this.CustomerContactListAsync(iID, strDealerCode, null);
        }

        /// <remarks/>
        public void CustomerContactListAsync(int iID, string strDealerCode, object userState) {
            // Lazy creation of the CustomerContactList callback.
            if ((this.CustomerContactListOperationCompleted == null)) {
                this.CustomerContactListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCustomerContactListOperationCompleted);
            }
            // Starts the request without blocking. The outcome arrives through the callback field.
            this.InvokeAsync("CustomerContactList", new object[] {
                        iID,
                        strDealerCode}, this.CustomerContactListOperationCompleted, userState);
        }

        /// <summary>
        /// Runs once per completed async contact-list call.
        /// </summary>
        private void OnCustomerContactListOperationCompleted(object arg) {
            if ((this.CustomerContactListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Raises CustomerContactListCompleted with the copied results, error, cancel flag
                // and userState.
                this.CustomerContactListCompleted(this, new CustomerContactListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CustomerContactListCompressed", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute(DataType="base64Binary")]
        public byte[] CustomerContactListCompressed(int iID, string strDealerCode) {
            // The base64 counterpart of CustomerContactList, taking the same two arguments.
            object[] results = this.Invoke("CustomerContactListCompressed", new object[] {
                        iID,
                        strDealerCode});
            // Returns the decoded bytes without interpreting them.
            return ((byte[])(results[0]));
        }

        /// <remarks/>
        public void CustomerContactListCompressedAsync(int iID, string strDealerCode) {
            // Forwards with a null userState.
            this.CustomerContactListCompressedAsync(iID, strDealerCode, null);
        }

        /// <remarks/>
        public void CustomerContactListCompressedAsync(int iID, string strDealerCode, object userState) {
            // Created on first use, then reused.
            if ((this.CustomerContactListCompressedOperationCompleted == null)) {
                this.CustomerContactListCompressedOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCustomerContactListCompressedOperationCompleted);
            }
            // The name string must equal the C# method name here, because this operation has no
            // separate message name.
            this.InvokeAsync("CustomerContactListCompressed", new object[] {
                        iID,
                        strDealerCode}, this.CustomerContactListCompressedOperationCompleted, userState);
        }

        /// <summary>
        /// Handler for CustomerContactListCompressed completions.
        /// </summary>
        private void OnCustomerContactListCompressedOperationCompleted(object arg) {
            if ((this.CustomerContactListCompressedCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Raises CustomerContactListCompressedCompleted, or does nothing if no handler is
                // attached.
                this.CustomerContactListCompressedCompleted(this, new CustomerContactListCompressedCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapHeaderAttribute("cCalritroAuthenticationValue")]
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CustomerSearchSale", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet CustomerSearchSale(string sLastName, string sPostCode, string strDealerCode) {
            // The SoapHeader attribute on this method makes the framework send the value of the
            // member named cCalritroAuthenticationValue as a SOAP header. It is the only operation
            // here that does so, so that member must be set on this instance before calling.
            object[] results = this.Invoke("CustomerSearchSale", new object[] {
                        sLastName,
                        sPostCode,
                        strDealerCode});
            // The attribute gives the header no direction, so it defaults to In and goes out with
            // the request only. Element 0 therefore holds just the returned DataSet.
            return ((System.Data.DataSet)(results[0]));
        }

        /// <remarks/>
        public void CustomerSearchSaleAsync(string sLastName, string sPostCode, string strDealerCode) {
            // Forwards with a null userState. The header member still has to be set beforehand.
            this.CustomerSearchSaleAsync(sLastName, sPostCode, strDealerCode, null);
        }

        /// <remarks/>
        public void CustomerSearchSaleAsync(string sLastName, string sPostCode, string strDealerCode, object userState) {
            // Lazy creation of the CustomerSearchSale callback.
            if ((this.CustomerSearchSaleOperationCompleted == null)) {
                this.CustomerSearchSaleOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCustomerSearchSaleOperationCompleted);
            }
            // The header belongs to the CustomerSearchSale method metadata, so this asynchronous
            // request carries it too. The header member is read when the request is built, so set
            // it before this call, not inside the completed handler.
            this.InvokeAsync("CustomerSearchSale", new object[] {
                        sLastName,
                        sPostCode,
                        strDealerCode}, this.CustomerSearchSaleOperationCompleted, userState);
        }

        /// <summary>
        /// Handler for finished CustomerSearchSale calls.
        /// </summary>
        private void OnCustomerSearchSaleOperationCompleted(object arg) {
            if ((this.CustomerSearchSaleCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // A header that was missing or rejected by the server shows up here only as Error,
                // and only if a handler is attached.
                this.CustomerSearchSaleCompleted(this, new CustomerSearchSaleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DealerListForSale", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet DealerListForSale(int CustomerID, string DealerCode) {
            // Two positional values: CustomerID, then DealerCode.
            object[] results = this.Invoke("DealerListForSale", new object[] {
                        CustomerID,
                        DealerCode});
            // The dealer list is returned as a DataSet from element 0.
            return ((System.Data.DataSet)(results[0]));
        }

        /// <remarks/>
        public void DealerListForSaleAsync(int CustomerID, string DealerCode) {
            // Forwards with a null userState.
            this.DealerListForSaleAsync(CustomerID, DealerCode, null);
        }

        /// <remarks/>
        public void DealerListForSaleAsync(int CustomerID, string DealerCode, object userState) {
            // Callback for the two-argument dealer list, created once.
            if ((this.DealerListForSaleOperationCompleted == null)) {
                this.DealerListForSaleOperationCompleted = new System.Threading.SendOrPostCallback(this.OnDealerListForSaleOperationCompleted);
            }
            // Uses the plain operation name, which selects the two-argument overload's metadata.
            this.InvokeAsync("DealerListForSale", new object[] {
                        CustomerID,
                        DealerCode}, this.DealerListForSaleOperationCompleted, userState);
        }

        /// <summary>
        /// Handler for two-argument DealerListForSale completions.
        /// </summary>
        private void OnDealerListForSaleOperationCompleted(object arg) {
            if ((this.DealerListForSaleCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Raises DealerListForSaleCompleted. It is not raised for the credit-terms
                // overload.
                this.DealerListForSaleCompleted(this, new DealerListForSaleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DealerListForSaleWithCreditTerms", RequestElementName="DealerListForSaleWithCreditTerms", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseElementName="DealerListForSaleWithCreditTermsResponse", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [System.Web.Services.WebMethodAttribute(MessageName="DealerListForSale1")]
        [return: System.Xml.Serialization.XmlElementAttribute("DealerListForSaleWithCreditTermsResult")]
        public System.Data.DataSet DealerListForSale(int CustomerID, bool bCheckCreditTerms, string DealerCode) {
            // As with the compressed address list, the string is the MessageName
            // DealerListForSale1, because both overloads share a C# name. On the wire, the request
            // is sent as DealerListForSaleWithCreditTerms, and the reply element ends in
            // WithCreditTermsResponse.
            object[] results = this.Invoke("DealerListForSale1", new object[] {
                        CustomerID,
                        bCheckCreditTerms,
                        DealerCode});
            // The DataSet is read from DealerListForSaleWithCreditTermsResult, as the return
            // attribute specifies.
            return ((System.Data.DataSet)(results[0]));
        }

        /// <remarks/>
        public void DealerListForSale1Async(int CustomerID, bool bCheckCreditTerms, string DealerCode) {
            // The 1 suffix separates these async methods from the two-argument
            // DealerListForSaleAsync overloads.
            this.DealerListForSale1Async(CustomerID, bCheckCreditTerms, DealerCode, null);
        }

        /// <remarks/>
        public void DealerListForSale1Async(int CustomerID, bool bCheckCreditTerms, string DealerCode, object userState) {
            // Uses the DealerListForSale1 field, so completions go to the credit-terms handler.
            if ((this.DealerListForSale1OperationCompleted == null)) {
                this.DealerListForSale1OperationCompleted = new System.Threading.SendOrPostCallback(this.OnDealerListForSale1OperationCompleted);
            }
            // bCheckCreditTerms sits second in the array, between CustomerID and DealerCode,
            // matching the method signature.
            this.InvokeAsync("DealerListForSale1", new object[] {
                        CustomerID,
                        bCheckCreditTerms,
                        DealerCode}, this.DealerListForSale1OperationCompleted, userState);
        }

        /// <summary>
        /// Handler for the credit-terms overload only.
        /// </summary>
        private void OnDealerListForSale1OperationCompleted(object arg) {
            if ((this.DealerListForSale1Completed != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Raises DealerListForSale1Completed with the copied outcome.
                this.DealerListForSale1Completed(this, new DealerListForSale1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DealerSearchForDisplay", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet DealerSearchForDisplay(string FirstName, string LastName, string Name, string OrganisationName, string CustomerCode, string Reference, bool Active, string PostCode, string Street, string City, int CountryID, string Mobile, string Phone, bool bApproved, string AlternativeRef, int CustomerCategoryID, int AccountManagerID, string PhoneAll, string NetworkDealerCode, int LoggingEmpID, string DealerCode, int SourceID, int ApprovalStatus, bool bShowAll) {
            // Twenty-four positional values. The first twenty match the two VAT-number searches
            // below; then come DealerCode, SourceID, ApprovalStatus and bShowAll. SourceID (22nd)
            // and ApprovalStatus (23rd) are both int, so swapping them compiles without any
            // warning.
            object[] results = this.Invoke("DealerSearchForDisplay", new object[] {
                        FirstName,
                        LastName,
                        Name,
                        OrganisationName,
                        CustomerCode,
                        Reference,
                        Active,
                        PostCode,
                        Street,
                        City,
                        CountryID,
                        Mobile,
                        Phone,
                        bApproved,
                        AlternativeRef,
                        CustomerCategoryID,
                        AccountManagerID,
                        PhoneAll,
                        NetworkDealerCode,
                        LoggingEmpID,
                        DealerCode,
                        SourceID,
                        ApprovalStatus,
                        bShowAll});
            // The search results come back as a DataSet from element 0.
            return ((System.Data.DataSet)(results[0]));
        }

        /// <remarks/>
        public void DealerSearchForDisplayAsync(string FirstName, string LastName, string Name, string OrganisationName, string CustomerCode, string Reference, bool Active, string PostCode, string Street, string City, int CountryID, string Mobile, string Phone, bool bApproved, string AlternativeRef, int CustomerCategoryID, int AccountManagerID, string PhoneAll, string NetworkDealerCode, int LoggingEmpID, string DealerCode, int SourceID, int ApprovalStatus, bool bShowAll) {
            // Forwards all twenty-four values, then null as userState. Keep the same order as the
            // blocking method.
            this.DealerSearchForDisplayAsync(FirstName, LastName, Name, OrganisationName, CustomerCode, Reference, Active, PostCode, Street, City, CountryID, Mobile, Phone, bApproved, AlternativeRef, CustomerCategoryID, AccountManagerID, PhoneAll, NetworkDealerCode, LoggingEmpID, DealerCode, SourceID, ApprovalStatus, bShowAll, null);
        }

        /// <remarks/>
        public void DealerSearchForDisplayAsync(string FirstName, string LastName, string Name, string OrganisationName, string CustomerCode, string Reference, bool Active, string PostCode, string Street, string City, int CountryID, string Mobile, string Phone, bool bApproved, string AlternativeRef, int CustomerCategoryID, int AccountManagerID, string PhoneAll, string NetworkDealerCode, int LoggingEmpID, string DealerCode, int SourceID, int ApprovalStatus, bool bShowAll, object userState) {
            // Callback for DealerSearchForDisplay, created on first async use.
            if ((this.DealerSearchForDisplayOperationCompleted == null)) {
                this.DealerSearchForDisplayOperationCompleted = new System.Threading.SendOrPostCallback(this.OnDealerSearchForDisplayOperationCompleted);
            }
            // The array must list the values in exactly the signature order. Many neighbours share
            // a type (strings, ints, bools), so misordering is rarely caught at compile time.
            this.InvokeAsync("DealerSearchForDisplay", new object[] {
                        FirstName,
                        LastName,
                        Name,
                        OrganisationName,
                        CustomerCode,
                        Reference,
                        Active,
                        PostCode,
                        Street,
                        City,
                        CountryID,
                        Mobile,
                        Phone,
                        bApproved,
                        AlternativeRef,
                        CustomerCategoryID,
                        AccountManagerID,
                        PhoneAll,
                        NetworkDealerCode,
                        LoggingEmpID,
                        DealerCode,
                        SourceID,
                        ApprovalStatus,
                        bShowAll}, this.DealerSearchForDisplayOperationCompleted, userState);
        }

        /// <summary>
        /// Handler for finished DealerSearchForDisplay calls.
        /// </summary>
        private void OnDealerSearchForDisplayOperationCompleted(object arg) {
            if ((this.DealerSearchForDisplayCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Raises DealerSearchForDisplayCompleted with this proxy as sender.
                this.DealerSearchForDisplayCompleted(this, new DealerSearchForDisplayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DealerSearchWithVatNumberForDistribution", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet DealerSearchWithVatNumberForDistribution(string FirstName, string LastName, string Name, string OrganisationName, string CustomerCode, string Reference, bool Active, string PostCode, string Street, string City, int CountryID, string Mobile, string Phone, bool bApproved, string AlternativeRef, int CustomerCategoryID, int AccountManagerID, string PhoneAll, string NetworkDealerCode, int LoggingEmpID, string VATNumber, int SaleEmployeeID, string DealerCode, bool bDeleted, bool bShowAll) {
            // Twenty-five values. After LoggingEmpID come VATNumber, SaleEmployeeID, DealerCode,
            // bDeleted and bShowAll. DealerCode is therefore 23rd here but 21st in
            // DealerSearchForDisplay, so argument lists cannot be copied between the two.
            object[] results = this.Invoke("DealerSearchWithVatNumberForDistribution", new object[] {
                        FirstName,
                        LastName,
                        Name,
                        OrganisationName,
                        CustomerCode,
                        Reference,
                        Active,
                        PostCode,
                        Street,
                        City,
                        CountryID,
                        Mobile,
                        Phone,
                        bApproved,
                        AlternativeRef,
                        CustomerCategoryID,
                        AccountManagerID,
                        PhoneAll,
                        NetworkDealerCode,
                        LoggingEmpID,
                        VATNumber,
                        SaleEmployeeID,
                        DealerCode,
                        bDeleted,
                        bShowAll});
            // The DataSet is the first and only returned element.
            return ((System.Data.DataSet)(results[0]));
        }

        /// <remarks/>
        public void DealerSearchWithVatNumberForDistributionAsync(string FirstName, string LastName, string Name, string OrganisationName, string CustomerCode, string Reference, bool Active, string PostCode, string Street, string City, int CountryID, string Mobile, string Phone, bool bApproved, string AlternativeRef, int CustomerCategoryID, int AccountManagerID, string PhoneAll, string NetworkDealerCode, int LoggingEmpID, string VATNumber, int SaleEmployeeID, string DealerCode, bool bDeleted, bool bShowAll) {
            // Forwards with a null userState, keeping all twenty-five values in place.
            this.DealerSearchWithVatNumberForDistributionAsync(FirstName, LastName, Name, OrganisationName, CustomerCode, Reference, Active, PostCode, Street, City, CountryID, Mobile, Phone, bApproved, AlternativeRef, CustomerCategoryID, AccountManagerID, PhoneAll, NetworkDealerCode, LoggingEmpID, VATNumber, SaleEmployeeID, DealerCode, bDeleted, bShowAll, null);
        }

        /// <remarks/>
        public void DealerSearchWithVatNumberForDistributionAsync(string FirstName, string LastName, string Name, string OrganisationName, string CustomerCode, string Reference, bool Active, string PostCode, string Street, string City, int CountryID, string Mobile, string Phone, bool bApproved, string AlternativeRef, int CustomerCategoryID, int AccountManagerID, string PhoneAll, string NetworkDealerCode, int LoggingEmpID, string VATNumber, int SaleEmployeeID, string DealerCode, bool bDeleted, bool bShowAll, object userState) {
            // Lazy creation of this operation's callback.
            if ((this.DealerSearchWithVatNumberForDistributionOperationCompleted == null)) {
                this.DealerSearchWithVatNumberForDistributionOperationCompleted = new System.Threading.SendOrPostCallback(this.OnDealerSearchWithVatNumberForDistributionOperationCompleted);
            }
            // SaleEmployeeID (22nd) is an int next to the string DealerCode. Order mistakes around
            // it usually fail to compile, unlike the int and bool runs earlier in the list.
            this.InvokeAsync("DealerSearchWithVatNumberForDistribution", new object[] {
                        FirstName,
                        LastName,
                        Name,
                        OrganisationName,
                        CustomerCode,
                        Reference,
                        Active,
                        PostCode,
                        Street,
                        City,
                        CountryID,
                        Mobile,
                        Phone,
                        bApproved,
                        AlternativeRef,
                        CustomerCategoryID,
                        AccountManagerID,
                        PhoneAll,
                        NetworkDealerCode,
                        LoggingEmpID,
                        VATNumber,
                        SaleEmployeeID,
                        DealerCode,
                        bDeleted,
                        bShowAll}, this.DealerSearchWithVatNumberForDistributionOperationCompleted, userState);
        }

        /// <summary>
        /// Handler for finished distribution searches.
        /// </summary>
        private void OnDealerSearchWithVatNumberForDistributionOperationCompleted(object arg) {
            if ((this.DealerSearchWithVatNumberForDistributionCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Raises DealerSearchWithVatNumberForDistributionCompleted only when a handler is
                // attached.
                this.DealerSearchWithVatNumberForDistributionCompleted(this, new DealerSearchWithVatNumberForDistributionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DealerSearchWithVatNumberForDisplay", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet DealerSearchWithVatNumberForDisplay(string FirstName, string LastName, string Name, string OrganisationName, string CustomerCode, string Reference, bool Active, string PostCode, string Street, string City, int CountryID, string Mobile, string Phone, bool bApproved, string AlternativeRef, int CustomerCategoryID, int AccountManagerID, string PhoneAll, string NetworkDealerCode, int LoggingEmpID, string VATNumber, int SourceID, string DealerCode, int ApprovalStatus, bool bDeleted, bool bShowAll) {
            // Twenty-six values. After LoggingEmpID come VATNumber, SourceID, DealerCode,
            // ApprovalStatus, bDeleted and bShowAll. ApprovalStatus is 24th here but 23rd in
            // DealerSearchForDisplay, and SourceID and ApprovalStatus are both int, so a misplaced
            // value compiles unnoticed.
            object[] results = this.Invoke("DealerSearchWithVatNumberForDisplay", new object[] {
                        FirstName,
                        LastName,
                        Name,
                        OrganisationName,
                        CustomerCode,
                        Reference,
                        Active,
                        PostCode,
                        Street,
                        City,
                        CountryID,
                        Mobile,
                        Phone,
                        bApproved,
                        AlternativeRef,
                        CustomerCategoryID,
                        AccountManagerID,
                        PhoneAll,
                        NetworkDealerCode,
                        LoggingEmpID,
                        VATNumber,
                        SourceID,
                        DealerCode,
                        ApprovalStatus,
                        bDeleted,
                        bShowAll});
            // Returns the DataSet from element 0, or null if the reply has no value.
            return ((System.Data.DataSet)(results[0]));
        }

        /// <remarks/>
        public void DealerSearchWithVatNumberForDisplayAsync(string FirstName, string LastName, string Name, string OrganisationName, string CustomerCode, string Reference, bool Active, string PostCode, string Street, string City, int CountryID, string Mobile, string Phone, bool bApproved, string AlternativeRef, int CustomerCategoryID, int AccountManagerID, string PhoneAll, string NetworkDealerCode, int LoggingEmpID, string VATNumber, int SourceID, string DealerCode, int ApprovalStatus, bool bDeleted, bool bShowAll) {
            // Forwards the same twenty-six values in the same order, adding null as userState, to
            // the overload that accepts one.
            this.DealerSearchWithVatNumberForDisplayAsync(FirstName, LastName, Name, OrganisationName, CustomerCode, Reference, Active, PostCode, Street, City, CountryID, Mobile, Phone, bApproved, AlternativeRef, CustomerCategoryID, AccountManagerID, PhoneAll, NetworkDealerCode, LoggingEmpID, VATNumber, SourceID, DealerCode, ApprovalStatus, bDeleted, bShowAll, null);
        }
    }
}
