#pragma warning disable 1591

namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    using System.Diagnostics;
    using System.Xml.Serialization;
    using System.Web.Services.Protocols;
    using System.Data;
    
    
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        
        /// <summary>
        /// The attribute supplies the SOAPAction and the namespaces. Literal use with the Wrapped
        /// style makes the request body a single element named after the operation in the request
        /// namespace, with one child element per parameter in signature order.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DespatchProductList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet DespatchProductList(int StockTransferID, int TypeOfDespatch, string strDealerCode) {
            // Invoke looks up this method's SOAP metadata by the name string, so the string must
            // equal the C# method name exactly. It serializes the array by position, so the order
            // must match the parameter list. The call blocks until the response arrives and throws
            // on a SOAP fault or a transport failure.
            object[] results = this.Invoke("DespatchProductList", new object[] {
                        StockTransferID,
                        TypeOfDespatch,
                        strDealerCode});
            // Element 0 of the results array always holds the operation's return value. Here it is
            // the DataSet read back from the response body.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// This overload passes a null userState, so the completion event can't tell apart two
        /// overlapping calls of this operation.
        /// </summary>
        public void DespatchProductListAsync(int StockTransferID, int TypeOfDespatch, string strDealerCode) {
            this.DespatchProductListAsync(StockTransferID, TypeOfDespatch, strDealerCode, null);
        }
        
        /// <summary>
        /// userState travels with the request and comes back unchanged in the completion event
        /// args. Callers can use it to match results to calls, or pass it to CancelAsync to cancel
        /// one pending call.
        /// </summary>
        public void DespatchProductListAsync(int StockTransferID, int TypeOfDespatch, string strDealerCode, object userState) {
            // The delegate is built on the first asynchronous call and kept in a field. Later
            // calls on the same proxy reuse that instance instead of allocating a new one each
            // time.
            if ((this.DespatchProductListOperationCompleted == null)) {
                this.DespatchProductListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnDespatchProductListOperationCompleted);
            }
            // InvokeAsync returns at once and the response is processed in the background. The
            // stored callback is then posted through the synchronization context captured when the
            // call started, so in a UI application the handler runs on the thread that made the
            // call.
            this.InvokeAsync("DespatchProductList", new object[] {
                        StockTransferID,
                        TypeOfDespatch,
                        strDealerCode}, this.DespatchProductListOperationCompleted, userState);
        }
        
        /// <summary>
        /// This handler receives the InvokeCompletedEventArgs built by InvokeAsync and converts
        /// them into this operation's own event args. With no subscriber the outcome is discarded,
        /// including any error, and nothing is reported.
        /// </summary>
        private void OnDespatchProductListOperationCompleted(object arg) {
            if ((this.DespatchProductListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Results, Error, Cancelled and UserState are passed through unchanged. A server
                // exception appears in Error instead of being thrown here, so handlers must check
                // Error before reading results.
                this.DespatchProductListCompleted(this, new DespatchProductListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// This operation has the same shape as DespatchProductList, with an extra SupplierID
        /// argument in third position. The request element order follows that position.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DespatchProductListWithSupplier", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet DespatchProductListWithSupplier(int StockTransferID, int TypeOfDespatch, int SupplierID, string strDealerCode) {
            // The four values go in declaration order: StockTransferID, TypeOfDespatch,
            // SupplierID, strDealerCode. Moving SupplierID inside this array would send values
            // under the wrong element names or fail type conversion.
            object[] results = this.Invoke("DespatchProductListWithSupplier", new object[] {
                        StockTransferID,
                        TypeOfDespatch,
                        SupplierID,
                        strDealerCode});
            // The DataSet return value sits at index 0, just as it does for the operation without
            // a supplier.
            return ((System.Data.DataSet)(results[0]));
        }
        
        public void DespatchProductListWithSupplierAsync(int StockTransferID, int TypeOfDespatch, int SupplierID, string strDealerCode) {
            // A null userState is forwarded here. With overlapping calls, the handler has to tell
            // results apart by their content.
            this.DespatchProductListWithSupplierAsync(StockTransferID, TypeOfDespatch, SupplierID, strDealerCode, null);
        }
        
        public void DespatchProductListWithSupplierAsync(int StockTransferID, int TypeOfDespatch, int SupplierID, string strDealerCode, object userState) {
            // The delegate field for this operation is separate from DespatchProductList's, so
            // each operation raises only its own Completed event.
            if ((this.DespatchProductListWithSupplierOperationCompleted == null)) {
                this.DespatchProductListWithSupplierOperationCompleted = new System.Threading.SendOrPostCallback(this.OnDespatchProductListWithSupplierOperationCompleted);
            }
            // The argument array must list the same four values in the same order as the blocking
            // call. Otherwise the asynchronous request would differ from the synchronous one.
            this.InvokeAsync("DespatchProductListWithSupplier", new object[] {
                        StockTransferID,
                        TypeOfDespatch,
                        SupplierID,
                        strDealerCode}, this.DespatchProductListWithSupplierOperationCompleted, userState);
        }
        
        private void OnDespatchProductListWithSupplierOperationCompleted(object arg) {
            // The event is raised only when at least one handler is attached. Otherwise the
            // supplier-filtered result is dropped.
            if ((this.DespatchProductListWithSupplierCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.DespatchProductListWithSupplierCompleted(this, new DespatchProductListWithSupplierCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// The SOAPAction is split over two string literals joined with +. The compiler folds them
        /// into one constant, so the full operation name is sent as one action with no break.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ValidateSupplierRestrictionOfDespatchI" +
            "tems", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public string ValidateSupplierRestrictionOfDespatchItems(System.Data.DataSet DsTrackableItems, string DespatchReference, string strDealerCode) {
            // The DataSet argument is serialized as XML into the request body, so the size of the
            // request grows with the rows it holds. The dealer code and reference follow it as
            // plain string elements.
            object[] results = this.Invoke("ValidateSupplierRestrictionOfDespatchItems", new object[] {
                        DsTrackableItems,
                        DespatchReference,
                        strDealerCode});
            // The single return value is a string. If the deserialized value is null, the cast
            // yields null and doesn't throw, so callers should allow for a null result.
            return ((string)(results[0]));
        }
        
        public void ValidateSupplierRestrictionOfDespatchItemsAsync(System.Data.DataSet DsTrackableItems, string DespatchReference, string strDealerCode) {
            // A null userState is forwarded to the full overload, which does the actual queuing.
            this.ValidateSupplierRestrictionOfDespatchItemsAsync(DsTrackableItems, DespatchReference, strDealerCode, null);
        }
        
        public void ValidateSupplierRestrictionOfDespatchItemsAsync(System.Data.DataSet DsTrackableItems, string DespatchReference, string strDealerCode, object userState) {
            // The delegate is created once per proxy instance. Because it is shared, repeated
            // validations reuse the same completion handler.
            if ((this.ValidateSupplierRestrictionOfDespatchItemsOperationCompleted == null)) {
                this.ValidateSupplierRestrictionOfDespatchItemsOperationCompleted = new System.Threading.SendOrPostCallback(this.OnValidateSupplierRestrictionOfDespatchItemsOperationCompleted);
            }
            this.InvokeAsync("ValidateSupplierRestrictionOfDespatchItems", new object[] {
                        DsTrackableItems,
                        DespatchReference,
                        strDealerCode}, this.ValidateSupplierRestrictionOfDespatchItemsOperationCompleted, userState);
        }
        
        private void OnValidateSupplierRestrictionOfDespatchItemsOperationCompleted(object arg) {
            // A completed validation is reported only to subscribers. Without one, the returned
            // string and any error are both lost.
            if ((this.ValidateSupplierRestrictionOfDespatchItemsCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ValidateSupplierRestrictionOfDespatchItemsCompleted(this, new ValidateSupplierRestrictionOfDespatchItemsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// DespatchSave carries two ref parameters, DespatchID and IsSucssesfull. The service
        /// receives their current values and returns updated ones next to the DataSet result.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DespatchSave", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet DespatchSave(System.Data.DataSet dsChanges, ref int DespatchID, ref bool IsSucssesfull, int TypeOfDespatch, string strDealerCode) {
            // The ref parameters are sent with whatever values the caller's variables hold, so a
            // stale DespatchID from an earlier call goes to the service as input.
            object[] results = this.Invoke("DespatchSave", new object[] {
                        dsChanges,
                        DespatchID,
                        IsSucssesfull,
                        TypeOfDespatch,
                        strDealerCode});
            // Ref parameters come back after the return value, in signature order: results[1] is
            // DespatchID and results[2] is IsSucssesfull. For example, a call sent with DespatchID
            // 0 leaves the caller's variable holding the ID from the response.
            DespatchID = ((int)(results[1]));
            // The unboxing cast requires the response to carry a boolean here. The flag overwrites
            // the caller's variable whatever value was passed in.
            IsSucssesfull = ((bool)(results[2]));
            // The DataSet is read last, although it sits first in the array. The order of these
            // three assignments doesn't matter, because each reads a different index.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// The asynchronous overloads take DespatchID and IsSucssesfull by value, so the caller's
        /// variables never change. The returned values reach the caller only through the completion
        /// event args.
        /// </summary>
        public void DespatchSaveAsync(System.Data.DataSet dsChanges, int DespatchID, bool IsSucssesfull, int TypeOfDespatch, string strDealerCode) {
            this.DespatchSaveAsync(dsChanges, DespatchID, IsSucssesfull, TypeOfDespatch, strDealerCode, null);
        }
        
        public void DespatchSaveAsync(System.Data.DataSet dsChanges, int DespatchID, bool IsSucssesfull, int TypeOfDespatch, string strDealerCode, object userState) {
            if ((this.DespatchSaveOperationCompleted == null)) {
                this.DespatchSaveOperationCompleted = new System.Threading.SendOrPostCallback(this.OnDespatchSaveOperationCompleted);
            }
            // The current values of DespatchID and IsSucssesfull are still sent as inputs, in the
            // same positions as in the blocking call.
            this.InvokeAsync("DespatchSave", new object[] {
                        dsChanges,
                        DespatchID,
                        IsSucssesfull,
                        TypeOfDespatch,
                        strDealerCode}, this.DespatchSaveOperationCompleted, userState);
        }
        
        private void OnDespatchSaveOperationCompleted(object arg) {
            // Because of the null check, an asynchronous save with no subscriber leaves the caller
            // unaware of both the new ID and the success flag.
            if ((this.DespatchSaveCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.DespatchSaveCompleted(this, new DespatchSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// The return annotation and the parameter annotation both declare base64Binary, so the
        /// byte arrays travel as base64 text inside the XML. Every 3 bytes become 4 characters, so
        /// a 300-byte payload is sent as 400 characters.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DespatchSaveByte", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute(DataType="base64Binary")]
        public byte[] DespatchSaveByte([System.Xml.Serialization.XmlElementAttribute(DataType="base64Binary")] byte[] dsByteChanges, ref int DespatchID, ref bool IsSucssesfull, int TypeOfDespatch, string strDealerCode) {
            // The byte array goes first, followed by the two ref values and the plain arguments,
            // in the same layout as DespatchSave.
            object[] results = this.Invoke("DespatchSaveByte", new object[] {
                        dsByteChanges,
                        DespatchID,
                        IsSucssesfull,
                        TypeOfDespatch,
                        strDealerCode});
            // Index mapping matches DespatchSave: 1 is DespatchID and 2 is IsSucssesfull. The
            // decoded byte array stays at index 0.
            DespatchID = ((int)(results[1]));
            IsSucssesfull = ((bool)(results[2]));
            // The caller gets raw bytes, not a DataSet. Turning them back into data is left to the
            // caller.
            return ((byte[])(results[0]));
        }
        
        public void DespatchSaveByteAsync(byte[] dsByteChanges, int DespatchID, bool IsSucssesfull, int TypeOfDespatch, string strDealerCode) {
            // This forwards the by-value ID and flag with a null userState, so the caller's
            // variables stay untouched.
            this.DespatchSaveByteAsync(dsByteChanges, DespatchID, IsSucssesfull, TypeOfDespatch, strDealerCode, null);
        }
        
        public void DespatchSaveByteAsync(byte[] dsByteChanges, int DespatchID, bool IsSucssesfull, int TypeOfDespatch, string strDealerCode, object userState) {
            // This operation has its own delegate field, separate from DespatchSave's, so the two
            // save variants never share a completion handler.
            if ((this.DespatchSaveByteOperationCompleted == null)) {
                this.DespatchSaveByteOperationCompleted = new System.Threading.SendOrPostCallback(this.OnDespatchSaveByteOperationCompleted);
            }
            this.InvokeAsync("DespatchSaveByte", new object[] {
                        dsByteChanges,
                        DespatchID,
                        IsSucssesfull,
                        TypeOfDespatch,
                        strDealerCode}, this.DespatchSaveByteOperationCompleted, userState);
        }
        
        private void OnDespatchSaveByteOperationCompleted(object arg) {
            // When a handler is attached, it receives the byte result and the updated ref values
            // packed inside the event args.
            if ((this.DespatchSaveByteCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.DespatchSaveByteCompleted(this, new DespatchSaveByteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// SaleDespatchSave has three ref parameters, DespatchID, IsSucssesfull and sError, mixed
        /// in with six inputs, and it returns a DataSet.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleDespatchSave", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SaleDespatchSave(System.Data.DataSet dsChanges, ref int DespatchID, ref bool IsSucssesfull, int TypeOfDespatch, System.Data.DataSet dsConnect, ref string sError, int SiteID, int EmployeeID, string strDealerCode) {
            // Nine values are sent, including the current sError text, but only four come back:
            // the DataSet and the three ref parameters.
            object[] results = this.Invoke("SaleDespatchSave", new object[] {
                        dsChanges,
                        DespatchID,
                        IsSucssesfull,
                        TypeOfDespatch,
                        dsConnect,
                        sError,
                        SiteID,
                        EmployeeID,
                        strDealerCode});
            // results[1] to results[3] map to DespatchID, IsSucssesfull and sError in that order.
            // Inserting a new ref parameter before sError would shift these indexes and break the
            // casts.
            DespatchID = ((int)(results[1]));
            IsSucssesfull = ((bool)(results[2]));
            // A null element in the response makes sError null. A missing element doesn't leave
            // the old text in place, because the variable is overwritten either way.
            sError = ((string)(results[3]));
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// sError is taken by value here, so any error text the service returns reaches the caller
        /// only through the completion event.
        /// </summary>
        public void SaleDespatchSaveAsync(System.Data.DataSet dsChanges, int DespatchID, bool IsSucssesfull, int TypeOfDespatch, System.Data.DataSet dsConnect, string sError, int SiteID, int EmployeeID, string strDealerCode) {
            this.SaleDespatchSaveAsync(dsChanges, DespatchID, IsSucssesfull, TypeOfDespatch, dsConnect, sError, SiteID, EmployeeID, strDealerCode, null);
        }
        
        public void SaleDespatchSaveAsync(System.Data.DataSet dsChanges, int DespatchID, bool IsSucssesfull, int TypeOfDespatch, System.Data.DataSet dsConnect, string sError, int SiteID, int EmployeeID, string strDealerCode, object userState) {
            if ((this.SaleDespatchSaveOperationCompleted == null)) {
                this.SaleDespatchSaveOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaleDespatchSaveOperationCompleted);
            }
            // The order must match the blocking call exactly: dsConnect comes fifth and sError
            // sixth, before SiteID and EmployeeID.
            this.InvokeAsync("SaleDespatchSave", new object[] {
                        dsChanges,
                        DespatchID,
                        IsSucssesfull,
                        TypeOfDespatch,
                        dsConnect,
                        sError,
                        SiteID,
                        EmployeeID,
                        strDealerCode}, this.SaleDespatchSaveOperationCompleted, userState);
        }
        
        private void OnSaleDespatchSaveOperationCompleted(object arg) {
            // The SaleDespatchSave event has its own args type, which wraps the four-entry results
            // array together with any error.
            if ((this.SaleDespatchSaveCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.SaleDespatchSaveCompleted(this, new SaleDespatchSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// The response of this cancel operation is typed as object and not as a specific type.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/UpdateDespatchStatusForCancel", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public object UpdateDespatchStatusForCancel(int DespatchID, string DealerCode) {
            object[] results = this.Invoke("UpdateDespatchStatusForCancel", new object[] {
                        DespatchID,
                        DealerCode});
            // The cast to object does nothing. Callers receive whatever the XML serializer built
            // from the response element and must check its runtime type before using it.
            return ((object)(results[0]));
        }
        
        public void UpdateDespatchStatusForCancelAsync(int DespatchID, string DealerCode) {
            // The ID and dealer code are forwarded with a null userState.
            this.UpdateDespatchStatusForCancelAsync(DespatchID, DealerCode, null);
        }
        
        public void UpdateDespatchStatusForCancelAsync(int DespatchID, string DealerCode, object userState) {
            if ((this.UpdateDespatchStatusForCancelOperationCompleted == null)) {
                this.UpdateDespatchStatusForCancelOperationCompleted = new System.Threading.SendOrPostCallback(this.OnUpdateDespatchStatusForCancelOperationCompleted);
            }
            this.InvokeAsync("UpdateDespatchStatusForCancel", new object[] {
                        DespatchID,
                        DealerCode}, this.UpdateDespatchStatusForCancelOperationCompleted, userState);
        }
        
        private void OnUpdateDespatchStatusForCancelOperationCompleted(object arg) {
            if ((this.UpdateDespatchStatusForCancelCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.UpdateDespatchStatusForCancelCompleted(this, new UpdateDespatchStatusForCancelCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// In DespatchDetailSave only DespatchDetailID is a ref parameter. DespatchID and the site,
        /// location and destination IDs are inputs only.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DespatchDetailSave", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet DespatchDetailSave(System.Data.DataSet dsChanges, int DespatchID, ref int DespatchDetailID, int SiteID, int LocationID, int DestinationSiteID, int TypeOfDespatch, string strDealerCode) {
            // The results array holds two entries, the DataSet and DespatchDetailID. DespatchID is
            // sent by value and is not returned.
            object[] results = this.Invoke("DespatchDetailSave", new object[] {
                        dsChanges,
                        DespatchID,
                        DespatchDetailID,
                        SiteID,
                        LocationID,
                        DestinationSiteID,
                        TypeOfDespatch,
                        strDealerCode});
            // The updated detail ID overwrites the caller's variable. For example, passing 0 for a
            // new detail gives back the ID the response carries.
            DespatchDetailID = ((int)(results[1]));
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <summary>
        /// DespatchDetailID is by value here, so a new detail ID is available only in the
        /// completion event args.
        /// </summary>
        public void DespatchDetailSaveAsync(System.Data.DataSet dsChanges, int DespatchID, int DespatchDetailID, int SiteID, int LocationID, int DestinationSiteID, int TypeOfDespatch, string strDealerCode) {
            this.DespatchDetailSaveAsync(dsChanges, DespatchID, DespatchDetailID, SiteID, LocationID, DestinationSiteID, TypeOfDespatch, strDealerCode, null);
        }
        
        public void DespatchDetailSaveAsync(System.Data.DataSet dsChanges, int DespatchID, int DespatchDetailID, int SiteID, int LocationID, int DestinationSiteID, int TypeOfDespatch, string strDealerCode, object userState) {
            if ((this.DespatchDetailSaveOperationCompleted == null)) {
                this.DespatchDetailSaveOperationCompleted = new System.Threading.SendOrPostCallback(this.OnDespatchDetailSaveOperationCompleted);
            }
            this.InvokeAsync("DespatchDetailSave", new object[] {
                        dsChanges,
                        DespatchID,
                        DespatchDetailID,
                        SiteID,
                        LocationID,
                        DestinationSiteID,
                        TypeOfDespatch,
                        strDealerCode}, this.DespatchDetailSaveOperationCompleted, userState);
        }
        
        private void OnDespatchDetailSaveOperationCompleted(object arg) {
            if ((this.DespatchDetailSaveCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.DespatchDetailSaveCompleted(this, new DespatchDetailSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// DespatchFinalise returns nothing, so success is signalled only by the call ending
        /// without an exception.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DespatchFinalise", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public void DespatchFinalise(int DespatchID, int EmployeeID, int TypeOfDespatch, string strDealerCode) {
            // The results array from Invoke is ignored. The call still blocks, and a SOAP fault
            // still surfaces as an exception, which is the only sign of failure.
            this.Invoke("DespatchFinalise", new object[] {
                        DespatchID,
                        EmployeeID,
                        TypeOfDespatch,
                        strDealerCode});
        }
        
        public void DespatchFinaliseAsync(int DespatchID, int EmployeeID, int TypeOfDespatch, string strDealerCode) {
            this.DespatchFinaliseAsync(DespatchID, EmployeeID, TypeOfDespatch, strDealerCode, null);
        }
        
        public void DespatchFinaliseAsync(int DespatchID, int EmployeeID, int TypeOfDespatch, string strDealerCode, object userState) {
            if ((this.DespatchFinaliseOperationCompleted == null)) {
                this.DespatchFinaliseOperationCompleted = new System.Threading.SendOrPostCallback(this.OnDespatchFinaliseOperationCompleted);
            }
            this.InvokeAsync("DespatchFinalise", new object[] {
                        DespatchID,
                        EmployeeID,
                        TypeOfDespatch,
                        strDealerCode}, this.DespatchFinaliseOperationCompleted, userState);
        }
        
        private void OnDespatchFinaliseOperationCompleted(object arg) {
            // Because there is no return value, the plain AsyncCompletedEventArgs is used. It
            // carries only Error, Cancelled and UserState.
            if ((this.DespatchFinaliseCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.DespatchFinaliseCompleted(this, new System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// This operation takes the same four arguments as DespatchFinalise but has a distinct
        /// SOAPAction and operation name, so the two can't be swapped by changing only the
        /// arguments.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DespatchFinaliseForDSIntegration", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public void DespatchFinaliseForDSIntegration(int DespatchID, int EmployeeID, int TypeOfDespatch, string strDealerCode) {
            // The name string has to match this method's name, not DespatchFinalise. Otherwise
            // Invoke would pick the other operation's metadata.
            this.Invoke("DespatchFinaliseForDSIntegration", new object[] {
                        DespatchID,
                        EmployeeID,
                        TypeOfDespatch,
                        strDealerCode});
        }
        
        public void DespatchFinaliseForDSIntegrationAsync(int DespatchID, int EmployeeID, int TypeOfDespatch, string strDealerCode) {
            this.DespatchFinaliseForDSIntegrationAsync(DespatchID, EmployeeID, TypeOfDespatch, strDealerCode, null);
        }
        
        public void DespatchFinaliseForDSIntegrationAsync(int DespatchID, int EmployeeID, int TypeOfDespatch, string strDealerCode, object userState) {
            if ((this.DespatchFinaliseForDSIntegrationOperationCompleted == null)) {
                this.DespatchFinaliseForDSIntegrationOperationCompleted = new System.Threading.SendOrPostCallback(this.OnDespatchFinaliseForDSIntegrationOperationCompleted);
            }
            this.InvokeAsync("DespatchFinaliseForDSIntegration", new object[] {
                        DespatchID,
                        EmployeeID,
                        TypeOfDespatch,
                        strDealerCode}, this.DespatchFinaliseForDSIntegrationOperationCompleted, userState);
        }
        
        private void OnDespatchFinaliseForDSIntegrationOperationCompleted(object arg) {
            // A failure of this integration finalise shows up only in the Error of the args. If
            // nobody subscribes, it is lost.
            if ((this.DespatchFinaliseForDSIntegrationCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.DespatchFinaliseForDSIntegrationCompleted(this, new System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// The print lookup is keyed by DespatchID and despatch type and returns a DataSet.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DespatchPrintSelect", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet DespatchPrintSelect(int DespatchID, int TypeOfDespatch, string strDealerCode) {
            // Three arguments go in signature order, the dealer code last.
            object[] results = this.Invoke("DespatchPrintSelect", new object[] {
                        DespatchID,
                        TypeOfDespatch,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        public void DespatchPrintSelectAsync(int DespatchID, int TypeOfDespatch, string strDealerCode) {
            this.DespatchPrintSelectAsync(DespatchID, TypeOfDespatch, strDealerCode, null);
        }
        
        public void DespatchPrintSelectAsync(int DespatchID, int TypeOfDespatch, string strDealerCode, object userState) {
            if ((this.DespatchPrintSelectOperationCompleted == null)) {
                this.DespatchPrintSelectOperationCompleted = new System.Threading.SendOrPostCallback(this.OnDespatchPrintSelectOperationCompleted);
            }
            this.InvokeAsync("DespatchPrintSelect", new object[] {
                        DespatchID,
                        TypeOfDespatch,
                        strDealerCode}, this.DespatchPrintSelectOperationCompleted, userState);
        }
        
        private void OnDespatchPrintSelectOperationCompleted(object arg) {
            // The event args type specific to the print lookup wraps the returned DataSet together
            // with the error and cancel state.
            if ((this.DespatchPrintSelectCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.DespatchPrintSelectCompleted(this, new DespatchPrintSelectCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// This lookup takes only the despatch ID and the dealer code, without a despatch type.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DespatchedTrackableNumbersList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet DespatchedTrackableNumbersList(int DespatchID, string strDealerCode) {
            // The two-element request array mirrors the signature, so adding a parameter means
            // changing the signature, this array and both Async overloads together.
            object[] results = this.Invoke("DespatchedTrackableNumbersList", new object[] {
                        DespatchID,
                        strDealerCode});
            return ((System.Data.DataSet)(results[0]));
        }
        
        public void DespatchedTrackableNumbersListAsync(int DespatchID, string strDealerCode) {
            this.DespatchedTrackableNumbersListAsync(DespatchID, strDealerCode, null);
        }
        
        public void DespatchedTrackableNumbersListAsync(int DespatchID, string strDealerCode, object userState) {
            if ((this.DespatchedTrackableNumbersListOperationCompleted == null)) {
                this.DespatchedTrackableNumbersListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnDespatchedTrackableNumbersListOperationCompleted);
            }
            this.InvokeAsync("DespatchedTrackableNumbersList", new object[] {
                        DespatchID,
                        strDealerCode}, this.DespatchedTrackableNumbersListOperationCompleted, userState);
        }
        
        private void OnDespatchedTrackableNumbersListOperationCompleted(object arg) {
            // Without a subscriber, the list of trackable numbers from an asynchronous call is
            // discarded.
            if ((this.DespatchedTrackableNumbersListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.DespatchedTrackableNumbersListCompleted(this, new DespatchedTrackableNumbersListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Unlike its neighbours, this list is keyed by ProductID and SiteID and not by a despatch
        /// ID.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DespatchedBatchList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet DespatchedBatchList(int ProductID, int SiteID, string strDealerCode) {
            object[] results = this.Invoke("DespatchedBatchList", new object[] {
                        ProductID,
                        SiteID,
                        strDealerCode});
            // The batch DataSet is the only value returned. Index 0 holds it.
            return ((System.Data.DataSet)(results[0]));
        }
        
        public void DespatchedBatchListAsync(int ProductID, int SiteID, string strDealerCode) {
            this.DespatchedBatchListAsync(ProductID, SiteID, strDealerCode, null);
        }
        
        public void DespatchedBatchListAsync(int ProductID, int SiteID, string strDealerCode, object userState) {
            // This delegate field is separate from the other operations' fields, which keeps each
            // asynchronous completion routed to its own handler.
            if ((this.DespatchedBatchListOperationCompleted == null)) {
                this.DespatchedBatchListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnDespatchedBatchListOperationCompleted);
            }
            this.InvokeAsync("DespatchedBatchList", new object[] {
                        ProductID,
                        SiteID,
                        strDealerCode}, this.DespatchedBatchListOperationCompleted, userState);
        }
        
        private void OnDespatchedBatchListOperationCompleted(object arg) {
            if ((this.DespatchedBatchListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.DespatchedBatchListCompleted(this, new DespatchedBatchListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Before sending, the proxy reads the member named cCalritroAuthenticationValue and writes
        /// its value as a SOAP header. Among the operations here, only this one carries that
        /// header. Renaming the member without updating the string breaks the call at run time.
        /// </summary>
        [System.Web.Services.Protocols.SoapHeaderAttribute("cCalritroAuthenticationValue")]
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DespatchPrintLoadData", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet DespatchPrintLoadData(bool bPrintInvoice, bool bPrintDespatch, bool bPrintCashBack, bool bPrintTermsAndConditions, bool bPrintLable, bool bPrintConnectionList, bool bPrintConnection, int InvoiceID, int DespatchID, int SaleOrderID, int DeliveryMethodID, int CustomerID, int WorkStationID, string strDealerCode, bool bExportSerials) {
            // Fifteen arguments are sent: seven boolean print flags, six integer IDs, the dealer
            // code, and bExportSerials last. That final position must be kept in this array and in
            // both Async overloads.
            object[] results = this.Invoke("DespatchPrintLoadData", new object[] {
                        bPrintInvoice,
                        bPrintDespatch,
                        bPrintCashBack,
                        bPrintTermsAndConditions,
                        bPrintLable,
                        bPrintConnectionList,
                        bPrintConnection,
                        InvoiceID,
                        DespatchID,
                        SaleOrderID,
                        DeliveryMethodID,
                        CustomerID,
                        WorkStationID,
                        strDealerCode,
                        bExportSerials});
            // One DataSet comes back, holding whatever print sections the flags requested.
            return ((System.Data.DataSet)(results[0]));
        }
        
        public void DespatchPrintLoadDataAsync(bool bPrintInvoice, bool bPrintDespatch, bool bPrintCashBack, bool bPrintTermsAndConditions, bool bPrintLable, bool bPrintConnectionList, bool bPrintConnection, int InvoiceID, int DespatchID, int SaleOrderID, int DeliveryMethodID, int CustomerID, int WorkStationID, string strDealerCode, bool bExportSerials) {
            // The long argument list is forwarded unchanged with a null userState. Reordering any
            // two same-typed arguments here would compile without error but send wrong values.
            this.DespatchPrintLoadDataAsync(bPrintInvoice, bPrintDespatch, bPrintCashBack, bPrintTermsAndConditions, bPrintLable, bPrintConnectionList, bPrintConnection, InvoiceID, DespatchID, SaleOrderID, DeliveryMethodID, CustomerID, WorkStationID, strDealerCode, bExportSerials, null);
        }
        
        /// <summary>
        /// The header attribute sits on the blocking method, and InvokeAsync reads the same
        /// method's metadata by name, so the asynchronous request carries the header too.
        /// </summary>
        public void DespatchPrintLoadDataAsync(bool bPrintInvoice, bool bPrintDespatch, bool bPrintCashBack, bool bPrintTermsAndConditions, bool bPrintLable, bool bPrintConnectionList, bool bPrintConnection, int InvoiceID, int DespatchID, int SaleOrderID, int DeliveryMethodID, int CustomerID, int WorkStationID, string strDealerCode, bool bExportSerials, object userState) {
            if ((this.DespatchPrintLoadDataOperationCompleted == null)) {
                this.DespatchPrintLoadDataOperationCompleted = new System.Threading.SendOrPostCallback(this.OnDespatchPrintLoadDataOperationCompleted);
            }
            this.InvokeAsync("DespatchPrintLoadData", new object[] {
                        bPrintInvoice,
                        bPrintDespatch,
                        bPrintCashBack,
                        bPrintTermsAndConditions,
                        bPrintLable,
                        bPrintConnectionList,
                        bPrintConnection,
                        InvoiceID,
                        DespatchID,
                        SaleOrderID,
                        DeliveryMethodID,
                        CustomerID,
                        WorkStationID,
                        strDealerCode,
                        bExportSerials}, this.DespatchPrintLoadDataOperationCompleted, userState);
        }
        
        private void OnDespatchPrintLoadDataOperationCompleted(object arg) {
            // When a handler is attached, the print data and any error reach it through the
            // operation-specific args.
            if ((this.DespatchPrintLoadDataCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.DespatchPrintLoadDataCompleted(this, new DespatchPrintLoadDataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <summary>
        /// Of the operations here, only this one comes with just a blocking method, so it has no
        /// event-based call on this proxy.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DespatchListBySaleOrderID", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet DespatchListBySaleOrderID(int SaleOrderID, int TypeOfDespatch, string strDealerCode) {
            // The request is keyed by sale order instead of by despatch, with the type and dealer
            // code following in signature order.
            object[] results = this.Invoke("DespatchListBySaleOrderID", new object[] {
                        SaleOrderID,
                        TypeOfDespatch,
                        strDealerCode});
            // The returned DataSet comes straight from index 0, and the call throws instead of
            // returning if the service reports a fault.
            return ((System.Data.DataSet)(results[0]));
        }
    }
}

#pragma warning restore 1591
