' Defines, for fourteen asynchronous customer web-service operations, a completion handler
' delegate and a matching event-argument class derived from AsyncCompletedEventArgs. Each
' constructor is Friend, so only code in this assembly builds these objects. That code hands over
' the raw results array, the error, the cancelled flag and the user state, in the same way
' OnGetPrePaidCardOperationCompleted does for the payment service. Handlers then read Result,
' which rethrows a recorded failure or cancellation before casting the first element of the array
' to the operation's typed reply. Several operations share a reply type, so a handler written for
' that type can serve more than one event.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsCustomerAPI
    
    ''' <summary>
    ''' Handler shape for the SelfBillDetailList completion event; sender is the raising object and
    ''' e carries the outcome, so a handler should test e.Error and e.Cancelled before it reads
    ''' e.Result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub SelfBillDetailListCompletedEventHandler(ByVal sender As Object, ByVal e As SelfBillDetailListCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class SelfBillDetailListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Raw reply values; element 0 holds the operation's return value after a successful call,
        ''' and Result never indexes the array when an error or cancellation was recorded because
        ''' its check throws first.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Hands exception, cancelled and userState to the base class, which exposes them as Error,
        ''' Cancelled and UserState; only the results array is stored here.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As BusinessObjectOutOfSelfBillDetail
            Get
                ' Throws before any cast: a recorded error comes out as a
                ' TargetInvocationException wrapping it, and a cancellation with no error comes
                ' out as an InvalidOperationException. For example, a SoapException from the
                ' server reaches a handler as the InnerException of the exception thrown here.
                Me.RaiseExceptionIfNecessary
                ' CType converts element 0 to the typed reply; an element of another type fails at
                ' run time with InvalidCastException, while a Nothing element simply yields
                ' Nothing.
                Return CType(Me.results(0),BusinessObjectOutOfSelfBillDetail)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Completion signature for CustomerCreditDetailsSelect, following the same sender and
    ''' typed-argument shape as the handler above.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub CustomerCreditDetailsSelectCompletedEventHandler(ByVal sender As Object, ByVal e As CustomerCreditDetailsSelectCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class CustomerCreditDetailsSelectCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the results array for one credit-details call; within this class only Result reads
        ''' it.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As BusinessObjectOutOfCustomerCreditDetails
            Get
                ' Reading Result after a failed credit-details call throws here, so check e.Error
                ' Is Nothing first.
                Me.RaiseExceptionIfNecessary
                ' Element 0 is returned as BusinessObjectOutOfCustomerCreditDetails.
                Return CType(Me.results(0),BusinessObjectOutOfCustomerCreditDetails)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Completion signature for ContactCategoryList, whose reply type is also used by
    ''' ContactCategorySaveList.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub ContactCategoryListCompletedEventHandler(ByVal sender As Object, ByVal e As ContactCategoryListCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ContactCategoryListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As BusinessObjectOutOfContactCategory
            Get
                ' Failure or cancellation of the category list call is surfaced here as an
                ' exception instead of a Nothing result.
                Me.RaiseExceptionIfNecessary
                ' Yields BusinessObjectOutOfContactCategory, the same type the save operation
                ' below returns.
                Return CType(Me.results(0),BusinessObjectOutOfContactCategory)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Completion signature for ContactCategorySaveList; it is a separate delegate from the list
    ''' operation even though both events deliver the same reply type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub ContactCategorySaveListCompletedEventHandler(ByVal sender As Object, ByVal e As ContactCategorySaveListCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ContactCategorySaveListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Same base-class hand-off as the other argument classes: error, cancellation and user
        ''' state go up, and the results stay here.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As BusinessObjectOutOfContactCategory
            Get
                ' A save that ended with an error or was cancelled throws here when Result is
                ' read.
                Me.RaiseExceptionIfNecessary
                ' Returns the ContactCategory reply object, the same type that ContactCategoryList
                ' delivers.
                Return CType(Me.results(0),BusinessObjectOutOfContactCategory)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Completion signature for CustomerSalesHistorySelect.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub CustomerSalesHistorySelectCompletedEventHandler(ByVal sender As Object, ByVal e As CustomerSalesHistorySelectCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class CustomerSalesHistorySelectCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' The results array is kept as passed, without copying or checking its length.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As BusinessObjectOutOfCustomerSalesHistory
            Get
                ' Checks Error, then Cancelled, in that order, so a call that both failed and was
                ' cancelled reports the failure.
                Me.RaiseExceptionIfNecessary
                ' Element 0 is cast to BusinessObjectOutOfCustomerSalesHistory.
                Return CType(Me.results(0),BusinessObjectOutOfCustomerSalesHistory)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Completion signature for CustomerHistorySelect, delivering a history summary reply.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub CustomerHistorySelectCompletedEventHandler(ByVal sender As Object, ByVal e As CustomerHistorySelectCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class CustomerHistorySelectCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As BusinessObjectOutOfCustomerHistorySummary
            Get
                Me.RaiseExceptionIfNecessary
                ' Returns element 0 as BusinessObjectOutOfCustomerHistorySummary, a different type
                ' from the sales history reply above.
                Return CType(Me.results(0),BusinessObjectOutOfCustomerHistorySummary)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Completion signature for CustomerHistorySaleDetailSearch, the first of five history detail
    ''' searches declared in a row.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub CustomerHistorySaleDetailSearchCompletedEventHandler(ByVal sender As Object, ByVal e As CustomerHistorySaleDetailSearchCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class CustomerHistorySaleDetailSearchCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As BusinessObjectOutOfSaleOrderDetail
            Get
                Me.RaiseExceptionIfNecessary
                ' The sale detail search replies with BusinessObjectOutOfSaleOrderDetail.
                Return CType(Me.results(0),BusinessObjectOutOfSaleOrderDetail)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Completion signature for CustomerHistoryConnectionDetailSearch.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub CustomerHistoryConnectionDetailSearchCompletedEventHandler(ByVal sender As Object, ByVal e As CustomerHistoryConnectionDetailSearchCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class CustomerHistoryConnectionDetailSearchCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As BusinessObjectOutOfConnection
            Get
                Me.RaiseExceptionIfNecessary
                ' Its reply is cast to BusinessObjectOutOfConnection.
                Return CType(Me.results(0),BusinessObjectOutOfConnection)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Completion signature for CustomerHistoryCampaignDetailSearch.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub CustomerHistoryCampaignDetailSearchCompletedEventHandler(ByVal sender As Object, ByVal e As CustomerHistoryCampaignDetailSearchCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class CustomerHistoryCampaignDetailSearchCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As BusinessObjectOutOfCampaign
            Get
                ' As with every class here, a campaign search that was cancelled without an error
                ' throws InvalidOperationException on this line.
                Me.RaiseExceptionIfNecessary
                ' Reply type is BusinessObjectOutOfCampaign.
                Return CType(Me.results(0),BusinessObjectOutOfCampaign)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Completion signature for CustomerHistoryAccountDetailSearch.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub CustomerHistoryAccountDetailSearchCompletedEventHandler(ByVal sender As Object, ByVal e As CustomerHistoryAccountDetailSearchCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class CustomerHistoryAccountDetailSearchCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As BusinessObjectOutOfInvoice
            Get
                Me.RaiseExceptionIfNecessary
                ' The account detail search is read back as BusinessObjectOutOfInvoice, so
                ' handlers for this event must consume that type.
                Return CType(Me.results(0),BusinessObjectOutOfInvoice)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Completion signature for CustomerHistoryAllDetailSearch, whose reply type,
    ''' BusinessObjectOutOfArrayOfByte, is used by no other operation in this set.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub CustomerHistoryAllDetailSearchCompletedEventHandler(ByVal sender As Object, ByVal e As CustomerHistoryAllDetailSearchCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class CustomerHistoryAllDetailSearchCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As BusinessObjectOutOfArrayOfByte
            Get
                Me.RaiseExceptionIfNecessary
                ' Element 0 is cast to BusinessObjectOutOfArrayOfByte.
                Return CType(Me.results(0),BusinessObjectOutOfArrayOfByte)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Completion signature for CustomerAddressList.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub CustomerAddressListCompletedEventHandler(ByVal sender As Object, ByVal e As CustomerAddressListCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class CustomerAddressListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As BusinessObjectOutOfAddress
            Get
                Me.RaiseExceptionIfNecessary
                ' Address list replies arrive as BusinessObjectOutOfAddress.
                Return CType(Me.results(0),BusinessObjectOutOfAddress)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Completion signature for CustomerListForMerchandising, which shares its reply type with
    ''' CustomerSelectForMerchandising below.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub CustomerListForMerchandisingCompletedEventHandler(ByVal sender As Object, ByVal e As CustomerListForMerchandisingCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class CustomerListForMerchandisingCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As BusinessObjectOutOfCustomer
            Get
                Me.RaiseExceptionIfNecessary
                ' Returns BusinessObjectOutOfCustomer, so the list and select handlers can share
                ' the code that consumes the reply.
                Return CType(Me.results(0),BusinessObjectOutOfCustomer)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Completion signature for CustomerSelectForMerchandising; it is distinct from the list
    ''' delegate, so each operation keeps its own event.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
    Public Delegate Sub CustomerSelectForMerchandisingCompletedEventHandler(ByVal sender As Object, ByVal e As CustomerSelectForMerchandisingCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class CustomerSelectForMerchandisingCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As BusinessObjectOutOfCustomer
            Get
                ' The last of the fourteen argument classes is guarded the same way: failure or
                ' cancellation throws before the cast.
                Me.RaiseExceptionIfNecessary
                ' Element 0 is the BusinessObjectOutOfCustomer reply for the select operation.
                Return CType(Me.results(0),BusinessObjectOutOfCustomer)
            End Get
        End Property
    End Class

End Namespace
