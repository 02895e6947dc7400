/*
 * Exposes remote SOAP operations as typed methods on a partial client proxy class, and offers each
 * operation in three forms. The synchronous method packs its arguments into an object array in
 * declaration order, passes it to the base class Invoke under the operation's name, and casts the
 * first result element to a DataSet or byte array. The two async overloads lead to a userState
 * variant that lazily builds one SendOrPostCallback per operation and starts InvokeAsync. When the
 * request finishes, a private completion handler repackages the InvokeCompletedEventArgs into an
 * operation-specific event args object and raises that operation's event. Only the login operation
 * returns more than one value, copying extra result slots back into ref parameters.
 */
namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    using System;
    using System.Web.Services;
    using System.Diagnostics;
    using System.Web.Services.Protocols;
    using System.ComponentModel;
    using System.Data;
    
    
    /// <remarks/>
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/B2BCustomerSave", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet B2BCustomerSave(System.Data.DataSet dsCustomer, System.Data.DataSet dsContact, System.Data.DataSet dsAddress, System.Data.DataSet dsCustomerType, System.Data.DataSet ContactCommunication, System.Data.DataSet dsCustomerExternalConnection, string strDealerCode) {
            // Invoke finds this method's SOAP attribute by the name string, so the string must
            // match the C# method name exactly. The seven values are serialized in this order as
            // the children of the wrapped request element, so the array must stay aligned with the
            // parameter list. A SOAP fault or transport error comes out of this call as an
            // exception, and then nothing is returned.
            object[] results = this.Invoke("B2BCustomerSave", new object[] {
                        dsCustomer,
                        dsContact,
                        dsAddress,
                        dsCustomerType,
                        ContactCommunication,
                        dsCustomerExternalConnection,
                        strDealerCode});
            // Element 0 holds the response's return value. The cast gives null if that value
            // deserialized to null, and throws InvalidCastException if a different type came back.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void B2BCustomerSaveAsync(System.Data.DataSet dsCustomer, System.Data.DataSet dsContact, System.Data.DataSet dsAddress, System.Data.DataSet dsCustomerType, System.Data.DataSet ContactCommunication, System.Data.DataSet dsCustomerExternalConnection, string strDealerCode) {
            // Forwards with a null userState, so the completion event cannot tell this call apart
            // from other overlapping B2BCustomerSave calls, and it cannot be cancelled
            // individually by state.
            this.B2BCustomerSaveAsync(dsCustomer, dsContact, dsAddress, dsCustomerType, ContactCommunication, dsCustomerExternalConnection, strDealerCode, null);
        }
        
        /// <remarks/>
        public void B2BCustomerSaveAsync(System.Data.DataSet dsCustomer, System.Data.DataSet dsContact, System.Data.DataSet dsAddress, System.Data.DataSet dsCustomerType, System.Data.DataSet ContactCommunication, System.Data.DataSet dsCustomerExternalConnection, string strDealerCode, object userState) {
            // The callback delegate is created only on the first async use and cached in a field,
            // so later calls reuse it instead of allocating a new delegate each time.
            if ((this.B2BCustomerSaveOperationCompleted == null)) {
                this.B2BCustomerSaveOperationCompleted = new System.Threading.SendOrPostCallback(this.OnB2BCustomerSaveOperationCompleted);
            }
            // InvokeAsync returns at once while the request runs in the background. The cached
            // callback is later posted through the synchronization context captured at this call,
            // so a UI caller's completion handler runs on the caller's thread. userState travels
            // back unchanged in the completion args.
            this.InvokeAsync("B2BCustomerSave", new object[] {
                        dsCustomer,
                        dsContact,
                        dsAddress,
                        dsCustomerType,
                        ContactCommunication,
                        dsCustomerExternalConnection,
                        strDealerCode}, this.B2BCustomerSaveOperationCompleted, userState);
        }

        /// <summary>
        /// Runs once for each finished B2BCustomerSave async request, whether it succeeded, failed
        /// or was cancelled.
        /// </summary>
        private void OnB2BCustomerSaveOperationCompleted(object arg) {
            // With no subscriber, the result is dropped and any error it carries is not rethrown
            // anywhere.
            if ((this.B2BCustomerSaveCompletedEvent != null)) {
                // The protocol base passes InvokeCompletedEventArgs here, carrying the
                // deserialized results array, any exception, the cancel flag and the caller's
                // userState.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The null-conditional call reads the event again, so a handler removed between
                // the check and this line means no call rather than a NullReferenceException. The
                // wrapper receives the whole results array, not just element 0.
                this.B2BCustomerSaveCompletedEvent?.Invoke(this, new B2BCustomerSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleHandsetTariffMatrixByteListWithGP", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute(DataType="base64Binary")]
        public byte[] SaleHandsetTariffMatrixByteListWithGP(int CountryID, int SiteID, int NetworkID, int ServiceProviderID, int ConnectionTypeID, int BusinessTypeID, int ManufactureID, bool bDisplayGP, string sCurrencySymbol, string strDealerCode, bool bAllowNonSaleStaffCommission) {
            // The eleven arguments go out in this fixed order, and the two bools and the currency
            // symbol are sent as given without checks. Swapping same-typed ints such as SiteID and
            // NetworkID would compile and quietly send wrong values.
            object[] results = this.Invoke("SaleHandsetTariffMatrixByteListWithGP", new object[] {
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
                        bAllowNonSaleStaffCommission});
            // The base64Binary return attribute makes the response element decode directly into a
            // byte array. How those bytes are laid out is settled between the service and the
            // caller, not by this proxy.
            return ((byte[])(results[0]));
        }
        
        /// <remarks/>
        public void SaleHandsetTariffMatrixByteListWithGPAsync(int CountryID, int SiteID, int NetworkID, int ServiceProviderID, int ConnectionTypeID, int BusinessTypeID, int ManufactureID, bool bDisplayGP, string sCurrencySymbol, string strDealerCode, bool bAllowNonSaleStaffCommission) {
            // Forwards with a null userState, like the other short async overloads in this class.
            this.SaleHandsetTariffMatrixByteListWithGPAsync(CountryID, SiteID, NetworkID, ServiceProviderID, ConnectionTypeID, BusinessTypeID, ManufactureID, bDisplayGP, sCurrencySymbol, strDealerCode, bAllowNonSaleStaffCommission, null);
        }
        
        /// <remarks/>
        public void SaleHandsetTariffMatrixByteListWithGPAsync(int CountryID, int SiteID, int NetworkID, int ServiceProviderID, int ConnectionTypeID, int BusinessTypeID, int ManufactureID, bool bDisplayGP, string sCurrencySymbol, string strDealerCode, bool bAllowNonSaleStaffCommission, object userState) {
            // Each operation has its own callback field, so a completion is never routed to
            // another operation's event.
            if ((this.SaleHandsetTariffMatrixByteListWithGPOperationCompleted == null)) {
                this.SaleHandsetTariffMatrixByteListWithGPOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaleHandsetTariffMatrixByteListWithGPOperationCompleted);
            }
            // Same argument order as the synchronous call. The byte array result reaches
            // subscribers only through the completion event args.
            this.InvokeAsync("SaleHandsetTariffMatrixByteListWithGP", new object[] {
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
                        bAllowNonSaleStaffCommission}, this.SaleHandsetTariffMatrixByteListWithGPOperationCompleted, userState);
        }

        /// <summary>
        /// Completion path for the tariff matrix request.
        /// </summary>
        private void OnSaleHandsetTariffMatrixByteListWithGPOperationCompleted(object arg) {
            if ((this.SaleHandsetTariffMatrixByteListWithGPCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Passes the raw results array, not a decoded byte array, to the event args
                // wrapper.
                this.SaleHandsetTariffMatrixByteListWithGPCompletedEvent?.Invoke(this, new SaleHandsetTariffMatrixByteListWithGPCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ListProofField", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ListProofField(int ProofFieldID, string strDealerCode) {
            // An integer ID and the dealer code string that every operation in this class sends.
            // Neither value is checked here before it goes out.
            object[] results = this.Invoke("ListProofField", new object[] {
                        ProofFieldID,
                        strDealerCode});
            // The tables and columns of the returned DataSet are defined by the service, not by
            // this proxy.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void ListProofFieldAsync(int ProofFieldID, string strDealerCode) {
            // Null userState: completions from overlapping calls of this operation arrive without
            // a distinguishing token.
            this.ListProofFieldAsync(ProofFieldID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ListProofFieldAsync(int ProofFieldID, string strDealerCode, object userState) {
            // Same lazy, single delegate setup as the other operations, using this operation's own
            // field.
            if ((this.ListProofFieldOperationCompleted == null)) {
                this.ListProofFieldOperationCompleted = new System.Threading.SendOrPostCallback(this.OnListProofFieldOperationCompleted);
            }
            // The argument order matches the synchronous ListProofField call.
            this.InvokeAsync("ListProofField", new object[] {
                        ProofFieldID,
                        strDealerCode}, this.ListProofFieldOperationCompleted, userState);
        }

        /// <summary>
        /// Invoked through the posted callback once the ListProofField request ends.
        /// </summary>
        private void OnListProofFieldOperationCompleted(object arg) {
            if ((this.ListProofFieldCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Error and Cancelled are forwarded as-is, so subscribers must check them before
                // using the results.
                this.ListProofFieldCompletedEvent?.Invoke(this, new ListProofFieldCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ListProofFieldValue", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ListProofFieldValue(int ProofFieldValueID, string strDealerCode) {
            // The ID and the dealer code are serialized in this order inside the wrapped
            // ListProofFieldValue element.
            object[] results = this.Invoke("ListProofFieldValue", new object[] {
                        ProofFieldValueID,
                        strDealerCode});
            // A null cast result means the service returned no DataSet; an exception means it
            // returned some other type.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void ListProofFieldValueAsync(int ProofFieldValueID, string strDealerCode) {
            // Forwards to the userState overload with null.
            this.ListProofFieldValueAsync(ProofFieldValueID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ListProofFieldValueAsync(int ProofFieldValueID, string strDealerCode, object userState) {
            // The field check makes the delegate allocation happen only once per proxy instance.
            if ((this.ListProofFieldValueOperationCompleted == null)) {
                this.ListProofFieldValueOperationCompleted = new System.Threading.SendOrPostCallback(this.OnListProofFieldValueOperationCompleted);
            }
            // Starts the request without blocking; the outcome is only available through the
            // completion event.
            this.InvokeAsync("ListProofFieldValue", new object[] {
                        ProofFieldValueID,
                        strDealerCode}, this.ListProofFieldValueOperationCompleted, userState);
        }

        /// <summary>
        /// Completion path for ListProofFieldValue.
        /// </summary>
        private void OnListProofFieldValueOperationCompleted(object arg) {
            if ((this.ListProofFieldValueCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The event is read again here, so an unsubscribe after the check does not throw.
                this.ListProofFieldValueCompletedEvent?.Invoke(this, new ListProofFieldValueCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ListProofFieldValueForProof", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ListProofFieldValueForProof(int ProofID, string strDealerCode) {
            // Sends a ProofID instead of a field or value ID; the positional order is ProofID,
            // then the dealer code.
            object[] results = this.Invoke("ListProofFieldValueForProof", new object[] {
                        ProofID,
                        strDealerCode});
            // Element 0 is the only result slot, because this operation has no ref parameters.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void ListProofFieldValueForProofAsync(int ProofID, string strDealerCode) {
            // Forwards with a null userState.
            this.ListProofFieldValueForProofAsync(ProofID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ListProofFieldValueForProofAsync(int ProofID, string strDealerCode, object userState) {
            // Caches this operation's callback on its first async use.
            if ((this.ListProofFieldValueForProofOperationCompleted == null)) {
                this.ListProofFieldValueForProofOperationCompleted = new System.Threading.SendOrPostCallback(this.OnListProofFieldValueForProofOperationCompleted);
            }
            // Same two arguments, in the same order, as the synchronous call.
            this.InvokeAsync("ListProofFieldValueForProof", new object[] {
                        ProofID,
                        strDealerCode}, this.ListProofFieldValueForProofOperationCompleted, userState);
        }

        /// <summary>
        /// Runs when the ListProofFieldValueForProof request completes, fails or is cancelled.
        /// </summary>
        private void OnListProofFieldValueForProofOperationCompleted(object arg) {
            if ((this.ListProofFieldValueForProofCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The full InvokeCompletedEventArgs data is copied into the operation-specific
                // args type.
                this.ListProofFieldValueForProofCompletedEvent?.Invoke(this, new ListProofFieldValueForProofCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GetSupplierSiteCode", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet GetSupplierSiteCode(int ProductID, int SupplierID, int SiteID, string strDealerCode) {
            // Three integer IDs followed by the dealer code. Because all three are ints, a
            // reordered caller compiles but queries the wrong ProductID, SupplierID and SiteID
            // combination.
            object[] results = this.Invoke("GetSupplierSiteCode", new object[] {
                        ProductID,
                        SupplierID,
                        SiteID,
                        strDealerCode});
            // Returns the service's DataSet as-is, or null if it deserialized to null.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void GetSupplierSiteCodeAsync(int ProductID, int SupplierID, int SiteID, string strDealerCode) {
            // Null userState overload.
            this.GetSupplierSiteCodeAsync(ProductID, SupplierID, SiteID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void GetSupplierSiteCodeAsync(int ProductID, int SupplierID, int SiteID, string strDealerCode, object userState) {
            // Sets up the GetSupplierSiteCode callback lazily.
            if ((this.GetSupplierSiteCodeOperationCompleted == null)) {
                this.GetSupplierSiteCodeOperationCompleted = new System.Threading.SendOrPostCallback(this.OnGetSupplierSiteCodeOperationCompleted);
            }
            // Argument order must mirror the synchronous call so the wrapped request has the same
            // shape.
            this.InvokeAsync("GetSupplierSiteCode", new object[] {
                        ProductID,
                        SupplierID,
                        SiteID,
                        strDealerCode}, this.GetSupplierSiteCodeOperationCompleted, userState);
        }

        /// <summary>
        /// Completion path for GetSupplierSiteCode.
        /// </summary>
        private void OnGetSupplierSiteCodeOperationCompleted(object arg) {
            if ((this.GetSupplierSiteCodeCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The raw results array is handed to the event args wrapper.
                this.GetSupplierSiteCodeCompletedEvent?.Invoke(this, new GetSupplierSiteCodeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ImportAndSaveANSFile", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ImportAndSaveANSFile(int supplierID, [System.Xml.Serialization.XmlElementAttribute(DataType="base64Binary")] byte[] data, string dealerCode) {
            // data is marked base64Binary, so the whole byte array is base64-encoded into the
            // request body, which grows it by about a third. For example, 3 bytes become 4
            // characters, and a 3 MB array becomes about 4 MB of text sent in one request.
            object[] results = this.Invoke("ImportAndSaveANSFile", new object[] {
                        supplierID,
                        data,
                        dealerCode});
            // The outcome of the import comes back as a DataSet whose contents the service
            // defines.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void ImportAndSaveANSFileAsync(int supplierID, byte[] data, string dealerCode) {
            // Forwards with a null userState; the byte array is passed on by reference.
            this.ImportAndSaveANSFileAsync(supplierID, data, dealerCode, null);
        }
        
        /// <remarks/>
        public void ImportAndSaveANSFileAsync(int supplierID, byte[] data, string dealerCode, object userState) {
            // Lazily creates the ImportAndSaveANSFile callback.
            if ((this.ImportAndSaveANSFileOperationCompleted == null)) {
                this.ImportAndSaveANSFileOperationCompleted = new System.Threading.SendOrPostCallback(this.OnImportAndSaveANSFileOperationCompleted);
            }
            // The array is encoded when the background request is serialized, so a caller that
            // changes it after this call may affect what is sent.
            this.InvokeAsync("ImportAndSaveANSFile", new object[] {
                        supplierID,
                        data,
                        dealerCode}, this.ImportAndSaveANSFileOperationCompleted, userState);
        }

        /// <summary>
        /// Completion path for the import request.
        /// </summary>
        private void OnImportAndSaveANSFileOperationCompleted(object arg) {
            if ((this.ImportAndSaveANSFileCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Errors from the import surface only through the Error property of these args.
                this.ImportAndSaveANSFileCompletedEvent?.Invoke(this, new ImportAndSaveANSFileCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ExistingCustomer", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ExistingCustomer(int EBusinessProcessID, int CustomerID, string strDealerCode) {
            // The process ID comes before the customer ID; both are ints, so their order here must
            // match the parameter list exactly.
            object[] results = this.Invoke("ExistingCustomer", new object[] {
                        EBusinessProcessID,
                        CustomerID,
                        strDealerCode});
            // Casts the single result slot to DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void ExistingCustomerAsync(int EBusinessProcessID, int CustomerID, string strDealerCode) {
            // Null userState overload.
            this.ExistingCustomerAsync(EBusinessProcessID, CustomerID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ExistingCustomerAsync(int EBusinessProcessID, int CustomerID, string strDealerCode, object userState) {
            // Caches the ExistingCustomer callback on first use.
            if ((this.ExistingCustomerOperationCompleted == null)) {
                this.ExistingCustomerOperationCompleted = new System.Threading.SendOrPostCallback(this.OnExistingCustomerOperationCompleted);
            }
            // Same three values, in the same order, as the synchronous call.
            this.InvokeAsync("ExistingCustomer", new object[] {
                        EBusinessProcessID,
                        CustomerID,
                        strDealerCode}, this.ExistingCustomerOperationCompleted, userState);
        }

        /// <summary>
        /// Completion path for ExistingCustomer.
        /// </summary>
        private void OnExistingCustomerOperationCompleted(object arg) {
            if ((this.ExistingCustomerCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Passes Results, Error, Cancelled and UserState straight through.
                this.ExistingCustomerCompletedEvent?.Invoke(this, new ExistingCustomerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ExistingCustomerToTheNetwork", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ExistingCustomerToTheNetwork(int NetworkID, int CustomerID, string strDealerCode) {
            // NetworkID first, then CustomerID, then the dealer code.
            object[] results = this.Invoke("ExistingCustomerToTheNetwork", new object[] {
                        NetworkID,
                        CustomerID,
                        strDealerCode});
            // Returns the DataSet from result slot 0.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void ExistingCustomerToTheNetworkAsync(int NetworkID, int CustomerID, string strDealerCode) {
            // Forwards with a null userState.
            this.ExistingCustomerToTheNetworkAsync(NetworkID, CustomerID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ExistingCustomerToTheNetworkAsync(int NetworkID, int CustomerID, string strDealerCode, object userState) {
            // Lazily creates the ExistingCustomerToTheNetwork callback.
            if ((this.ExistingCustomerToTheNetworkOperationCompleted == null)) {
                this.ExistingCustomerToTheNetworkOperationCompleted = new System.Threading.SendOrPostCallback(this.OnExistingCustomerToTheNetworkOperationCompleted);
            }
            // Argument order matches the synchronous call.
            this.InvokeAsync("ExistingCustomerToTheNetwork", new object[] {
                        NetworkID,
                        CustomerID,
                        strDealerCode}, this.ExistingCustomerToTheNetworkOperationCompleted, userState);
        }

        /// <summary>
        /// Completion path for ExistingCustomerToTheNetwork.
        /// </summary>
        private void OnExistingCustomerToTheNetworkOperationCompleted(object arg) {
            if ((this.ExistingCustomerToTheNetworkCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The event is read again here, so removing a handler concurrently does not throw.
                this.ExistingCustomerToTheNetworkCompletedEvent?.Invoke(this, new ExistingCustomerToTheNetworkCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GetEbusinessProcessAdditionalSettings", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet GetEbusinessProcessAdditionalSettings(string strDealerCode, int EbusinessProcessID, int AdditionalSettingID) {
            // Here the dealer code comes first, unlike most operations in this class. The wire
            // order follows this parameter list, so callers must not assume the usual trailing
            // position.
            object[] results = this.Invoke("GetEbusinessProcessAdditionalSettings", new object[] {
                        strDealerCode,
                        EbusinessProcessID,
                        AdditionalSettingID});
            // Returns the settings DataSet produced by the service.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void GetEbusinessProcessAdditionalSettingsAsync(string strDealerCode, int EbusinessProcessID, int AdditionalSettingID) {
            // Null userState overload.
            this.GetEbusinessProcessAdditionalSettingsAsync(strDealerCode, EbusinessProcessID, AdditionalSettingID, null);
        }
        
        /// <remarks/>
        public void GetEbusinessProcessAdditionalSettingsAsync(string strDealerCode, int EbusinessProcessID, int AdditionalSettingID, object userState) {
            // Caches the GetEbusinessProcessAdditionalSettings callback.
            if ((this.GetEbusinessProcessAdditionalSettingsOperationCompleted == null)) {
                this.GetEbusinessProcessAdditionalSettingsOperationCompleted = new System.Threading.SendOrPostCallback(this.OnGetEbusinessProcessAdditionalSettingsOperationCompleted);
            }
            // Keeps the dealer code first, matching the synchronous call.
            this.InvokeAsync("GetEbusinessProcessAdditionalSettings", new object[] {
                        strDealerCode,
                        EbusinessProcessID,
                        AdditionalSettingID}, this.GetEbusinessProcessAdditionalSettingsOperationCompleted, userState);
        }

        /// <summary>
        /// Completion path for the additional settings request.
        /// </summary>
        private void OnGetEbusinessProcessAdditionalSettingsOperationCompleted(object arg) {
            if ((this.GetEbusinessProcessAdditionalSettingsCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Wraps the completion data in this operation's args type.
                this.GetEbusinessProcessAdditionalSettingsCompletedEvent?.Invoke(this, new GetEbusinessProcessAdditionalSettingsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GetNetworkList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet GetNetworkList(string strDealerCode, int NetworkID) {
            // Dealer code first, then NetworkID, as in the parameter list.
            object[] results = this.Invoke("GetNetworkList", new object[] {
                        strDealerCode,
                        NetworkID});
            // Returns result slot 0 as a DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void GetNetworkListAsync(string strDealerCode, int NetworkID) {
            // Forwards with a null userState.
            this.GetNetworkListAsync(strDealerCode, NetworkID, null);
        }
        
        /// <remarks/>
        public void GetNetworkListAsync(string strDealerCode, int NetworkID, object userState) {
            // Lazily creates the GetNetworkList callback.
            if ((this.GetNetworkListOperationCompleted == null)) {
                this.GetNetworkListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnGetNetworkListOperationCompleted);
            }
            // Same order as the synchronous call: dealer code, then NetworkID.
            this.InvokeAsync("GetNetworkList", new object[] {
                        strDealerCode,
                        NetworkID}, this.GetNetworkListOperationCompleted, userState);
        }

        /// <summary>
        /// Completion path for GetNetworkList.
        /// </summary>
        private void OnGetNetworkListOperationCompleted(object arg) {
            if ((this.GetNetworkListCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Raised only while a handler is subscribed.
                this.GetNetworkListCompletedEvent?.Invoke(this, new GetNetworkListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GetSystemSettingsOnLogin", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet GetSystemSettingsOnLogin(string strDealerCode) {
            // The dealer code is the only argument sent for this operation.
            object[] results = this.Invoke("GetSystemSettingsOnLogin", new object[] {
                        strDealerCode});
            // Returns the settings DataSet from slot 0.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void GetSystemSettingsOnLoginAsync(string strDealerCode) {
            // Null userState overload.
            this.GetSystemSettingsOnLoginAsync(strDealerCode, null);
        }
        
        /// <remarks/>
        public void GetSystemSettingsOnLoginAsync(string strDealerCode, object userState) {
            // Caches the GetSystemSettingsOnLogin callback.
            if ((this.GetSystemSettingsOnLoginOperationCompleted == null)) {
                this.GetSystemSettingsOnLoginOperationCompleted = new System.Threading.SendOrPostCallback(this.OnGetSystemSettingsOnLoginOperationCompleted);
            }
            // Sends the single dealer code argument.
            this.InvokeAsync("GetSystemSettingsOnLogin", new object[] {
                        strDealerCode}, this.GetSystemSettingsOnLoginOperationCompleted, userState);
        }

        /// <summary>
        /// Completion path for GetSystemSettingsOnLogin.
        /// </summary>
        private void OnGetSystemSettingsOnLoginOperationCompleted(object arg) {
            if ((this.GetSystemSettingsOnLoginCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Results, Error, Cancelled and UserState are passed on unchanged.
                this.GetSystemSettingsOnLoginCompletedEvent?.Invoke(this, new GetSystemSettingsOnLoginCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/EmployeeLoginWithLocking", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute(DataType="base64Binary")]
        public byte[] EmployeeLoginWithLocking(string username, string password, ref int employeeID, int ApplicationID, string MACAddress, string PublicIP, string InternalIP, int SiteID, ref bool IsAccountLocked, string strDealerCode, ref int serviceTimeOut, ref int profileID) {
            // The four ref parameters are also sent as inputs with their current values, and the
            // service returns updated values for them after the main result. All twelve go out in
            // declaration order.
            object[] results = this.Invoke("EmployeeLoginWithLocking", new object[] {
                        username,
                        password,
                        employeeID,
                        ApplicationID,
                        MACAddress,
                        PublicIP,
                        InternalIP,
                        SiteID,
                        IsAccountLocked,
                        strDealerCode,
                        serviceTimeOut,
                        profileID});
            // Result slots 1 to 4 match the ref parameters in declaration order: employeeID,
            // IsAccountLocked, serviceTimeOut, profileID. Reordering the parameters without
            // changing these indexes would assign values to the wrong variables, or throw
            // InvalidCastException, for example when a bool lands in an int. If Invoke threw, none
            // of these assignments ran and the caller's variables keep their old values.
            employeeID = ((int)(results[1]));
            IsAccountLocked = ((bool)(results[2]));
            serviceTimeOut = ((int)(results[3]));
            profileID = ((int)(results[4]));
            // Slot 0 is the byte array return value, which is decoded from base64 like the other
            // byte array results.
            return ((byte[])(results[0]));
        }
        
        /// <remarks/>
        public void EmployeeLoginWithLockingAsync(string username, string password, int employeeID, int ApplicationID, string MACAddress, string PublicIP, string InternalIP, int SiteID, bool IsAccountLocked, string strDealerCode, int serviceTimeOut, int profileID) {
            // The async form takes the four ref values by value, so updated values never reach the
            // caller's variables; they are only available inside the completion event args.
            this.EmployeeLoginWithLockingAsync(username, password, employeeID, ApplicationID, MACAddress, PublicIP, InternalIP, SiteID, IsAccountLocked, strDealerCode, serviceTimeOut, profileID, null);
        }
        
        /// <remarks/>
        public void EmployeeLoginWithLockingAsync(string username, string password, int employeeID, int ApplicationID, string MACAddress, string PublicIP, string InternalIP, int SiteID, bool IsAccountLocked, string strDealerCode, int serviceTimeOut, int profileID, object userState) {
            // Lazily creates the EmployeeLoginWithLocking callback.
            if ((this.EmployeeLoginWithLockingOperationCompleted == null)) {
                this.EmployeeLoginWithLockingOperationCompleted = new System.Threading.SendOrPostCallback(this.OnEmployeeLoginWithLockingOperationCompleted);
            }
            // Sends all twelve inputs, including the four values the synchronous form treats as
            // ref, in the same order as the synchronous call.
            this.InvokeAsync("EmployeeLoginWithLocking", new object[] {
                        username,
                        password,
                        employeeID,
                        ApplicationID,
                        MACAddress,
                        PublicIP,
                        InternalIP,
                        SiteID,
                        IsAccountLocked,
                        strDealerCode,
                        serviceTimeOut,
                        profileID}, this.EmployeeLoginWithLockingOperationCompleted, userState);
        }

        /// <summary>
        /// Completion path for the login request.
        /// </summary>
        private void OnEmployeeLoginWithLockingOperationCompleted(object arg) {
            if ((this.EmployeeLoginWithLockingCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The whole results array is forwarded, so slots 1 to 4 carrying the updated ref
                // values remain reachable through the wrapper.
                this.EmployeeLoginWithLockingCompletedEvent?.Invoke(this, new EmployeeLoginWithLockingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/InitDataByteListOptimized", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute(DataType="base64Binary")]
        public byte[] InitDataByteListOptimized(int EmployeeID, int SiteID, int ApplicationId, string strDealerCode, string strMACAddress) {
            // Five inputs: three integer IDs, then the dealer code, then the MAC address string.
            object[] results = this.Invoke("InitDataByteListOptimized", new object[] {
                        EmployeeID,
                        SiteID,
                        ApplicationId,
                        strDealerCode,
                        strMACAddress});
            // Returns a base64-decoded byte array whose layout the service defines.
            return ((byte[])(results[0]));
        }
        
        /// <remarks/>
        public void InitDataByteListOptimizedAsync(int EmployeeID, int SiteID, int ApplicationId, string strDealerCode, string strMACAddress) {
            // Forwards with a null userState.
            this.InitDataByteListOptimizedAsync(EmployeeID, SiteID, ApplicationId, strDealerCode, strMACAddress, null);
        }
        
        /// <remarks/>
        public void InitDataByteListOptimizedAsync(int EmployeeID, int SiteID, int ApplicationId, string strDealerCode, string strMACAddress, object userState) {
            // Caches the InitDataByteListOptimized callback.
            if ((this.InitDataByteListOptimizedOperationCompleted == null)) {
                this.InitDataByteListOptimizedOperationCompleted = new System.Threading.SendOrPostCallback(this.OnInitDataByteListOptimizedOperationCompleted);
            }
            // Same five values, in the same order, as the synchronous call.
            this.InvokeAsync("InitDataByteListOptimized", new object[] {
                        EmployeeID,
                        SiteID,
                        ApplicationId,
                        strDealerCode,
                        strMACAddress}, this.InitDataByteListOptimizedOperationCompleted, userState);
        }

        /// <summary>
        /// Completion path for InitDataByteListOptimized.
        /// </summary>
        private void OnInitDataByteListOptimizedOperationCompleted(object arg) {
            if ((this.InitDataByteListOptimizedCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The byte array stays inside the raw results array given to the wrapper.
                this.InitDataByteListOptimizedCompletedEvent?.Invoke(this, new InitDataByteListOptimizedCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SiteListNew", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SiteListNew(int iSiteID, string strDealerCode) {
            // Sends the site ID and the dealer code in that order.
            object[] results = this.Invoke("SiteListNew", new object[] {
                        iSiteID,
                        strDealerCode});
            // Returns the site DataSet from slot 0, or null if it deserialized to null.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void SiteListNewAsync(int iSiteID, string strDealerCode) {
            // Null userState overload.
            this.SiteListNewAsync(iSiteID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void SiteListNewAsync(int iSiteID, string strDealerCode, object userState) {
            // Lazily creates the SiteListNew callback.
            if ((this.SiteListNewOperationCompleted == null)) {
                this.SiteListNewOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSiteListNewOperationCompleted);
            }
            // Argument order matches the synchronous call.
            this.InvokeAsync("SiteListNew", new object[] {
                        iSiteID,
                        strDealerCode}, this.SiteListNewOperationCompleted, userState);
        }

        /// <summary>
        /// Completion path for SiteListNew.
        /// </summary>
        private void OnSiteListNewOperationCompleted(object arg) {
            if ((this.SiteListNewCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The event is read again, so a handler removed after the check does not cause a
                // NullReferenceException.
                this.SiteListNewCompletedEvent?.Invoke(this, new SiteListNewCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
    }
}
