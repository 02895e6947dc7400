Option Strict Off
Option Explicit On

Namespace wsUtilityAPI
    
    ''' <summary>
    ''' Reply of GetFunctionsForChannel and GetFunctionsForChannelScreen, laid out like the other BusinessObjectOutOf replies of this
    ''' service: check IsError, then BusinessObjectList for Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9037.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class BusinessObjectOutOfScreenFunction
        
        ''' <summary>
        ''' False unless assigned, so an unset flag cannot be told apart from a successful call.
        ''' </summary>
        Private isErrorField As Boolean
        
        Private errorCodeField As Integer
        
        ''' <summary>
        ''' Message text kept as given, including Nothing.
        ''' </summary>
        Private errorMessageField As String
        
        ''' <summary>
        ''' ScreenFunction array filled by both the channel and the channel-plus-screen lookups. The
        ''' object records nothing about which filter produced it, so the caller has to remember
        ''' which call it made.
        ''' </summary>
        Private businessObjectListField() As ScreenFunction
        
        ''' <summary>
        ''' Independent of the array's length. For example, 12 with an array of 5 is stored without
        ''' complaint.
        ''' </summary>
        Private actualRecordsCountField As Integer
        
        ''' <summary>
        ''' Opaque string, left for callers to interpret.
        ''' </summary>
        Private metaDataField As String
        
        Public Property IsError() As Boolean
            Get
                Return Me.isErrorField
            End Get
            Set
                Me.isErrorField = value
            End Set
        End Property
        
        Public Property ErrorCode() As Integer
            Get
                Return Me.errorCodeField
            End Get
            Set
                Me.errorCodeField = value
            End Set
        End Property
        
        Public Property ErrorMessage() As String
            Get
                Return Me.errorMessageField
            End Get
            Set
                Me.errorMessageField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Exposes the stored array itself, so sorting it in place reorders this reply's list. The
        ''' setter likewise keeps the caller's reference.
        ''' </summary>
        Public Property BusinessObjectList() As ScreenFunction()
            Get
                Return Me.businessObjectListField
            End Get
            Set
                Me.businessObjectListField = value
            End Set
        End Property
        
        ''' <summary>
        ''' No validation, so zero, negative and large values all pass through.
        ''' </summary>
        Public Property ActualRecordsCount() As Integer
            Get
                Return Me.actualRecordsCountField
            End Get
            Set
                Me.actualRecordsCountField = value
            End Set
        End Property
        
        Public Property MetaData() As String
            Get
                Return Me.metaDataField
            End Get
            Set
                Me.metaDataField = value
            End Set
        End Property
    End Class
End Namespace
