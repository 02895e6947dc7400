Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols

Namespace wsi
    
    ''' <summary>
    ''' SOAP client for the integration service (wsIntegration.asmx). It holds the one operation the
    ''' screens call: frmBankDetailsEE looks a bank account up with FindBankDetail, after pointing
    ''' Url at the server's wsIntegration.asmx.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="wsIntegrationSoap", [Namespace]:="http://tempuri.org/calritroservices_1/wsIntegration")>  _
    Partial Public Class wsIntegration
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        Public Sub New()
            MyBase.New
            Me.Url = My.MySettings.Default.Calritro_View_Common_wsi_wsIntegration
        End Sub
        
        ''' <summary>
        ''' Returns tblBank (SortCode, AccountNumber, Name, Branch) for a match, or tblError (Error)
        ''' when the bank service refuses the lookup. The last three values are the bank service's
        ''' address, account code and licence number from the dealer's settings.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices_1/wsIntegration/FindBankDetail", RequestNamespace:="http://tempuri.org/calritroservices_1/wsIntegration", ResponseNamespace:="http://tempuri.org/calritroservices_1/wsIntegration", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function FindBankDetail(ByVal sortCode As String, ByVal accountNumber As String, ByVal bankServiceAddress As String, ByVal bankAccountCode As String, ByVal bankLicenceNumber As String) As System.Data.DataSet
            Dim results() As Object = Me.Invoke("FindBankDetail", New Object() {sortCode, accountNumber, bankServiceAddress, bankAccountCode, bankLicenceNumber})
            Return CType(results(0),System.Data.DataSet)
        End Function
    End Class
End Namespace
