/*
 * Client-side calls to operations of a remote SOAP web service over HTTP, each offered as a
 * blocking method and as an event-based asynchronous pair. A blocking method packs its arguments
 * into an object array in signature order, passes it with the operation's message name to the
 * inherited Invoke, and casts the first element of the returned array to the declared return type.
 * An asynchronous call creates its SendOrPostCallback field on first use, starts InvokeAsync with
 * that callback and the caller's userState, and later the private On...OperationCompleted handler
 * turns the InvokeCompletedEventArgs into a typed event-args object and raises the matching
 * Completed event. Every operation sends strDealerCode as its last argument. The three
 * IsTrackableItemExist overloads are told apart on the wire by their message names and SOAP
 * actions.
 */
namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    using System.Data;
    
    
    /// <remarks/>
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        
        /// <summary>
        /// Completion callback for the asynchronous CouriorTrackingNumbrsExportSearch call. The
        /// async machinery behind InvokeAsync posts it once per finished call, with the outcome
        /// packed in the state argument.
        /// </summary>
        private void OnCouriorTrackingNumbrsExportSearchOperationCompleted(object arg) {
            // With no subscriber, the result, any error and the cancelled flag are dropped here
            // without notice. Nothing is thrown, so a failed call with no handler goes unseen.
            if ((this.CouriorTrackingNumbrsExportSearchCompleted != null)) {
                // The cast holds because InvokeAsync passes InvokeCompletedEventArgs as the
                // callback state. Any other object would raise InvalidCastException here.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Results, Error, Cancelled and UserState are copied unchanged into the typed
                // args. The proxy itself is the sender, so one handler can serve several proxy
                // instances.
                this.CouriorTrackingNumbrsExportSearchCompleted(this, new CouriorTrackingNumbrsExportSearchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CustomerDeliveryStatusUpdate", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public bool CustomerDeliveryStatusUpdate(System.Data.DataSet dsChanges, string strDealerCode) {
            // Invoke blocks until the reply arrives. It serializes the array as child elements of
            // a wrapped literal request in the wsMain namespace, posts it to the proxy's Url and
            // deserializes the response. A SOAP fault comes out of this call as an exception. The
            // name string must match this method's name, because Invoke uses it to find the
            // method's serialization metadata.
            object[] results = this.Invoke("CustomerDeliveryStatusUpdate", new object[] {
                        dsChanges,
                        strDealerCode});
            // Element 0 holds the deserialized return value. The cast unboxes it to bool, so a
            // null element throws NullReferenceException instead of giving false.
            return ((bool)(results[0]));
        }
        
        /// <remarks/>
        public void CustomerDeliveryStatusUpdateAsync(System.Data.DataSet dsChanges, string strDealerCode) {
            // Forwards null as userState, so the completed handler sees UserState as null. Calls
            // made through this overload cannot be told apart from one another there.
            this.CustomerDeliveryStatusUpdateAsync(dsChanges, strDealerCode, null);
        }
        
        /// <remarks/>
        public void CustomerDeliveryStatusUpdateAsync(System.Data.DataSet dsChanges, string strDealerCode, object userState) {
            // The delegate is built on the first asynchronous call and kept in the field. Later
            // calls reuse that one instance rather than allocating a new one each time.
            if ((this.CustomerDeliveryStatusUpdateOperationCompleted == null)) {
                this.CustomerDeliveryStatusUpdateOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCustomerDeliveryStatusUpdateOperationCompleted);
            }
            // InvokeAsync returns at once and the HTTP exchange runs in the background. The
            // callback is later posted to the synchronization context that was current at this
            // call, so in a UI application the handler runs on the UI thread.
            this.InvokeAsync("CustomerDeliveryStatusUpdate", new object[] {
                        dsChanges,
                        strDealerCode}, this.CustomerDeliveryStatusUpdateOperationCompleted, userState);
        }
        
        /// <summary>
        /// Receives the outcome of CustomerDeliveryStatusUpdateAsync. On failure, Error in the
        /// state object is set and the boolean reply is absent, yet the event is still raised.
        /// </summary>
        private void OnCustomerDeliveryStatusUpdateOperationCompleted(object arg) {
            // A call started with no handler attached still goes over the wire. Only the
            // notification is skipped, so any change the service makes happens whether or not
            // anyone listens.
            if ((this.CustomerDeliveryStatusUpdateCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // This method does not read the boolean inside Results. It only carries it into
                // CustomerDeliveryStatusUpdateCompletedEventArgs for the subscriber.
                this.CustomerDeliveryStatusUpdateCompleted(this, new CustomerDeliveryStatusUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/TrackItemsList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute(DataType="base64Binary")]
        public byte[] TrackItemsList(string[] TrackableNumbers, string strDealerCode) {
            // TrackableNumbers goes out as a repeated string array inside the request. The return
            // attribute marks the reply as base64Binary, so the bytes travel as base64 text and
            // are decoded before Invoke returns.
            object[] results = this.Invoke("TrackItemsList", new object[] {
                        TrackableNumbers,
                        strDealerCode});
            // This is a reference cast, so a null element gives a null array here rather than an
            // exception. A caller that reads Length must allow for that.
            return ((byte[])(results[0]));
        }
        
        /// <remarks/>
        public void TrackItemsListAsync(string[] TrackableNumbers, string strDealerCode) {
            // Passes null as userState, so every call made this way shows UserState as null in
            // TrackItemsListCompleted.
            this.TrackItemsListAsync(TrackableNumbers, strDealerCode, null);
        }
        
        /// <remarks/>
        public void TrackItemsListAsync(string[] TrackableNumbers, string strDealerCode, object userState) {
            // The field is set once and then reused. Every TrackItemsList asynchronous call
            // funnels into the same OnTrackItemsListOperationCompleted.
            if ((this.TrackItemsListOperationCompleted == null)) {
                // Binds the private handler below. That handler is what turns the raw completion
                // into the TrackItemsListCompleted event.
                this.TrackItemsListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnTrackItemsListOperationCompleted);
            }
            // The argument order here must match the synchronous TrackItemsList signature. The
            // serializer maps array positions to parameters by index, not by name.
            this.InvokeAsync("TrackItemsList", new object[] {
                        TrackableNumbers,
                        strDealerCode}, this.TrackItemsListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Runs on the context captured when TrackItemsListAsync was called. It carries the decoded
        /// byte array, or the error, onward.
        /// </summary>
        private void OnTrackItemsListOperationCompleted(object arg) {
            // If nothing subscribes to TrackItemsListCompleted, the downloaded bytes are
            // discarded.
            if ((this.TrackItemsListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Wraps the base object array, whose first element is the byte array. The typed
                // args object is what exposes it to the subscriber.
                this.TrackItemsListCompleted(this, new TrackItemsListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/TrackableNumberRows", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet TrackableNumberRows(int TrackableItemID, string strDealerCode) {
            // The int TrackableItemID is written as an xsd int element, followed by strDealerCode,
            // in that order.
            object[] results = this.Invoke("TrackableNumberRows", new object[] {
                        TrackableItemID,
                        strDealerCode});
            // The reply is rebuilt into a new local DataSet from the schema and data the service
            // returned. It is not linked to any database. A null element passes through as null.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void TrackableNumberRowsAsync(int TrackableItemID, string strDealerCode) {
            // Convenience overload that forwards null as userState, so overlapping calls are
            // indistinguishable in the completed handler.
            this.TrackableNumberRowsAsync(TrackableItemID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void TrackableNumberRowsAsync(int TrackableItemID, string strDealerCode, object userState) {
            // Created only when the field is still null, on the first TrackableNumberRowsAsync
            // call.
            if ((this.TrackableNumberRowsOperationCompleted == null)) {
                this.TrackableNumberRowsOperationCompleted = new System.Threading.SendOrPostCallback(this.OnTrackableNumberRowsOperationCompleted);
            }
            // Same two arguments as the blocking TrackableNumberRows, in the same positions. The
            // reply arrives later through the callback rather than as a return value.
            this.InvokeAsync("TrackableNumberRows", new object[] {
                        TrackableItemID,
                        strDealerCode}, this.TrackableNumberRowsOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises TrackableNumberRowsCompleted with the DataSet or the error, after checking for a
        /// subscriber.
        /// </summary>
        private void OnTrackableNumberRowsOperationCompleted(object arg) {
            if ((this.TrackableNumberRowsCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Error, Cancelled and UserState pass through unchanged. The DataSet stays inside
                // the results array until the subscriber reads it from the typed args.
                this.TrackableNumberRowsCompleted(this, new TrackableNumberRowsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/TrackableNumberListForTrackableItemID" +
            "", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet TrackableNumberListForTrackableItemID(int TrackableItemID, string strDealerCode) {
            // Two operations on this proxy take the same arguments as this one:
            // TrackableNumberRows and TrackableItemListForID. Only the operation name picks which
            // service operation runs, so a wrong name compiles and silently calls another
            // operation.
            object[] results = this.Invoke("TrackableNumberListForTrackableItemID", new object[] {
                        TrackableItemID,
                        strDealerCode});
            // Returns whatever DataSet the service produced for this item. A null reply element
            // gives null.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void TrackableNumberListForTrackableItemIDAsync(int TrackableItemID, string strDealerCode) {
            // Null userState overload. It delegates so that both forms share one callback path.
            this.TrackableNumberListForTrackableItemIDAsync(TrackableItemID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void TrackableNumberListForTrackableItemIDAsync(int TrackableItemID, string strDealerCode, object userState) {
            // The callback field for this operation is separate from the one for
            // TrackableNumberRows. Each operation has its own completion route even when
            // signatures match.
            if ((this.TrackableNumberListForTrackableItemIDOperationCompleted == null)) {
                this.TrackableNumberListForTrackableItemIDOperationCompleted = new System.Threading.SendOrPostCallback(this.OnTrackableNumberListForTrackableItemIDOperationCompleted);
            }
            // Starts the call without blocking. The outcome reaches
            // OnTrackableNumberListForTrackableItemIDOperationCompleted on the captured context.
            this.InvokeAsync("TrackableNumberListForTrackableItemID", new object[] {
                        TrackableItemID,
                        strDealerCode}, this.TrackableNumberListForTrackableItemIDOperationCompleted, userState);
        }
        
        /// <summary>
        /// Converts the raw completion into TrackableNumberListForTrackableItemIDCompletedEventArgs
        /// and raises the event when a handler exists.
        /// </summary>
        private void OnTrackableNumberListForTrackableItemIDOperationCompleted(object arg) {
            if ((this.TrackableNumberListForTrackableItemIDCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The sender is this proxy. UserState is the object passed to the three-argument
                // async overload, or null from the shorter one.
                this.TrackableNumberListForTrackableItemIDCompleted(this, new TrackableNumberListForTrackableItemIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/TrackableItemListForID", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet TrackableItemListForID(int TrackableItemID, string strDealerCode) {
            // Sends the item id and dealer code to the TrackableItemListForID operation and blocks
            // until its DataSet reply is deserialized.
            object[] results = this.Invoke("TrackableItemListForID", new object[] {
                        TrackableItemID,
                        strDealerCode});
            // A null element yields a null DataSet rather than an exception, because this is a
            // reference cast.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void TrackableItemListForIDAsync(int TrackableItemID, string strDealerCode) {
            // Delegates with null state, so handlers cannot tell which TrackableItemListForID call
            // finished when several run at once.
            this.TrackableItemListForIDAsync(TrackableItemID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void TrackableItemListForIDAsync(int TrackableItemID, string strDealerCode, object userState) {
            // Lazily binds OnTrackableItemListForIDOperationCompleted the first time an
            // asynchronous call is made.
            if ((this.TrackableItemListForIDOperationCompleted == null)) {
                this.TrackableItemListForIDOperationCompleted = new System.Threading.SendOrPostCallback(this.OnTrackableItemListForIDOperationCompleted);
            }
            // The two argument values are captured in this array at call time. Changing the
            // caller's variables afterwards does not affect the request.
            this.InvokeAsync("TrackableItemListForID", new object[] {
                        TrackableItemID,
                        strDealerCode}, this.TrackableItemListForIDOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler for TrackableItemListForIDAsync. A request that failed arrives here
        /// with Error set, not as a thrown exception.
        /// </summary>
        private void OnTrackableItemListForIDOperationCompleted(object arg) {
            if ((this.TrackableItemListForIDCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Builds the typed args from the four fields of the base completion args, in the
                // order their constructor takes them.
                this.TrackableItemListForIDCompleted(this, new TrackableItemListForIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/TrackableItemWIthoutTrackableItemID", RequestElementName="TrackableItemWIthoutTrackableItemID", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseElementName="TrackableItemWIthoutTrackableItemIDResponse", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute("TrackableItemWIthoutTrackableItemIDResult")]
        public bool IsTrackableItemExist(string sTrackableNumber, int iTrackableFormatTypeID, string strDealerCode) {
            // The name IsTrackableItemExist selects this three-argument overload. On the wire it
            // becomes the request element TrackableItemWIthoutTrackableItemID under that SOAP
            // action, so the service operation name differs from the C# name.
            object[] results = this.Invoke("IsTrackableItemExist", new object[] {
                        sTrackableNumber,
                        iTrackableFormatTypeID,
                        strDealerCode});
            // The reply element is TrackableItemWIthoutTrackableItemIDResult, per the return
            // attribute. Its value is unboxed to bool, and a null element throws here.
            return ((bool)(results[0]));
        }
        
        /// <remarks/>
        public void IsTrackableItemExistAsync(string sTrackableNumber, int iTrackableFormatTypeID, string strDealerCode) {
            // Forwards to the four-argument async overload with null state. Despite sharing the C#
            // name with three sync overloads, this async pair serves only the three-argument form.
            this.IsTrackableItemExistAsync(sTrackableNumber, iTrackableFormatTypeID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void IsTrackableItemExistAsync(string sTrackableNumber, int iTrackableFormatTypeID, string strDealerCode, object userState) {
            // Field for the three-argument overload only. The other two IsTrackableItemExist
            // overloads keep their own callback fields.
            if ((this.IsTrackableItemExistOperationCompleted == null)) {
                this.IsTrackableItemExistOperationCompleted = new System.Threading.SendOrPostCallback(this.OnIsTrackableItemExistOperationCompleted);
            }
            // Uses the plain message name, so the completion for this call is raised through
            // IsTrackableItemExistCompleted, not the 1 or 2 variants.
            this.InvokeAsync("IsTrackableItemExist", new object[] {
                        sTrackableNumber,
                        iTrackableFormatTypeID,
                        strDealerCode}, this.IsTrackableItemExistOperationCompleted, userState);
        }
        
        /// <summary>
        /// Delivers the outcome of the three-argument existence check to
        /// IsTrackableItemExistCompleted subscribers.
        /// </summary>
        private void OnIsTrackableItemExistOperationCompleted(object arg) {
            if ((this.IsTrackableItemExistCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The boolean answer is left inside Results. Only the typed args expose it to the
                // handler.
                this.IsTrackableItemExistCompleted(this, new IsTrackableItemExistCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/TrackableItemListWIthTrackableItemID", RequestElementName="TrackableItemListWIthTrackableItemID", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseElementName="TrackableItemListWIthTrackableItemIDResponse", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [System.Web.Services.WebMethodAttribute(MessageName="IsTrackableItemExist1")]
        [return: System.Xml.Serialization.XmlElementAttribute("TrackableItemListWIthTrackableItemIDResult")]
        public bool IsTrackableItemExist(string sTrackableNumber, int iTrackableFormatTypeID, int iTrackableItemID, string strDealerCode) {
            // The message name IsTrackableItemExist1 must equal MessageName on this overload's
            // WebMethod attribute. C# overloads share one name, so Invoke tells them apart by this
            // string. The request goes out as TrackableItemListWIthTrackableItemID.
            object[] results = this.Invoke("IsTrackableItemExist1", new object[] {
                        sTrackableNumber,
                        iTrackableFormatTypeID,
                        iTrackableItemID,
                        strDealerCode});
            // Unboxes the TrackableItemListWIthTrackableItemIDResult value. Passing
            // iTrackableFormatTypeID and iTrackableItemID in swapped order would compile, since
            // both are int, but send wrong values.
            return ((bool)(results[0]));
        }
        
        /// <remarks/>
        public void IsTrackableItemExist1Async(string sTrackableNumber, int iTrackableFormatTypeID, int iTrackableItemID, string strDealerCode) {
            // The async members carry the 1 suffix, so this overload has its own event. A handler
            // on IsTrackableItemExistCompleted will not see calls made here.
            this.IsTrackableItemExist1Async(sTrackableNumber, iTrackableFormatTypeID, iTrackableItemID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void IsTrackableItemExist1Async(string sTrackableNumber, int iTrackableFormatTypeID, int iTrackableItemID, string strDealerCode, object userState) {
            // Created once for the four-argument overload and reused by every
            // IsTrackableItemExist1Async call.
            if ((this.IsTrackableItemExist1OperationCompleted == null)) {
                this.IsTrackableItemExist1OperationCompleted = new System.Threading.SendOrPostCallback(this.OnIsTrackableItemExist1OperationCompleted);
            }
            // Four values in the same order as the blocking overload. The name must stay
            // IsTrackableItemExist1 so the request metadata matches.
            this.InvokeAsync("IsTrackableItemExist1", new object[] {
                        sTrackableNumber,
                        iTrackableFormatTypeID,
                        iTrackableItemID,
                        strDealerCode}, this.IsTrackableItemExist1OperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises IsTrackableItemExist1Completed for the four-argument form only.
        /// </summary>
        private void OnIsTrackableItemExist1OperationCompleted(object arg) {
            if ((this.IsTrackableItemExist1Completed != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Copies the base completion fields into IsTrackableItemExist1CompletedEventArgs.
                // The sender is this proxy instance.
                this.IsTrackableItemExist1Completed(this, new IsTrackableItemExist1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/IsTrackableItemExist", RequestElementName="IsTrackableItemExist", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseElementName="IsTrackableItemExistResponse", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [System.Web.Services.WebMethodAttribute(MessageName="IsTrackableItemExist2")]
        [return: System.Xml.Serialization.XmlElementAttribute("IsTrackableItemExistResult")]
        public bool IsTrackableItemExist(string sTrackableNumber, int iTrackableFormatTypeID, int iTrackableItemID, int iItemStatusID, string strDealerCode) {
            // The message name IsTrackableItemExist2 maps to this five-argument overload, yet it
            // sends the request element IsTrackableItemExist. The service operation that shares
            // the C# name is therefore reached through this overload, not the three-argument one.
            object[] results = this.Invoke("IsTrackableItemExist2", new object[] {
                        sTrackableNumber,
                        iTrackableFormatTypeID,
                        iTrackableItemID,
                        iItemStatusID,
                        strDealerCode});
            // Reads the IsTrackableItemExistResult element as bool. A null element causes
            // NullReferenceException on unboxing.
            return ((bool)(results[0]));
        }
        
        /// <remarks/>
        public void IsTrackableItemExist2Async(string sTrackableNumber, int iTrackableFormatTypeID, int iTrackableItemID, int iItemStatusID, string strDealerCode) {
            // Supplies null state and forwards all five values to the six-argument form.
            this.IsTrackableItemExist2Async(sTrackableNumber, iTrackableFormatTypeID, iTrackableItemID, iItemStatusID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void IsTrackableItemExist2Async(string sTrackableNumber, int iTrackableFormatTypeID, int iTrackableItemID, int iItemStatusID, string strDealerCode, object userState) {
            // Callback field for the five-argument overload, kept apart from those of the other
            // two overloads.
            if ((this.IsTrackableItemExist2OperationCompleted == null)) {
                this.IsTrackableItemExist2OperationCompleted = new System.Threading.SendOrPostCallback(this.OnIsTrackableItemExist2OperationCompleted);
            }
            // Positions matter here: three adjacent int arguments could be swapped without any
            // compile error.
            this.InvokeAsync("IsTrackableItemExist2", new object[] {
                        sTrackableNumber,
                        iTrackableFormatTypeID,
                        iTrackableItemID,
                        iItemStatusID,
                        strDealerCode}, this.IsTrackableItemExist2OperationCompleted, userState);
        }
        
        /// <summary>
        /// Delivers the five-argument check's outcome to IsTrackableItemExist2Completed.
        /// </summary>
        private void OnIsTrackableItemExist2OperationCompleted(object arg) {
            if ((this.IsTrackableItemExist2Completed != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Any error raised while talking to the service is carried in Error here rather
                // than thrown on this thread.
                this.IsTrackableItemExist2Completed(this, new IsTrackableItemExist2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/TrackableItemListWithTrackables", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet TrackableItemListWithTrackables(int SiteID, int LocationID, int ProductID, int ItemStatusID, bool bWithTrackableDetails, string strDealerCode) {
            // Six positional values. bWithTrackableDetails is passed through as is and interpreted
            // only by the service.
            object[] results = this.Invoke("TrackableItemListWithTrackables", new object[] {
                        SiteID,
                        LocationID,
                        ProductID,
                        ItemStatusID,
                        bWithTrackableDetails,
                        strDealerCode});
            // Returns the deserialized DataSet, or null if the reply element is null.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void TrackableItemListWithTrackablesAsync(int SiteID, int LocationID, int ProductID, int ItemStatusID, bool bWithTrackableDetails, string strDealerCode) {
            // Null-state overload. It shares the callback and event with the seven-argument form.
            this.TrackableItemListWithTrackablesAsync(SiteID, LocationID, ProductID, ItemStatusID, bWithTrackableDetails, strDealerCode, null);
        }
        
        /// <remarks/>
        public void TrackableItemListWithTrackablesAsync(int SiteID, int LocationID, int ProductID, int ItemStatusID, bool bWithTrackableDetails, string strDealerCode, object userState) {
            // The callback for TrackableItemListWithTrackables is bound once on first use.
            if ((this.TrackableItemListWithTrackablesOperationCompleted == null)) {
                this.TrackableItemListWithTrackablesOperationCompleted = new System.Threading.SendOrPostCallback(this.OnTrackableItemListWithTrackablesOperationCompleted);
            }
            // The bool flag and the four int ids are captured now. The callback delivers the
            // DataSet later.
            this.InvokeAsync("TrackableItemListWithTrackables", new object[] {
                        SiteID,
                        LocationID,
                        ProductID,
                        ItemStatusID,
                        bWithTrackableDetails,
                        strDealerCode}, this.TrackableItemListWithTrackablesOperationCompleted, userState);
        }
        
        /// <summary>
        /// Passes the outcome to TrackableItemListWithTrackablesCompleted if a handler is attached.
        /// </summary>
        private void OnTrackableItemListWithTrackablesOperationCompleted(object arg) {
            if ((this.TrackableItemListWithTrackablesCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The typed args wrap the base results array, whose first element is the DataSet.
                this.TrackableItemListWithTrackablesCompleted(this, new TrackableItemListWithTrackablesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/TrackableItemListWithTrackable", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet TrackableItemListWithTrackable(int SiteID, int LocationID, int ProductID, int ItemStatusID, int TrackableItemID, bool bWithTrackableDetails, string strDealerCode) {
            // Seven values with TrackableItemID fifth, between ItemStatusID and
            // bWithTrackableDetails. The order therefore differs from
            // TrackableItemListWithTrackables, whose name differs by one letter, and calling the
            // wrong one compiles only if the argument counts happen to fit.
            object[] results = this.Invoke("TrackableItemListWithTrackable", new object[] {
                        SiteID,
                        LocationID,
                        ProductID,
                        ItemStatusID,
                        TrackableItemID,
                        bWithTrackableDetails,
                        strDealerCode});
            // A null reply element gives a null DataSet. Other values are cast directly.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void TrackableItemListWithTrackableAsync(int SiteID, int LocationID, int ProductID, int ItemStatusID, int TrackableItemID, bool bWithTrackableDetails, string strDealerCode) {
            // Forwards the seven values with null state. Its completion is indistinguishable from
            // other null-state calls of this operation.
            this.TrackableItemListWithTrackableAsync(SiteID, LocationID, ProductID, ItemStatusID, TrackableItemID, bWithTrackableDetails, strDealerCode, null);
        }
        
        /// <remarks/>
        public void TrackableItemListWithTrackableAsync(int SiteID, int LocationID, int ProductID, int ItemStatusID, int TrackableItemID, bool bWithTrackableDetails, string strDealerCode, object userState) {
            // Bound on the first asynchronous call of TrackableItemListWithTrackable and reused
            // afterwards.
            if ((this.TrackableItemListWithTrackableOperationCompleted == null)) {
                this.TrackableItemListWithTrackableOperationCompleted = new System.Threading.SendOrPostCallback(this.OnTrackableItemListWithTrackableOperationCompleted);
            }
            // Array order must follow the synchronous signature exactly, with TrackableItemID in
            // fifth place.
            this.InvokeAsync("TrackableItemListWithTrackable", new object[] {
                        SiteID,
                        LocationID,
                        ProductID,
                        ItemStatusID,
                        TrackableItemID,
                        bWithTrackableDetails,
                        strDealerCode}, this.TrackableItemListWithTrackableOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises TrackableItemListWithTrackableCompleted when the asynchronous call has finished,
        /// whether it failed or succeeded.
        /// </summary>
        private void OnTrackableItemListWithTrackableOperationCompleted(object arg) {
            if ((this.TrackableItemListWithTrackableCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Sender is this proxy. The remaining constructor arguments come straight from the
                // base completion args.
                this.TrackableItemListWithTrackableCompleted(this, new TrackableItemListWithTrackableCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/TrackableItemListForInternalTransfer", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet TrackableItemListForInternalTransfer(int SiteID, int LocationID, int ProductID, int ItemStatusID, int ContainerID, string BatchNumber, int GRNID, string TrackableNo, string strDealerCode) {
            // Nine values mixing ints and strings. BatchNumber and TrackableNo sit in the sixth
            // and eighth positions, so any insertion in the signature must be mirrored here in the
            // same place.
            object[] results = this.Invoke("TrackableItemListForInternalTransfer", new object[] {
                        SiteID,
                        LocationID,
                        ProductID,
                        ItemStatusID,
                        ContainerID,
                        BatchNumber,
                        GRNID,
                        TrackableNo,
                        strDealerCode});
            // Returns the DataSet the service built for the given filters. A null element gives
            // null.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void TrackableItemListForInternalTransferAsync(int SiteID, int LocationID, int ProductID, int ItemStatusID, int ContainerID, string BatchNumber, int GRNID, string TrackableNo, string strDealerCode) {
            // Null-state overload that forwards all nine filter values.
            this.TrackableItemListForInternalTransferAsync(SiteID, LocationID, ProductID, ItemStatusID, ContainerID, BatchNumber, GRNID, TrackableNo, strDealerCode, null);
        }
        
        /// <remarks/>
        public void TrackableItemListForInternalTransferAsync(int SiteID, int LocationID, int ProductID, int ItemStatusID, int ContainerID, string BatchNumber, int GRNID, string TrackableNo, string strDealerCode, object userState) {
            // Created on the first TrackableItemListForInternalTransferAsync call only.
            if ((this.TrackableItemListForInternalTransferOperationCompleted == null)) {
                this.TrackableItemListForInternalTransferOperationCompleted = new System.Threading.SendOrPostCallback(this.OnTrackableItemListForInternalTransferOperationCompleted);
            }
            // The same nine values in the same order as the blocking method, plus the callback and
            // caller state.
            this.InvokeAsync("TrackableItemListForInternalTransfer", new object[] {
                        SiteID,
                        LocationID,
                        ProductID,
                        ItemStatusID,
                        ContainerID,
                        BatchNumber,
                        GRNID,
                        TrackableNo,
                        strDealerCode}, this.TrackableItemListForInternalTransferOperationCompleted, userState);
        }
        
        /// <summary>
        /// Delivers the internal-transfer list, or the error, to
        /// TrackableItemListForInternalTransferCompleted.
        /// </summary>
        private void OnTrackableItemListForInternalTransferOperationCompleted(object arg) {
            if ((this.TrackableItemListForInternalTransferCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The DataSet remains inside Results. The typed args object is the only way a
                // subscriber reaches it.
                this.TrackableItemListForInternalTransferCompleted(this, new TrackableItemListForInternalTransferCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/TrackableItemList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet TrackableItemList(int SiteID, int LocationID, int ProductID, int ItemStatusID, string strDealerCode) {
            // Five values: four int filters, then the dealer code. ProductID is third here.
            object[] results = this.Invoke("TrackableItemList", new object[] {
                        SiteID,
                        LocationID,
                        ProductID,
                        ItemStatusID,
                        strDealerCode});
            // A null element gives a null DataSet rather than an exception.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void TrackableItemListAsync(int SiteID, int LocationID, int ProductID, int ItemStatusID, string strDealerCode) {
            // Forwards with null userState.
            this.TrackableItemListAsync(SiteID, LocationID, ProductID, ItemStatusID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void TrackableItemListAsync(int SiteID, int LocationID, int ProductID, int ItemStatusID, string strDealerCode, object userState) {
            // Lazy creation of the TrackableItemList callback delegate.
            if ((this.TrackableItemListOperationCompleted == null)) {
                this.TrackableItemListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnTrackableItemListOperationCompleted);
            }
            // Argument order matches the blocking TrackableItemList method exactly.
            this.InvokeAsync("TrackableItemList", new object[] {
                        SiteID,
                        LocationID,
                        ProductID,
                        ItemStatusID,
                        strDealerCode}, this.TrackableItemListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises TrackableItemListCompleted for calls started by TrackableItemListAsync.
        /// </summary>
        private void OnTrackableItemListOperationCompleted(object arg) {
            if ((this.TrackableItemListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Error, Cancelled and UserState are passed through unchanged.
                this.TrackableItemListCompleted(this, new TrackableItemListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SimCardTrackableItemListForProduct", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SimCardTrackableItemListForProduct(int SiteID, int LocationID, int ConnectionDefinitionID, int ProductID, string strDealerCode) {
            // ConnectionDefinitionID is third and ProductID fourth, unlike TrackableItemList where
            // ProductID is third. All are int, so a swap would compile silently.
            object[] results = this.Invoke("SimCardTrackableItemListForProduct", new object[] {
                        SiteID,
                        LocationID,
                        ConnectionDefinitionID,
                        ProductID,
                        strDealerCode});
            // Cast of the reply element to DataSet. Null passes through as null.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void SimCardTrackableItemListForProductAsync(int SiteID, int LocationID, int ConnectionDefinitionID, int ProductID, string strDealerCode) {
            // Null-state overload for the per-product SIM card list.
            this.SimCardTrackableItemListForProductAsync(SiteID, LocationID, ConnectionDefinitionID, ProductID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void SimCardTrackableItemListForProductAsync(int SiteID, int LocationID, int ConnectionDefinitionID, int ProductID, string strDealerCode, object userState) {
            // Callback field bound once for SimCardTrackableItemListForProduct.
            if ((this.SimCardTrackableItemListForProductOperationCompleted == null)) {
                this.SimCardTrackableItemListForProductOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSimCardTrackableItemListForProductOperationCompleted);
            }
            // Five values in signature order. The completion is routed to
            // OnSimCardTrackableItemListForProductOperationCompleted.
            this.InvokeAsync("SimCardTrackableItemListForProduct", new object[] {
                        SiteID,
                        LocationID,
                        ConnectionDefinitionID,
                        ProductID,
                        strDealerCode}, this.SimCardTrackableItemListForProductOperationCompleted, userState);
        }
        
        /// <summary>
        /// Hands the result of the per-product list to its Completed event if someone subscribed.
        /// </summary>
        private void OnSimCardTrackableItemListForProductOperationCompleted(object arg) {
            if ((this.SimCardTrackableItemListForProductCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Builds SimCardTrackableItemListForProductCompletedEventArgs from the base
                // completion fields.
                this.SimCardTrackableItemListForProductCompleted(this, new SimCardTrackableItemListForProductCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SimCardTrackableItemList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SimCardTrackableItemList(int SiteID, int LocationID, int ConnectionDefinitionID, string strDealerCode) {
            // Same parameter list as PINTrackableItemList. Only this operation name decides which
            // list the service returns.
            object[] results = this.Invoke("SimCardTrackableItemList", new object[] {
                        SiteID,
                        LocationID,
                        ConnectionDefinitionID,
                        strDealerCode});
            // Returns the deserialized DataSet, or null.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void SimCardTrackableItemListAsync(int SiteID, int LocationID, int ConnectionDefinitionID, string strDealerCode) {
            // Forwards with null userState.
            this.SimCardTrackableItemListAsync(SiteID, LocationID, ConnectionDefinitionID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void SimCardTrackableItemListAsync(int SiteID, int LocationID, int ConnectionDefinitionID, string strDealerCode, object userState) {
            // Callback delegate for SimCardTrackableItemList, created on first use.
            if ((this.SimCardTrackableItemListOperationCompleted == null)) {
                this.SimCardTrackableItemListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSimCardTrackableItemListOperationCompleted);
            }
            // Four values in signature order, sent without blocking the caller.
            this.InvokeAsync("SimCardTrackableItemList", new object[] {
                        SiteID,
                        LocationID,
                        ConnectionDefinitionID,
                        strDealerCode}, this.SimCardTrackableItemListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises SimCardTrackableItemListCompleted once the call finishes.
        /// </summary>
        private void OnSimCardTrackableItemListOperationCompleted(object arg) {
            if ((this.SimCardTrackableItemListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Passes the base completion data on in typed form. The proxy is the sender.
                this.SimCardTrackableItemListCompleted(this, new SimCardTrackableItemListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/PINTrackableItemList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet PINTrackableItemList(int SiteID, int LocationID, int ConnectionDefinitionID, string strDealerCode) {
            // Sends SiteID, LocationID, ConnectionDefinitionID and strDealerCode to
            // PINTrackableItemList. Swapping in the SimCardTrackableItemList name would compile
            // and call that operation with the same values.
            object[] results = this.Invoke("PINTrackableItemList", new object[] {
                        SiteID,
                        LocationID,
                        ConnectionDefinitionID,
                        strDealerCode});
            // A null reply element gives a null DataSet here.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void PINTrackableItemListAsync(int SiteID, int LocationID, int ConnectionDefinitionID, string strDealerCode) {
            // Null-state overload that forwards the four values.
            this.PINTrackableItemListAsync(SiteID, LocationID, ConnectionDefinitionID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void PINTrackableItemListAsync(int SiteID, int LocationID, int ConnectionDefinitionID, string strDealerCode, object userState) {
            // The PIN list callback field is filled on the first asynchronous call and then
            // reused.
            if ((this.PINTrackableItemListOperationCompleted == null)) {
                this.PINTrackableItemListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnPINTrackableItemListOperationCompleted);
            }
            // Starts the PIN list request. When it completes, the outcome is posted to
            // OnPINTrackableItemListOperationCompleted on the captured context.
            this.InvokeAsync("PINTrackableItemList", new object[] {
                        SiteID,
                        LocationID,
                        ConnectionDefinitionID,
                        strDealerCode}, this.PINTrackableItemListOperationCompleted, userState);
        }
    }
}
