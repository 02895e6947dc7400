/*
 * Exposes address, delivery-address-length and supplier operations of a remote SOAP service as
 * methods on a client proxy. Each operation takes a dealer code plus identifiers or a DataSet, and
 * returns a DataSet. It comes in up to three forms: a blocking method that calls Invoke and casts
 * the first result, an async overload that passes a null user state, and an async overload that
 * starts InvokeAsync with a completion callback created on first use. When the call ends, that
 * callback unpacks the InvokeCompletedEventArgs and raises the operation's completed event. The
 * callback fields and events are kept per operation and shared by every call on one proxy
 * instance.
 */
using System.Data;
using System.ServiceModel;
using System.Web;

namespace Calritro.UtilityServices.EmailManagerNew.wsMainService
{
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol
    {
       
        #region "Delivery Address Length"

        /// <summary>
        /// Starts DefaultAddressList without blocking. The operation name string is how InvokeAsync
        /// finds the SOAP metadata, so it must match a proxy method carrying
        /// SoapDocumentMethodAttribute. The three values are sent by position, so their order must
        /// match that method's parameters. userState comes back unchanged in the completed event,
        /// which lets a caller tell concurrent calls apart.
        /// </summary>
        public void DefaultAddressListAsync(int iObjectTypeID, int iOwnerID, string strDealerCode, object userState)
        {
            // The callback delegate is built once, on first use, and cached in a field so later
            // calls reuse it. Nothing per call is held in the delegate; each call's outcome
            // reaches it through the arg parameter.
            if ((this.DefaultAddressListOperationCompleted == null))
            {
                this.DefaultAddressListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnDefaultAddressListOperationCompleted);
            }
            // InvokeAsync returns at once. The reply, fault or cancellation arrives later through
            // the callback, which is posted to the synchronization context current when the call
            // started, such as the UI thread of a forms application.
            this.InvokeAsync("DefaultAddressList", new object[] {
                        iObjectTypeID,
                        iOwnerID,
                        strDealerCode}, this.DefaultAddressListOperationCompleted, userState);
        }

        /// <summary>
        /// Runs when a DefaultAddressList call ends, whether it succeeded, failed or was cancelled.
        /// The base class always passes an InvokeCompletedEventArgs here, which is why the cast
        /// below is unconditional.
        /// </summary>
        private void OnDefaultAddressListOperationCompleted(object arg)
        {
            // With no subscriber, the outcome is discarded, and that includes any Error. A failed
            // async call is only visible to code that has attached a handler before the call
            // completes.
            if ((this.DefaultAddressListCompletedEvent != null))
            {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Results is the object array decoded from the reply. It is handed whole to the
                // event-args class together with Error, Cancelled and UserState, so a handler
                // should look at Error and Cancelled before it uses the result.
                this.DefaultAddressListCompletedEvent?.Invoke(this, new DefaultAddressListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <summary>
        /// Document-literal, wrapped style: the request body is one element named after the
        /// operation, with one child element per parameter named after the C# parameter. Renaming
        /// SupplierID or strDealerCode therefore changes the XML the server receives. The first
        /// string is sent as the SOAPAction header.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DeliverAddressLengthList", RequestNamespace = "http://tempuri.org/calritroservices/wsMain", ResponseNamespace = "http://tempuri.org/calritroservices/wsMain", Use = System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle = System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public DataSet DeliverAddressLengthList(int SupplierID, string strDealerCode)
        {
            // Invoke blocks until the reply arrives. A SOAP fault from the server surfaces as a
            // SoapException, and a transport failure as a WebException; in either case the method
            // throws instead of returning.
            object[] results = this.Invoke("DeliverAddressLengthList", new object[] {
                        SupplierID,
                        strDealerCode});
            // Index 0 of the results holds the return value, and there are no out parameters after
            // it. A null reply stays null after the cast, while a value of any other type throws
            // InvalidCastException.
            return ((DataSet)(results[0]));
        }

        /// <summary>
        /// Same call as the next overload but with a null user state, so the UserState seen by the
        /// completed handler is null.
        /// </summary>
        public void DeliverAddressLengthListAsync(int SupplierID, string strDealerCode)
        {
            this.DeliverAddressLengthListAsync(SupplierID, strDealerCode, null);
        }

        /// <summary>
        /// Same flow as DefaultAddressListAsync, with two positional arguments. The SOAP metadata
        /// is looked up from the blocking DeliverAddressLengthList above by the name string, so
        /// that string and the method name must stay identical.
        /// </summary>
        public void DeliverAddressLengthListAsync(int SupplierID, string strDealerCode, object userState)
        {
            if ((this.DeliverAddressLengthListOperationCompleted == null))
            {
                // Created once and reused; every DeliverAddressLengthList async call on this
                // instance completes through this same callback.
                this.DeliverAddressLengthListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnDeliverAddressLengthListOperationCompleted);
            }
            this.InvokeAsync("DeliverAddressLengthList", new object[] {
                        SupplierID,
                        strDealerCode}, this.DeliverAddressLengthListOperationCompleted, userState);
        }

        /// <summary>
        /// Translates the base-class completion into DeliverAddressLengthListCompletedEventArgs so
        /// subscribers get a typed result instead of the raw object array.
        /// </summary>
        private void OnDeliverAddressLengthListOperationCompleted(object arg)
        {
            if ((this.DeliverAddressLengthListCompletedEvent != null))
            {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.DeliverAddressLengthListCompletedEvent?.Invoke(this, new DeliverAddressLengthListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <summary>
        /// Sends a DataSet to the server. DataSet serializes itself as an XML schema plus a
        /// diffgram, so each row's state (added, modified or deleted) and its original values
        /// travel with it. Rows whose changes were already accepted arrive as unchanged.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DeliveryAddressLengthSave", RequestNamespace = "http://tempuri.org/calritroservices/wsMain", ResponseNamespace = "http://tempuri.org/calritroservices/wsMain", Use = System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle = System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public DataSet DeliveryAddressLengthSave(DataSet dsChanges, string strDealerCode)
        {
            // The DataSet is serialized when the request is written, not when it is added to this
            // array. Changing dsChanges on another thread while the call runs could alter what is
            // sent.
            object[] results = this.Invoke("DeliveryAddressLengthSave", new object[] {
                        dsChanges,
                        strDealerCode});
            // The returned DataSet is a new object built from the reply. It is not dsChanges
            // updated in place, so a caller who wants the server's values must use the return
            // value.
            return ((DataSet)(results[0]));
        }

        public void DeliveryAddressLengthSaveAsync(DataSet dsChanges, string strDealerCode)
        {
            this.DeliveryAddressLengthSaveAsync(dsChanges, strDealerCode, null);
        }

        /// <summary>
        /// Async form of the save. The DataSet is only read during serialization, so a caller
        /// should not modify it before the completed event fires.
        /// </summary>
        public void DeliveryAddressLengthSaveAsync(DataSet dsChanges, string strDealerCode, object userState)
        {
            if ((this.DeliveryAddressLengthSaveOperationCompleted == null))
            {
                this.DeliveryAddressLengthSaveOperationCompleted = new System.Threading.SendOrPostCallback(this.OnDeliveryAddressLengthSaveOperationCompleted);
            }
            this.InvokeAsync("DeliveryAddressLengthSave", new object[] {
                        dsChanges,
                        strDealerCode}, this.DeliveryAddressLengthSaveOperationCompleted, userState);
        }

        /// <summary>
        /// Raises DeliveryAddressLengthSaveCompletedEvent on the captured context. If the save
        /// failed, Results carries no usable DataSet and Error holds the exception.
        /// </summary>
        private void OnDeliveryAddressLengthSaveOperationCompleted(object arg)
        {
            if ((this.DeliveryAddressLengthSaveCompletedEvent != null))
            {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.DeliveryAddressLengthSaveCompletedEvent?.Invoke(this, new DeliveryAddressLengthSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <summary>
        /// Takes the same two arguments as DeliverAddressLengthList but is a separate server
        /// operation with its own SOAPAction and wrapper element.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ViewDeliverAddressLength", RequestNamespace = "http://tempuri.org/calritroservices/wsMain", ResponseNamespace = "http://tempuri.org/calritroservices/wsMain", Use = System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle = System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public DataSet ViewDeliverAddressLength(int SupplierID, string strDealerCode)
        {
            // Blocking call; the result is whatever DataSet the server builds for SupplierID.
            object[] results = this.Invoke("ViewDeliverAddressLength", new object[] {
                        SupplierID,
                        strDealerCode});
            return ((DataSet)(results[0]));
        }

        public void ViewDeliverAddressLengthAsync(int SupplierID, string strDealerCode)
        {
            this.ViewDeliverAddressLengthAsync(SupplierID, strDealerCode, null);
        }

        /// <summary>
        /// Async form of the operation above. Its completion is reported through its own callback
        /// field and event, which are independent of the DeliverAddressLengthList ones.
        /// </summary>
        public void ViewDeliverAddressLengthAsync(int SupplierID, string strDealerCode, object userState)
        {
            if ((this.ViewDeliverAddressLengthOperationCompleted == null))
            {
                this.ViewDeliverAddressLengthOperationCompleted = new System.Threading.SendOrPostCallback(this.OnViewDeliverAddressLengthOperationCompleted);
            }
            this.InvokeAsync("ViewDeliverAddressLength", new object[] {
                        SupplierID,
                        strDealerCode}, this.ViewDeliverAddressLengthOperationCompleted, userState);
        }

        /// <summary>
        /// Completion handler for ViewDeliverAddressLength; it repackages the outcome as
        /// ViewDeliverAddressLengthCompletedEventArgs.
        /// </summary>
        private void OnViewDeliverAddressLengthOperationCompleted(object arg)
        {
            if ((this.ViewDeliverAddressLengthCompletedEvent != null))
            {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ViewDeliverAddressLengthCompletedEvent?.Invoke(this, new ViewDeliverAddressLengthCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <summary>
        /// Unlike the neighbouring methods, the integer sent here is SaleOrderID. Its element name
        /// in the request comes from this parameter name.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GetSaleOrderDeliveryAddress", RequestNamespace = "http://tempuri.org/calritroservices/wsMain", ResponseNamespace = "http://tempuri.org/calritroservices/wsMain", Use = System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle = System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public DataSet GetSaleOrderDeliveryAddress(int SaleOrderID, string strDealerCode)
        {
            // Both values are boxed into the argument array in declaration order. The serializer
            // pairs array slots with parameters by position, so the order here must match the
            // signature.
            object[] results = this.Invoke("GetSaleOrderDeliveryAddress", new object[] {
                        SaleOrderID,
                        strDealerCode});
            return ((DataSet)(results[0]));
        }

        public void GetSaleOrderDeliveryAddressAsync(int SaleOrderID, string strDealerCode)
        {
            this.GetSaleOrderDeliveryAddressAsync(SaleOrderID, strDealerCode, null);
        }

        /// <summary>
        /// Async form. Because userState is echoed back, it can carry the SaleOrderID so the
        /// handler knows which order the returned addresses belong to.
        /// </summary>
        public void GetSaleOrderDeliveryAddressAsync(int SaleOrderID, string strDealerCode, object userState)
        {
            if ((this.GetSaleOrderDeliveryAddressOperationCompleted == null))
            {
                this.GetSaleOrderDeliveryAddressOperationCompleted = new System.Threading.SendOrPostCallback(this.OnGetSaleOrderDeliveryAddressOperationCompleted);
            }
            this.InvokeAsync("GetSaleOrderDeliveryAddress", new object[] {
                        SaleOrderID,
                        strDealerCode}, this.GetSaleOrderDeliveryAddressOperationCompleted, userState);
        }

        /// <summary>
        /// Hands results to GetSaleOrderDeliveryAddressCompletedEvent subscribers. Without a
        /// subscriber, the completion is silently discarded.
        /// </summary>
        private void OnGetSaleOrderDeliveryAddressOperationCompleted(object arg)
        {
            if ((this.GetSaleOrderDeliveryAddressCompletedEvent != null))
            {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.GetSaleOrderDeliveryAddressCompletedEvent?.Invoke(this, new GetSaleOrderDeliveryAddressCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <summary>
        /// Looks up by AddressID. An int always serializes as a number, so a value of 0 or a
        /// negative value is sent as is; what the server returns for such an ID is decided on the
        /// server.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/AddressList", RequestNamespace = "http://tempuri.org/calritroservices/wsMain", ResponseNamespace = "http://tempuri.org/calritroservices/wsMain", Use = System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle = System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public DataSet AddressList(int AddressID, string strDealerCode)
        {
            object[] results = this.Invoke("AddressList", new object[] {
                        AddressID,
                        strDealerCode});
            return ((DataSet)(results[0]));
        }

        public void AddressListAsync(int AddressID, string strDealerCode)
        {
            this.AddressListAsync(AddressID, strDealerCode, null);
        }

        /// <summary>
        /// Starting a second AddressList call while one is pending is allowed. Both complete
        /// through the same callback and event, so distinct userState values are the only way for a
        /// handler to match each result to its request.
        /// </summary>
        public void AddressListAsync(int AddressID, string strDealerCode, object userState)
        {
            if ((this.AddressListOperationCompleted == null))
            {
                this.AddressListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnAddressListOperationCompleted);
            }
            this.InvokeAsync("AddressList", new object[] {
                        AddressID,
                        strDealerCode}, this.AddressListOperationCompleted, userState);
        }

        /// <summary>
        /// The event args receive the raw Results array, and the typed result is read from it
        /// inside AddressListCompletedEventArgs.
        /// </summary>
        private void OnAddressListOperationCompleted(object arg)
        {
            if ((this.AddressListCompletedEvent != null))
            {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.AddressListCompletedEvent?.Invoke(this, new AddressListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <summary>
        /// Three arguments: ObjectTypeID, then AddressID, then the dealer code. The two ints have
        /// the same type, so swapping them compiles cleanly but sends the wrong values.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/AddressByObjectTypeList", RequestNamespace = "http://tempuri.org/calritroservices/wsMain", ResponseNamespace = "http://tempuri.org/calritroservices/wsMain", Use = System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle = System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public DataSet AddressByObjectTypeList(int ObjectTypeID, int AddressID, string strDealerCode)
        {
            // The array order mirrors the signature exactly, which the positional serializer
            // requires.
            object[] results = this.Invoke("AddressByObjectTypeList", new object[] {
                        ObjectTypeID,
                        AddressID,
                        strDealerCode});
            return ((DataSet)(results[0]));
        }

        public void AddressByObjectTypeListAsync(int ObjectTypeID, int AddressID, string strDealerCode)
        {
            this.AddressByObjectTypeListAsync(ObjectTypeID, AddressID, strDealerCode, null);
        }

        /// <summary>
        /// Async form with the same three-argument order, followed by the user state.
        /// </summary>
        public void AddressByObjectTypeListAsync(int ObjectTypeID, int AddressID, string strDealerCode, object userState)
        {
            if ((this.AddressByObjectTypeListOperationCompleted == null))
            {
                this.AddressByObjectTypeListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnAddressByObjectTypeListOperationCompleted);
            }
            this.InvokeAsync("AddressByObjectTypeList", new object[] {
                        ObjectTypeID,
                        AddressID,
                        strDealerCode}, this.AddressByObjectTypeListOperationCompleted, userState);
        }

        /// <summary>
        /// Completion path for AddressByObjectTypeList; it raises
        /// AddressByObjectTypeListCompletedEvent with results, error, cancellation flag and state.
        /// </summary>
        private void OnAddressByObjectTypeListOperationCompleted(object arg)
        {
            if ((this.AddressByObjectTypeListCompletedEvent != null))
            {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.AddressByObjectTypeListCompletedEvent?.Invoke(this, new AddressByObjectTypeListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <summary>
        /// Same shape as AddressByObjectTypeList, but the second int is sent as OwnerID, so the
        /// server receives an element with a different name and meaning.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/OwnerAddressByObjectTypeList", RequestNamespace = "http://tempuri.org/calritroservices/wsMain", ResponseNamespace = "http://tempuri.org/calritroservices/wsMain", Use = System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle = System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public DataSet OwnerAddressByObjectTypeList(int ObjectTypeID, int OwnerID, string strDealerCode)
        {
            object[] results = this.Invoke("OwnerAddressByObjectTypeList", new object[] {
                        ObjectTypeID,
                        OwnerID,
                        strDealerCode});
            return ((DataSet)(results[0]));
        }

        public void OwnerAddressByObjectTypeListAsync(int ObjectTypeID, int OwnerID, string strDealerCode)
        {
            this.OwnerAddressByObjectTypeListAsync(ObjectTypeID, OwnerID, strDealerCode, null);
        }

        /// <summary>
        /// Async form; it follows the same pattern as the other operations in this class.
        /// </summary>
        public void OwnerAddressByObjectTypeListAsync(int ObjectTypeID, int OwnerID, string strDealerCode, object userState)
        {
            if ((this.OwnerAddressByObjectTypeListOperationCompleted == null))
            {
                this.OwnerAddressByObjectTypeListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnOwnerAddressByObjectTypeListOperationCompleted);
            }
            this.InvokeAsync("OwnerAddressByObjectTypeList", new object[] {
                        ObjectTypeID,
                        OwnerID,
                        strDealerCode}, this.OwnerAddressByObjectTypeListOperationCompleted, userState);
        }

        /// <summary>
        /// Forwards the outcome of OwnerAddressByObjectTypeList to its completed event.
        /// </summary>
        private void OnOwnerAddressByObjectTypeListOperationCompleted(object arg)
        {
            if ((this.OwnerAddressByObjectTypeListCompletedEvent != null))
            {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.OwnerAddressByObjectTypeListCompletedEvent?.Invoke(this, new OwnerAddressByObjectTypeListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <summary>
        /// Sends a DataSet together with ObjectType as a string rather than as a numeric type ID.
        /// The DataSet travels as schema plus diffgram, so the row states decide what the server
        /// sees as new, changed or deleted.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/AddressSave", RequestNamespace = "http://tempuri.org/calritroservices/wsMain", ResponseNamespace = "http://tempuri.org/calritroservices/wsMain", Use = System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle = System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public DataSet AddressSave(DataSet ds, string ObjectType, string strDealerCode)
        {
            // Three slots in signature order: ds, ObjectType, strDealerCode. A null string is
            // written as an omitted or nil element, not as an empty string.
            object[] results = this.Invoke("AddressSave", new object[] {
                        ds,
                        ObjectType,
                        strDealerCode});
            return ((DataSet)(results[0]));
        }

        public void AddressSaveAsync(DataSet ds, string ObjectType, string strDealerCode)
        {
            this.AddressSaveAsync(ds, ObjectType, strDealerCode, null);
        }

        /// <summary>
        /// Async save. The completed event carries the server's returned DataSet or the Error, and
        /// the caller's ds is left as it was.
        /// </summary>
        public void AddressSaveAsync(DataSet ds, string ObjectType, string strDealerCode, object userState)
        {
            if ((this.AddressSaveOperationCompleted == null))
            {
                this.AddressSaveOperationCompleted = new System.Threading.SendOrPostCallback(this.OnAddressSaveOperationCompleted);
            }
            this.InvokeAsync("AddressSave", new object[] {
                        ds,
                        ObjectType,
                        strDealerCode}, this.AddressSaveOperationCompleted, userState);
        }

        /// <summary>
        /// Completion handler for AddressSave; it repackages the base-class result as
        /// AddressSaveCompletedEventArgs.
        /// </summary>
        private void OnAddressSaveOperationCompleted(object arg)
        {
            if ((this.AddressSaveCompletedEvent != null))
            {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.AddressSaveCompletedEvent?.Invoke(this, new AddressSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <summary>
        /// The action string is two literals joined at compile time; the header value is their
        /// concatenation. The operation takes only the dealer code.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ActiveServiceProviderList_AllowDirectAccessisFalse" +
            "", RequestNamespace = "http://tempuri.org/calritroservices/wsMain", ResponseNamespace = "http://tempuri.org/calritroservices/wsMain", Use = System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle = System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public DataSet ActiveServiceProviderList_AllowDirectAccessisFalse(string strDealerCode)
        {
            // A one-element argument array, because the dealer code is the only parameter.
            object[] results = this.Invoke("ActiveServiceProviderList_AllowDirectAccessisFalse", new object[] {
                        strDealerCode});
            return ((DataSet)(results[0]));
        }

        public void ActiveServiceProviderList_AllowDirectAccessisFalseAsync(string strDealerCode)
        {
            this.ActiveServiceProviderList_AllowDirectAccessisFalseAsync(strDealerCode, null);
        }

        /// <summary>
        /// Async form with a single argument, followed by the user state.
        /// </summary>
        public void ActiveServiceProviderList_AllowDirectAccessisFalseAsync(string strDealerCode, object userState)
        {
            if ((this.ActiveServiceProviderList_AllowDirectAccessisFalseOperationCompleted == null))
            {
                this.ActiveServiceProviderList_AllowDirectAccessisFalseOperationCompleted = new System.Threading.SendOrPostCallback(this.OnActiveServiceProviderList_AllowDirectAccessisFalseOperationCompleted);
            }
            this.InvokeAsync("ActiveServiceProviderList_AllowDirectAccessisFalse", new object[] {
                        strDealerCode}, this.ActiveServiceProviderList_AllowDirectAccessisFalseOperationCompleted, userState);
        }

        /// <summary>
        /// Raises ActiveServiceProviderList_AllowDirectAccessisFalseCompletedEvent once the call
        /// ends.
        /// </summary>
        private void OnActiveServiceProviderList_AllowDirectAccessisFalseOperationCompleted(object arg)
        {
            if ((this.ActiveServiceProviderList_AllowDirectAccessisFalseCompletedEvent != null))
            {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ActiveServiceProviderList_AllowDirectAccessisFalseCompletedEvent?.Invoke(this, new ActiveServiceProviderList_AllowDirectAccessisFalseCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <summary>
        /// Four arguments: Active as an XML boolean, SupplierTypeID, and then two strings.
        /// SearchingDealerCode and strDealerCode have the same type, so exchanging them compiles
        /// without error but sends each value under the other's element name.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SupplierForSynchronizing", RequestNamespace = "http://tempuri.org/calritroservices/wsMain", ResponseNamespace = "http://tempuri.org/calritroservices/wsMain", Use = System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle = System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public DataSet SupplierForSynchronizing(bool Active, int SupplierTypeID, string SearchingDealerCode, string strDealerCode)
        {
            // The array order must follow the signature: Active, SupplierTypeID,
            // SearchingDealerCode, strDealerCode.
            object[] results = this.Invoke("SupplierForSynchronizing", new object[] {
                        Active,
                        SupplierTypeID,
                        SearchingDealerCode,
                        strDealerCode});
            return ((DataSet)(results[0]));
        }

        public void SupplierForSynchronizingAsync(bool Active, int SupplierTypeID, string SearchingDealerCode, string strDealerCode)
        {
            this.SupplierForSynchronizingAsync(Active, SupplierTypeID, SearchingDealerCode, strDealerCode, null);
        }

        /// <summary>
        /// Async form; the four arguments keep the same positional order as the blocking call.
        /// </summary>
        public void SupplierForSynchronizingAsync(bool Active, int SupplierTypeID, string SearchingDealerCode, string strDealerCode, object userState)
        {
            if ((this.SupplierForSynchronizingOperationCompleted == null))
            {
                this.SupplierForSynchronizingOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSupplierForSynchronizingOperationCompleted);
            }
            this.InvokeAsync("SupplierForSynchronizing", new object[] {
                        Active,
                        SupplierTypeID,
                        SearchingDealerCode,
                        strDealerCode}, this.SupplierForSynchronizingOperationCompleted, userState);
        }

        /// <summary>
        /// Completion handler for SupplierForSynchronizing; it forwards results, error,
        /// cancellation and state to SupplierForSynchronizingCompletedEvent.
        /// </summary>
        private void OnSupplierForSynchronizingOperationCompleted(object arg)
        {
            if ((this.SupplierForSynchronizingCompletedEvent != null))
            {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.SupplierForSynchronizingCompletedEvent?.Invoke(this, new SupplierForSynchronizingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <summary>
        /// From here on, the completed events are named without the Event suffix, for example
        /// SupplierListCompleted. Subscribers must attach to these names.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SupplierList", RequestNamespace = "http://tempuri.org/calritroservices/wsMain", ResponseNamespace = "http://tempuri.org/calritroservices/wsMain", Use = System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle = System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public DataSet SupplierList(int iID, string strDealerCode)
        {
            // Blocking lookup by iID; the element in the request is named iID after the parameter.
            object[] results = this.Invoke("SupplierList", new object[] {
                        iID,
                        strDealerCode});
            return ((DataSet)(results[0]));
        }

        public void SupplierListAsync(int iID, string strDealerCode)
        {
            this.SupplierListAsync(iID, strDealerCode, null);
        }

        /// <summary>
        /// Async form; completions are delivered through SupplierListOperationCompleted and then
        /// the SupplierListCompleted event.
        /// </summary>
        public void SupplierListAsync(int iID, string strDealerCode, object userState)
        {
            if ((this.SupplierListOperationCompleted == null))
            {
                this.SupplierListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSupplierListOperationCompleted);
            }
            this.InvokeAsync("SupplierList", new object[] {
                        iID,
                        strDealerCode}, this.SupplierListOperationCompleted, userState);
        }

        /// <summary>
        /// Checks that the event has subscribers and then calls it directly as a delegate, passing
        /// the proxy as sender.
        /// </summary>
        private void OnSupplierListOperationCompleted(object arg)
        {
            if ((this.SupplierListCompleted != null))
            {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.SupplierListCompleted(this, new SupplierListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <summary>
        /// Lookup by iSupplierID. It is sent under that element name even though the value
        /// resembles the ID used by SupplierList.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SupplierListForSetUp", RequestNamespace = "http://tempuri.org/calritroservices/wsMain", ResponseNamespace = "http://tempuri.org/calritroservices/wsMain", Use = System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle = System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public DataSet SupplierListForSetUp(int iSupplierID, string strDealerCode)
        {
            object[] results = this.Invoke("SupplierListForSetUp", new object[] {
                        iSupplierID,
                        strDealerCode});
            return ((DataSet)(results[0]));
        }

        public void SupplierListForSetUpAsync(int iSupplierID, string strDealerCode)
        {
            this.SupplierListForSetUpAsync(iSupplierID, strDealerCode, null);
        }

        /// <summary>
        /// Async form of SupplierListForSetUp, following the same callback and event pattern.
        /// </summary>
        public void SupplierListForSetUpAsync(int iSupplierID, string strDealerCode, object userState)
        {
            if ((this.SupplierListForSetUpOperationCompleted == null))
            {
                this.SupplierListForSetUpOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSupplierListForSetUpOperationCompleted);
            }
            this.InvokeAsync("SupplierListForSetUp", new object[] {
                        iSupplierID,
                        strDealerCode}, this.SupplierListForSetUpOperationCompleted, userState);
        }

        /// <summary>
        /// Raises SupplierListForSetUpCompleted with the unpacked completion data.
        /// </summary>
        private void OnSupplierListForSetUpOperationCompleted(object arg)
        {
            if ((this.SupplierListForSetUpCompleted != null))
            {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.SupplierListForSetUpCompleted(this, new SupplierListForSetUpCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <summary>
        /// Takes only the dealer code, which is sent as the only child of the wrapper element.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ActiveSupplierList", RequestNamespace = "http://tempuri.org/calritroservices/wsMain", ResponseNamespace = "http://tempuri.org/calritroservices/wsMain", Use = System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle = System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public DataSet ActiveSupplierList(string strDealerCode)
        {
            object[] results = this.Invoke("ActiveSupplierList", new object[] {
                        strDealerCode});
            return ((DataSet)(results[0]));
        }

        public void ActiveSupplierListAsync(string strDealerCode)
        {
            this.ActiveSupplierListAsync(strDealerCode, null);
        }

        /// <summary>
        /// Async form; with no identifying arguments, userState is the only per-call value the
        /// handler gets back.
        /// </summary>
        public void ActiveSupplierListAsync(string strDealerCode, object userState)
        {
            if ((this.ActiveSupplierListOperationCompleted == null))
            {
                this.ActiveSupplierListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnActiveSupplierListOperationCompleted);
            }
            this.InvokeAsync("ActiveSupplierList", new object[] {
                        strDealerCode}, this.ActiveSupplierListOperationCompleted, userState);
        }

        /// <summary>
        /// Forwards the outcome to ActiveSupplierListCompleted subscribers.
        /// </summary>
        private void OnActiveSupplierListOperationCompleted(object arg)
        {
            if ((this.ActiveSupplierListCompleted != null))
            {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ActiveSupplierListCompleted(this, new ActiveSupplierListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <summary>
        /// Dealer code is the only argument; the reply's first result is cast to DataSet as in the
        /// other operations.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/HandsetTariffSupplierList", RequestNamespace = "http://tempuri.org/calritroservices/wsMain", ResponseNamespace = "http://tempuri.org/calritroservices/wsMain", Use = System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle = System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public DataSet HandsetTariffSupplierList(string strDealerCode)
        {
            object[] results = this.Invoke("HandsetTariffSupplierList", new object[] {
                        strDealerCode});
            return ((DataSet)(results[0]));
        }

        public void HandsetTariffSupplierListAsync(string strDealerCode)
        {
            this.HandsetTariffSupplierListAsync(strDealerCode, null);
        }

        /// <summary>
        /// Async form of HandsetTariffSupplierList.
        /// </summary>
        public void HandsetTariffSupplierListAsync(string strDealerCode, object userState)
        {
            if ((this.HandsetTariffSupplierListOperationCompleted == null))
            {
                this.HandsetTariffSupplierListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnHandsetTariffSupplierListOperationCompleted);
            }
            this.InvokeAsync("HandsetTariffSupplierList", new object[] {
                        strDealerCode}, this.HandsetTariffSupplierListOperationCompleted, userState);
        }

        /// <summary>
        /// Raises HandsetTariffSupplierListCompleted when the async call ends.
        /// </summary>
        private void OnHandsetTariffSupplierListOperationCompleted(object arg)
        {
            if ((this.HandsetTariffSupplierListCompleted != null))
            {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.HandsetTariffSupplierListCompleted(this, new HandsetTariffSupplierListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <summary>
        /// Sends iID under the operation name SupplierForSyncronisingID. That name must match
        /// exactly, spelling included, for both the Invoke lookup and the server's SOAPAction.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SupplierForSyncronisingID", RequestNamespace = "http://tempuri.org/calritroservices/wsMain", ResponseNamespace = "http://tempuri.org/calritroservices/wsMain", Use = System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle = System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public DataSet SupplierForSyncronisingID(int iID, string strDealerCode)
        {
            object[] results = this.Invoke("SupplierForSyncronisingID", new object[] {
                        iID,
                        strDealerCode});
            return ((DataSet)(results[0]));
        }

        public void SupplierForSyncronisingIDAsync(int iID, string strDealerCode)
        {
            this.SupplierForSyncronisingIDAsync(iID, strDealerCode, null);
        }

        /// <summary>
        /// Async form; its name string must match the blocking method above character for
        /// character.
        /// </summary>
        public void SupplierForSyncronisingIDAsync(int iID, string strDealerCode, object userState)
        {
            if ((this.SupplierForSyncronisingIDOperationCompleted == null))
            {
                this.SupplierForSyncronisingIDOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSupplierForSyncronisingIDOperationCompleted);
            }
            this.InvokeAsync("SupplierForSyncronisingID", new object[] {
                        iID,
                        strDealerCode}, this.SupplierForSyncronisingIDOperationCompleted, userState);
        }

        /// <summary>
        /// Completion handler for SupplierForSyncronisingID.
        /// </summary>
        private void OnSupplierForSyncronisingIDOperationCompleted(object arg)
        {
            if ((this.SupplierForSyncronisingIDCompleted != null))
            {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.SupplierForSyncronisingIDCompleted(this, new SupplierForSyncronisingIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <summary>
        /// Same argument shape as SupplierForSyncronisingID, but a different server operation
        /// selected by its own action and wrapper element.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SupplierForGlobalID", RequestNamespace = "http://tempuri.org/calritroservices/wsMain", ResponseNamespace = "http://tempuri.org/calritroservices/wsMain", Use = System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle = System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public DataSet SupplierForGlobalID(int iID, string strDealerCode)
        {
            object[] results = this.Invoke("SupplierForGlobalID", new object[] {
                        iID,
                        strDealerCode});
            return ((DataSet)(results[0]));
        }

        public void SupplierForGlobalIDAsync(int iID, string strDealerCode)
        {
            this.SupplierForGlobalIDAsync(iID, strDealerCode, null);
        }

        /// <summary>
        /// Async form of SupplierForGlobalID.
        /// </summary>
        public void SupplierForGlobalIDAsync(int iID, string strDealerCode, object userState)
        {
            if ((this.SupplierForGlobalIDOperationCompleted == null))
            {
                this.SupplierForGlobalIDOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSupplierForGlobalIDOperationCompleted);
            }
            this.InvokeAsync("SupplierForGlobalID", new object[] {
                        iID,
                        strDealerCode}, this.SupplierForGlobalIDOperationCompleted, userState);
        }

        /// <summary>
        /// Raises SupplierForGlobalIDCompleted with results, error, cancellation flag and user
        /// state.
        /// </summary>
        private void OnSupplierForGlobalIDOperationCompleted(object arg)
        {
            if ((this.SupplierForGlobalIDCompleted != null))
            {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.SupplierForGlobalIDCompleted(this, new SupplierForGlobalIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        /// <summary>
        /// Save call for supplier rows. dsChanges is serialized with row states, so the server
        /// works from the diffgram, and rows already marked unchanged carry no edits.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SupplierSave", RequestNamespace = "http://tempuri.org/calritroservices/wsMain", ResponseNamespace = "http://tempuri.org/calritroservices/wsMain", Use = System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle = System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public DataSet SupplierSave(DataSet dsChanges, string strDealerCode)
        {
            // Blocks until the server replies; a failed save throws here, and no DataSet is
            // returned.
            object[] results = this.Invoke("SupplierSave", new object[] {
                        dsChanges,
                        strDealerCode});
            return ((DataSet)(results[0]));
        }

        public void SupplierSaveAsync(DataSet dsChanges, string strDealerCode)
        {
            this.SupplierSaveAsync(dsChanges, strDealerCode, null);
        }

        /// <summary>
        /// Async save. The completed event fires once per call, carrying either the returned
        /// DataSet or an Error.
        /// </summary>
        public void SupplierSaveAsync(DataSet dsChanges, string strDealerCode, object userState)
        {
            if ((this.SupplierSaveOperationCompleted == null))
            {
                this.SupplierSaveOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSupplierSaveOperationCompleted);
            }
            this.InvokeAsync("SupplierSave", new object[] {
                        dsChanges,
                        strDealerCode}, this.SupplierSaveOperationCompleted, userState);
        }

        /// <summary>
        /// Final handler in the pattern: it unpacks the completion and calls SupplierSaveCompleted
        /// when at least one handler is attached.
        /// </summary>
        private void OnSupplierSaveOperationCompleted(object arg)
        {
            if ((this.SupplierSaveCompleted != null))
            {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.SupplierSaveCompleted(this, new SupplierSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

        #endregion

    }
}
