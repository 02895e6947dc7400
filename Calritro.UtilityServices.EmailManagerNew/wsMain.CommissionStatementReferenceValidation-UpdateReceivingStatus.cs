/*
 * Extends the wsMain SOAP client with calls for commission statement checks, automatic commission
 * reconciliation saves, head-office return lookups and searches, and a receiving-status update.
 * Each blocking method packs its arguments into an object array in signature order and passes it
 * to Invoke under the operation's name. It then unboxes the reply array, where index 0 is the
 * return value and later indexes hold the ref parameters in declaration order. Each Async method
 * lazily stores a SendOrPostCallback in its field and starts InvokeAsync with it. The matching
 * private On...OperationCompleted method then wraps the library's InvokeCompletedEventArgs in the
 * operation's own event args and raises the public Completed event. A caller wanting an async
 * result must have a handler subscribed by the time the reply arrives, because a reply with no
 * subscriber is dropped.
 */
namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    using System;
    using System.Web.Services;
    using System.Web.Services.Protocols;
    using System.Xml.Serialization;
    using System.Data;
    
    
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        
        /// <summary>
        /// This and each of the following OperationCompleted fields caches the delegate handed to
        /// InvokeAsync for one operation. It stays null until that operation's first async call,
        /// and every later call then reuses the same delegate.
        /// </summary>
        private System.Threading.SendOrPostCallback CommissionStatementConfigurationNameValidationOperationCompleted;
        
        /// <summary>
        /// Serves only the reference-validation async path: it is filled on the first call and read
        /// on each later one.
        /// </summary>
        private System.Threading.SendOrPostCallback CommissionStatementReferenceValidationOperationCompleted;
        
        private System.Threading.SendOrPostCallback AutoCommissionReconciliationSaveOperationCompleted;
        
        private System.Threading.SendOrPostCallback AutoCommissionReconciliationSave_LogicInDALOperationCompleted;
        
        private System.Threading.SendOrPostCallback AutoCommissionReconciliationSave_LogicInDAL_CommpressedOperationCompleted;
        
        private System.Threading.SendOrPostCallback ReturnItemValidateOperationCompleted;
        
        private System.Threading.SendOrPostCallback HeadOfficeReturnStatusListOperationCompleted;
        
        private System.Threading.SendOrPostCallback HeadOfficeReturnReasonListOperationCompleted;
        
        private System.Threading.SendOrPostCallback HeadOfficeReturnSearchOperationCompleted;
        
        private System.Threading.SendOrPostCallback HeadOfficeReturnAdvancedSearchOperationCompleted;
        
        private System.Threading.SendOrPostCallback UpdateReceivingStatusOperationCompleted;
        
        /// <remarks/>
        public event CommissionStatementConfigurationNameValidationCompletedEventHandler CommissionStatementConfigurationNameValidationCompleted;
        
        /// <remarks/>
        public event CommissionStatementReferenceValidationCompletedEventHandler CommissionStatementReferenceValidationCompleted;
        
        /// <remarks/>
        public event AutoCommissionReconciliationSaveCompletedEventHandler AutoCommissionReconciliationSaveCompleted;
        
        /// <remarks/>
        public event AutoCommissionReconciliationSave_LogicInDALCompletedEventHandler AutoCommissionReconciliationSave_LogicInDALCompleted;
        
        /// <remarks/>
        public event AutoCommissionReconciliationSave_LogicInDAL_CommpressedCompletedEventHandler AutoCommissionReconciliationSave_LogicInDAL_CommpressedCompleted;
        
        /// <remarks/>
        public event ReturnItemValidateCompletedEventHandler ReturnItemValidateCompleted;
        
        /// <remarks/>
        public event HeadOfficeReturnStatusListCompletedEventHandler HeadOfficeReturnStatusListCompleted;
        
        /// <remarks/>
        public event HeadOfficeReturnReasonListCompletedEventHandler HeadOfficeReturnReasonListCompleted;
        
        /// <remarks/>
        public event HeadOfficeReturnSearchCompletedEventHandler HeadOfficeReturnSearchCompleted;
        
        /// <remarks/>
        public event HeadOfficeReturnAdvancedSearchCompletedEventHandler HeadOfficeReturnAdvancedSearchCompleted;
        
        /// <remarks/>
        public event UpdateReceivingStatusCompletedEventHandler UpdateReceivingStatusCompleted;
        
        /// <remarks/>
        public void CommissionStatementConfigurationNameValidationAsync(string ConfigName, int ConfigID, int ServiceProviderID, string strDealerCode, object userState) {
            // Creates the delegate on first use only, so repeated async calls do not allocate a
            // new callback each time.
            if ((this.CommissionStatementConfigurationNameValidationOperationCompleted == null)) {
                // The delegate is bound to this instance's private handler, so completions are
                // reported through this proxy's event and not through any other instance's event.
                this.CommissionStatementConfigurationNameValidationOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCommissionStatementConfigurationNameValidationOperationCompleted);
            }
            // The operation name must match a method on this proxy that carries the SOAP method
            // attribute, because the library looks up the request shape by that name. The array
            // order must match that method's parameters, since values are written positionally.
            this.InvokeAsync("CommissionStatementConfigurationNameValidation", new object[] {
                        ConfigName,
                        ConfigID,
                        ServiceProviderID,
                        strDealerCode}, this.CommissionStatementConfigurationNameValidationOperationCompleted, userState);
        }
        
        /// <summary>
        /// Receives the completion that the library posts back through the synchronization context
        /// captured when InvokeAsync started. In a UI app the handler therefore normally runs on
        /// the thread that started the call.
        /// </summary>
        private void OnCommissionStatementConfigurationNameValidationOperationCompleted(object arg) {
            // With no subscriber the whole outcome is discarded, including any fault in Error, so
            // a failed call goes unnoticed.
            if ((this.CommissionStatementConfigurationNameValidationCompleted != null)) {
                // The library always hands an InvokeCompletedEventArgs to this callback, so the
                // cast matches what InvokeAsync produces.
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Results is forwarded as the raw reply array. Error, Cancelled and the caller's
                // userState are passed along so handlers can tell overlapping calls apart and
                // check for failure before reading results.
                this.CommissionStatementConfigurationNameValidationCompleted(this, new CommissionStatementConfigurationNameValidationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CommissionStatementReferenceValidati" +
            "on", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet CommissionStatementReferenceValidation(string sReference, int ServiceProviderID, string strDealerCode) {
            // Blocks the calling thread until the reply arrives. A SOAP fault from the server
            // surfaces as a SoapException, and transport problems surface as a WebException, so
            // nothing is returned on failure.
            object[] results = this.Invoke("CommissionStatementReferenceValidation", new object[] {
                        sReference,
                        ServiceProviderID,
                        strDealerCode});
            // Index 0 is the unwrapped response element; the cast assumes the reply deserialized
            // into a DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void CommissionStatementReferenceValidationAsync(string sReference, int ServiceProviderID, string strDealerCode) {
            // Convenience overload: passing a null userState means handlers receive null as
            // UserState and cannot tell concurrent calls of this operation apart.
            this.CommissionStatementReferenceValidationAsync(sReference, ServiceProviderID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void CommissionStatementReferenceValidationAsync(string sReference, int ServiceProviderID, string strDealerCode, object userState) {
            // Same lazy pattern as the other operations; the field is shared by every async
            // reference-validation call on this instance.
            if ((this.CommissionStatementReferenceValidationOperationCompleted == null)) {
                this.CommissionStatementReferenceValidationOperationCompleted = new System.Threading.SendOrPostCallback(this.OnCommissionStatementReferenceValidationOperationCompleted);
            }
            // The three values travel in the same order as the blocking method's parameters, so
            // the server sees an identical request whichever path is used.
            this.InvokeAsync("CommissionStatementReferenceValidation", new object[] {
                        sReference,
                        ServiceProviderID,
                        strDealerCode}, this.CommissionStatementReferenceValidationOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises the event only when someone listens; otherwise the reply, or its error, is
        /// dropped here.
        /// </summary>
        private void OnCommissionStatementReferenceValidationOperationCompleted(object arg) {
            if ((this.CommissionStatementReferenceValidationCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // A new event args object is built per completion, so handlers never see state
                // left over from an earlier call.
                this.CommissionStatementReferenceValidationCompleted(this, new CommissionStatementReferenceValidationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/AutoCommissionReconciliationSave", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public bool AutoCommissionReconciliationSave(System.Data.DataSet dsConnectionComponentCommission, System.Data.DataSet dsPayment, string strDealerCode) {
            // Both DataSets are written into the request body with their schema and data by the
            // XML serializer. Large DataSets therefore make the request correspondingly large.
            object[] results = this.Invoke("AutoCommissionReconciliationSave", new object[] {
                        dsConnectionComponentCommission,
                        dsPayment,
                        strDealerCode});
            // Unboxes the reply's first element; the server's boolean answer is returned as is,
            // with no local interpretation.
            return ((bool)(results[0]));
        }
        
        /// <remarks/>
        public void AutoCommissionReconciliationSaveAsync(System.Data.DataSet dsConnectionComponentCommission, System.Data.DataSet dsPayment, string strDealerCode) {
            // Delegates with a null userState, so completions of this overload carry no caller
            // token.
            this.AutoCommissionReconciliationSaveAsync(dsConnectionComponentCommission, dsPayment, strDealerCode, null);
        }
        
        /// <remarks/>
        public void AutoCommissionReconciliationSaveAsync(System.Data.DataSet dsConnectionComponentCommission, System.Data.DataSet dsPayment, string strDealerCode, object userState) {
            // First async save creates the callback; later saves on the same proxy reuse it.
            if ((this.AutoCommissionReconciliationSaveOperationCompleted == null)) {
                this.AutoCommissionReconciliationSaveOperationCompleted = new System.Threading.SendOrPostCallback(this.OnAutoCommissionReconciliationSaveOperationCompleted);
            }
            // The DataSets are captured in the array when the call starts; changing them
            // afterwards on the caller's side may race with serialization on the worker thread.
            this.InvokeAsync("AutoCommissionReconciliationSave", new object[] {
                        dsConnectionComponentCommission,
                        dsPayment,
                        strDealerCode}, this.AutoCommissionReconciliationSaveOperationCompleted, userState);
        }
        
        /// <summary>
        /// Routes the finished save to AutoCommissionReconciliationSaveCompleted; without a
        /// subscriber the bool result and any error are lost.
        /// </summary>
        private void OnAutoCommissionReconciliationSaveOperationCompleted(object arg) {
            if ((this.AutoCommissionReconciliationSaveCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The raw Results array, error, cancellation flag and userState are copied into
                // the operation-specific args for the event.
                this.AutoCommissionReconciliationSaveCompleted(this, new AutoCommissionReconciliationSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/AutoCommissionReconciliationSave_Lo" +
            "gicInDAL", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public bool AutoCommissionReconciliationSave_LogicInDAL(System.Data.DataSet mdsConfiguration, System.Data.DataSet mdsMain, System.Data.DataSet mdsLookup, ref System.Data.DataSet mdsCommissionStatement, int miMapFieldCommissionID, int miMapFieldIMEIID, int miMapFieldPhoneNumberID, int miMapFieldCommissionTypeID, int miMapFieldAgreementNumberID, int miMapFieldDateID, int miMapFieldTariffID, int miMapFieldPaymentReasonID, int miMapFieldCommentID, int miMapFieldUserNameID, string sSelectedNetworks, string strDealerCode, ref System.Data.DataSet mdsReconciliationSearch, ref System.Data.DataSet mdsConnectionElementPaymentDetail, ref System.Data.DataSet mdsConnectionCommissionPayment, ref decimal dCommissionDueForPeriod, bool bIsClawback, int miPhoneNoLength, bool bIsPhoneNoStartwithZero) {
            // Sends 23 values in signature order. The ref parameters are included with their
            // current values, so the server receives what the caller passed in before it returns
            // replacements.
            object[] results = this.Invoke("AutoCommissionReconciliationSave_LogicInDAL", new object[] {
                        mdsConfiguration,
                        mdsMain,
                        mdsLookup,
                        mdsCommissionStatement,
                        miMapFieldCommissionID,
                        miMapFieldIMEIID,
                        miMapFieldPhoneNumberID,
                        miMapFieldCommissionTypeID,
                        miMapFieldAgreementNumberID,
                        miMapFieldDateID,
                        miMapFieldTariffID,
                        miMapFieldPaymentReasonID,
                        miMapFieldCommentID,
                        miMapFieldUserNameID,
                        sSelectedNetworks,
                        strDealerCode,
                        mdsReconciliationSearch,
                        mdsConnectionElementPaymentDetail,
                        mdsConnectionCommissionPayment,
                        dCommissionDueForPeriod,
                        bIsClawback,
                        miPhoneNoLength,
                        bIsPhoneNoStartwithZero});
            // After index 0, the reply carries each ref parameter in declaration order:
            // mdsCommissionStatement is the first ref parameter and lands at 1, and
            // dCommissionDueForPeriod is the fifth and lands at 5. Adding or reordering a ref
            // parameter shifts every later index.
            mdsCommissionStatement = ((System.Data.DataSet)(results[1]));
            // Overwrites the caller's variable with the server's DataSet, replacing the reference
            // the caller passed in.
            mdsReconciliationSearch = ((System.Data.DataSet)(results[2]));
            mdsConnectionElementPaymentDetail = ((System.Data.DataSet)(results[3]));
            // Fourth ref parameter, so it is read from index 4.
            mdsConnectionCommissionPayment = ((System.Data.DataSet)(results[4]));
            // Unboxes the updated decimal. The ref assignments above happen first, so if this cast
            // failed the caller would already hold the new DataSets but the old amount.
            dCommissionDueForPeriod = ((decimal)(results[5]));
            // The boolean result is read last, after every ref parameter has been written back.
            return ((bool)(results[0]));
        }
        
        /// <remarks/>
        public void AutoCommissionReconciliationSave_LogicInDALAsync(System.Data.DataSet mdsConfiguration, System.Data.DataSet mdsMain, System.Data.DataSet mdsLookup, System.Data.DataSet mdsCommissionStatement, int miMapFieldCommissionID, int miMapFieldIMEIID, int miMapFieldPhoneNumberID, int miMapFieldCommissionTypeID, int miMapFieldAgreementNumberID, int miMapFieldDateID, int miMapFieldTariffID, int miMapFieldPaymentReasonID, int miMapFieldCommentID, int miMapFieldUserNameID, string sSelectedNetworks, string strDealerCode, System.Data.DataSet mdsReconciliationSearch, System.Data.DataSet mdsConnectionElementPaymentDetail, System.Data.DataSet mdsConnectionCommissionPayment, decimal dCommissionDueForPeriod, bool bIsClawback, int miPhoneNoLength, bool bIsPhoneNoStartwithZero) {
            // The async overloads take the ref values by value; updated DataSets and the decimal
            // come back only inside the Completed event's Results array, at the same indexes as in
            // the blocking call.
            this.AutoCommissionReconciliationSave_LogicInDALAsync(mdsConfiguration, mdsMain, mdsLookup, mdsCommissionStatement, miMapFieldCommissionID, miMapFieldIMEIID, miMapFieldPhoneNumberID, miMapFieldCommissionTypeID, miMapFieldAgreementNumberID, miMapFieldDateID, miMapFieldTariffID, miMapFieldPaymentReasonID, miMapFieldCommentID, miMapFieldUserNameID, sSelectedNetworks, strDealerCode, mdsReconciliationSearch, mdsConnectionElementPaymentDetail, mdsConnectionCommissionPayment, dCommissionDueForPeriod, bIsClawback, miPhoneNoLength, bIsPhoneNoStartwithZero, null);
        }
        
        /// <remarks/>
        public void AutoCommissionReconciliationSave_LogicInDALAsync(System.Data.DataSet mdsConfiguration, System.Data.DataSet mdsMain, System.Data.DataSet mdsLookup, System.Data.DataSet mdsCommissionStatement, int miMapFieldCommissionID, int miMapFieldIMEIID, int miMapFieldPhoneNumberID, int miMapFieldCommissionTypeID, int miMapFieldAgreementNumberID, int miMapFieldDateID, int miMapFieldTariffID, int miMapFieldPaymentReasonID, int miMapFieldCommentID, int miMapFieldUserNameID, string sSelectedNetworks, string strDealerCode, System.Data.DataSet mdsReconciliationSearch, System.Data.DataSet mdsConnectionElementPaymentDetail, System.Data.DataSet mdsConnectionCommissionPayment, decimal dCommissionDueForPeriod, bool bIsClawback, int miPhoneNoLength, bool bIsPhoneNoStartwithZero, object userState) {
            // Lazily creates the callback for this operation's async path.
            if ((this.AutoCommissionReconciliationSave_LogicInDALOperationCompleted == null)) {
                this.AutoCommissionReconciliationSave_LogicInDALOperationCompleted = new System.Threading.SendOrPostCallback(this.OnAutoCommissionReconciliationSave_LogicInDALOperationCompleted);
            }
            // The argument order here must stay identical to the blocking method's array, since
            // both feed the same request description.
            this.InvokeAsync("AutoCommissionReconciliationSave_LogicInDAL", new object[] {
                        mdsConfiguration,
                        mdsMain,
                        mdsLookup,
                        mdsCommissionStatement,
                        miMapFieldCommissionID,
                        miMapFieldIMEIID,
                        miMapFieldPhoneNumberID,
                        miMapFieldCommissionTypeID,
                        miMapFieldAgreementNumberID,
                        miMapFieldDateID,
                        miMapFieldTariffID,
                        miMapFieldPaymentReasonID,
                        miMapFieldCommentID,
                        miMapFieldUserNameID,
                        sSelectedNetworks,
                        strDealerCode,
                        mdsReconciliationSearch,
                        mdsConnectionElementPaymentDetail,
                        mdsConnectionCommissionPayment,
                        dCommissionDueForPeriod,
                        bIsClawback,
                        miPhoneNoLength,
                        bIsPhoneNoStartwithZero}, this.AutoCommissionReconciliationSave_LogicInDALOperationCompleted, userState);
        }
        
        /// <summary>
        /// Invoked once per finished async call; it does not copy ref results back into any caller
        /// variable, so handlers must read them from the event args.
        /// </summary>
        private void OnAutoCommissionReconciliationSave_LogicInDALOperationCompleted(object arg) {
            if ((this.AutoCommissionReconciliationSave_LogicInDALCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The event args receive the full Results array, including indexes 1 to 5 that
                // carry the replaced ref values.
                this.AutoCommissionReconciliationSave_LogicInDALCompleted(this, new AutoCommissionReconciliationSave_LogicInDALCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/AutoCommissionReconciliationSave_Lo" +
            "gicInDAL_Commpressed", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute(DataType="base64Binary")]
        public byte[] AutoCommissionReconciliationSave_LogicInDAL_Commpressed(System.Data.DataSet mdsConfiguration, [System.Xml.Serialization.XmlElementAttribute(DataType="base64Binary")] byte[] arrData, System.Data.DataSet mdsLookup, ref System.Data.DataSet mdsCommissionStatement, int miMapFieldCommissionID, int miMapFieldIMEIID, int miMapFieldPhoneNumberID, int miMapFieldCommissionTypeID, int miMapFieldAgreementNumberID, int miMapFieldDateID, int miMapFieldTariffID, int miMapFieldPaymentReasonID, int miMapFieldCommentID, int miMapFieldUserNameID, string sSelectedNetworks, string strDealerCode, ref decimal dCommissionDueForPeriod, bool bIsClawback, ref bool bImportSuccess, int miPhoneNoLength, bool bIsPhoneNoStartwithZero) {
            // arrData is written as base64 text because of the XmlElement data type on the
            // parameter. The request sends 21 values in signature order, with ref values included
            // as inputs.
            object[] results = this.Invoke("AutoCommissionReconciliationSave_LogicInDAL_Commpressed", new object[] {
                        mdsConfiguration,
                        arrData,
                        mdsLookup,
                        mdsCommissionStatement,
                        miMapFieldCommissionID,
                        miMapFieldIMEIID,
                        miMapFieldPhoneNumberID,
                        miMapFieldCommissionTypeID,
                        miMapFieldAgreementNumberID,
                        miMapFieldDateID,
                        miMapFieldTariffID,
                        miMapFieldPaymentReasonID,
                        miMapFieldCommentID,
                        miMapFieldUserNameID,
                        sSelectedNetworks,
                        strDealerCode,
                        dCommissionDueForPeriod,
                        bIsClawback,
                        bImportSuccess,
                        miPhoneNoLength,
                        bIsPhoneNoStartwithZero});
            // Ref parameters here are mdsCommissionStatement, dCommissionDueForPeriod and
            // bImportSuccess, so they occupy indexes 1, 2 and 3 in that order.
            mdsCommissionStatement = ((System.Data.DataSet)(results[1]));
            // Unboxes the amount returned by the server, replacing the value the caller sent.
            dCommissionDueForPeriod = ((decimal)(results[2]));
            // bImportSuccess is both sent and returned; only the returned value is left in the
            // caller's variable after the call.
            bImportSuccess = ((bool)(results[3]));
            // The return value is decoded from the base64 reply element into a byte array; its
            // contents are passed through without local processing.
            return ((byte[])(results[0]));
        }
        
        /// <remarks/>
        public void AutoCommissionReconciliationSave_LogicInDAL_CommpressedAsync(System.Data.DataSet mdsConfiguration, byte[] arrData, System.Data.DataSet mdsLookup, System.Data.DataSet mdsCommissionStatement, int miMapFieldCommissionID, int miMapFieldIMEIID, int miMapFieldPhoneNumberID, int miMapFieldCommissionTypeID, int miMapFieldAgreementNumberID, int miMapFieldDateID, int miMapFieldTariffID, int miMapFieldPaymentReasonID, int miMapFieldCommentID, int miMapFieldUserNameID, string sSelectedNetworks, string strDealerCode, decimal dCommissionDueForPeriod, bool bIsClawback, bool bImportSuccess, int miPhoneNoLength, bool bIsPhoneNoStartwithZero) {
            // The overload without userState forwards every value unchanged and adds a null state
            // token.
            this.AutoCommissionReconciliationSave_LogicInDAL_CommpressedAsync(mdsConfiguration, arrData, mdsLookup, mdsCommissionStatement, miMapFieldCommissionID, miMapFieldIMEIID, miMapFieldPhoneNumberID, miMapFieldCommissionTypeID, miMapFieldAgreementNumberID, miMapFieldDateID, miMapFieldTariffID, miMapFieldPaymentReasonID, miMapFieldCommentID, miMapFieldUserNameID, sSelectedNetworks, strDealerCode, dCommissionDueForPeriod, bIsClawback, bImportSuccess, miPhoneNoLength, bIsPhoneNoStartwithZero, null);
        }
        
        /// <remarks/>
        public void AutoCommissionReconciliationSave_LogicInDAL_CommpressedAsync(System.Data.DataSet mdsConfiguration, byte[] arrData, System.Data.DataSet mdsLookup, System.Data.DataSet mdsCommissionStatement, int miMapFieldCommissionID, int miMapFieldIMEIID, int miMapFieldPhoneNumberID, int miMapFieldCommissionTypeID, int miMapFieldAgreementNumberID, int miMapFieldDateID, int miMapFieldTariffID, int miMapFieldPaymentReasonID, int miMapFieldCommentID, int miMapFieldUserNameID, string sSelectedNetworks, string strDealerCode, decimal dCommissionDueForPeriod, bool bIsClawback, bool bImportSuccess, int miPhoneNoLength, bool bIsPhoneNoStartwithZero, object userState) {
            // Creates the compressed save's callback on first use and keeps it for later calls.
            if ((this.AutoCommissionReconciliationSave_LogicInDAL_CommpressedOperationCompleted == null)) {
                this.AutoCommissionReconciliationSave_LogicInDAL_CommpressedOperationCompleted = new System.Threading.SendOrPostCallback(this.OnAutoCommissionReconciliationSave_LogicInDAL_CommpressedOperationCompleted);
            }
            // The byte array is captured by reference in the argument array, so modifying it
            // before the request is written could change what is sent.
            this.InvokeAsync("AutoCommissionReconciliationSave_LogicInDAL_Commpressed", new object[] {
                        mdsConfiguration,
                        arrData,
                        mdsLookup,
                        mdsCommissionStatement,
                        miMapFieldCommissionID,
                        miMapFieldIMEIID,
                        miMapFieldPhoneNumberID,
                        miMapFieldCommissionTypeID,
                        miMapFieldAgreementNumberID,
                        miMapFieldDateID,
                        miMapFieldTariffID,
                        miMapFieldPaymentReasonID,
                        miMapFieldCommentID,
                        miMapFieldUserNameID,
                        sSelectedNetworks,
                        strDealerCode,
                        dCommissionDueForPeriod,
                        bIsClawback,
                        bImportSuccess,
                        miPhoneNoLength,
                        bIsPhoneNoStartwithZero}, this.AutoCommissionReconciliationSave_LogicInDAL_CommpressedOperationCompleted, userState);
        }
        
        /// <summary>
        /// Called when the compressed save finishes; the three replaced ref values are only
        /// available through the raised event's Results.
        /// </summary>
        private void OnAutoCommissionReconciliationSave_LogicInDAL_CommpressedOperationCompleted(object arg) {
            if ((this.AutoCommissionReconciliationSave_LogicInDAL_CommpressedCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Passes Results at the same indexes as the blocking call: byte array at 0, then
                // DataSet, decimal and bool.
                this.AutoCommissionReconciliationSave_LogicInDAL_CommpressedCompleted(this, new AutoCommissionReconciliationSave_LogicInDAL_CommpressedCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ReturnItemValidate", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet ReturnItemValidate(System.Data.DataSet ds, int SiteID, string strDealerCode) {
            // The caller's DataSet, site number and dealer code form the request body in that
            // order.
            object[] results = this.Invoke("ReturnItemValidate", new object[] {
                        ds,
                        SiteID,
                        strDealerCode});
            // The reply's single result element is returned as a DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void ReturnItemValidateAsync(System.Data.DataSet ds, int SiteID, string strDealerCode) {
            // Forwards with a null userState.
            this.ReturnItemValidateAsync(ds, SiteID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void ReturnItemValidateAsync(System.Data.DataSet ds, int SiteID, string strDealerCode, object userState) {
            // First async validation creates the callback; it is reused thereafter.
            if ((this.ReturnItemValidateOperationCompleted == null)) {
                this.ReturnItemValidateOperationCompleted = new System.Threading.SendOrPostCallback(this.OnReturnItemValidateOperationCompleted);
            }
            // Same positional order as the blocking call.
            this.InvokeAsync("ReturnItemValidate", new object[] {
                        ds,
                        SiteID,
                        strDealerCode}, this.ReturnItemValidateOperationCompleted, userState);
        }
        
        /// <summary>
        /// Drops the result when no handler is attached, otherwise raises
        /// ReturnItemValidateCompleted.
        /// </summary>
        private void OnReturnItemValidateOperationCompleted(object arg) {
            if ((this.ReturnItemValidateCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.ReturnItemValidateCompleted(this, new ReturnItemValidateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/HeadOfficeReturnStatusList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet HeadOfficeReturnStatusList(short HeadOfficeReturnStatusID, string strDealerCode) {
            // The status value is boxed as a short because the parameter is declared short, and
            // the serializer expects each boxed value to match its declared type.
            object[] results = this.Invoke("HeadOfficeReturnStatusList", new object[] {
                        HeadOfficeReturnStatusID,
                        strDealerCode});
            // Returns the reply's DataSet unchanged.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void HeadOfficeReturnStatusListAsync(short HeadOfficeReturnStatusID, string strDealerCode) {
            // Null userState overload of the status list call.
            this.HeadOfficeReturnStatusListAsync(HeadOfficeReturnStatusID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void HeadOfficeReturnStatusListAsync(short HeadOfficeReturnStatusID, string strDealerCode, object userState) {
            // Lazily creates the status list callback.
            if ((this.HeadOfficeReturnStatusListOperationCompleted == null)) {
                this.HeadOfficeReturnStatusListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnHeadOfficeReturnStatusListOperationCompleted);
            }
            // Sends the short status value and the dealer code, in that order.
            this.InvokeAsync("HeadOfficeReturnStatusList", new object[] {
                        HeadOfficeReturnStatusID,
                        strDealerCode}, this.HeadOfficeReturnStatusListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises HeadOfficeReturnStatusListCompleted only if subscribed.
        /// </summary>
        private void OnHeadOfficeReturnStatusListOperationCompleted(object arg) {
            if ((this.HeadOfficeReturnStatusListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.HeadOfficeReturnStatusListCompleted(this, new HeadOfficeReturnStatusListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/HeadOfficeReturnReasonList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet HeadOfficeReturnReasonList(int HeadOfficeReturnReasonID, string strDealerCode) {
            // Unlike the status list, the reason value here is an int.
            object[] results = this.Invoke("HeadOfficeReturnReasonList", new object[] {
                        HeadOfficeReturnReasonID,
                        strDealerCode});
            // Index 0 holds the deserialized DataSet reply.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void HeadOfficeReturnReasonListAsync(int HeadOfficeReturnReasonID, string strDealerCode) {
            // Forwards with a null userState.
            this.HeadOfficeReturnReasonListAsync(HeadOfficeReturnReasonID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void HeadOfficeReturnReasonListAsync(int HeadOfficeReturnReasonID, string strDealerCode, object userState) {
            // First async reason list call creates the callback.
            if ((this.HeadOfficeReturnReasonListOperationCompleted == null)) {
                this.HeadOfficeReturnReasonListOperationCompleted = new System.Threading.SendOrPostCallback(this.OnHeadOfficeReturnReasonListOperationCompleted);
            }
            // Argument order matches the blocking method.
            this.InvokeAsync("HeadOfficeReturnReasonList", new object[] {
                        HeadOfficeReturnReasonID,
                        strDealerCode}, this.HeadOfficeReturnReasonListOperationCompleted, userState);
        }
        
        /// <summary>
        /// Wraps the library result in the reason list event args when a handler exists.
        /// </summary>
        private void OnHeadOfficeReturnReasonListOperationCompleted(object arg) {
            if ((this.HeadOfficeReturnReasonListCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.HeadOfficeReturnReasonListCompleted(this, new HeadOfficeReturnReasonListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/HeadOfficeReturnSearch", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet HeadOfficeReturnSearch(int HeadOfficeReturnID, string Reference, int ReturnSiteID, int SupplierID, int HeadOfficeReturnStatusID, int iTrackableItemID, string strDealerCode) {
            // Sends seven values; every parameter is always included, and any filtering on them
            // happens on the server.
            object[] results = this.Invoke("HeadOfficeReturnSearch", new object[] {
                        HeadOfficeReturnID,
                        Reference,
                        ReturnSiteID,
                        SupplierID,
                        HeadOfficeReturnStatusID,
                        iTrackableItemID,
                        strDealerCode});
            // Returns the search reply as a DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void HeadOfficeReturnSearchAsync(int HeadOfficeReturnID, string Reference, int ReturnSiteID, int SupplierID, int HeadOfficeReturnStatusID, int iTrackableItemID, string strDealerCode) {
            // Forwards all seven values plus a null userState.
            this.HeadOfficeReturnSearchAsync(HeadOfficeReturnID, Reference, ReturnSiteID, SupplierID, HeadOfficeReturnStatusID, iTrackableItemID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void HeadOfficeReturnSearchAsync(int HeadOfficeReturnID, string Reference, int ReturnSiteID, int SupplierID, int HeadOfficeReturnStatusID, int iTrackableItemID, string strDealerCode, object userState) {
            // Creates the search callback on first use.
            if ((this.HeadOfficeReturnSearchOperationCompleted == null)) {
                this.HeadOfficeReturnSearchOperationCompleted = new System.Threading.SendOrPostCallback(this.OnHeadOfficeReturnSearchOperationCompleted);
            }
            // The order here, including iTrackableItemID before strDealerCode, must match the
            // blocking method.
            this.InvokeAsync("HeadOfficeReturnSearch", new object[] {
                        HeadOfficeReturnID,
                        Reference,
                        ReturnSiteID,
                        SupplierID,
                        HeadOfficeReturnStatusID,
                        iTrackableItemID,
                        strDealerCode}, this.HeadOfficeReturnSearchOperationCompleted, userState);
        }
        
        /// <summary>
        /// Raises HeadOfficeReturnSearchCompleted with the raw results when subscribed.
        /// </summary>
        private void OnHeadOfficeReturnSearchOperationCompleted(object arg) {
            if ((this.HeadOfficeReturnSearchCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.HeadOfficeReturnSearchCompleted(this, new HeadOfficeReturnSearchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/HeadOfficeReturnAdvancedSearch", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet HeadOfficeReturnAdvancedSearch(int HeadOfficeReturnID, string Reference, int ReturnSiteID, int SupplierID, int HeadOfficeReturnStatusID, string strDealerCode, string Product, System.DateTime Fromdate, System.DateTime ToDate) {
            // Nine values are sent. Unlike the basic search, strDealerCode comes before Product
            // and the two dates, and the DateTime values are serialized as XML date-times.
            object[] results = this.Invoke("HeadOfficeReturnAdvancedSearch", new object[] {
                        HeadOfficeReturnID,
                        Reference,
                        ReturnSiteID,
                        SupplierID,
                        HeadOfficeReturnStatusID,
                        strDealerCode,
                        Product,
                        Fromdate,
                        ToDate});
            // The advanced search reply is returned as a DataSet.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void HeadOfficeReturnAdvancedSearchAsync(int HeadOfficeReturnID, string Reference, int ReturnSiteID, int SupplierID, int HeadOfficeReturnStatusID, string strDealerCode, string Product, System.DateTime Fromdate, System.DateTime ToDate) {
            // Forwards all nine values with a null userState.
            this.HeadOfficeReturnAdvancedSearchAsync(HeadOfficeReturnID, Reference, ReturnSiteID, SupplierID, HeadOfficeReturnStatusID, strDealerCode, Product, Fromdate, ToDate, null);
        }
        
        /// <remarks/>
        public void HeadOfficeReturnAdvancedSearchAsync(int HeadOfficeReturnID, string Reference, int ReturnSiteID, int SupplierID, int HeadOfficeReturnStatusID, string strDealerCode, string Product, System.DateTime Fromdate, System.DateTime ToDate, object userState) {
            // First async advanced search creates the callback.
            if ((this.HeadOfficeReturnAdvancedSearchOperationCompleted == null)) {
                this.HeadOfficeReturnAdvancedSearchOperationCompleted = new System.Threading.SendOrPostCallback(this.OnHeadOfficeReturnAdvancedSearchOperationCompleted);
            }
            // Keeps the same nine-value order as the blocking call, dates last.
            this.InvokeAsync("HeadOfficeReturnAdvancedSearch", new object[] {
                        HeadOfficeReturnID,
                        Reference,
                        ReturnSiteID,
                        SupplierID,
                        HeadOfficeReturnStatusID,
                        strDealerCode,
                        Product,
                        Fromdate,
                        ToDate}, this.HeadOfficeReturnAdvancedSearchOperationCompleted, userState);
        }
        
        /// <summary>
        /// Drops the result unless HeadOfficeReturnAdvancedSearchCompleted has a handler.
        /// </summary>
        private void OnHeadOfficeReturnAdvancedSearchOperationCompleted(object arg) {
            if ((this.HeadOfficeReturnAdvancedSearchCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.HeadOfficeReturnAdvancedSearchCompleted(this, new HeadOfficeReturnAdvancedSearchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/UpdateReceivingStatus", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public System.Data.DataSet UpdateReceivingStatus(int HeadOfficeReturnID, int UpdatedEmployeeID, string strDealerCode) {
            // Sends the return id, the updating employee id and the dealer code; the call blocks
            // until the server answers.
            object[] results = this.Invoke("UpdateReceivingStatus", new object[] {
                        HeadOfficeReturnID,
                        UpdatedEmployeeID,
                        strDealerCode});
            // The update answers with a DataSet at index 0, which is returned unchanged.
            return ((System.Data.DataSet)(results[0]));
        }
        
        /// <remarks/>
        public void UpdateReceivingStatusAsync(int HeadOfficeReturnID, int UpdatedEmployeeID, string strDealerCode) {
            // Null userState overload of the receiving-status update.
            this.UpdateReceivingStatusAsync(HeadOfficeReturnID, UpdatedEmployeeID, strDealerCode, null);
        }
        
        /// <remarks/>
        public void UpdateReceivingStatusAsync(int HeadOfficeReturnID, int UpdatedEmployeeID, string strDealerCode, object userState) {
            // Creates the update callback on the first async call only.
            if ((this.UpdateReceivingStatusOperationCompleted == null)) {
                this.UpdateReceivingStatusOperationCompleted = new System.Threading.SendOrPostCallback(this.OnUpdateReceivingStatusOperationCompleted);
            }
            // Same argument order as the blocking update.
            this.InvokeAsync("UpdateReceivingStatus", new object[] {
                        HeadOfficeReturnID,
                        UpdatedEmployeeID,
                        strDealerCode}, this.UpdateReceivingStatusOperationCompleted, userState);
        }
        
        /// <summary>
        /// Final completion handler; like the others, it raises its event only when a handler is
        /// attached and otherwise discards the reply.
        /// </summary>
        private void OnUpdateReceivingStatusOperationCompleted(object arg) {
            if ((this.UpdateReceivingStatusCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.UpdateReceivingStatusCompleted(this, new UpdateReceivingStatusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
    }
}
