namespace Calritro.RentalDocumentGenerate.wsMainAppService {
    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1055.0")]
    public delegate void ChannelListCompletedEventHandler(object sender, ChannelListCompletedEventArgs e);

    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1055.0")]
    public delegate void CustomizableReportSiteChannelListCompletedEventHandler(object sender, CustomizableReportSiteChannelListCompletedEventArgs e);

    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1055.0")]
    public delegate void CustomizableReportTemplateByCustomizableReportTemplateIDListCompletedEventHandler(object sender, CustomizableReportTemplateByCustomizableReportTemplateIDListCompletedEventArgs e);

    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1055.0")]
    public delegate void GetBaseDataForEmailCompletedEventHandler(object sender, GetBaseDataForEmailCompletedEventArgs e);

    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1055.0")]
    public delegate void InvoicePrintingCompletedEventHandler(object sender, InvoicePrintingCompletedEventArgs e);
}
