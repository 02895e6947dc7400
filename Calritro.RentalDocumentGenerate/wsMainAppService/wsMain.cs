/*
 * Sends five SOAP requests to the wsMain service and hands back the first element of each reply as
 * a DataSet. Every request carries the dealer code, and four of them also carry an integer ID
 * placed before it. Each method goes through the inherited Invoke, which blocks the calling thread
 * until the reply arrives or the call fails. The completion-argument classes keep a raw reply
 * array and release its first element only after checking for a stored error or cancellation.
 */
namespace Calritro.RentalDocumentGenerate.wsMainAppService {
    using System.Data;
    using System.Web.Services.Protocols;

    /// <summary>
    /// The wsMain web service client of this part: the five operations that the rental documents
    /// read (base data, channels, report templates and invoice print data). Its address is set
    /// through Url.
    /// </summary>
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Web.Services.WebServiceBindingAttribute(Name="wsMainSoap", Namespace="http://tempuri.org/calritroservices/wsMain")]
    public partial class wsMain : SoapHttpClientProtocol {

        /// <summary>
        /// The action URI and both namespaces must match the service binding, or the server rejects
        /// the request. With Wrapped and Literal, the arguments travel inside one element named
        /// after the operation.
        /// </summary>
        [SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ChannelList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=SoapParameterStyle.Wrapped)]
        public DataSet ChannelList(string strDealerCode) {
            // Invoke maps the array onto the method's parameters by position, so the array must
            // list the values in the signature's order.
            object[] results = this.Invoke("ChannelList", new object[] {
                        strDealerCode});
            // A null first element gives a null DataSet, and any other type throws
            // InvalidCastException here.
            return ((DataSet)(results[0]));
        }

        [SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CustomizableReportSiteChannelList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=SoapParameterStyle.Wrapped)]
        public DataSet CustomizableReportSiteChannelList(int iSiteID, string strDealerCode) {
            // The site ID goes first and the dealer code second, matching the parameter order of
            // this method.
            object[] results = this.Invoke("CustomizableReportSiteChannelList", new object[] {
                        iSiteID,
                        strDealerCode});
            // The same cast rule applies to every operation below: a null element gives null, and
            // any other type throws.
            return ((DataSet)(results[0]));
        }

        [SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CustomizableReportTemplateByCustomizableReportTemplateIDList", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=SoapParameterStyle.Wrapped)]
        public DataSet CustomizableReportTemplateByCustomizableReportTemplateIDList(int intCustomizableReportTemplateID, string strDealerCode) {
            // The template ID sent here selects the template whose rows come back in the reply.
            object[] results = this.Invoke("CustomizableReportTemplateByCustomizableReportTemplateIDList", new object[] {
                        intCustomizableReportTemplateID,
                        strDealerCode});
            return ((DataSet)(results[0]));
        }

        [SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GetBaseDataForEmail", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=SoapParameterStyle.Wrapped)]
        public DataSet GetBaseDataForEmail(int SiteID, string strDealerCode) {
            // SiteID is passed under that exact name, because the wrapped element names follow the
            // method's parameter names.
            object[] results = this.Invoke("GetBaseDataForEmail", new object[] {
                        SiteID,
                        strDealerCode});
            return ((DataSet)(results[0]));
        }

        [SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/InvoicePrinting", RequestNamespace="http://tempuri.org/calritroservices/wsMain", ResponseNamespace="http://tempuri.org/calritroservices/wsMain", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=SoapParameterStyle.Wrapped)]
        public DataSet InvoicePrinting(int iInvoiceID, string strDealerCode) {
            // The invoice ID and the dealer code are the only inputs, and the returned tables are
            // passed to the caller unchanged.
            object[] results = this.Invoke("InvoicePrinting", new object[] {
                        iInvoiceID,
                        strDealerCode});
            return ((DataSet)(results[0]));
        }
    }

    /// <summary>
    /// Completion arguments of the five operations: Result is the DataSet the call returned.
    /// </summary>
    public partial class ChannelListCompletedEventArgs : System.ComponentModel.AsyncCompletedEventArgs {
        /// <summary>
        /// Holds the reply array exactly as it was received when the call completed.
        /// </summary>
        private object[] results;
        /// <summary>
        /// Error, cancellation and user state go to the base class, which Result later consults.
        /// </summary>
        internal ChannelListCompletedEventArgs(object[] results, System.Exception exception, bool cancelled, object userState) : base(exception, cancelled, userState) { this.results = results; }
        /// <summary>
        /// RaiseExceptionIfNecessary throws when the call failed or was cancelled, so Result can
        /// only be read after a successful completion.
        /// </summary>
        public DataSet Result { get { this.RaiseExceptionIfNecessary(); return ((DataSet)(this.results[0])); } }
    }

    public partial class CustomizableReportSiteChannelListCompletedEventArgs : System.ComponentModel.AsyncCompletedEventArgs {
        private object[] results;
        internal CustomizableReportSiteChannelListCompletedEventArgs(object[] results, System.Exception exception, bool cancelled, object userState) : base(exception, cancelled, userState) { this.results = results; }
        /// <summary>
        /// Reads the same first element as the other completion classes, so the same failure rule
        /// applies.
        /// </summary>
        public DataSet Result { get { this.RaiseExceptionIfNecessary(); return ((DataSet)(this.results[0])); } }
    }

    public partial class CustomizableReportTemplateByCustomizableReportTemplateIDListCompletedEventArgs : System.ComponentModel.AsyncCompletedEventArgs {
        private object[] results;
        internal CustomizableReportTemplateByCustomizableReportTemplateIDListCompletedEventArgs(object[] results, System.Exception exception, bool cancelled, object userState) : base(exception, cancelled, userState) { this.results = results; }
        /// <summary>
        /// A cancelled call makes this getter throw instead of returning the reply.
        /// </summary>
        public DataSet Result { get { this.RaiseExceptionIfNecessary(); return ((DataSet)(this.results[0])); } }
    }

    public partial class GetBaseDataForEmailCompletedEventArgs : System.ComponentModel.AsyncCompletedEventArgs {
        private object[] results;
        internal GetBaseDataForEmailCompletedEventArgs(object[] results, System.Exception exception, bool cancelled, object userState) : base(exception, cancelled, userState) { this.results = results; }
        /// <summary>
        /// A failed call surfaces here, as an exception when Result is read.
        /// </summary>
        public DataSet Result { get { this.RaiseExceptionIfNecessary(); return ((DataSet)(this.results[0])); } }
    }

    public partial class InvoicePrintingCompletedEventArgs : System.ComponentModel.AsyncCompletedEventArgs {
        private object[] results;
        internal InvoicePrintingCompletedEventArgs(object[] results, System.Exception exception, bool cancelled, object userState) : base(exception, cancelled, userState) { this.results = results; }
        /// <summary>
        /// On success this returns the first element of the stored reply array as a DataSet.
        /// </summary>
        public DataSet Result { get { this.RaiseExceptionIfNecessary(); return ((DataSet)(this.results[0])); } }
    }
}
