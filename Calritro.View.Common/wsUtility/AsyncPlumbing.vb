' Generated from the wsUtility pieces beside it: the completion delegates that the pieces use
' and none of them declares. Regenerate rather than edit.
Option Strict Off
Option Explicit On

Namespace wsUtility
    
    ''' <summary>
    ''' Handler signature for a finished password change: a Sub that takes sender as Object and a
    ''' ChangePasswordCompletedEventArgs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
    Public Delegate Sub ChangePasswordCompletedEventHandler(ByVal sender As Object, ByVal e As ChangePasswordCompletedEventArgs)
    
    ''' <summary>
    ''' Sender is typed Object, so a handler must cast it before using it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
    Public Delegate Sub ExportDataCommandListCompletedEventHandler(ByVal sender As Object, ByVal e As ExportDataCommandListCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for export command save completion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
    Public Delegate Sub ExportDataCommandSaveCompletedEventHandler(ByVal sender As Object, ByVal e As ExportDataCommandSaveCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for export lookup list completion, with the same two-parameter layout.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
    Public Delegate Sub ExportDataLookupListCompletedEventHandler(ByVal sender As Object, ByVal e As ExportDataLookupListCompletedEventArgs)
    
    ''' <summary>
    ''' Here e is ExportDataParamListCompletedEventArgs, and the handler returns nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
    Public Delegate Sub ExportDataParamListCompletedEventHandler(ByVal sender As Object, ByVal e As ExportDataParamListCompletedEventArgs)
    
    ''' <summary>
    ''' Single-item counterpart of the parameter list handler above.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
    Public Delegate Sub ExportDataParamSelectCompletedEventHandler(ByVal sender As Object, ByVal e As ExportDataParamSelectCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for parameter type list completion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
    Public Delegate Sub ExportDataParamTypeListCompletedEventHandler(ByVal sender As Object, ByVal e As ExportDataParamTypeListCompletedEventArgs)
    
    ''' <summary>
    ''' Handler type for a finished exported data fetch.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
    Public Delegate Sub ExportedDataGetCompletedEventHandler(ByVal sender As Object, ByVal e As ExportedDataGetCompletedEventArgs)
    
    ''' <summary>
    ''' Compressed counterpart of the handler above, differing only in its argument type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")>  _
    Public Delegate Sub ExportedDataGetCompressedCompletedEventHandler(ByVal sender As Object, ByVal e As ExportedDataGetCompressedCompletedEventArgs)
End Namespace
