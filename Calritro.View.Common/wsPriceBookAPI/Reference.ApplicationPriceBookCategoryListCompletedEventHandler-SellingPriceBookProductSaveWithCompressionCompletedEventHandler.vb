' Declares the completion-handler delegates for the price-book service calls and that service's
' own ObjectState enum. Every delegate is a Sub with an Object sender and a completed-event
' argument named after its operation, so results reach a handler only through that argument. Plain
' and compressed save operations each get their own handler type and argument type.
Option Strict Off
Option Explicit On

Imports System
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsPriceBookAPI
    
    ''' <summary>
    ''' The List and Save operations for application price-book categories get separate handler
    ''' types, one per operation.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub ApplicationPriceBookCategoryListCompletedEventHandler(ByVal sender As Object, ByVal e As ApplicationPriceBookCategoryListCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub ApplicationPriceBookCategorySaveCompletedEventHandler(ByVal sender As Object, ByVal e As ApplicationPriceBookCategorySaveCompletedEventArgs)
    
    ''' <summary>
    ''' CopyPriceBookCommission and the CopyPriceBookExistingCommission delegate below are separate
    ''' operations, each with its own handler type and argument type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub CopyPriceBookCommissionCompletedEventHandler(ByVal sender As Object, ByVal e As CopyPriceBookCommissionCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub CopyPriceBookExistingCommissionCompletedEventHandler(ByVal sender As Object, ByVal e As CopyPriceBookExistingCommissionCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub DealerPriceBookCategoryListCompletedEventHandler(ByVal sender As Object, ByVal e As DealerPriceBookCategoryListCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub DealerPriceBookCategorySaveCompletedEventHandler(ByVal sender As Object, ByVal e As DealerPriceBookCategorySaveCompletedEventArgs)
    
    ''' <summary>
    ''' The compressed save has its own delegate alongside DealerPriceBookCategorySave, so handlers
    ''' for the plain and compressed saves are declared and attached separately.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub DealerPriceBookCategorySaveWithCompressionCompletedEventHandler(ByVal sender As Object, ByVal e As DealerPriceBookCategorySaveWithCompressionCompletedEventArgs)
    
    ''' <summary>
    ''' Handler signature for the commission-element list by network product category, receiving
    ''' that operation's own argument type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub NetworkProductCategoryCommissionElementListCompletedEventHandler(ByVal sender As Object, ByVal e As NetworkProductCategoryCommissionElementListCompletedEventArgs)
    
    ''' <summary>
    ''' This type is separate from the ObjectState of the other service namespaces, even though its
    ''' members and values match (NONE = 0, NEW = 1, MODIFY = 2, DELETE = 3). Moving a value across
    ''' namespaces therefore needs a cast or a by-name parse.
    ''' </summary>
    <Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2")>  _
    Public Enum ObjectState
        
        NONE
        
        ''' <summary>
        ''' NEW is bracketed because New is a Visual Basic keyword; the name written to XML is still
        ''' NEW.
        ''' </summary>
        [NEW]
        
        MODIFY
        
        DELETE
    End Enum
    
    ''' <summary>
    ''' The PriceBookCategory List and Save delegates mirror the Application and Dealer pairs above,
    ''' each with its own argument type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub PriceBookCategoryListCompletedEventHandler(ByVal sender As Object, ByVal e As PriceBookCategoryListCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub PriceBookCategorySaveCompletedEventHandler(ByVal sender As Object, ByVal e As PriceBookCategorySaveCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for the commission default-value calculation. Like the rest it returns nothing,
    ''' so any result is read from the argument.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub PriceBookCommissionDefaultValueCalculateCompletedEventHandler(ByVal sender As Object, ByVal e As PriceBookCommissionDefaultValueCalculateCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub PriceBookCommissionListCompletedEventHandler(ByVal sender As Object, ByVal e As PriceBookCommissionListCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub PriceBookCommissionSaveCompletedEventHandler(ByVal sender As Object, ByVal e As PriceBookCommissionSaveCompletedEventArgs)
    
    ''' <summary>
    ''' The compressed commission save has a delegate separate from PriceBookCommissionSave just
    ''' above.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub PriceBookCommissionSaveWithCompressionCompletedEventHandler(ByVal sender As Object, ByVal e As PriceBookCommissionSaveWithCompressionCompletedEventArgs)
    
    ''' <summary>
    ''' HandsetTariffCombinationList and the HandsetTariffList delegate below are different
    ''' operations with different argument types, despite the shared prefix.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub PriceBookHandsetTariffCombinationListCompletedEventHandler(ByVal sender As Object, ByVal e As PriceBookHandsetTariffCombinationListCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub PriceBookHandsetTariffListCompletedEventHandler(ByVal sender As Object, ByVal e As PriceBookHandsetTariffListCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub PriceBookHistoryListCompletedEventHandler(ByVal sender As Object, ByVal e As PriceBookHistoryListCompletedEventArgs)
    
    ''' <summary>
    ''' The List, Product List, Save and Select delegates for price books each pair one operation
    ''' with its own argument type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub PriceBookListCompletedEventHandler(ByVal sender As Object, ByVal e As PriceBookListCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub PriceBookProductListCompletedEventHandler(ByVal sender As Object, ByVal e As PriceBookProductListCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub PriceBookSaveCompletedEventHandler(ByVal sender As Object, ByVal e As PriceBookSaveCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub PriceBookSelectCompletedEventHandler(ByVal sender As Object, ByVal e As PriceBookSelectCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub SellingPriceBookProductListCompletedEventHandler(ByVal sender As Object, ByVal e As SellingPriceBookProductListCompletedEventArgs)
    
    ''' <summary>
    ''' The compressed selling-price product save; its handler receives a
    ''' SellingPriceBookProductSaveWithCompressionCompletedEventArgs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub SellingPriceBookProductSaveWithCompressionCompletedEventHandler(ByVal sender As Object, ByVal e As SellingPriceBookProductSaveWithCompressionCompletedEventArgs)
    
End Namespace
