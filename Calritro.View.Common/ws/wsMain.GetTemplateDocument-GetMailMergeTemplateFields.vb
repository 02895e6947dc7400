' Client-side calls to a SOAP web service that manages mail-merge templates: it fetches a
' template's document and fields, deletes templates or their fields, saves a template document,
' searches templates, checks a template name, lists merge types and fields, and saves or reads a
' template's field configuration. Each operation has a blocking function. That function packs its
' arguments into an object array for the inherited Invoke and casts the reply back. Each operation
' also has two Async overloads that start the same call through InvokeAsync. The async path uses
' one cached callback per operation. That callback turns the framework's InvokeCompletedEventArgs
' into an operation-specific Completed event, but only when a handler is attached before the call
' finishes.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ws
    
    Partial Public Class wsMain
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Completion callback for SaveMailMergeFeilds. InvokeAsync hands it the framework's
        ''' completion data typed as Object, and it repackages Results, Error, Cancelled and
        ''' UserState into that operation's own event-args type so handlers get typed access to the
        ''' reply.
        ''' </summary>
        Private Sub OnSaveMailMergeFeildsOperationCompleted(ByVal arg As Object)
            ' SaveMailMergeFeildsCompletedEvent is the hidden backing field Visual Basic creates
            ' for the SaveMailMergeFeildsCompleted event. It stays Nothing until some handler
            ' subscribes, so with no subscriber the reply is silently discarded.
            If (Not (Me.SaveMailMergeFeildsCompletedEvent) Is Nothing) Then
                ' The callback signature only carries Object, so this cast recovers the real
                ' completion data. Passing anything other than InvokeCompletedEventArgs here would
                ' raise InvalidCastException.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A SOAP fault or transport failure shows up in invokeArgs.Error instead of being
                ' thrown. A call cancelled through the proxy sets Cancelled. Handlers must check
                ' both before reading the result.
                RaiseEvent SaveMailMergeFeildsCompleted(Me, New SaveMailMergeFeildsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GetTemplateDocument", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetTemplateDocument(ByVal iTemplateId As Integer, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByRef biteArray() As Byte, ByVal strDealerCode As String) As System.Data.DataSet
            ' The array is serialized by position into the wrapped, literal request element named
            ' by the SOAP action above, so its order must match the service's parameter order. The
            ' XmlElement data type on biteArray makes the bytes travel as base64 text.
            Dim results() As Object = Me.Invoke("GetTemplateDocument", New Object() {iTemplateId, biteArray, strDealerCode})
            ' Invoke returns the return value first, then each ByRef parameter in declaration
            ' order, so results(1) is the byte array from the response. After this assignment the
            ' caller's variable refers to the array the response carried, not the one it passed
            ' in.
            biteArray = CType(results(1),Byte())
            ' Index 0 holds the function's own return value. If the response has no DataSet, CType
            ' on a null reference simply yields Nothing, so callers should test for Nothing before
            ' reading tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetTemplateDocumentAsync(ByVal iTemplateId As Integer, ByVal biteArray() As Byte, ByVal strDealerCode As String)
            ' Nothing becomes the userState, and the completed event then carries Nothing in
            ' UserState. Callers running several overlapping requests should use the four-argument
            ' overload so each result can be matched to its request.
            Me.GetTemplateDocumentAsync(iTemplateId, biteArray, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetTemplateDocumentAsync(ByVal iTemplateId As Integer, ByVal biteArray() As Byte, ByVal strDealerCode As String, ByVal userState As Object)
            ' The callback delegate is built lazily on the first async call. Every later
            ' GetTemplateDocument request on this proxy instance reuses it, which avoids
            ' allocating a new delegate per call.
            If (Me.GetTemplateDocumentOperationCompleted Is Nothing) Then
                ' AddressOf binds the private completion method of this instance, so the event is
                ' raised from the proxy that started the request.
                Me.GetTemplateDocumentOperationCompleted = AddressOf Me.OnGetTemplateDocumentOperationCompleted
            End If
            ' Here biteArray is passed by value. The array the service returns is not written back
            ' to the caller. It stays in the completed event's Results at index 1, next to the
            ' DataSet at index 0.
            Me.InvokeAsync("GetTemplateDocument", New Object() {iTemplateId, biteArray, strDealerCode}, Me.GetTemplateDocumentOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the asynchronous GetTemplateDocument request ends, whether it succeeded,
        ''' failed or was cancelled.
        ''' </summary>
        Private Sub OnGetTemplateDocumentOperationCompleted(ByVal arg As Object)
            ' Nothing means no GetTemplateDocumentCompleted handler is attached, so the outcome is
            ' dropped.
            If (Not (Me.GetTemplateDocumentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The whole Results array is handed on, so the event-args type can read both the
                ' returned DataSet and the returned byte array from it.
                RaiseEvent GetTemplateDocumentCompleted(Me, New GetTemplateDocumentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GetTemplateFields", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetTemplateFields(ByVal iTemplateId As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Two arguments are sent, the template id and then the dealer code. There is no ByRef
            ' parameter, so the response array carries only the return value.
            Dim results() As Object = Me.Invoke("GetTemplateFields", New Object() {iTemplateId, strDealerCode})
            ' A reply without a DataSet comes back as Nothing rather than an empty DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetTemplateFieldsAsync(ByVal iTemplateId As Integer, ByVal strDealerCode As String)
            ' Shorthand for the overload below, with a Nothing userState.
            Me.GetTemplateFieldsAsync(iTemplateId, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetTemplateFieldsAsync(ByVal iTemplateId As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The callback is created once per proxy instance and shared by every
            ' GetTemplateFields request after that.
            If (Me.GetTemplateFieldsOperationCompleted Is Nothing) Then
                Me.GetTemplateFieldsOperationCompleted = AddressOf Me.OnGetTemplateFieldsOperationCompleted
            End If
            ' Returns as soon as the request is queued. The DataSet arrives later through
            ' GetTemplateFieldsCompleted.
            Me.InvokeAsync("GetTemplateFields", New Object() {iTemplateId, strDealerCode}, Me.GetTemplateFieldsOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetTemplateFieldsOperationCompleted(ByVal arg As Object)
            ' The backing field of GetTemplateFieldsCompleted is tested so that no event is raised
            ' without subscribers.
            If (Not (Me.GetTemplateFieldsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled are forwarded unchanged, so handlers see a failure here
                ' instead of an exception.
                RaiseEvent GetTemplateFieldsCompleted(Me, New GetTemplateFieldsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DeleteTemplateFields", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeleteTemplateFields(ByVal iTemplateId As Integer, ByVal strDealerCode As String) As Integer
            ' Same two-argument shape as GetTemplateFields, but the reply is an Integer.
            Dim results() As Object = Me.Invoke("DeleteTemplateFields", New Object() {iTemplateId, strDealerCode})
            ' The boxed reply is converted to Integer. Under Visual Basic conversion rules a
            ' missing value (Nothing) converts to 0 rather than throwing, so a zero result cannot
            ' be told apart from an empty reply.
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Overloads Sub DeleteTemplateFieldsAsync(ByVal iTemplateId As Integer, ByVal strDealerCode As String)
            ' Forwards with a Nothing userState.
            Me.DeleteTemplateFieldsAsync(iTemplateId, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DeleteTemplateFieldsAsync(ByVal iTemplateId As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The completion delegate is created on first use and cached on the instance.
            If (Me.DeleteTemplateFieldsOperationCompleted Is Nothing) Then
                Me.DeleteTemplateFieldsOperationCompleted = AddressOf Me.OnDeleteTemplateFieldsOperationCompleted
            End If
            ' The Integer result is delivered later in DeleteTemplateFieldsCompleted, not returned
            ' from this Sub.
            Me.InvokeAsync("DeleteTemplateFields", New Object() {iTemplateId, strDealerCode}, Me.DeleteTemplateFieldsOperationCompleted, userState)
        End Sub
        
        Private Sub OnDeleteTemplateFieldsOperationCompleted(ByVal arg As Object)
            ' Skips raising when no handler is subscribed to DeleteTemplateFieldsCompleted.
            If (Not (Me.DeleteTemplateFieldsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The raw Results array is passed on, and the event-args type is left to extract
                ' the Integer from index 0.
                RaiseEvent DeleteTemplateFieldsCompleted(Me, New DeleteTemplateFieldsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DeleteTemplate", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeleteTemplate(ByVal iTemplateId As Integer, ByVal strDealerCode As String) As Integer
            ' Sends the template id and dealer code under the DeleteTemplate action. This call is
            ' separate from DeleteTemplateFields, so removing a template and removing its fields
            ' are two distinct service calls.
            Dim results() As Object = Me.Invoke("DeleteTemplate", New Object() {iTemplateId, strDealerCode})
            ' As with the other Integer replies, Nothing converts to 0 here.
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Overloads Sub DeleteTemplateAsync(ByVal iTemplateId As Integer, ByVal strDealerCode As String)
            ' Forwards with a Nothing userState.
            Me.DeleteTemplateAsync(iTemplateId, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DeleteTemplateAsync(ByVal iTemplateId As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The cached callback is created only when the field is still empty, so repeated calls
            ' share one delegate.
            If (Me.DeleteTemplateOperationCompleted Is Nothing) Then
                Me.DeleteTemplateOperationCompleted = AddressOf Me.OnDeleteTemplateOperationCompleted
            End If
            ' Returns as soon as the request is started. The Integer result comes back later
            ' through DeleteTemplateCompleted.
            Me.InvokeAsync("DeleteTemplate", New Object() {iTemplateId, strDealerCode}, Me.DeleteTemplateOperationCompleted, userState)
        End Sub
        
        Private Sub OnDeleteTemplateOperationCompleted(ByVal arg As Object)
            ' The result is discarded when DeleteTemplateCompleted has no handler.
            If (Not (Me.DeleteTemplateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' UserState is passed through unchanged so handlers can match this reply to the
                ' request that started it.
                RaiseEvent DeleteTemplateCompleted(Me, New DeleteTemplateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/UpdateMailMergeDocument", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UpdateMailMergeDocument(ByVal iTemplateId As Integer, ByVal sTemplateName As String, ByVal sDescription As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal bDocument() As Byte, ByVal iDocLength As Integer, ByVal intMailMergeTypeID As Integer, ByVal strDealerCode As String) As Integer
            ' Seven values go out in declared order, with bDocument sent as base64. iDocLength is
            ' sent as its own value, and nothing here checks it against bDocument.Length. For
            ' example, a 2048-byte array travels with whatever iDocLength the caller supplied.
            Dim results() As Object = Me.Invoke("UpdateMailMergeDocument", New Object() {iTemplateId, sTemplateName, sDescription, bDocument, iDocLength, intMailMergeTypeID, strDealerCode})
            ' The Integer reply is unboxed from index 0, and a missing reply converts to 0.
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Overloads Sub UpdateMailMergeDocumentAsync(ByVal iTemplateId As Integer, ByVal sTemplateName As String, ByVal sDescription As String, ByVal bDocument() As Byte, ByVal iDocLength As Integer, ByVal intMailMergeTypeID As Integer, ByVal strDealerCode As String)
            ' Forwards all seven arguments with a Nothing userState.
            Me.UpdateMailMergeDocumentAsync(iTemplateId, sTemplateName, sDescription, bDocument, iDocLength, intMailMergeTypeID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UpdateMailMergeDocumentAsync(ByVal iTemplateId As Integer, ByVal sTemplateName As String, ByVal sDescription As String, ByVal bDocument() As Byte, ByVal iDocLength As Integer, ByVal intMailMergeTypeID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The callback is created only on the first asynchronous update.
            If (Me.UpdateMailMergeDocumentOperationCompleted Is Nothing) Then
                Me.UpdateMailMergeDocumentOperationCompleted = AddressOf Me.OnUpdateMailMergeDocumentOperationCompleted
            End If
            ' The argument array is built in the same order as in the blocking call, so both paths
            ' send identical requests.
            Me.InvokeAsync("UpdateMailMergeDocument", New Object() {iTemplateId, sTemplateName, sDescription, bDocument, iDocLength, intMailMergeTypeID, strDealerCode}, Me.UpdateMailMergeDocumentOperationCompleted, userState)
        End Sub
        
        Private Sub OnUpdateMailMergeDocumentOperationCompleted(ByVal arg As Object)
            ' Only raises when UpdateMailMergeDocumentCompleted has a subscriber.
            If (Not (Me.UpdateMailMergeDocumentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error carries any server fault, and the Integer stays inside Results.
                RaiseEvent UpdateMailMergeDocumentCompleted(Me, New UpdateMailMergeDocumentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SearchMailMergeDocuments", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SearchMailMergeDocuments(ByVal sTemplateName As String, ByVal strDealerCode As String) As System.Data.DataSet
            ' Search by template name within a dealer code. Unlike SearchMailMergeDocumentsList,
            ' this call sends no merge-type id.
            Dim results() As Object = Me.Invoke("SearchMailMergeDocuments", New Object() {sTemplateName, strDealerCode})
            ' The matching rows, if any, arrive as a DataSet at index 0.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SearchMailMergeDocumentsAsync(ByVal sTemplateName As String, ByVal strDealerCode As String)
            ' Forwards with a Nothing userState.
            Me.SearchMailMergeDocumentsAsync(sTemplateName, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SearchMailMergeDocumentsAsync(ByVal sTemplateName As String, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.SearchMailMergeDocumentsOperationCompleted Is Nothing) Then
                Me.SearchMailMergeDocumentsOperationCompleted = AddressOf Me.OnSearchMailMergeDocumentsOperationCompleted
            End If
            ' The DataSet is delivered later through SearchMailMergeDocumentsCompleted.
            Me.InvokeAsync("SearchMailMergeDocuments", New Object() {sTemplateName, strDealerCode}, Me.SearchMailMergeDocumentsOperationCompleted, userState)
        End Sub
        
        Private Sub OnSearchMailMergeDocumentsOperationCompleted(ByVal arg As Object)
            If (Not (Me.SearchMailMergeDocumentsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The search results stay in the Results array for the event-args type to expose.
                RaiseEvent SearchMailMergeDocumentsCompleted(Me, New SearchMailMergeDocumentsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SearchMailMergeDocumentsList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SearchMailMergeDocumentsList(ByVal sTemplateName As String, ByVal strDealerCode As String, ByVal iMailMergeTypeID As Integer) As System.Data.DataSet
            ' The merge-type id is sent third, after the name and dealer code, matching the
            ' declared parameter order.
            Dim results() As Object = Me.Invoke("SearchMailMergeDocumentsList", New Object() {sTemplateName, strDealerCode, iMailMergeTypeID})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SearchMailMergeDocumentsListAsync(ByVal sTemplateName As String, ByVal strDealerCode As String, ByVal iMailMergeTypeID As Integer)
            ' Forwards with a Nothing userState.
            Me.SearchMailMergeDocumentsListAsync(sTemplateName, strDealerCode, iMailMergeTypeID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SearchMailMergeDocumentsListAsync(ByVal sTemplateName As String, ByVal strDealerCode As String, ByVal iMailMergeTypeID As Integer, ByVal userState As Object)
            If (Me.SearchMailMergeDocumentsListOperationCompleted Is Nothing) Then
                Me.SearchMailMergeDocumentsListOperationCompleted = AddressOf Me.OnSearchMailMergeDocumentsListOperationCompleted
            End If
            ' Same three-argument order as the blocking call.
            Me.InvokeAsync("SearchMailMergeDocumentsList", New Object() {sTemplateName, strDealerCode, iMailMergeTypeID}, Me.SearchMailMergeDocumentsListOperationCompleted, userState)
        End Sub
        
        Private Sub OnSearchMailMergeDocumentsListOperationCompleted(ByVal arg As Object)
            If (Not (Me.SearchMailMergeDocumentsListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised only when a subscriber is present.
                RaiseEvent SearchMailMergeDocumentsListCompleted(Me, New SearchMailMergeDocumentsListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CheckTemplateName", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CheckTemplateName(ByVal sTemplateName As String, ByVal strDealerCode As String) As Boolean
            ' Asks the service about a template name for one dealer code, and the reply is a
            ' single Boolean.
            Dim results() As Object = Me.Invoke("CheckTemplateName", New Object() {sTemplateName, strDealerCode})
            ' The conversion follows Visual Basic rules, so a missing reply becomes False rather
            ' than an error. A failed lookup therefore looks the same as a negative answer.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CheckTemplateNameAsync(ByVal sTemplateName As String, ByVal strDealerCode As String)
            ' Forwards with a Nothing userState.
            Me.CheckTemplateNameAsync(sTemplateName, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CheckTemplateNameAsync(ByVal sTemplateName As String, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.CheckTemplateNameOperationCompleted Is Nothing) Then
                Me.CheckTemplateNameOperationCompleted = AddressOf Me.OnCheckTemplateNameOperationCompleted
            End If
            ' The Boolean arrives later through CheckTemplateNameCompleted.
            Me.InvokeAsync("CheckTemplateName", New Object() {sTemplateName, strDealerCode}, Me.CheckTemplateNameOperationCompleted, userState)
        End Sub
        
        Private Sub OnCheckTemplateNameOperationCompleted(ByVal arg As Object)
            If (Not (Me.CheckTemplateNameCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled are passed through so handlers can tell a failure apart from
                ' a False reply.
                RaiseEvent CheckTemplateNameCompleted(Me, New CheckTemplateNameCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/MailMergeTypeList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function MailMergeTypeList(ByVal intMailMergeTypeID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' The merge-type id goes first here, unlike most calls in this class, which lead with
            ' a template id or name.
            Dim results() As Object = Me.Invoke("MailMergeTypeList", New Object() {intMailMergeTypeID, strDealerCode})
            ' A missing reply gives Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub MailMergeTypeListAsync(ByVal intMailMergeTypeID As Integer, ByVal strDealerCode As String)
            Me.MailMergeTypeListAsync(intMailMergeTypeID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub MailMergeTypeListAsync(ByVal intMailMergeTypeID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.MailMergeTypeListOperationCompleted Is Nothing) Then
                Me.MailMergeTypeListOperationCompleted = AddressOf Me.OnMailMergeTypeListOperationCompleted
            End If
            ' The DataSet comes back later through MailMergeTypeListCompleted.
            Me.InvokeAsync("MailMergeTypeList", New Object() {intMailMergeTypeID, strDealerCode}, Me.MailMergeTypeListOperationCompleted, userState)
        End Sub
        
        Private Sub OnMailMergeTypeListOperationCompleted(ByVal arg As Object)
            If (Not (Me.MailMergeTypeListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised only when a subscriber exists.
                RaiseEvent MailMergeTypeListCompleted(Me, New MailMergeTypeListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/MailMergeFieldList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function MailMergeFieldList(ByVal intMailMergeTypeID As Integer, ByVal intTemplateID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Three values are sent: the merge-type id, then the template id, then the dealer
            ' code. Swapping the two Integers would still compile but would send them in the wrong
            ' positions.
            Dim results() As Object = Me.Invoke("MailMergeFieldList", New Object() {intMailMergeTypeID, intTemplateID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub MailMergeFieldListAsync(ByVal intMailMergeTypeID As Integer, ByVal intTemplateID As Integer, ByVal strDealerCode As String)
            Me.MailMergeFieldListAsync(intMailMergeTypeID, intTemplateID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub MailMergeFieldListAsync(ByVal intMailMergeTypeID As Integer, ByVal intTemplateID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.MailMergeFieldListOperationCompleted Is Nothing) Then
                Me.MailMergeFieldListOperationCompleted = AddressOf Me.OnMailMergeFieldListOperationCompleted
            End If
            ' The argument order here matches the blocking MailMergeFieldList call exactly.
            Me.InvokeAsync("MailMergeFieldList", New Object() {intMailMergeTypeID, intTemplateID, strDealerCode}, Me.MailMergeFieldListOperationCompleted, userState)
        End Sub
        
        Private Sub OnMailMergeFieldListOperationCompleted(ByVal arg As Object)
            If (Not (Me.MailMergeFieldListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The field list stays inside the Results array.
                RaiseEvent MailMergeFieldListCompleted(Me, New MailMergeFieldListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaveMailMergeTemplateFieldConfiguration", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaveMailMergeTemplateFieldConfiguration(ByVal dsChanges As System.Data.DataSet, ByVal intTemplateID As Integer, ByVal strDealerCode As String) As Integer
            ' The DataSet argument is written into the request as XML, with its schema and row
            ' states. Nothing here filters it, so every row it holds is sent along with the
            ' template id and dealer code.
            Dim results() As Object = Me.Invoke("SaveMailMergeTemplateFieldConfiguration", New Object() {dsChanges, intTemplateID, strDealerCode})
            ' The Integer reply is read from index 0, and a missing value converts to 0.
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SaveMailMergeTemplateFieldConfigurationAsync(ByVal dsChanges As System.Data.DataSet, ByVal intTemplateID As Integer, ByVal strDealerCode As String)
            ' Forwards with a Nothing userState.
            Me.SaveMailMergeTemplateFieldConfigurationAsync(dsChanges, intTemplateID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SaveMailMergeTemplateFieldConfigurationAsync(ByVal dsChanges As System.Data.DataSet, ByVal intTemplateID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.SaveMailMergeTemplateFieldConfigurationOperationCompleted Is Nothing) Then
                Me.SaveMailMergeTemplateFieldConfigurationOperationCompleted = AddressOf Me.OnSaveMailMergeTemplateFieldConfigurationOperationCompleted
            End If
            ' The DataSet goes into the same argument array as in the blocking call, and the
            ' Integer reply arrives later through
            ' SaveMailMergeTemplateFieldConfigurationCompleted.
            Me.InvokeAsync("SaveMailMergeTemplateFieldConfiguration", New Object() {dsChanges, intTemplateID, strDealerCode}, Me.SaveMailMergeTemplateFieldConfigurationOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaveMailMergeTemplateFieldConfigurationOperationCompleted(ByVal arg As Object)
            If (Not (Me.SaveMailMergeTemplateFieldConfigurationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are forwarded as they are.
                RaiseEvent SaveMailMergeTemplateFieldConfigurationCompleted(Me, New SaveMailMergeTemplateFieldConfigurationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GetMailMergeTemplateFields", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetMailMergeTemplateFields(ByVal intTemplateID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Reads a template's field configuration by template id and dealer code. It pairs with
            ' SaveMailMergeTemplateFieldConfiguration above, which writes it.
            Dim results() As Object = Me.Invoke("GetMailMergeTemplateFields", New Object() {intTemplateID, strDealerCode})
            ' A missing DataSet comes back as Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetMailMergeTemplateFieldsAsync(ByVal intTemplateID As Integer, ByVal strDealerCode As String)
            ' Forwards with a Nothing userState.
            Me.GetMailMergeTemplateFieldsAsync(intTemplateID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetMailMergeTemplateFieldsAsync(ByVal intTemplateID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Lazily creates and caches the completion callback for this operation on the proxy
            ' instance.
            If (Me.GetMailMergeTemplateFieldsOperationCompleted Is Nothing) Then
                Me.GetMailMergeTemplateFieldsOperationCompleted = AddressOf Me.OnGetMailMergeTemplateFieldsOperationCompleted
            End If
            ' Returns at once, and the DataSet is delivered later through
            ' GetMailMergeTemplateFieldsCompleted.
            Me.InvokeAsync("GetMailMergeTemplateFields", New Object() {intTemplateID, strDealerCode}, Me.GetMailMergeTemplateFieldsOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetMailMergeTemplateFieldsOperationCompleted(ByVal arg As Object)
            ' Without a subscriber to GetMailMergeTemplateFieldsCompleted the finished call
            ' produces no event.
            If (Not (Me.GetMailMergeTemplateFieldsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers receive the DataSet through the event args and must check Error first.
                RaiseEvent GetMailMergeTemplateFieldsCompleted(Me, New GetMailMergeTemplateFieldsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
