' Data-transfer types carry sale-service requests and replies through XML serialization, and
' event-argument types deliver the replies of asynchronous calls. Each reply uses the same
' envelope shape: IsError, ErrorCode and ErrorMessage report the outcome, and BusinessObjectList
' holds the payload as an array of one element type. InvoiceEmailParam, SaleSelectParam and
' Authentication are plain request values whose properties become XML elements in declaration
' order. Each CompletedEventArgs class keeps the raw results array from the finished call and, on
' Result, throws any recorded error or cancellation before casting the first slot to its envelope
' type.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsSaleServiceAPI
    
    ''' <summary>
    ''' Reply envelope whose payload is an array of SaleOrderRequest. Its four properties just wrap
    ''' private fields, so the XML serializer fills them through the public setters when it reads a
    ''' reply, and reads them through the getters when it writes one.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class BusinessObjectOutOfSaleOrderRequest
        
        ''' <summary>
        ''' Boolean and Integer fields start at False and 0, so a reply that leaves out these
        ''' elements reads as "no error, code 0" with nothing to tell it apart from a reply that
        ''' sent those values.
        ''' </summary>
        Private isErrorField As Boolean
        
        Private errorCodeField As Integer
        
        ''' <summary>
        ''' Stays Nothing when the reply has no ErrorMessage element; read IsError rather than
        ''' testing this string for content.
        ''' </summary>
        Private errorMessageField As String
        
        ''' <summary>
        ''' Nothing when the reply has no BusinessObjectList element, and a zero-length array when
        ''' the element is present but empty, so a caller has to handle both cases before indexing.
        ''' </summary>
        Private businessObjectListField() As SaleOrderRequest
        
        '''<remarks/>
        Public Property IsError() As Boolean
            Get
                Return Me.isErrorField
            End Get
            Set
                Me.isErrorField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ErrorCode() As Integer
            Get
                Return Me.errorCodeField
            End Get
            Set
                Me.errorCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ErrorMessage() As String
            Get
                Return Me.errorMessageField
            End Get
            Set
                Me.errorMessageField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property BusinessObjectList() As SaleOrderRequest()
            Get
                ' Hands back the stored array reference itself, so changes a caller makes to its
                ' elements show through this object as well.
                Return Me.businessObjectListField
            End Get
            Set
                Me.businessObjectListField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class BusinessObjectOutOfBoolean
        
        ''' <summary>
        ''' Same envelope shape as the SaleOrderRequest one, with Boolean as the payload type;
        ''' InvoiceEmailCompletedEventArgs and SaleOrderCancelCompletedEventArgs below return it.
        ''' </summary>
        Private isErrorField As Boolean
        
        Private errorCodeField As Integer
        
        Private errorMessageField As String
        
        ''' <summary>
        ''' A Boolean array rather than a single flag, so the outcome sits in an element of this
        ''' array. Check its length before reading element 0, since it can be Nothing or empty.
        ''' </summary>
        Private businessObjectListField() As Boolean
        
        '''<remarks/>
        Public Property IsError() As Boolean
            Get
                Return Me.isErrorField
            End Get
            Set
                Me.isErrorField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ErrorCode() As Integer
            Get
                Return Me.errorCodeField
            End Get
            Set
                Me.errorCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ErrorMessage() As String
            Get
                Return Me.errorMessageField
            End Get
            Set
                Me.errorMessageField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property BusinessObjectList() As Boolean()
            Get
                Return Me.businessObjectListField
            End Get
            Set
                Me.businessObjectListField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class InvoiceEmailParam
        
        ''' <summary>
        ''' Request value for the invoice e-mail operation. Integer IDs default to 0 and strings to
        ''' Nothing, and a Nothing string is left out of the serialized request, so set every value
        ''' the service needs before the call.
        ''' </summary>
        Private invoiceIDField As Integer
        
        Private siteIDField As Integer
        
        Private loggedInSiteNameField As String
        
        Private applicationNameField As String
        
        ''' <summary>
        ''' The field spelling with a lowercase first letter has no effect on the wire, because the
        ''' serializer names elements after the public VATText property.
        ''' </summary>
        Private vATTextField As String
        
        Private currencySymbolField As String
        
        Private currencyIDField As Integer
        
        '''<remarks/>
        Public Property InvoiceID() As Integer
            Get
                Return Me.invoiceIDField
            End Get
            Set
                Me.invoiceIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SiteID() As Integer
            Get
                Return Me.siteIDField
            End Get
            Set
                Me.siteIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property LoggedInSiteName() As String
            Get
                Return Me.loggedInSiteNameField
            End Get
            Set
                Me.loggedInSiteNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ApplicationName() As String
            Get
                Return Me.applicationNameField
            End Get
            Set
                Me.applicationNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property VATText() As String
            Get
                Return Me.vATTextField
            End Get
            Set
                Me.vATTextField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CurrencySymbol() As String
            Get
                Return Me.currencySymbolField
            End Get
            Set
                Me.currencySymbolField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CurrencyID() As Integer
            Get
                Return Me.currencyIDField
            End Get
            Set
                Me.currencyIDField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class BusinessObjectOutOfString
        
        ''' <summary>
        ''' Envelope with a String array payload; SaleOrderNextReferenceGenerateCompletedEventArgs
        ''' returns it, so the generated reference is read from an element of BusinessObjectList.
        ''' </summary>
        Private isErrorField As Boolean
        
        Private errorCodeField As Integer
        
        Private errorMessageField As String
        
        Private businessObjectListField() As String
        
        '''<remarks/>
        Public Property IsError() As Boolean
            Get
                Return Me.isErrorField
            End Get
            Set
                Me.isErrorField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ErrorCode() As Integer
            Get
                Return Me.errorCodeField
            End Get
            Set
                Me.errorCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ErrorMessage() As String
            Get
                Return Me.errorMessageField
            End Get
            Set
                Me.errorMessageField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property BusinessObjectList() As String()
            Get
                Return Me.businessObjectListField
            End Get
            Set
                Me.businessObjectListField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class SaleSelectParam
        
        ''' <summary>
        ''' Long ID, so values above the Integer range can be carried; left unset it serializes as
        ''' 0, not as a missing element.
        ''' </summary>
        Private saleOrderIDField As Long
        
        ''' <summary>
        ''' A Nothing reference is left out of the request. Setting both members sends both, and
        ''' nothing here chooses between them.
        ''' </summary>
        Private saleOrderReferenceField As String
        
        '''<remarks/>
        Public Property SaleOrderID() As Long
            Get
                Return Me.saleOrderIDField
            End Get
            Set
                Me.saleOrderIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SaleOrderReference() As String
            Get
                Return Me.saleOrderReferenceField
            End Get
            Set
                Me.saleOrderReferenceField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class BusinessObjectOutOfSaleOrder
        
        ''' <summary>
        ''' Envelope with a SaleOrder array payload, shared as the Result type of the list, save and
        ''' select completion arguments below.
        ''' </summary>
        Private isErrorField As Boolean
        
        Private errorCodeField As Integer
        
        Private errorMessageField As String
        
        Private businessObjectListField() As SaleOrder
        
        '''<remarks/>
        Public Property IsError() As Boolean
            Get
                Return Me.isErrorField
            End Get
            Set
                Me.isErrorField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ErrorCode() As Integer
            Get
                Return Me.errorCodeField
            End Get
            Set
                Me.errorCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ErrorMessage() As String
            Get
                Return Me.errorMessageField
            End Get
            Set
                Me.errorMessageField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property BusinessObjectList() As SaleOrder()
            Get
                Return Me.businessObjectListField
            End Get
            Set
                Me.businessObjectListField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class Authentication
        
        ''' <summary>
        ''' Credential value with seven members. The wsStock namespace declares its own
        ''' Authentication with only three, and the two are distinct types that can't be passed in
        ''' place of each other.
        ''' </summary>
        Private userNameField As String
        
        Private passwordField As String
        
        Private dealerCodeField As String
        
        Private passwordLevel2Field As String
        
        ''' <summary>
        ''' Plain Boolean that serializes as false when unset. Nothing in this class computes it
        ''' from the other members.
        ''' </summary>
        Private isAuthenticatedField As Boolean
        
        Private newPasswordField As String
        
        ''' <summary>
        ''' Integer with default 0, which is sent as 0 whenever the caller doesn't set it.
        ''' </summary>
        Private employeeIDField As Integer
        
        '''<remarks/>
        Public Property UserName() As String
            Get
                Return Me.userNameField
            End Get
            Set
                Me.userNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Password() As String
            Get
                Return Me.passwordField
            End Get
            Set
                Me.passwordField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DealerCode() As String
            Get
                Return Me.dealerCodeField
            End Get
            Set
                Me.dealerCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PasswordLevel2() As String
            Get
                Return Me.passwordLevel2Field
            End Get
            Set
                Me.passwordLevel2Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property IsAuthenticated() As Boolean
            Get
                Return Me.isAuthenticatedField
            End Get
            Set
                Me.isAuthenticatedField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property NewPassword() As String
            Get
                Return Me.newPasswordField
            End Get
            Set
                Me.newPasswordField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property EmployeeID() As Integer
            Get
                Return Me.employeeIDField
            End Get
            Set
                Me.employeeIDField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SaleOrderListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Raw results of the finished call, in the order the service returned them; only slot 0 is
        ''' read.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend, so only code in this assembly can build it. Exception, cancelled and userState
        ''' go to AsyncCompletedEventArgs, which exposes them as Error, Cancelled and UserState.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As BusinessObjectOutOfSaleOrder
            Get
                ' Throws before results is touched: a TargetInvocationException wrapping Error
                ' when the call failed, or an InvalidOperationException when it was cancelled. So
                ' a handler should check Error and Cancelled first rather than read Result
                ' blindly.
                Me.RaiseExceptionIfNecessary
                ' Reached only on success. CType throws InvalidCastException if slot 0 holds some
                ' other type, and returns Nothing if the slot is Nothing.
                Return CType(Me.results(0),BusinessObjectOutOfSaleOrder)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SaleOrderSaveCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Same pattern as the list arguments: the array reference is kept as given and read
            ' only through Result.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As BusinessObjectOutOfSaleOrder
            Get
                Me.RaiseExceptionIfNecessary
                ' The save reply uses the same SaleOrder envelope as list and select, so code that
                ' handles one can handle all three.
                Return CType(Me.results(0),BusinessObjectOutOfSaleOrder)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SaleOrderSelectCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As BusinessObjectOutOfSaleOrder
            Get
                Me.RaiseExceptionIfNecessary
                ' The select reply is also a SaleOrder envelope; to find the selected order, look
                ' in BusinessObjectList rather than expecting a single object.
                Return CType(Me.results(0),BusinessObjectOutOfSaleOrder)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SaleOrderNextReferenceGenerateCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As BusinessObjectOutOfString
            Get
                Me.RaiseExceptionIfNecessary
                ' Reads slot 0 as the String envelope; the reference string itself lies one level
                ' down, in BusinessObjectList.
                Return CType(Me.results(0),BusinessObjectOutOfString)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class InvoiceEmailCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As BusinessObjectOutOfBoolean
            Get
                Me.RaiseExceptionIfNecessary
                ' Boolean envelope for the invoice e-mail call; the outcome is inside
                ' BusinessObjectList, apart from the IsError flag.
                Return CType(Me.results(0),BusinessObjectOutOfBoolean)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SaleOrderCancelCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As BusinessObjectOutOfBoolean
            Get
                Me.RaiseExceptionIfNecessary
                ' Cancelling a sale order also replies with the Boolean envelope. Check IsError
                ' and the list element separately.
                Return CType(Me.results(0),BusinessObjectOutOfBoolean)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SaleOrderSaveWithDespatchCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As BusinessObjectOutOfSaleOrderRequest
            Get
                Me.RaiseExceptionIfNecessary
                ' The save-with-despatch reply is a SaleOrderRequest envelope, unlike plain save,
                ' which replies with SaleOrder. Changing one handler for the other needs a
                ' different cast.
                Return CType(Me.results(0),BusinessObjectOutOfSaleOrderRequest)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class HotDealsListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Kept as passed in; Result for hot deals reads the same first slot as every other
            ' argument class here.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As BusinessObjectOutOfDeal
            Get
                Me.RaiseExceptionIfNecessary
                ' Casts to BusinessObjectOutOfDeal after the same error and cancellation check as
                ' the other Result getters.
                Return CType(Me.results(0),BusinessObjectOutOfDeal)
            End Get
        End Property
    End Class
End Namespace
