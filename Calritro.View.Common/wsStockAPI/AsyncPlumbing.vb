' Generated from the StockService pieces beside it: the completion delegates that the pieces use
' and none of them declares. Regenerate rather than edit.
Option Strict Off
Option Explicit On

Namespace wsStockAPI
    
    ''' <summary>
    ''' Handler signature for a finished product import with compression: it returns nothing, sender
    ''' is typed Object, and the outcome is carried in e.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
    Public Delegate Sub ProductImportWithCompressionCompletedEventHandler(ByVal sender As Object, ByVal e As ProductImportWithCompressionCompletedEventArgs)
    
    ''' <summary>
    ''' Sender arrives as Object, so a handler must cast it before calling any member on it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
    Public Delegate Sub ProductListCompletedEventHandler(ByVal sender As Object, ByVal e As ProductListCompletedEventArgs)
    
    ''' <summary>
    ''' Its second parameter is ProductListWithStockCompletedEventArgs, which sets it apart from the
    ''' plain product list handler above.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
    Public Delegate Sub ProductListWithStockCompletedEventHandler(ByVal sender As Object, ByVal e As ProductListWithStockCompletedEventArgs)
    
    ''' <summary>
    ''' Being a Sub, a completion handler reports back through e or through shared state, never
    ''' through a return value.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
    Public Delegate Sub ProductSaveCompletedEventHandler(ByVal sender As Object, ByVal e As ProductSaveCompletedEventArgs)
    
    ''' <summary>
    ''' Any Sub with this two-parameter shape can be bound with AddressOf or AddHandler.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
    Public Delegate Sub ProductSelectCompletedEventHandler(ByVal sender As Object, ByVal e As ProductSelectCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for supplier list completion, where e is ProductSupplierListCompletedEventArgs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
    Public Delegate Sub ProductSupplierListCompletedEventHandler(ByVal sender As Object, ByVal e As ProductSupplierListCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for template data select completion, with the same sender-and-arguments layout
    ''' as the rest.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
    Public Delegate Sub ProductTemplateDataSelectCompletedEventHandler(ByVal sender As Object, ByVal e As ProductTemplateDataSelectCompletedEventArgs)
    
    ''' <summary>
    ''' Every handler bound to this delegate receives a TrackableFormatDeleteCompletedEventArgs as
    ''' e.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
    Public Delegate Sub TrackableFormatDeleteCompletedEventHandler(ByVal sender As Object, ByVal e As TrackableFormatDeleteCompletedEventArgs)
    
    ''' <summary>
    ''' Listing counterpart of the trackable format delete and save handlers beside it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
    Public Delegate Sub TrackableFormatListCompletedEventHandler(ByVal sender As Object, ByVal e As TrackableFormatListCompletedEventArgs)
    
    ''' <summary>
    ''' Save completion handler for trackable formats; as in every delegate in this file, sender is
    ''' typed Object.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
    Public Delegate Sub TrackableFormatSaveCompletedEventHandler(ByVal sender As Object, ByVal e As TrackableFormatSaveCompletedEventArgs)
    
    ''' <summary>
    ''' Handler for trackable item batch list completion, typed on its own argument class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
    Public Delegate Sub TrackableItemBatchListCompletedEventHandler(ByVal sender As Object, ByVal e As TrackableItemBatchListCompletedEventArgs)
    
    ''' <summary>
    ''' Handler for trackable item list completion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
    Public Delegate Sub TrackableItemListCompletedEventHandler(ByVal sender As Object, ByVal e As TrackableItemListCompletedEventArgs)
    
    ''' <summary>
    ''' Handler for trackable item select completion; like the rest, it returns nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
    Public Delegate Sub TrackableItemSelectCompletedEventHandler(ByVal sender As Object, ByVal e As TrackableItemSelectCompletedEventArgs)
End Namespace
