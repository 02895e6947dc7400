/*
 * Client-side SOAP stubs for remote operations of the wsMain service covering mail-merge
 * documents, templates and fields, call views and customer or lead communication history. Each
 * operation has up to three parts. A blocking method packs its arguments into an object array in
 * parameter order, calls Invoke, and casts element zero of the reply to its return type. An Async
 * overload pair starts InvokeAsync with a SendOrPostCallback that is built once per instance and
 * cached in a field. A private On...Completed method turns the library's InvokeCompletedEventArgs
 * into a typed event-args object and raises the matching event.
 */
namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    using System.Diagnostics;
    using System.Web.Services;
    using System.ComponentModel;
    using System.Web.Services.Protocols;
    using System;
    using System.Xml.Serialization;
    using System.Data;
    
    
    /// <remarks/>
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        
        /// <summary>
        /// Receives the finished UpdateMailMergeDocument call from the base class. InvokeAsync
        /// posts completion through an AsyncOperation, so this runs on the synchronization context
        /// that was current when the call started, such as a UI thread.
        /// </summary>
        private void OnUpdateMailMergeDocumentOperationCompleted(object arg) {
            // If nothing is subscribed, the reply and any error it carries are discarded silently.
            // The null test also keeps an empty event from being invoked.
            if ((this.UpdateMailMergeDocumentCompleted != null)) {
                // The base class hands the callback an InvokeCompletedEventArgs boxed as object,
                // and the cast here relies on that.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Results, Error, Cancelled and UserState are passed on unchanged. The subscriber
                // can then tell a fault or cancellation from a normal reply and match it to the
                // userState given at the start.
                this.UpdateMailMergeDocumentCompleted(this, new UpdateMailMergeDocumentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SearchMailMergeDocuments", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SearchMailMergeDocuments(string sTemplateName, string strDealerCode) {
            // Invoke finds this method's SOAP metadata by the name string, so the string must stay
            // equal to the C# method name. The arguments are mapped to the wrapped request's
            // elements by position, so the array order must follow the parameter list. The call
            // blocks until the reply arrives, and a SOAP fault is thrown as an exception rather
            // than returned.
            object[] results = this.Invoke("SearchMailMergeDocuments", new object[] {
                        sTemplateName,
                        strDealerCode});
            // Element zero holds the deserialized return value. The DataSet is rebuilt from the
            // reply XML, and a null value in the reply simply comes back as null from this cast.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void SearchMailMergeDocumentsAsync(string sTemplateName, string strDealerCode) {
            // Forwards with a null userState, so the completion event for this call carries a null
            // UserState and cannot be told apart from other untagged calls.
            this.SearchMailMergeDocumentsAsync(sTemplateName, strDealerCode, null);
        }
        
        /// <remarks/>
        public void SearchMailMergeDocumentsAsync(string sTemplateName, string strDealerCode, object userState) {
            // The callback delegate is created on first use and stored in a field. Later calls on
            // the same instance reuse it instead of allocating a new delegate each time.
            if ((this.SearchMailMergeDocumentsOperationCompleted == null)) {
                // The delegate targets the private handler below, which raises the typed
                // SearchMailMergeDocumentsCompleted event.
                this.SearchMailMergeDocumentsOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSearchMailMergeDocumentsOperationCompleted);
            }
            // InvokeAsync returns at once and later delivers the reply to the cached callback. The
            // base class tracks a non-null userState for the pending call, so passing one that is
            // still in use by a pending call makes InvokeAsync throw.
            this.InvokeAsync("SearchMailMergeDocuments", new object[] {
                        sTemplateName,
                        strDealerCode}, this.SearchMailMergeDocumentsOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler for SearchMailMergeDocumentsAsync. It is reached only through the
        /// delegate cached in the method above.
        /// </summary>
        private void OnSearchMailMergeDocumentsOperationCompleted(object arg) {
            // A call started with no subscriber attached still runs on the server, but its DataSet
            // is lost here.
            if ((this.SearchMailMergeDocumentsCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The typed args wrap the raw Results array. A subscriber reads the DataSet
                // through them rather than indexing Results itself.
                this.SearchMailMergeDocumentsCompleted(this, new SearchMailMergeDocumentsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SearchMailMergeDocumentsList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet SearchMailMergeDocumentsList(string sTemplateName, string strDealerCode, int iMailMergeTypeID) {
            // Sends three values in this order: template name, dealer code, then the type id.
            // Swapping the two strings would still compile, but each value would then travel under
            // the other element name.
            object[] results = this.Invoke("SearchMailMergeDocumentsList", new object[] {
                        sTemplateName,
                        strDealerCode,
                        iMailMergeTypeID});
            // Same unpacking as SearchMailMergeDocuments. Only the request differs, by the extra
            // int argument.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void SearchMailMergeDocumentsListAsync(string sTemplateName, string strDealerCode, int iMailMergeTypeID) {
            // Convenience overload that passes a null userState to the four-argument form.
            this.SearchMailMergeDocumentsListAsync(sTemplateName, strDealerCode, iMailMergeTypeID, null);
        }
        
        /// <remarks/>
        public void SearchMailMergeDocumentsListAsync(string sTemplateName, string strDealerCode, int iMailMergeTypeID, object userState) {
            // Each operation keeps its own cached delegate, so this field is separate from the one
            // used by SearchMailMergeDocumentsAsync.
            if ((this.SearchMailMergeDocumentsListOperationCompleted == null)) {
                this.SearchMailMergeDocumentsListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSearchMailMergeDocumentsListOperationCompleted);
            }
            // The object array here must list the same three values in the same order as the
            // blocking method above, or the two paths would send different requests for the same
            // inputs.
            this.InvokeAsync("SearchMailMergeDocumentsList", new object[] {
                        sTemplateName,
                        strDealerCode,
                        iMailMergeTypeID}, this.SearchMailMergeDocumentsListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises SearchMailMergeDocumentsListCompleted once the asynchronous list call finishes,
        /// whether it succeeded, failed or was cancelled.
        /// </summary>
        private void OnSearchMailMergeDocumentsListOperationCompleted(object arg) {
            if ((this.SearchMailMergeDocumentsListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Error is non-null when the call failed. In that case Results cannot be relied
                // on, and the subscriber is expected to check Error first.
                this.SearchMailMergeDocumentsListCompleted(this, new SearchMailMergeDocumentsListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CheckTemplateName", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public bool CheckTemplateName(string sTemplateName, string strDealerCode) {
            // Two string arguments, template name then dealer code, sent in the same order as
            // SearchMailMergeDocuments.
            object[] results = this.Invoke("CheckTemplateName", new object[] {
                        sTemplateName,
                        strDealerCode});
            // Unboxing to bool needs a boxed bool in element zero. Unlike the DataSet casts, a
            // missing value here makes the cast throw instead of producing false.
            return ((bool)(results[0]));
        }
        
        /// <remarks/>
        public void CheckTemplateNameAsync(string sTemplateName, string strDealerCode) {
            // Starts the check with no userState. Callers that fire several checks at once need
            // the three-argument overload to tell the replies apart.
            this.CheckTemplateNameAsync(sTemplateName, strDealerCode, null);
        }
        
        /// <remarks/>
        public void CheckTemplateNameAsync(string sTemplateName, string strDealerCode, object userState) {
            // Lazily creates the CheckTemplateName callback the first time any asynchronous check
            // is started on this instance.
            if ((this.CheckTemplateNameOperationCompleted == null)) {
                this.CheckTemplateNameOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCheckTemplateNameOperationCompleted);
            }
            // The reply's bool is not returned from this call. It reaches the caller only through
            // CheckTemplateNameCompleted.
            this.InvokeAsync("CheckTemplateName", new object[] {
                        sTemplateName,
                        strDealerCode}, this.CheckTemplateNameOperationCompleted, userState);
        }
        
        /// <summary>
        /// Invoked by the base class for every finished CheckTemplateName call started through
        /// CheckTemplateNameAsync.
        /// </summary>
        private void OnCheckTemplateNameOperationCompleted(object arg) {
            if ((this.CheckTemplateNameCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The bool result stays inside Results until the subscriber reads it from the
                // typed args.
                this.CheckTemplateNameCompleted(this, new CheckTemplateNameCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/MailMergeTypeList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet MailMergeTypeList(int intMailMergeTypeID, string strDealerCode) {
            // The int type id comes first and the dealer code second, the reverse of the search
            // calls above, so the array must keep this order.
            object[] results = this.Invoke("MailMergeTypeList", new object[] {
                        intMailMergeTypeID,
                        strDealerCode});
            // Returns whatever DataSet the service sends back. This code applies no filtering by
            // type id; the service receives the id as sent.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void MailMergeTypeListAsync(int intMailMergeTypeID, string strDealerCode) {
            // Forwards to the userState overload with null.
            this.MailMergeTypeListAsync(intMailMergeTypeID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void MailMergeTypeListAsync(int intMailMergeTypeID, string strDealerCode, object userState) {
            // The first asynchronous call on an instance creates this delegate, and it is reused
            // for all later MailMergeTypeList calls on that instance.
            if ((this.MailMergeTypeListOperationCompleted == null)) {
                this.MailMergeTypeListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnMailMergeTypeListOperationCompleted);
            }
            // Argument order repeats the blocking call: type id, then dealer code.
            this.InvokeAsync("MailMergeTypeList", new object[] {
                        intMailMergeTypeID,
                        strDealerCode}, this.MailMergeTypeListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler for MailMergeTypeListAsync, run on the context captured when that
        /// call was started.
        /// </summary>
        private void OnMailMergeTypeListOperationCompleted(object arg) {
            if ((this.MailMergeTypeListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Passes the four completion values through without reading or changing them.
                this.MailMergeTypeListCompleted(this, new MailMergeTypeListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/MailMergeFieldList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet MailMergeFieldList(int intMailMergeTypeID, int intTemplateID, string strDealerCode) {
            // Three arguments: type id, template id, dealer code. Both ints are value types and
            // can never be null, so 0 is sent when the caller passes 0.
            object[] results = this.Invoke("MailMergeFieldList", new object[] {
                        intMailMergeTypeID,
                        intTemplateID,
                        strDealerCode});
            // Element zero is cast to DataSet, and a null reply value yields null.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void MailMergeFieldListAsync(int intMailMergeTypeID, int intTemplateID, string strDealerCode) {
            // Shorthand that supplies a null userState.
            this.MailMergeFieldListAsync(intMailMergeTypeID, intTemplateID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void MailMergeFieldListAsync(int intMailMergeTypeID, int intTemplateID, string strDealerCode, object userState) {
            // The field is tested before assignment, so repeated calls never replace a delegate
            // that is already cached.
            if ((this.MailMergeFieldListOperationCompleted == null)) {
                this.MailMergeFieldListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnMailMergeFieldListOperationCompleted);
            }
            // Order matches MailMergeFieldList: type id at index 0, template id at 1, dealer code
            // at 2.
            this.InvokeAsync("MailMergeFieldList", new object[] {
                        intMailMergeTypeID,
                        intTemplateID,
                        strDealerCode}, this.MailMergeFieldListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises MailMergeFieldListCompleted with the outcome of the asynchronous field list
        /// request.
        /// </summary>
        private void OnMailMergeFieldListOperationCompleted(object arg) {
            if ((this.MailMergeFieldListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The typed args carry the same UserState that was passed to
                // MailMergeFieldListAsync, letting the subscriber match the reply to its request.
                this.MailMergeFieldListCompleted(this, new MailMergeFieldListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaveMailMergeTemplateFieldConfiguration", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public int SaveMailMergeTemplateFieldConfiguration(System.Data.DataSet dsChanges, int intTemplateID, string strDealerCode) {
            // The DataSet is serialized into the request XML, so the server works on its own copy.
            // Nothing the server does is written back into the caller's dsChanges object.
            object[] results = this.Invoke("SaveMailMergeTemplateFieldConfiguration", new object[] {
                        dsChanges,
                        intTemplateID,
                        strDealerCode});
            // Element zero must be a boxed int for this unboxing cast to succeed. The number is
            // returned as the service sent it, without interpretation here.
            return ((int)(results[0]));
        }
        
        /// <remarks/>
        public void SaveMailMergeTemplateFieldConfigurationAsync(System.Data.DataSet dsChanges, int intTemplateID, string strDealerCode) {
            // Passes null as userState along with the DataSet, template id and dealer code.
            this.SaveMailMergeTemplateFieldConfigurationAsync(dsChanges, intTemplateID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void SaveMailMergeTemplateFieldConfigurationAsync(System.Data.DataSet dsChanges, int intTemplateID, string strDealerCode, object userState) {
            // Each save operation shares one cached delegate per instance, created here on the
            // first asynchronous save.
            if ((this.SaveMailMergeTemplateFieldConfigurationOperationCompleted == null)) {
                this.SaveMailMergeTemplateFieldConfigurationOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSaveMailMergeTemplateFieldConfigurationOperationCompleted);
            }
            // The dsChanges object is serialized when the request is sent, so changing it again
            // before completion risks the server receiving the later state. Callers should leave
            // it untouched until the completed event.
            this.InvokeAsync("SaveMailMergeTemplateFieldConfiguration", new object[] {
                        dsChanges,
                        intTemplateID,
                        strDealerCode}, this.SaveMailMergeTemplateFieldConfigurationOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler for the asynchronous template field save.
        /// </summary>
        private void OnSaveMailMergeTemplateFieldConfigurationOperationCompleted(object arg) {
            if ((this.SaveMailMergeTemplateFieldConfigurationCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The int result stays in Results. Failures arrive through Error rather than as a
                // special return value.
                this.SaveMailMergeTemplateFieldConfigurationCompleted(this, new SaveMailMergeTemplateFieldConfigurationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GetMailMergeTemplateFields", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet GetMailMergeTemplateFields(int intTemplateID, string strDealerCode) {
            // Sends template id then dealer code. The id is a plain int, so negative or zero
            // values go out unchanged.
            object[] results = this.Invoke("GetMailMergeTemplateFields", new object[] {
                        intTemplateID,
                        strDealerCode});
            // Returns the DataSet built from the reply, or null if the reply held none.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void GetMailMergeTemplateFieldsAsync(int intTemplateID, string strDealerCode) {
            // Forwards with no userState.
            this.GetMailMergeTemplateFieldsAsync(intTemplateID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void GetMailMergeTemplateFieldsAsync(int intTemplateID, string strDealerCode, object userState) {
            // Caches the callback for GetMailMergeTemplateFields on first use.
            if ((this.GetMailMergeTemplateFieldsOperationCompleted == null)) {
                this.GetMailMergeTemplateFieldsOperationCompleted = new System.Threading.SendOrPostCallback(this.OnGetMailMergeTemplateFieldsOperationCompleted);
            }
            // Mirrors the blocking call's argument order exactly.
            this.InvokeAsync("GetMailMergeTemplateFields", new object[] {
                        intTemplateID,
                        strDealerCode}, this.GetMailMergeTemplateFieldsOperationCompleted, userState);
        }
        
        /// <summary>
        /// Runs when GetMailMergeTemplateFieldsAsync finishes and forwards the outcome to
        /// subscribers.
        /// </summary>
        private void OnGetMailMergeTemplateFieldsOperationCompleted(object arg) {
            if ((this.GetMailMergeTemplateFieldsCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Builds the typed args from the raw completion values so subscribers get the
                // DataSet without casting Results themselves.
                this.GetMailMergeTemplateFieldsCompleted(this, new GetMailMergeTemplateFieldsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DeleteMailMergeTemplateFields", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public int DeleteMailMergeTemplateFields(int intTemplateID, string strDealerCode) {
            // Same two arguments as GetMailMergeTemplateFields, in the same order.
            object[] results = this.Invoke("DeleteMailMergeTemplateFields", new object[] {
                        intTemplateID,
                        strDealerCode});
            // Unboxes the int that the service returns for the delete call.
            return ((int)(results[0]));
        }
        
        /// <remarks/>
        public void DeleteMailMergeTemplateFieldsAsync(int intTemplateID, string strDealerCode) {
            // Starts the delete without a userState token.
            this.DeleteMailMergeTemplateFieldsAsync(intTemplateID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void DeleteMailMergeTemplateFieldsAsync(int intTemplateID, string strDealerCode, object userState) {
            // The delete operation gets its own cached delegate, distinct from the template delete
            // below.
            if ((this.DeleteMailMergeTemplateFieldsOperationCompleted == null)) {
                this.DeleteMailMergeTemplateFieldsOperationCompleted = new System.Threading.SendOrPostCallback(this.OnDeleteMailMergeTemplateFieldsOperationCompleted);
            }
            // The request is sent on a background path and this method returns before the server
            // acts.
            this.InvokeAsync("DeleteMailMergeTemplateFields", new object[] {
                        intTemplateID,
                        strDealerCode}, this.DeleteMailMergeTemplateFieldsOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler for DeleteMailMergeTemplateFieldsAsync.
        /// </summary>
        private void OnDeleteMailMergeTemplateFieldsOperationCompleted(object arg) {
            if ((this.DeleteMailMergeTemplateFieldsCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Cancelled is set when the call was cancelled through the base class, and the
                // subscriber sees it here.
                this.DeleteMailMergeTemplateFieldsCompleted(this, new DeleteMailMergeTemplateFieldsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DeleteMailMergeTemplate", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public int DeleteMailMergeTemplate(int intTemplateID, int MailMergeTypeID, string strDealerCode) {
            // Three arguments: template id, the type id named MailMergeTypeID, then dealer code.
            // The parameter keeps that name because the wrapped request's element names come from
            // the parameter names.
            object[] results = this.Invoke("DeleteMailMergeTemplate", new object[] {
                        intTemplateID,
                        MailMergeTypeID,
                        strDealerCode});
            // Returns the server's int for this delete, cast from element zero.
            return ((int)(results[0]));
        }
        
        /// <remarks/>
        public void DeleteMailMergeTemplateAsync(int intTemplateID, int MailMergeTypeID, string strDealerCode) {
            // Passes a null userState to the four-argument overload.
            this.DeleteMailMergeTemplateAsync(intTemplateID, MailMergeTypeID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void DeleteMailMergeTemplateAsync(int intTemplateID, int MailMergeTypeID, string strDealerCode, object userState) {
            // Caches the DeleteMailMergeTemplate callback the first time it is needed.
            if ((this.DeleteMailMergeTemplateOperationCompleted == null)) {
                this.DeleteMailMergeTemplateOperationCompleted = new System.Threading.SendOrPostCallback(this.OnDeleteMailMergeTemplateOperationCompleted);
            }
            // Argument order follows the blocking form: template id, type id, dealer code.
            this.InvokeAsync("DeleteMailMergeTemplate", new object[] {
                        intTemplateID,
                        MailMergeTypeID,
                        strDealerCode}, this.DeleteMailMergeTemplateOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises DeleteMailMergeTemplateCompleted when the asynchronous delete returns.
        /// </summary>
        private void OnDeleteMailMergeTemplateOperationCompleted(object arg) {
            if ((this.DeleteMailMergeTemplateCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Passes the raw completion values into the typed args without inspecting them.
                this.DeleteMailMergeTemplateCompleted(this, new DeleteMailMergeTemplateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/MailMergeTemplateSearchForChannelCustome" +
            "rTypeList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet MailMergeTemplateSearchForChannelCustomerTypeList(int ChannelID, int CustomerTypeID, int MailMergeTypeID, string strDealerCode) {
            // The SOAPAction in the attribute above is split into two string literals, but the
            // compiler joins them into one constant. The four values go out as channel, customer
            // type, mail-merge type, then dealer code.
            object[] results = this.Invoke("MailMergeTemplateSearchForChannelCustomerTypeList", new object[] {
                        ChannelID,
                        CustomerTypeID,
                        MailMergeTypeID,
                        strDealerCode});
            // Cast of element zero to DataSet, giving null if the reply carries none.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void MailMergeTemplateSearchForChannelCustomerTypeListAsync(int ChannelID, int CustomerTypeID, int MailMergeTypeID, string strDealerCode) {
            // Supplies null for userState and forwards all four filter values.
            this.MailMergeTemplateSearchForChannelCustomerTypeListAsync(ChannelID, CustomerTypeID, MailMergeTypeID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void MailMergeTemplateSearchForChannelCustomerTypeListAsync(int ChannelID, int CustomerTypeID, int MailMergeTypeID, string strDealerCode, object userState) {
            // The delegate for this search is built once per instance and reused.
            if ((this.MailMergeTemplateSearchForChannelCustomerTypeListOperationCompleted == null)) {
                this.MailMergeTemplateSearchForChannelCustomerTypeListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnMailMergeTemplateSearchForChannelCustomerTypeListOperationCompleted);
            }
            // Keeps the same four-value order as the blocking call, so both paths send the same
            // request.
            this.InvokeAsync("MailMergeTemplateSearchForChannelCustomerTypeList", new object[] {
                        ChannelID,
                        CustomerTypeID,
                        MailMergeTypeID,
                        strDealerCode}, this.MailMergeTemplateSearchForChannelCustomerTypeListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler for MailMergeTemplateSearchForChannelCustomerTypeListAsync.
        /// </summary>
        private void OnMailMergeTemplateSearchForChannelCustomerTypeListOperationCompleted(object arg) {
            if ((this.MailMergeTemplateSearchForChannelCustomerTypeListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Subscribers read the resulting DataSet and any Error from these typed args.
                this.MailMergeTemplateSearchForChannelCustomerTypeListCompleted(this, new MailMergeTemplateSearchForChannelCustomerTypeListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CustomerCommunocationHistoryList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet CustomerCommunocationHistoryList(int iCustomerID, int iCustomerHistoryID, int iCustomerComunicationMediaTypeID, int iSaleOrderID, int iSearchType, System.DateTime dStartDate, System.DateTime dEndDate, string strFreeText, int iMediaTypeID, string strDealerCode, int iEmployeeID) {
            // Eleven values in fixed positions, for example dStartDate at index 5, dEndDate at 6
            // and strDealerCode at 9. DateTime is a value type, so both dates are always sent; an
            // unset date goes out as DateTime.MinValue rather than being omitted.
            object[] results = this.Invoke("CustomerCommunocationHistoryList", new object[] {
                        iCustomerID,
                        iCustomerHistoryID,
                        iCustomerComunicationMediaTypeID,
                        iSaleOrderID,
                        iSearchType,
                        dStartDate,
                        dEndDate,
                        strFreeText,
                        iMediaTypeID,
                        strDealerCode,
                        iEmployeeID});
            // Returns the history DataSet rebuilt from the reply.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void CustomerCommunocationHistoryListAsync(int iCustomerID, int iCustomerHistoryID, int iCustomerComunicationMediaTypeID, int iSaleOrderID, int iSearchType, System.DateTime dStartDate, System.DateTime dEndDate, string strFreeText, int iMediaTypeID, string strDealerCode, int iEmployeeID) {
            // Repeats all eleven arguments in order and appends a null userState.
            this.CustomerCommunocationHistoryListAsync(iCustomerID, iCustomerHistoryID, iCustomerComunicationMediaTypeID, iSaleOrderID, iSearchType, dStartDate, dEndDate, strFreeText, iMediaTypeID, strDealerCode, iEmployeeID, null);
        }
        
        /// <remarks/>
        public void CustomerCommunocationHistoryListAsync(int iCustomerID, int iCustomerHistoryID, int iCustomerComunicationMediaTypeID, int iSaleOrderID, int iSearchType, System.DateTime dStartDate, System.DateTime dEndDate, string strFreeText, int iMediaTypeID, string strDealerCode, int iEmployeeID, object userState) {
            // Creates and caches the callback for CustomerCommunocationHistoryList on the first
            // asynchronous call.
            if ((this.CustomerCommunocationHistoryListOperationCompleted == null)) {
                this.CustomerCommunocationHistoryListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCustomerCommunocationHistoryListOperationCompleted);
            }
            // Must list the eleven values in the same order as the blocking method. An inserted or
            // moved entry would shift every later value into the wrong element.
            this.InvokeAsync("CustomerCommunocationHistoryList", new object[] {
                        iCustomerID,
                        iCustomerHistoryID,
                        iCustomerComunicationMediaTypeID,
                        iSaleOrderID,
                        iSearchType,
                        dStartDate,
                        dEndDate,
                        strFreeText,
                        iMediaTypeID,
                        strDealerCode,
                        iEmployeeID}, this.CustomerCommunocationHistoryListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Runs when the asynchronous customer history request finishes.
        /// </summary>
        private void OnCustomerCommunocationHistoryListOperationCompleted(object arg) {
            if ((this.CustomerCommunocationHistoryListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Wraps Results, Error, Cancelled and UserState for subscribers to
                // CustomerCommunocationHistoryListCompleted.
                this.CustomerCommunocationHistoryListCompleted(this, new CustomerCommunocationHistoryListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/LeadCommunicationHistoryList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet LeadCommunicationHistoryList(int iLeadID, int iCustomerHistoryID, int iCustomerComunicationMediaTypeID, int iSaleOrderID, int iSearchType, System.DateTime dStartDate, System.DateTime dEndDate, string strFreeText, int iMediaTypeID, string strDealerCode, int iEmployeeID) {
            // Same eleven-value layout as CustomerCommunocationHistoryList, except that index 0
            // holds iLeadID in place of a customer id.
            object[] results = this.Invoke("LeadCommunicationHistoryList", new object[] {
                        iLeadID,
                        iCustomerHistoryID,
                        iCustomerComunicationMediaTypeID,
                        iSaleOrderID,
                        iSearchType,
                        dStartDate,
                        dEndDate,
                        strFreeText,
                        iMediaTypeID,
                        strDealerCode,
                        iEmployeeID});
            // Element zero cast to DataSet. A null reply value gives null.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void LeadCommunicationHistoryListAsync(int iLeadID, int iCustomerHistoryID, int iCustomerComunicationMediaTypeID, int iSaleOrderID, int iSearchType, System.DateTime dStartDate, System.DateTime dEndDate, string strFreeText, int iMediaTypeID, string strDealerCode, int iEmployeeID) {
            // Forwards every argument plus a null userState.
            this.LeadCommunicationHistoryListAsync(iLeadID, iCustomerHistoryID, iCustomerComunicationMediaTypeID, iSaleOrderID, iSearchType, dStartDate, dEndDate, strFreeText, iMediaTypeID, strDealerCode, iEmployeeID, null);
        }
        
        /// <remarks/>
        public void LeadCommunicationHistoryListAsync(int iLeadID, int iCustomerHistoryID, int iCustomerComunicationMediaTypeID, int iSaleOrderID, int iSearchType, System.DateTime dStartDate, System.DateTime dEndDate, string strFreeText, int iMediaTypeID, string strDealerCode, int iEmployeeID, object userState) {
            // The lead history search keeps its own cached delegate, separate from the customer
            // history one.
            if ((this.LeadCommunicationHistoryListOperationCompleted == null)) {
                this.LeadCommunicationHistoryListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnLeadCommunicationHistoryListOperationCompleted);
            }
            // Order must match the blocking LeadCommunicationHistoryList call, index for index.
            this.InvokeAsync("LeadCommunicationHistoryList", new object[] {
                        iLeadID,
                        iCustomerHistoryID,
                        iCustomerComunicationMediaTypeID,
                        iSaleOrderID,
                        iSearchType,
                        dStartDate,
                        dEndDate,
                        strFreeText,
                        iMediaTypeID,
                        strDealerCode,
                        iEmployeeID}, this.LeadCommunicationHistoryListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler for LeadCommunicationHistoryListAsync.
        /// </summary>
        private void OnLeadCommunicationHistoryListOperationCompleted(object arg) {
            if ((this.LeadCommunicationHistoryListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The subscriber gets the lead history DataSet, or the error, through these typed
                // args.
                this.LeadCommunicationHistoryListCompleted(this, new LeadCommunicationHistoryListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CallViewUpdate", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public bool CallViewUpdate(System.Data.DataSet dsChanges, string strDealerCode) {
            // Sends the DataSet of changes and the dealer code. The DataSet is serialized, so the
            // caller's object is not updated by the server.
            object[] results = this.Invoke("CallViewUpdate", new object[] {
                        dsChanges,
                        strDealerCode});
            // Element zero must hold a boxed bool; the flag is returned exactly as the service
            // sent it.
            return ((bool)(results[0]));
        }
        
        /// <remarks/>
        public void CallViewUpdateAsync(System.Data.DataSet dsChanges, string strDealerCode) {
            // Starts the update with no userState.
            this.CallViewUpdateAsync(dsChanges, strDealerCode, null);
        }
        
        /// <remarks/>
        public void CallViewUpdateAsync(System.Data.DataSet dsChanges, string strDealerCode, object userState) {
            // Lazily builds the CallViewUpdate callback on first asynchronous use.
            if ((this.CallViewUpdateOperationCompleted == null)) {
                this.CallViewUpdateOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCallViewUpdateOperationCompleted);
            }
            // dsChanges is serialized when the request is sent, so it should stay unchanged until
            // CallViewUpdateCompleted fires.
            this.InvokeAsync("CallViewUpdate", new object[] {
                        dsChanges,
                        strDealerCode}, this.CallViewUpdateOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises CallViewUpdateCompleted once the asynchronous update returns.
        /// </summary>
        private void OnCallViewUpdateOperationCompleted(object arg) {
            if ((this.CallViewUpdateCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The bool result reaches subscribers inside the typed args, not as a return
                // value.
                this.CallViewUpdateCompleted(this, new CallViewUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CallViewList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet CallViewList(int iCustomerID, int iCallID, string strDealerCode) {
            // Three values in order: customer id, call id, dealer code.
            object[] results = this.Invoke("CallViewList", new object[] {
                        iCustomerID,
                        iCallID,
                        strDealerCode});
            // Returns the DataSet from element zero.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void CallViewListAsync(int iCustomerID, int iCallID, string strDealerCode) {
            // Forwards with a null userState.
            this.CallViewListAsync(iCustomerID, iCallID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void CallViewListAsync(int iCustomerID, int iCallID, string strDealerCode, object userState) {
            // Caches the callback used for every asynchronous CallViewList call on this instance.
            if ((this.CallViewListOperationCompleted == null)) {
                this.CallViewListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCallViewListOperationCompleted);
            }
            // Argument order matches CallViewList.
            this.InvokeAsync("CallViewList", new object[] {
                        iCustomerID,
                        iCallID,
                        strDealerCode}, this.CallViewListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Completion handler for CallViewListAsync.
        /// </summary>
        private void OnCallViewListOperationCompleted(object arg) {
            if ((this.CallViewListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Wraps the raw completion values for CallViewListCompleted subscribers.
                this.CallViewListCompleted(this, new CallViewListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CommunicationHistoryList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet CommunicationHistoryList(int iCustomerID, int iLeadID, int iProspectID, int iCustomerHistoryID, int iMediaTypeID, int iSaleOrderID, int iSearchType, string strDealerCode) {
            // Eight values in fixed positions: customer, lead and prospect ids at indexes 0 to 2,
            // then history id, media type, sale order and search type, with strDealerCode last at
            // index 7.
            object[] results = this.Invoke("CommunicationHistoryList", new object[] {
                        iCustomerID,
                        iLeadID,
                        iProspectID,
                        iCustomerHistoryID,
                        iMediaTypeID,
                        iSaleOrderID,
                        iSearchType,
                        strDealerCode});
            // Casts element zero to DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void CommunicationHistoryListAsync(int iCustomerID, int iLeadID, int iProspectID, int iCustomerHistoryID, int iMediaTypeID, int iSaleOrderID, int iSearchType, string strDealerCode) {
            // Forwards all eight arguments with a null userState.
            this.CommunicationHistoryListAsync(iCustomerID, iLeadID, iProspectID, iCustomerHistoryID, iMediaTypeID, iSaleOrderID, iSearchType, strDealerCode, null);
        }
        
        /// <remarks/>
        public void CommunicationHistoryListAsync(int iCustomerID, int iLeadID, int iProspectID, int iCustomerHistoryID, int iMediaTypeID, int iSaleOrderID, int iSearchType, string strDealerCode, object userState) {
            // The CommunicationHistoryList callback is created on first use and stored for reuse.
            if ((this.CommunicationHistoryListOperationCompleted == null)) {
                this.CommunicationHistoryListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCommunicationHistoryListOperationCompleted);
            }
            // Repeats the blocking call's eight-value order. The reply is delivered later through
            // the cached callback rather than returned here.
            this.InvokeAsync("CommunicationHistoryList", new object[] {
                        iCustomerID,
                        iLeadID,
                        iProspectID,
                        iCustomerHistoryID,
                        iMediaTypeID,
                        iSaleOrderID,
                        iSearchType,
                        strDealerCode}, this.CommunicationHistoryListOperationCompleted, userState);
        }
    }
}
