/*
 * Client proxy for the wsMain SOAP service, covering monthly volume bonus network and dealer
 * lists, bonus calculations, and volume bonus group lookups, saves and product category searches.
 * Each blocking method puts its arguments into an object array in parameter order, passes it to
 * the base Invoke under an operation name, and casts element 0 of the reply to its return type.
 * Each Async method creates its completion delegate once, starts InvokeAsync and returns at once.
 * When the call ends, a private handler wraps the base completion data in an operation-specific
 * args object and raises that operation's Completed event. The shorter Async overloads forward
 * with a null userState.
 */
namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {

        /// <remarks/>
        public void VolumeBonusCaculateNetworkListAsync(int Year, int month, string strDealerCode, object userState) {
            // The completion delegate is created only on the first async call of this operation
            // and then kept in this field, so later calls reuse the same instance instead of
            // allocating a new one each time.
            if ((this.VolumeBonusCaculateNetworkListOperationCompleted == null)) {
                // The delegate targets the private handler below, which turns the base class
                // completion into this operation's typed Completed event.
                this.VolumeBonusCaculateNetworkListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnVolumeBonusCaculateNetworkListOperationCompleted);
            }
            // The operation name and the Year, month, dealer code order must match the service
            // method that the base class resolves by name. userState passes through unchanged and
            // comes back in the event args, and a non-null value lets CancelAsync target this
            // particular call.
            this.InvokeAsync("VolumeBonusCaculateNetworkList", new object[] {
                        Year,
                        month,
                        strDealerCode}, this.VolumeBonusCaculateNetworkListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Runs when the asynchronous call ends, whether it succeeded, failed or was cancelled. arg
        /// is the completion object the base class built for this operation.
        /// </summary>
        private void OnVolumeBonusCaculateNetworkListOperationCompleted(object arg) {
            // With no subscriber the outcome, including any error, is dropped and nothing is
            // raised.
            if ((this.VolumeBonusCaculateNetworkListCompleted != null)) {
                // The cast depends on the base class passing InvokeCompletedEventArgs to every
                // callback handed to InvokeAsync.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Results, Error, Cancelled and UserState are passed into this operation's own
                // args type, so a subscriber receives the outcome together with the caller's
                // state.
                this.VolumeBonusCaculateNetworkListCompleted(this, new VolumeBonusCaculateNetworkListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/NetworkVolumeBonusCalculateNetworkDeta" +
            "ilsList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet NetworkVolumeBonusCalculateNetworkDetailsList(int Year, int month, string strDealerCode) {
            // Blocks until the response arrives. A SOAP fault or transport failure surfaces as an
            // exception from Invoke, not as a return value. The three values must keep the
            // parameter order of this attributed method, because the serializer maps them by
            // position.
            object[] results = this.Invoke("NetworkVolumeBonusCalculateNetworkDetailsList", new object[] {
                        Year,
                        month,
                        strDealerCode});
            // Element 0 holds the deserialized return value. A null reply casts to null without
            // error, while a value of another type would throw InvalidCastException here.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void NetworkVolumeBonusCalculateNetworkDetailsListAsync(int Year, int month, string strDealerCode) {
            // Convenience overload. Forwarding a null userState means the completion args carry no
            // caller state that could tell overlapping calls apart.
            this.NetworkVolumeBonusCalculateNetworkDetailsListAsync(Year, month, strDealerCode, null);
        }
        
        /// <remarks/>
        public void NetworkVolumeBonusCalculateNetworkDetailsListAsync(int Year, int month, string strDealerCode, object userState) {
            // Lazily creates this operation's own completion delegate, separate from the fields
            // used by the other operations.
            if ((this.NetworkVolumeBonusCalculateNetworkDetailsListOperationCompleted == null)) {
                this.NetworkVolumeBonusCalculateNetworkDetailsListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnNetworkVolumeBonusCalculateNetworkDetailsListOperationCompleted);
            }
            // Uses the same operation name as the blocking method above, so both paths share one
            // SOAP mapping and one argument order.
            this.InvokeAsync("NetworkVolumeBonusCalculateNetworkDetailsList", new object[] {
                        Year,
                        month,
                        strDealerCode}, this.NetworkVolumeBonusCalculateNetworkDetailsListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler for the network details list. It turns the base completion data into
        /// this operation's event.
        /// </summary>
        private void OnNetworkVolumeBonusCalculateNetworkDetailsListOperationCompleted(object arg) {
            // Skips raising when nobody has subscribed to this event.
            if ((this.NetworkVolumeBonusCalculateNetworkDetailsListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Error and Cancelled travel with the results, so a subscriber must check them
                // before trusting the data.
                this.NetworkVolumeBonusCalculateNetworkDetailsListCompleted(this, new NetworkVolumeBonusCalculateNetworkDetailsListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/VolumeBonusCaculateDealerList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet VolumeBonusCaculateDealerList(int Year, int month, string strDealerCode) {
            // Three-argument form of the dealer list. It shares its C# name with the
            // seven-argument overload further down, but that overload reaches a different
            // operation name.
            object[] results = this.Invoke("VolumeBonusCaculateDealerList", new object[] {
                        Year,
                        month,
                        strDealerCode});
            // Same cast rule as the other list calls: null passes through, and any non-DataSet
            // reply throws.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void VolumeBonusCaculateDealerListAsync(int Year, int month, string strDealerCode) {
            // Forwards with a null userState to the four-parameter overload.
            this.VolumeBonusCaculateDealerListAsync(Year, month, strDealerCode, null);
        }
        
        /// <remarks/>
        public void VolumeBonusCaculateDealerListAsync(int Year, int month, string strDealerCode, object userState) {
            // One delegate instance serves every async dealer list call made through this proxy.
            if ((this.VolumeBonusCaculateDealerListOperationCompleted == null)) {
                this.VolumeBonusCaculateDealerListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnVolumeBonusCaculateDealerListOperationCompleted);
            }
            // Starts the three-argument operation. Its completion goes to the handler below, not
            // to the one for the seven-argument list.
            this.InvokeAsync("VolumeBonusCaculateDealerList", new object[] {
                        Year,
                        month,
                        strDealerCode}, this.VolumeBonusCaculateDealerListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Handler for the three-argument dealer list completion.
        /// </summary>
        private void OnVolumeBonusCaculateDealerListOperationCompleted(object arg) {
            // A missing subscriber means the reply is discarded.
            if ((this.VolumeBonusCaculateDealerListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Wraps the completion data, including the caller's userState, in the
                // operation-specific args.
                this.VolumeBonusCaculateDealerListCompleted(this, new VolumeBonusCaculateDealerListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.WebMethodAttribute(MessageName="VolumeBonusCaculateDealerList1")]
        [return: System.Xml.Serialization.XmlElementAttribute("Volume Bonus Dealer list with criteriaResult")]
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/Volume Bonus Dealer list with criteria", RequestElementName="Volume Bonus Dealer list with criteria", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseElementName="Volume Bonus Dealer list with criteriaResponse", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet VolumeBonusCaculateDealerList(int Year, int month, string strDealerCode, int DealerCategoryID, string DealerIDs, int AccountManagerID, string NetworkIDs) {
            // The name passed here is the MessageName from the attribute, not the C# method name.
            // The two overloads need different operation names, so this string and the MessageName
            // must stay in step. Seven values follow in order: year, month, dealer code, category
            // id, a DealerIDs string, account manager id and a NetworkIDs string.
            object[] results = this.Invoke("VolumeBonusCaculateDealerList1", new object[] {
                        Year,
                        month,
                        strDealerCode,
                        DealerCategoryID,
                        DealerIDs,
                        AccountManagerID,
                        NetworkIDs});
            // Returns whatever DataSet the service sent back for the filtered dealer list.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void VolumeBonusCaculateDealerList1Async(int Year, int month, string strDealerCode, int DealerCategoryID, string DealerIDs, int AccountManagerID, string NetworkIDs) {
            // The async names carry the 1 suffix because, unlike the blocking overloads, the async
            // pair and its event need names that differ from the three-argument operation.
            this.VolumeBonusCaculateDealerList1Async(Year, month, strDealerCode, DealerCategoryID, DealerIDs, AccountManagerID, NetworkIDs, null);
        }
        
        /// <remarks/>
        public void VolumeBonusCaculateDealerList1Async(int Year, int month, string strDealerCode, int DealerCategoryID, string DealerIDs, int AccountManagerID, string NetworkIDs, object userState) {
            // This operation keeps its own delegate field, so its completions never reach the
            // three-argument list's event.
            if ((this.VolumeBonusCaculateDealerList1OperationCompleted == null)) {
                this.VolumeBonusCaculateDealerList1OperationCompleted = new System.Threading.SendOrPostCallback(this.OnVolumeBonusCaculateDealerList1OperationCompleted);
            }
            // Same seven values in the same order as the blocking call. Reordering the two string
            // id lists or the two int ids would still compile but would send the wrong values.
            this.InvokeAsync("VolumeBonusCaculateDealerList1", new object[] {
                        Year,
                        month,
                        strDealerCode,
                        DealerCategoryID,
                        DealerIDs,
                        AccountManagerID,
                        NetworkIDs}, this.VolumeBonusCaculateDealerList1OperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler for the MessageName-based dealer list.
        /// </summary>
        private void OnVolumeBonusCaculateDealerList1OperationCompleted(object arg) {
            // Raises nothing when no subscriber is attached.
            if ((this.VolumeBonusCaculateDealerList1Completed != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Packages the outcome into the args type that carries the 1 suffix.
                this.VolumeBonusCaculateDealerList1Completed(this, new VolumeBonusCaculateDealerList1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [return: System.Xml.Serialization.XmlElementAttribute("Volume Bonus Dealer Details list with criteriaResult")]
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/Volume Bonus Dealer Details list with cri" +
            "teria", RequestElementName="Volume Bonus Dealer Details list with criteria", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseElementName="Volume Bonus Dealer Details list with criteriaResponse", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet VolumeBonusCaculateDealerDetailList(int Year, int month, string strDealerCode, int DealerCategoryID, string DealerIDs, int AccountManagerID, string NetworkIDs) {
            // This detail list has a unique C# name, so no MessageName is set and Invoke uses the
            // C# name. The request element name in the attribute differs from it. The seven values
            // follow the same order as the filtered dealer list.
            object[] results = this.Invoke("VolumeBonusCaculateDealerDetailList", new object[] {
                        Year,
                        month,
                        strDealerCode,
                        DealerCategoryID,
                        DealerIDs,
                        AccountManagerID,
                        NetworkIDs});
            // Null passes through the cast, and a non-DataSet reply throws InvalidCastException.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void VolumeBonusCaculateDealerDetailListAsync(int Year, int month, string strDealerCode, int DealerCategoryID, string DealerIDs, int AccountManagerID, string NetworkIDs) {
            // Passes a null userState on to the full overload.
            this.VolumeBonusCaculateDealerDetailListAsync(Year, month, strDealerCode, DealerCategoryID, DealerIDs, AccountManagerID, NetworkIDs, null);
        }
        
        /// <remarks/>
        public void VolumeBonusCaculateDealerDetailListAsync(int Year, int month, string strDealerCode, int DealerCategoryID, string DealerIDs, int AccountManagerID, string NetworkIDs, object userState) {
            // Creates the delegate for the detail list on first use only.
            if ((this.VolumeBonusCaculateDealerDetailListOperationCompleted == null)) {
                this.VolumeBonusCaculateDealerDetailListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnVolumeBonusCaculateDealerDetailListOperationCompleted);
            }
            // Starts the call with the seven filter values in parameter order.
            this.InvokeAsync("VolumeBonusCaculateDealerDetailList", new object[] {
                        Year,
                        month,
                        strDealerCode,
                        DealerCategoryID,
                        DealerIDs,
                        AccountManagerID,
                        NetworkIDs}, this.VolumeBonusCaculateDealerDetailListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Handler for the dealer detail list completion.
        /// </summary>
        private void OnVolumeBonusCaculateDealerDetailListOperationCompleted(object arg) {
            // The completion is dropped when the event has no handlers.
            if ((this.VolumeBonusCaculateDealerDetailListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The caller's userState is carried into the typed args so that overlapping calls
                // can be told apart.
                this.VolumeBonusCaculateDealerDetailListCompleted(this, new VolumeBonusCaculateDealerDetailListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/VolumeBonusCaculate", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public object VolumeBonusCaculate(System.Data.DataSet ds, int Year, int month, string strDealerCode) {
            // The caller's DataSet goes first because it is the first parameter. The whole set is
            // serialized into the request together with the period and dealer code.
            object[] results = this.Invoke("VolumeBonusCaculate", new object[] {
                        ds,
                        Year,
                        month,
                        strDealerCode});
            // The return type is plain object, so this cast cannot fail. Callers must inspect or
            // cast whatever the service sent back.
            return ((object)(results[0]));
        }
        
        /// <remarks/>
        public void VolumeBonusCaculateAsync(System.Data.DataSet ds, int Year, int month, string strDealerCode) {
            // Forwards with a null userState.
            this.VolumeBonusCaculateAsync(ds, Year, month, strDealerCode, null);
        }
        
        /// <remarks/>
        public void VolumeBonusCaculateAsync(System.Data.DataSet ds, int Year, int month, string strDealerCode, object userState) {
            // Lazy creation of the delegate for the four-argument calculation.
            if ((this.VolumeBonusCaculateOperationCompleted == null)) {
                this.VolumeBonusCaculateOperationCompleted = new System.Threading.SendOrPostCallback(this.OnVolumeBonusCaculateOperationCompleted);
            }
            // Sends the DataSet, year, month and dealer code in the same order as the blocking
            // form.
            this.InvokeAsync("VolumeBonusCaculate", new object[] {
                        ds,
                        Year,
                        month,
                        strDealerCode}, this.VolumeBonusCaculateOperationCompleted, userState);
        }
        
        /// <summary>
        /// Handler for the four-argument calculation completion.
        /// </summary>
        private void OnVolumeBonusCaculateOperationCompleted(object arg) {
            // No subscribers means the result, and any error, is discarded.
            if ((this.VolumeBonusCaculateCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Builds the typed args from the base completion data.
                this.VolumeBonusCaculateCompleted(this, new VolumeBonusCaculateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.WebMethodAttribute(MessageName="VolumeBonusCaculate1")]
        [return: System.Xml.Serialization.XmlElementAttribute("Volume Bonus calculate with criteriaResult")]
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/Volume Bonus calculate with criteria", RequestElementName="Volume Bonus calculate with criteria", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseElementName="Volume Bonus calculate with criteriaResponse", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public object VolumeBonusCaculate(System.Data.DataSet ds, int Year, int month, string strDealerCode, string NetworkIDs) {
            // The MessageName VolumeBonusCaculate1 separates this five-argument overload, which
            // adds NetworkIDs after the dealer code, from the four-argument calculation. The
            // string passed to Invoke must match that MessageName.
            object[] results = this.Invoke("VolumeBonusCaculate1", new object[] {
                        ds,
                        Year,
                        month,
                        strDealerCode,
                        NetworkIDs});
            // As with the four-argument form, the result stays a plain object and this cast cannot
            // throw.
            return ((object)(results[0]));
        }
        
        /// <remarks/>
        public void VolumeBonusCaculate1Async(System.Data.DataSet ds, int Year, int month, string strDealerCode, string NetworkIDs) {
            // Forwards to the suffixed async overload with a null userState.
            this.VolumeBonusCaculate1Async(ds, Year, month, strDealerCode, NetworkIDs, null);
        }
        
        /// <remarks/>
        public void VolumeBonusCaculate1Async(System.Data.DataSet ds, int Year, int month, string strDealerCode, string NetworkIDs, object userState) {
            // Separate delegate field, so completions of this overload do not reach the
            // four-argument calculation's event.
            if ((this.VolumeBonusCaculate1OperationCompleted == null)) {
                this.VolumeBonusCaculate1OperationCompleted = new System.Threading.SendOrPostCallback(this.OnVolumeBonusCaculate1OperationCompleted);
            }
            // The five values go in the order ds, Year, month, strDealerCode, NetworkIDs, matching
            // the blocking overload.
            this.InvokeAsync("VolumeBonusCaculate1", new object[] {
                        ds,
                        Year,
                        month,
                        strDealerCode,
                        NetworkIDs}, this.VolumeBonusCaculate1OperationCompleted, userState);
        }
        
        /// <summary>
        /// Handler for the five-argument calculation completion.
        /// </summary>
        private void OnVolumeBonusCaculate1OperationCompleted(object arg) {
            // Skipped when nobody listens.
            if ((this.VolumeBonusCaculate1Completed != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The outcome reaches subscribers through the args type that carries the 1 suffix.
                this.VolumeBonusCaculate1Completed(this, new VolumeBonusCaculate1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/VolumeBonusCaculateNetwork", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet VolumeBonusCaculateNetwork(System.Data.DataSet ds, int Year, int month, string strDealerCode) {
            // Takes the same four inputs as the four-argument calculation, but the reply is cast
            // to DataSet instead of being left as object.
            object[] results = this.Invoke("VolumeBonusCaculateNetwork", new object[] {
                        ds,
                        Year,
                        month,
                        strDealerCode});
            // A null reply yields null, and any other type throws here.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void VolumeBonusCaculateNetworkAsync(System.Data.DataSet ds, int Year, int month, string strDealerCode) {
            // Null userState forward for the network calculation.
            this.VolumeBonusCaculateNetworkAsync(ds, Year, month, strDealerCode, null);
        }
        
        /// <remarks/>
        public void VolumeBonusCaculateNetworkAsync(System.Data.DataSet ds, int Year, int month, string strDealerCode, object userState) {
            // The delegate is made once and kept for all later network calculations.
            if ((this.VolumeBonusCaculateNetworkOperationCompleted == null)) {
                this.VolumeBonusCaculateNetworkOperationCompleted = new System.Threading.SendOrPostCallback(this.OnVolumeBonusCaculateNetworkOperationCompleted);
            }
            // Sends the DataSet first, then year, month and dealer code.
            this.InvokeAsync("VolumeBonusCaculateNetwork", new object[] {
                        ds,
                        Year,
                        month,
                        strDealerCode}, this.VolumeBonusCaculateNetworkOperationCompleted, userState);
        }
        
        /// <summary>
        /// Handler for the network calculation completion.
        /// </summary>
        private void OnVolumeBonusCaculateNetworkOperationCompleted(object arg) {
            // No handlers attached means no event is raised.
            if ((this.VolumeBonusCaculateNetworkCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Passes results, error, cancellation flag and state into the typed args.
                this.VolumeBonusCaculateNetworkCompleted(this, new VolumeBonusCaculateNetworkCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/VolumeBonusGroupList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet VolumeBonusGroupList(int VolumeBonusGroupID, int SupplierID, string strDealerCode) {
            // Looks up groups by group id and supplier id. These two ints and the dealer code
            // travel in this order, and swapping the two ints would compile but query the wrong
            // values.
            object[] results = this.Invoke("VolumeBonusGroupList", new object[] {
                        VolumeBonusGroupID,
                        SupplierID,
                        strDealerCode});
            // Returns the group list DataSet as the service sent it.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void VolumeBonusGroupListAsync(int VolumeBonusGroupID, int SupplierID, string strDealerCode) {
            // Forwards with a null userState.
            this.VolumeBonusGroupListAsync(VolumeBonusGroupID, SupplierID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void VolumeBonusGroupListAsync(int VolumeBonusGroupID, int SupplierID, string strDealerCode, object userState) {
            // Creates the group list delegate on first use.
            if ((this.VolumeBonusGroupListOperationCompleted == null)) {
                this.VolumeBonusGroupListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnVolumeBonusGroupListOperationCompleted);
            }
            // Same three values and order as the blocking call.
            this.InvokeAsync("VolumeBonusGroupList", new object[] {
                        VolumeBonusGroupID,
                        SupplierID,
                        strDealerCode}, this.VolumeBonusGroupListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Handler for the group list completion.
        /// </summary>
        private void OnVolumeBonusGroupListOperationCompleted(object arg) {
            if ((this.VolumeBonusGroupListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Wraps the completion for subscribers of the group list event.
                this.VolumeBonusGroupListCompleted(this, new VolumeBonusGroupListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/VolumeBonusGroupDetailList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet VolumeBonusGroupDetailList(int VolumeBonusGroupID, string strDealerCode) {
            // Two-argument request, group id then dealer code. The connection type, business type
            // and product category lookups below take the same pair.
            object[] results = this.Invoke("VolumeBonusGroupDetailList", new object[] {
                        VolumeBonusGroupID,
                        strDealerCode});
            // Null passes through, and a non-DataSet reply throws.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void VolumeBonusGroupDetailListAsync(int VolumeBonusGroupID, string strDealerCode) {
            this.VolumeBonusGroupDetailListAsync(VolumeBonusGroupID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void VolumeBonusGroupDetailListAsync(int VolumeBonusGroupID, string strDealerCode, object userState) {
            // Lazily creates the group detail delegate.
            if ((this.VolumeBonusGroupDetailListOperationCompleted == null)) {
                this.VolumeBonusGroupDetailListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnVolumeBonusGroupDetailListOperationCompleted);
            }
            // Sends group id and dealer code in parameter order.
            this.InvokeAsync("VolumeBonusGroupDetailList", new object[] {
                        VolumeBonusGroupID,
                        strDealerCode}, this.VolumeBonusGroupDetailListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Handler for the group detail completion. It raises only when subscribed.
        /// </summary>
        private void OnVolumeBonusGroupDetailListOperationCompleted(object arg) {
            if ((this.VolumeBonusGroupDetailListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.VolumeBonusGroupDetailListCompleted(this, new VolumeBonusGroupDetailListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/VolumeBonusGroupConnectionTypeList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet VolumeBonusGroupConnectionTypeList(int VolumeBonusGroupID, string strDealerCode) {
            // Connection types for one group, requested with the same id and dealer code pair.
            object[] results = this.Invoke("VolumeBonusGroupConnectionTypeList", new object[] {
                        VolumeBonusGroupID,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void VolumeBonusGroupConnectionTypeListAsync(int VolumeBonusGroupID, string strDealerCode) {
            this.VolumeBonusGroupConnectionTypeListAsync(VolumeBonusGroupID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void VolumeBonusGroupConnectionTypeListAsync(int VolumeBonusGroupID, string strDealerCode, object userState) {
            // Delegate created once for connection type lookups.
            if ((this.VolumeBonusGroupConnectionTypeListOperationCompleted == null)) {
                this.VolumeBonusGroupConnectionTypeListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnVolumeBonusGroupConnectionTypeListOperationCompleted);
            }
            this.InvokeAsync("VolumeBonusGroupConnectionTypeList", new object[] {
                        VolumeBonusGroupID,
                        strDealerCode}, this.VolumeBonusGroupConnectionTypeListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Handler for the connection type completion.
        /// </summary>
        private void OnVolumeBonusGroupConnectionTypeListOperationCompleted(object arg) {
            if ((this.VolumeBonusGroupConnectionTypeListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.VolumeBonusGroupConnectionTypeListCompleted(this, new VolumeBonusGroupConnectionTypeListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/VolumeBonusGroupBusinessTypeList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet VolumeBonusGroupBusinessTypeList(int VolumeBonusGroupID, string strDealerCode) {
            // Business types for one group, same two-value request.
            object[] results = this.Invoke("VolumeBonusGroupBusinessTypeList", new object[] {
                        VolumeBonusGroupID,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void VolumeBonusGroupBusinessTypeListAsync(int VolumeBonusGroupID, string strDealerCode) {
            this.VolumeBonusGroupBusinessTypeListAsync(VolumeBonusGroupID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void VolumeBonusGroupBusinessTypeListAsync(int VolumeBonusGroupID, string strDealerCode, object userState) {
            // Delegate created once for business type lookups.
            if ((this.VolumeBonusGroupBusinessTypeListOperationCompleted == null)) {
                this.VolumeBonusGroupBusinessTypeListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnVolumeBonusGroupBusinessTypeListOperationCompleted);
            }
            this.InvokeAsync("VolumeBonusGroupBusinessTypeList", new object[] {
                        VolumeBonusGroupID,
                        strDealerCode}, this.VolumeBonusGroupBusinessTypeListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Handler for the business type completion.
        /// </summary>
        private void OnVolumeBonusGroupBusinessTypeListOperationCompleted(object arg) {
            if ((this.VolumeBonusGroupBusinessTypeListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.VolumeBonusGroupBusinessTypeListCompleted(this, new VolumeBonusGroupBusinessTypeListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/VolumeBonusGroupProductCategoryList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet VolumeBonusGroupProductCategoryList(int VolumeBonusGroupID, string strDealerCode) {
            // Product categories for one group, same two-value request.
            object[] results = this.Invoke("VolumeBonusGroupProductCategoryList", new object[] {
                        VolumeBonusGroupID,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void VolumeBonusGroupProductCategoryListAsync(int VolumeBonusGroupID, string strDealerCode) {
            this.VolumeBonusGroupProductCategoryListAsync(VolumeBonusGroupID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void VolumeBonusGroupProductCategoryListAsync(int VolumeBonusGroupID, string strDealerCode, object userState) {
            // Delegate created once for product category lookups.
            if ((this.VolumeBonusGroupProductCategoryListOperationCompleted == null)) {
                this.VolumeBonusGroupProductCategoryListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnVolumeBonusGroupProductCategoryListOperationCompleted);
            }
            this.InvokeAsync("VolumeBonusGroupProductCategoryList", new object[] {
                        VolumeBonusGroupID,
                        strDealerCode}, this.VolumeBonusGroupProductCategoryListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Handler for the product category completion.
        /// </summary>
        private void OnVolumeBonusGroupProductCategoryListOperationCompleted(object arg) {
            if ((this.VolumeBonusGroupProductCategoryListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.VolumeBonusGroupProductCategoryListCompleted(this, new VolumeBonusGroupProductCategoryListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/VolumeBonusGroupSave", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet VolumeBonusGroupSave(System.Data.DataSet dsChanges, int VolumeBonusGroupID, string strDealerCode) {
            // Sends dsChanges with the group id and dealer code. The reply is a separately
            // deserialized DataSet, so callers who want the service's saved state must use the
            // return value rather than dsChanges.
            object[] results = this.Invoke("VolumeBonusGroupSave", new object[] {
                        dsChanges,
                        VolumeBonusGroupID,
                        strDealerCode});
            // Returns the DataSet the service replied with after the save.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void VolumeBonusGroupSaveAsync(System.Data.DataSet dsChanges, int VolumeBonusGroupID, string strDealerCode) {
            // Forwards the save with a null userState.
            this.VolumeBonusGroupSaveAsync(dsChanges, VolumeBonusGroupID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void VolumeBonusGroupSaveAsync(System.Data.DataSet dsChanges, int VolumeBonusGroupID, string strDealerCode, object userState) {
            // Creates the save delegate only once.
            if ((this.VolumeBonusGroupSaveOperationCompleted == null)) {
                this.VolumeBonusGroupSaveOperationCompleted = new System.Threading.SendOrPostCallback(this.OnVolumeBonusGroupSaveOperationCompleted);
            }
            // Same order as the blocking save: changes, group id, dealer code.
            this.InvokeAsync("VolumeBonusGroupSave", new object[] {
                        dsChanges,
                        VolumeBonusGroupID,
                        strDealerCode}, this.VolumeBonusGroupSaveOperationCompleted, userState);
        }
        
        /// <summary>
        /// Handler for the save completion. An error raised by the service arrives in the args
        /// rather than as an exception.
        /// </summary>
        private void OnVolumeBonusGroupSaveOperationCompleted(object arg) {
            // A save that completes with no subscriber is silently discarded here.
            if ((this.VolumeBonusGroupSaveCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.VolumeBonusGroupSaveCompleted(this, new VolumeBonusGroupSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/VolumeBonusGroupProductCategorySearch", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet VolumeBonusGroupProductCategorySearch(int NetworkID, string ConnectionTypeIDs, int BonusBandID, int ServiceProviderID, int bPrepay, string BusinessTypeIDs, bool bNewVolumeBonusGroup, int VolumeBonusGroupID, string strDealerCode) {
            // Nine values in fixed order: network id, a ConnectionTypeIDs string, band id,
            // provider id, bPrepay as an int, a BusinessTypeIDs string, the bNewVolumeBonusGroup
            // bool, group id and dealer code. Several are ints that sit next to each other, so a
            // reordering would compile and send wrong values.
            object[] results = this.Invoke("VolumeBonusGroupProductCategorySearch", new object[] {
                        NetworkID,
                        ConnectionTypeIDs,
                        BonusBandID,
                        ServiceProviderID,
                        bPrepay,
                        BusinessTypeIDs,
                        bNewVolumeBonusGroup,
                        VolumeBonusGroupID,
                        strDealerCode});
            // Returns the search result DataSet, or null if the reply was null.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void VolumeBonusGroupProductCategorySearchAsync(int NetworkID, string ConnectionTypeIDs, int BonusBandID, int ServiceProviderID, int bPrepay, string BusinessTypeIDs, bool bNewVolumeBonusGroup, int VolumeBonusGroupID, string strDealerCode) {
            // Forwards all nine search values with a null userState.
            this.VolumeBonusGroupProductCategorySearchAsync(NetworkID, ConnectionTypeIDs, BonusBandID, ServiceProviderID, bPrepay, BusinessTypeIDs, bNewVolumeBonusGroup, VolumeBonusGroupID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void VolumeBonusGroupProductCategorySearchAsync(int NetworkID, string ConnectionTypeIDs, int BonusBandID, int ServiceProviderID, int bPrepay, string BusinessTypeIDs, bool bNewVolumeBonusGroup, int VolumeBonusGroupID, string strDealerCode, object userState) {
            // Delegate for the product category search, created on first use.
            if ((this.VolumeBonusGroupProductCategorySearchOperationCompleted == null)) {
                this.VolumeBonusGroupProductCategorySearchOperationCompleted = new System.Threading.SendOrPostCallback(this.OnVolumeBonusGroupProductCategorySearchOperationCompleted);
            }
            // The nine values must keep the same order as the blocking search.
            this.InvokeAsync("VolumeBonusGroupProductCategorySearch", new object[] {
                        NetworkID,
                        ConnectionTypeIDs,
                        BonusBandID,
                        ServiceProviderID,
                        bPrepay,
                        BusinessTypeIDs,
                        bNewVolumeBonusGroup,
                        VolumeBonusGroupID,
                        strDealerCode}, this.VolumeBonusGroupProductCategorySearchOperationCompleted, userState);
        }
        
        /// <summary>
        /// Handler for the product category search completion.
        /// </summary>
        private void OnVolumeBonusGroupProductCategorySearchOperationCompleted(object arg) {
            // Nothing is raised without a subscriber.
            if ((this.VolumeBonusGroupProductCategorySearchCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Hands the search outcome and the caller's state to subscribers in the typed
                // args.
                this.VolumeBonusGroupProductCategorySearchCompleted(this, new VolumeBonusGroupProductCategorySearchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
    }
}
