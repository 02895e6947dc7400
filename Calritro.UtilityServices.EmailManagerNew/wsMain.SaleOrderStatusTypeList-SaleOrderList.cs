/*
 * Exposes remote SOAP operations on sale orders, order statuses, identity-check results and
 * imported web sales as methods of the wsMain client. Each operation has a blocking form and two
 * event-based asynchronous overloads. The blocking form packs its arguments into an object array
 * in declared order, sends it through SoapHttpClientProtocol.Invoke and casts element 0 of the
 * reply to the declared result type. The asynchronous form creates one SendOrPostCallback per
 * operation on first use, keeps it in a field shared by later calls, and passes it to InvokeAsync.
 * When the reply arrives, that callback wraps the outcome in an operation-specific event-args
 * object and raises the matching completed event, if it has a subscriber. Every operation takes a
 * dealer code string as its last argument.
 */
namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    using System.Data;
    
    
    /// <remarks/>
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        
        /// <summary>
        /// The action URI identifies the operation to the server. With the Wrapped and Literal
        /// settings, the arguments become child elements of one element named after the operation,
        /// and each child is named after its C# parameter. Renaming a parameter here therefore
        /// changes the XML the server receives.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderStatusTypeList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public DataSet SaleOrderStatusTypeList(string strDealerCode) {
            // Invoke finds this method's SOAP metadata by the name string, so the string must stay
            // equal to the C# method name. Values are matched to parameters by position in the
            // array. A SOAP fault or a transport failure arrives here as an exception rather than
            // as a return value.
            object[] results = this.Invoke("SaleOrderStatusTypeList", new object[] {
                        strDealerCode});
            // The reply carries its single return value in element 0. The reference cast lets a
            // null through unchanged, so a caller can receive a null DataSet instead of an
            // exception.
            return ((DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void SaleOrderStatusTypeListAsync(string strDealerCode) {
            // Passing null as userState gives the completion no state to tell it apart from other
            // calls. Use the longer overload when several calls of this operation can be
            // outstanding at once.
            this.SaleOrderStatusTypeListAsync(strDealerCode, null);
        }
        
        /// <remarks/>
        public void SaleOrderStatusTypeListAsync(string strDealerCode, object userState) {
            // The callback is created on the first asynchronous call and kept in a field, so every
            // later call of this operation reuses the same delegate. InvokeAsync posts this
            // delegate back when the reply arrives.
            if ((this.SaleOrderStatusTypeListOperationCompleted == null)) {
                this.SaleOrderStatusTypeListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaleOrderStatusTypeListOperationCompleted);
            }
            // InvokeAsync returns at once and the request runs in the background. The completion
            // is posted through the synchronization context that was current at this call, so a
            // call made on a UI thread gets its event on that thread. userState comes back
            // unchanged in the event args, so a caller can match a completion to its request.
            this.InvokeAsync("SaleOrderStatusTypeList", new object[] {
                        strDealerCode}, this.SaleOrderStatusTypeListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Runs when the asynchronous call ends. arg is the InvokeCompletedEventArgs built by the
        /// base class: Results holds the decoded return values, and Error or Cancelled is set when
        /// the call failed or was cancelled.
        /// </summary>
        private void OnSaleOrderStatusTypeListOperationCompleted(object arg) {
            // When nothing is subscribed, the outcome is dropped here, including any Error, and no
            // other code sees it.
            if ((this.SaleOrderStatusTypeListCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The event field is read again at raise time, and the handler runs only if one is
                // still attached.
                this.SaleOrderStatusTypeListCompletedEvent?.Invoke(this, new SaleOrderStatusTypeListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Four values travel in the order CountryID, SalesChannelID, OrderStatusTypeID,
        /// strDealerCode. Because the Wrapped style names each element after its parameter, the
        /// exact spelling and casing of these names is what the server matches.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderStatusList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public DataSet SaleOrderStatusList(int CountryID, int SalesChannelID, int OrderStatusTypeID, string strDealerCode) {
            // The three IDs share the type int, so swapping two of them in this array would still
            // compile but send each value under the wrong element.
            object[] results = this.Invoke("SaleOrderStatusList", new object[] {
                        CountryID,
                        SalesChannelID,
                        OrderStatusTypeID,
                        strDealerCode});
            // Element 0 holds the only result. Any further entries in the reply array are not
            // read.
            return ((DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void SaleOrderStatusListAsync(int CountryID, int SalesChannelID, int OrderStatusTypeID, string strDealerCode) {
            // Forwards to the full overload with a null state, so completions of concurrent calls
            // cannot be told apart by state.
            this.SaleOrderStatusListAsync(CountryID, SalesChannelID, OrderStatusTypeID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void SaleOrderStatusListAsync(int CountryID, int SalesChannelID, int OrderStatusTypeID, string strDealerCode, object userState) {
            // The delegate is built only once per client instance and then reused by every later
            // SaleOrderStatusList call on it.
            if ((this.SaleOrderStatusListOperationCompleted == null)) {
                this.SaleOrderStatusListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaleOrderStatusListOperationCompleted);
            }
            // The value order repeats the blocking call above. When the parameter list changes,
            // both arrays must be updated together or the two forms will send different requests.
            this.InvokeAsync("SaleOrderStatusList", new object[] {
                        CountryID,
                        SalesChannelID,
                        OrderStatusTypeID,
                        strDealerCode}, this.SaleOrderStatusListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Packs the result array and the status fields into one
        /// SaleOrderStatusListCompletedEventArgs, so a subscriber reads the DataSet and any error
        /// from a single object.
        /// </summary>
        private void OnSaleOrderStatusListOperationCompleted(object arg) {
            // With no handler attached, the reply and any error from this call are discarded.
            if ((this.SaleOrderStatusListCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.SaleOrderStatusListCompletedEvent?.Invoke(this, new SaleOrderStatusListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Two values are sent, CountryID then strDealerCode, under the
        /// SaleOrderStatusByCountrySelect action URI.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderStatusByCountrySelect", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public DataSet SaleOrderStatusByCountrySelect(int CountryID, string strDealerCode) {
            // The method-name string ties this call to the attribute above. A typo would fail at
            // run time, not at compile time.
            object[] results = this.Invoke("SaleOrderStatusByCountrySelect", new object[] {
                        CountryID,
                        strDealerCode});
            // A null element 0 passes through the cast as null, so callers should check before
            // reading tables.
            return ((DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void SaleOrderStatusByCountrySelectAsync(int CountryID, string strDealerCode) {
            // Uses a null state. Only the completed event tells the caller that the call has
            // finished.
            this.SaleOrderStatusByCountrySelectAsync(CountryID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void SaleOrderStatusByCountrySelectAsync(int CountryID, string strDealerCode, object userState) {
            // The callback field is set on first use and kept for the life of this client.
            if ((this.SaleOrderStatusByCountrySelectOperationCompleted == null)) {
                this.SaleOrderStatusByCountrySelectOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaleOrderStatusByCountrySelectOperationCompleted);
            }
            // Arguments match the blocking overload position for position.
            this.InvokeAsync("SaleOrderStatusByCountrySelect", new object[] {
                        CountryID,
                        strDealerCode}, this.SaleOrderStatusByCountrySelectOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises SaleOrderStatusByCountrySelectCompletedEvent with the decoded results, the error
        /// and cancellation flags, and the caller's state.
        /// </summary>
        private void OnSaleOrderStatusByCountrySelectOperationCompleted(object arg) {
            if ((this.SaleOrderStatusByCountrySelectCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.SaleOrderStatusByCountrySelectCompletedEvent?.Invoke(this, new SaleOrderStatusByCountrySelectCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Sends a DataSet together with scalar keys and gets a DataSet back. The returned set is
        /// deserialized from the reply into a new object, so changes the server makes show up only
        /// in the return value, not in dsChanges itself.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderStatusByCountryUpdate", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public DataSet SaleOrderStatusByCountryUpdate(DataSet dsChanges, int CountryID, string strDealerCode) {
            // dsChanges goes first, then CountryID and strDealerCode. The DataSet is written into
            // the request body by XML serialization.
            object[] results = this.Invoke("SaleOrderStatusByCountryUpdate", new object[] {
                        dsChanges,
                        CountryID,
                        strDealerCode});
            // The caller must use the returned DataSet, not the one passed in, to see the server's
            // outcome.
            return ((DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void SaleOrderStatusByCountryUpdateAsync(DataSet dsChanges, int CountryID, string strDealerCode) {
            // Forwards with a null state to the overload that starts the request.
            this.SaleOrderStatusByCountryUpdateAsync(dsChanges, CountryID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void SaleOrderStatusByCountryUpdateAsync(DataSet dsChanges, int CountryID, string strDealerCode, object userState) {
            // One callback per operation is kept, so concurrent update calls share this delegate
            // and are told apart only by userState.
            if ((this.SaleOrderStatusByCountryUpdateOperationCompleted == null)) {
                this.SaleOrderStatusByCountryUpdateOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaleOrderStatusByCountryUpdateOperationCompleted);
            }
            // The same three values as the blocking call, followed by the callback and state.
            this.InvokeAsync("SaleOrderStatusByCountryUpdate", new object[] {
                        dsChanges,
                        CountryID,
                        strDealerCode}, this.SaleOrderStatusByCountryUpdateOperationCompleted, userState);
        }
        
        /// <summary>
        /// Called on the captured context once the update reply or its failure is known.
        /// </summary>
        private void OnSaleOrderStatusByCountryUpdateOperationCompleted(object arg) {
            if ((this.SaleOrderStatusByCountryUpdateCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The result array is handed to SaleOrderStatusByCountryUpdateCompletedEventArgs
                // as a whole, together with the error, cancellation flag and state.
                this.SaleOrderStatusByCountryUpdateCompletedEvent?.Invoke(this, new SaleOrderStatusByCountryUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// The second ID here is named ChannelID, while SaleOrderStatusList names it
        /// SalesChannelID. The two operations therefore send differently named XML elements for
        /// what is passed in the same position.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderStatusUpdate", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public DataSet SaleOrderStatusUpdate(DataSet dsChanges, int CountryID, int ChannelID, int OrderStatusTypeID, string strDealerCode) {
            // Five values are sent in the order dsChanges, CountryID, ChannelID,
            // OrderStatusTypeID, strDealerCode. The three int IDs are easy to swap without a
            // compile error.
            object[] results = this.Invoke("SaleOrderStatusUpdate", new object[] {
                        dsChanges,
                        CountryID,
                        ChannelID,
                        OrderStatusTypeID,
                        strDealerCode});
            // The server's reply DataSet is returned, not the dsChanges argument.
            return ((DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void SaleOrderStatusUpdateAsync(DataSet dsChanges, int CountryID, int ChannelID, int OrderStatusTypeID, string strDealerCode) {
            // Forwards with a null state.
            this.SaleOrderStatusUpdateAsync(dsChanges, CountryID, ChannelID, OrderStatusTypeID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void SaleOrderStatusUpdateAsync(DataSet dsChanges, int CountryID, int ChannelID, int OrderStatusTypeID, string strDealerCode, object userState) {
            // Creates the shared completion delegate once, on the first asynchronous update.
            if ((this.SaleOrderStatusUpdateOperationCompleted == null)) {
                this.SaleOrderStatusUpdateOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaleOrderStatusUpdateOperationCompleted);
            }
            // The argument order must stay equal to the blocking SaleOrderStatusUpdate above.
            this.InvokeAsync("SaleOrderStatusUpdate", new object[] {
                        dsChanges,
                        CountryID,
                        ChannelID,
                        OrderStatusTypeID,
                        strDealerCode}, this.SaleOrderStatusUpdateOperationCompleted, userState);
        }
        
        /// <summary>
        /// Turns the base-class completion into SaleOrderStatusUpdateCompletedEventArgs for
        /// subscribers.
        /// </summary>
        private void OnSaleOrderStatusUpdateOperationCompleted(object arg) {
            if ((this.SaleOrderStatusUpdateCompletedEvent != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.SaleOrderStatusUpdateCompletedEvent?.Invoke(this, new SaleOrderStatusUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Sends two strings, an employee ID and the dealer code, and returns a bool. InputXml and
        /// Response travel as XML-escaped text elements, not as nested XML.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/URUCheckLogInsert", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public bool URUCheckLogInsert(string InputXml, string Response, int EmployeeID, string strDealerCode) {
            // The order is InputXml, Response, EmployeeID, strDealerCode. The two leading strings
            // have the same type and could be swapped silently.
            object[] results = this.Invoke("URUCheckLogInsert", new object[] {
                        InputXml,
                        Response,
                        EmployeeID,
                        strDealerCode});
            // The unboxing cast needs element 0 to be a boxed bool. A null there would throw
            // NullReferenceException rather than yield false.
            return ((bool)(results[0]));
        }
        
        /// <remarks/>
        public void URUCheckLogInsertAsync(string InputXml, string Response, int EmployeeID, string strDealerCode) {
            // Forwards with a null state.
            this.URUCheckLogInsertAsync(InputXml, Response, EmployeeID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void URUCheckLogInsertAsync(string InputXml, string Response, int EmployeeID, string strDealerCode, object userState) {
            // The delegate is created on the first asynchronous log insert and reused afterwards.
            if ((this.URUCheckLogInsertOperationCompleted == null)) {
                this.URUCheckLogInsertOperationCompleted = new System.Threading.SendOrPostCallback(this.OnURUCheckLogInsertOperationCompleted);
            }
            // The same four values as the blocking form, followed by the callback and the caller's
            // state.
            this.InvokeAsync("URUCheckLogInsert", new object[] {
                        InputXml,
                        Response,
                        EmployeeID,
                        strDealerCode}, this.URUCheckLogInsertOperationCompleted, userState);
        }
        
        /// <summary>
        /// The event checked here is URUCheckLogInsertCompleted, without the Event suffix used by
        /// the status operations above.
        /// </summary>
        private void OnURUCheckLogInsertOperationCompleted(object arg) {
            if ((this.URUCheckLogInsertCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Calls the delegate directly. The null check above is the only guard against
                // having no subscriber.
                this.URUCheckLogInsertCompleted(this, new URUCheckLogInsertCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// The first parameter is spelled customerID in lower camel case. XML element names are
        /// case-sensitive, so this exact spelling is what the server must expect.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/IdentityCheckResultList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public DataSet IdentityCheckResultList(int customerID, int IdentityCheckResultID, int SaleOrderID, string strDealerCode) {
            // Values go in the order customerID, IdentityCheckResultID, SaleOrderID,
            // strDealerCode. All three IDs are int.
            object[] results = this.Invoke("IdentityCheckResultList", new object[] {
                        customerID,
                        IdentityCheckResultID,
                        SaleOrderID,
                        strDealerCode});
            // Returns the reply DataSet, or null if element 0 is null.
            return ((DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void IdentityCheckResultListAsync(int customerID, int IdentityCheckResultID, int SaleOrderID, string strDealerCode) {
            // Forwards with a null state.
            this.IdentityCheckResultListAsync(customerID, IdentityCheckResultID, SaleOrderID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void IdentityCheckResultListAsync(int customerID, int IdentityCheckResultID, int SaleOrderID, string strDealerCode, object userState) {
            // Creates the shared callback on the first asynchronous call.
            if ((this.IdentityCheckResultListOperationCompleted == null)) {
                this.IdentityCheckResultListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnIdentityCheckResultListOperationCompleted);
            }
            // The order matches the blocking overload.
            this.InvokeAsync("IdentityCheckResultList", new object[] {
                        customerID,
                        IdentityCheckResultID,
                        SaleOrderID,
                        strDealerCode}, this.IdentityCheckResultListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises IdentityCheckResultListCompleted with the decoded DataSet inside its event args.
        /// </summary>
        private void OnIdentityCheckResultListOperationCompleted(object arg) {
            if ((this.IdentityCheckResultListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.IdentityCheckResultListCompleted(this, new IdentityCheckResultListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Declared void: the operation returns nothing, so success is known only from the absence
        /// of an exception.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/IdentityCheckResultInsert", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public void IdentityCheckResultInsert(DataSet ds, string strDealerCode) {
            // The array Invoke returns is ignored because there is no result to read.
            this.Invoke("IdentityCheckResultInsert", new object[] {
                        ds,
                        strDealerCode});
        }
        
        /// <remarks/>
        public void IdentityCheckResultInsertAsync(DataSet ds, string strDealerCode) {
            // Forwards with a null state.
            this.IdentityCheckResultInsertAsync(ds, strDealerCode, null);
        }
        
        /// <remarks/>
        public void IdentityCheckResultInsertAsync(DataSet ds, string strDealerCode, object userState) {
            // The completion delegate is created once and shared by every asynchronous insert on
            // this client.
            if ((this.IdentityCheckResultInsertOperationCompleted == null)) {
                this.IdentityCheckResultInsertOperationCompleted = new System.Threading.SendOrPostCallback(this.OnIdentityCheckResultInsertOperationCompleted);
            }
            // Sends the DataSet and dealer code in the same order as the blocking call.
            this.InvokeAsync("IdentityCheckResultInsert", new object[] {
                        ds,
                        strDealerCode}, this.IdentityCheckResultInsertOperationCompleted, userState);
        }
        
        /// <summary>
        /// With no return value, the completion carries only error, cancellation and user state.
        /// </summary>
        private void OnIdentityCheckResultInsertOperationCompleted(object arg) {
            if ((this.IdentityCheckResultInsertCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The plain AsyncCompletedEventArgs is used because there are no Results to wrap.
                // A subscriber must inspect Error to learn whether the insert succeeded.
                this.IdentityCheckResultInsertCompleted(this, new System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Sends a DataSet together with SaleOrderID and customerID, and receives a DataSet reply
        /// that is a separate object from ds.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderValidateForDuplicateData", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public DataSet SaleOrderValidateForDuplicateData(DataSet ds, int SaleOrderID, int customerID, string strDealerCode) {
            // The order is ds, SaleOrderID, customerID, strDealerCode. Here SaleOrderID comes
            // before customerID, the reverse of IdentityCheckResultList, so take care when copying
            // calls between the two.
            object[] results = this.Invoke("SaleOrderValidateForDuplicateData", new object[] {
                        ds,
                        SaleOrderID,
                        customerID,
                        strDealerCode});
            // The reply DataSet is returned as it arrives. A null element 0 gives a null result.
            return ((DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void SaleOrderValidateForDuplicateDataAsync(DataSet ds, int SaleOrderID, int customerID, string strDealerCode) {
            // Forwards with a null state.
            this.SaleOrderValidateForDuplicateDataAsync(ds, SaleOrderID, customerID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void SaleOrderValidateForDuplicateDataAsync(DataSet ds, int SaleOrderID, int customerID, string strDealerCode, object userState) {
            // The delegate is built on first use and kept in its field.
            if ((this.SaleOrderValidateForDuplicateDataOperationCompleted == null)) {
                this.SaleOrderValidateForDuplicateDataOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaleOrderValidateForDuplicateDataOperationCompleted);
            }
            // Repeats the blocking argument order.
            this.InvokeAsync("SaleOrderValidateForDuplicateData", new object[] {
                        ds,
                        SaleOrderID,
                        customerID,
                        strDealerCode}, this.SaleOrderValidateForDuplicateDataOperationCompleted, userState);
        }
        
        /// <summary>
        /// Wraps the result array into SaleOrderValidateForDuplicateDataCompletedEventArgs and
        /// raises the event if a subscriber exists.
        /// </summary>
        private void OnSaleOrderValidateForDuplicateDataOperationCompleted(object arg) {
            if ((this.SaleOrderValidateForDuplicateDataCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.SaleOrderValidateForDuplicateDataCompleted(this, new SaleOrderValidateForDuplicateDataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// SaleValue is a decimal, so the amount is sent as an XML decimal without binary
        /// floating-point rounding on the client side.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderURUCheck", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public DataSet SaleOrderURUCheck(DataSet ds, int SaleOrderID, int ChannelID, decimal SaleValue, string strDealerCode) {
            // Five values: ds, SaleOrderID, ChannelID, SaleValue, strDealerCode.
            object[] results = this.Invoke("SaleOrderURUCheck", new object[] {
                        ds,
                        SaleOrderID,
                        ChannelID,
                        SaleValue,
                        strDealerCode});
            // Element 0 is cast to DataSet. Null passes through unchanged.
            return ((DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void SaleOrderURUCheckAsync(DataSet ds, int SaleOrderID, int ChannelID, decimal SaleValue, string strDealerCode) {
            // Forwards with a null state.
            this.SaleOrderURUCheckAsync(ds, SaleOrderID, ChannelID, SaleValue, strDealerCode, null);
        }
        
        /// <remarks/>
        public void SaleOrderURUCheckAsync(DataSet ds, int SaleOrderID, int ChannelID, decimal SaleValue, string strDealerCode, object userState) {
            // Creates the shared completion delegate on the first asynchronous check.
            if ((this.SaleOrderURUCheckOperationCompleted == null)) {
                this.SaleOrderURUCheckOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaleOrderURUCheckOperationCompleted);
            }
            // The decimal SaleValue keeps its position between ChannelID and the dealer code, as
            // in the blocking form.
            this.InvokeAsync("SaleOrderURUCheck", new object[] {
                        ds,
                        SaleOrderID,
                        ChannelID,
                        SaleValue,
                        strDealerCode}, this.SaleOrderURUCheckOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises SaleOrderURUCheckCompleted on the captured context with the decoded result.
        /// </summary>
        private void OnSaleOrderURUCheckOperationCompleted(object arg) {
            if ((this.SaleOrderURUCheckCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.SaleOrderURUCheckCompleted(this, new SaleOrderURUCheckCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// The dealer code parameter here is named DealerCode, not strDealerCode. Its XML element
        /// therefore carries that name, and renaming it to match the other operations would change
        /// the request.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ChangeSaleEmployee", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public bool ChangeSaleEmployee(int SaleOrderID, int SaleEmployeeID, int UpdatedEmployeeID, string DealerCode) {
            // Sends SaleOrderID, SaleEmployeeID, UpdatedEmployeeID and DealerCode. The two
            // employee IDs are both int and easily transposed.
            object[] results = this.Invoke("ChangeSaleEmployee", new object[] {
                        SaleOrderID,
                        SaleEmployeeID,
                        UpdatedEmployeeID,
                        DealerCode});
            // The bool is unboxed from element 0. A null there would throw rather than read as
            // false.
            return ((bool)(results[0]));
        }
        
        /// <remarks/>
        public void ChangeSaleEmployeeAsync(int SaleOrderID, int SaleEmployeeID, int UpdatedEmployeeID, string DealerCode) {
            // Forwards with a null state.
            this.ChangeSaleEmployeeAsync(SaleOrderID, SaleEmployeeID, UpdatedEmployeeID, DealerCode, null);
        }
        
        /// <remarks/>
        public void ChangeSaleEmployeeAsync(int SaleOrderID, int SaleEmployeeID, int UpdatedEmployeeID, string DealerCode, object userState) {
            // The callback is created on the first asynchronous change and reused.
            if ((this.ChangeSaleEmployeeOperationCompleted == null)) {
                this.ChangeSaleEmployeeOperationCompleted = new System.Threading.SendOrPostCallback(this.OnChangeSaleEmployeeOperationCompleted);
            }
            // The order mirrors the blocking call.
            this.InvokeAsync("ChangeSaleEmployee", new object[] {
                        SaleOrderID,
                        SaleEmployeeID,
                        UpdatedEmployeeID,
                        DealerCode}, this.ChangeSaleEmployeeOperationCompleted, userState);
        }
        
        /// <summary>
        /// Passes the boolean outcome to subscribers inside ChangeSaleEmployeeCompletedEventArgs.
        /// </summary>
        private void OnChangeSaleEmployeeOperationCompleted(object arg) {
            if ((this.ChangeSaleEmployeeCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ChangeSaleEmployeeCompleted(this, new ChangeSaleEmployeeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Three values, SaleOrderID, SaleAdminEmployeeID and DealerCode, with the same DealerCode
        /// element name as ChangeSaleEmployee.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ChangeSaleAdmin", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public bool ChangeSaleAdmin(int SaleOrderID, int SaleAdminEmployeeID, string DealerCode) {
            // Argument positions follow the parameter list exactly.
            object[] results = this.Invoke("ChangeSaleAdmin", new object[] {
                        SaleOrderID,
                        SaleAdminEmployeeID,
                        DealerCode});
            // Unboxes the bool reply from element 0.
            return ((bool)(results[0]));
        }
        
        /// <remarks/>
        public void ChangeSaleAdminAsync(int SaleOrderID, int SaleAdminEmployeeID, string DealerCode) {
            // Forwards with a null state.
            this.ChangeSaleAdminAsync(SaleOrderID, SaleAdminEmployeeID, DealerCode, null);
        }
        
        /// <remarks/>
        public void ChangeSaleAdminAsync(int SaleOrderID, int SaleAdminEmployeeID, string DealerCode, object userState) {
            // The delegate is created on first use.
            if ((this.ChangeSaleAdminOperationCompleted == null)) {
                this.ChangeSaleAdminOperationCompleted = new System.Threading.SendOrPostCallback(this.OnChangeSaleAdminOperationCompleted);
            }
            // Same three values as the blocking form.
            this.InvokeAsync("ChangeSaleAdmin", new object[] {
                        SaleOrderID,
                        SaleAdminEmployeeID,
                        DealerCode}, this.ChangeSaleAdminOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises ChangeSaleAdminCompleted when a handler is attached.
        /// </summary>
        private void OnChangeSaleAdminOperationCompleted(object arg) {
            if ((this.ChangeSaleAdminCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ChangeSaleAdminCompleted(this, new ChangeSaleAdminCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// The key parameter is named id, so the XML element carries that name.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/WebSaleImportDetailsList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public DataSet WebSaleImportDetailsList(int id, string strDealerCode) {
            // Sends id and then strDealerCode.
            object[] results = this.Invoke("WebSaleImportDetailsList", new object[] {
                        id,
                        strDealerCode});
            // Returns the reply DataSet, or null if element 0 is null.
            return ((DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void WebSaleImportDetailsListAsync(int id, string strDealerCode) {
            // Forwards with a null state.
            this.WebSaleImportDetailsListAsync(id, strDealerCode, null);
        }
        
        /// <remarks/>
        public void WebSaleImportDetailsListAsync(int id, string strDealerCode, object userState) {
            // The callback is set once and reused.
            if ((this.WebSaleImportDetailsListOperationCompleted == null)) {
                this.WebSaleImportDetailsListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnWebSaleImportDetailsListOperationCompleted);
            }
            // Same order as the blocking call.
            this.InvokeAsync("WebSaleImportDetailsList", new object[] {
                        id,
                        strDealerCode}, this.WebSaleImportDetailsListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises WebSaleImportDetailsListCompleted with the DataSet result wrapped in its event
        /// args.
        /// </summary>
        private void OnWebSaleImportDetailsListOperationCompleted(object arg) {
            if ((this.WebSaleImportDetailsListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.WebSaleImportDetailsListCompleted(this, new WebSaleImportDetailsListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Takes the most arguments of any operation here: a DataSet, four int IDs and the dealer
        /// code. It returns a string, not a DataSet.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProcessWebSales", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public string ProcessWebSales(DataSet ds, int EmployeeID, int SiteID, int WorkstationID, int ShiftID, string strDealerCode) {
            // The order is ds, EmployeeID, SiteID, WorkstationID, ShiftID, strDealerCode. Four
            // adjacent ints mean a swap would compile unnoticed.
            object[] results = this.Invoke("ProcessWebSales", new object[] {
                        ds,
                        EmployeeID,
                        SiteID,
                        WorkstationID,
                        ShiftID,
                        strDealerCode});
            // The string cast of element 0 yields null when the reply holds no value. Callers
            // should not assume an empty string.
            return ((string)(results[0]));
        }
        
        /// <remarks/>
        public void ProcessWebSalesAsync(DataSet ds, int EmployeeID, int SiteID, int WorkstationID, int ShiftID, string strDealerCode) {
            // Forwards with a null state.
            this.ProcessWebSalesAsync(ds, EmployeeID, SiteID, WorkstationID, ShiftID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ProcessWebSalesAsync(DataSet ds, int EmployeeID, int SiteID, int WorkstationID, int ShiftID, string strDealerCode, object userState) {
            // The completion delegate is created on the first asynchronous call.
            if ((this.ProcessWebSalesOperationCompleted == null)) {
                this.ProcessWebSalesOperationCompleted = new System.Threading.SendOrPostCallback(this.OnProcessWebSalesOperationCompleted);
            }
            // All six values follow the blocking order, then the callback and state.
            this.InvokeAsync("ProcessWebSales", new object[] {
                        ds,
                        EmployeeID,
                        SiteID,
                        WorkstationID,
                        ShiftID,
                        strDealerCode}, this.ProcessWebSalesOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises ProcessWebSalesCompleted with the string result inside
        /// ProcessWebSalesCompletedEventArgs.
        /// </summary>
        private void OnProcessWebSalesOperationCompleted(object arg) {
            if ((this.ProcessWebSalesCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ProcessWebSalesCompleted(this, new ProcessWebSalesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Sends a DataSet with the dealer code and gets a separate DataSet back.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/WebSaleImportAllInsert", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public DataSet WebSaleImportAllInsert(DataSet ds, string strDealerCode) {
            // ds goes first, then strDealerCode.
            object[] results = this.Invoke("WebSaleImportAllInsert", new object[] {
                        ds,
                        strDealerCode});
            // The server's DataSet is returned. The ds argument is not updated by this call.
            return ((DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void WebSaleImportAllInsertAsync(DataSet ds, string strDealerCode) {
            // Forwards with a null state.
            this.WebSaleImportAllInsertAsync(ds, strDealerCode, null);
        }
        
        /// <remarks/>
        public void WebSaleImportAllInsertAsync(DataSet ds, string strDealerCode, object userState) {
            // The delegate is built on first use.
            if ((this.WebSaleImportAllInsertOperationCompleted == null)) {
                this.WebSaleImportAllInsertOperationCompleted = new System.Threading.SendOrPostCallback(this.OnWebSaleImportAllInsertOperationCompleted);
            }
            // Same two values as the blocking form.
            this.InvokeAsync("WebSaleImportAllInsert", new object[] {
                        ds,
                        strDealerCode}, this.WebSaleImportAllInsertOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises WebSaleImportAllInsertCompleted with the decoded reply.
        /// </summary>
        private void OnWebSaleImportAllInsertOperationCompleted(object arg) {
            if ((this.WebSaleImportAllInsertCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.WebSaleImportAllInsertCompleted(this, new WebSaleImportAllInsertCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// iSaleOrderID becomes an element with that exact name in the request.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public DataSet SaleOrderList(int iSaleOrderID, string strDealerCode) {
            // Sends iSaleOrderID then strDealerCode.
            object[] results = this.Invoke("SaleOrderList", new object[] {
                        iSaleOrderID,
                        strDealerCode});
            // Element 0 holds the DataSet reply. Null passes through the cast.
            return ((DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void SaleOrderListAsync(int iSaleOrderID, string strDealerCode) {
            // Forwards with a null state.
            this.SaleOrderListAsync(iSaleOrderID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void SaleOrderListAsync(int iSaleOrderID, string strDealerCode, object userState) {
            // The callback is created once and kept for later SaleOrderList calls.
            if ((this.SaleOrderListOperationCompleted == null)) {
                this.SaleOrderListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaleOrderListOperationCompleted);
            }
            // The order matches the blocking overload.
            this.InvokeAsync("SaleOrderList", new object[] {
                        iSaleOrderID,
                        strDealerCode}, this.SaleOrderListOperationCompleted, userState);
        }
        
        /// <summary>
        /// The last completion handler follows the same unpack-and-raise steps as the others,
        /// raising SaleOrderListCompleted.
        /// </summary>
        private void OnSaleOrderListOperationCompleted(object arg) {
            if ((this.SaleOrderListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.SaleOrderListCompleted(this, new SaleOrderListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
    }
}
