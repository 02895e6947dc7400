Imports Calritro.View.Common

Namespace P001

    ''' <summary>
    ''' Jobs of 001's Common module that need no server.
    ''' </summary>
    Public Class CommonTests

        <Fact>
        Public Sub GetFormFromAssemblyReturnsTheNamedFormOfAScreenLibrary()
            ' The current directory is set to the folder of the test binaries, so any path that
            ' GetFormFromAssembly resolves against it points there.
            Environment.CurrentDirectory = AppDomain.CurrentDomain.BaseDirectory
            ' The form is built but never shown; Using disposes it once its type and Name have
            ' been checked.
            Using frm As Form = Common.GetFormFromAssembly("Calritro.View.Common", "frmNoteViewer")
                Assert.Equal("Calritro.View.Common.frmNoteViewer", frm.GetType().FullName)
                Assert.Equal("frmNoteViewer", frm.Name)
            End Using
        End Sub

        <Fact>
        Public Sub ServiceWiringPointsEveryProxyAtTheConfiguredServer()
            ' All proxies are cleared first, so every assertion below proves the set-up calls
            ' created or updated that proxy; a proxy left at Nothing would fail on .Url.
            Common.oWS = New ws.wsMain() With {.Url = "http://127.0.0.1:8765/Service/wsMain.asmx"}
            Common.oWsReference = Nothing : Common.oWsCustomer = Nothing : Common.oWsReports = Nothing : Common.oWsCommission = Nothing : Common.oWsUtiltiy = Nothing
            Common.oWsCustomerAPI = Nothing : Common.oWsUtilityAPI = Nothing : Common.oWsRepairOrderAPI = Nothing : Common.oWsStockAPI = Nothing
            Common.oWsSaleServiceAPI = Nothing : Common.oWsPriceBookServiceAPI = Nothing : Common.oWsExternalUtilityAPI = Nothing

            Common.SetBusinessServiceURL(1)
            ' Looping over every value of APIServices sets each API proxy in one pass.
            For Each api As APIServices In [Enum].GetValues(GetType(APIServices))
                Common.SetAPIServiceURL(api)
            Next

            ' The base is derived from oWS's URL rather than copied from it. From
            ' ".../Service/wsMain.asmx", the business proxies get
            ' ".../service/BusinessService/..." and the API proxies ".../service/APIV1/...".
            Const server As String = "http://127.0.0.1:8765/service/"
            Assert.Equal(server & "BusinessService/wsReference.asmx", Common.oWsReference.Url)
            Assert.Equal(server & "BusinessService/wsCustomer.asmx", Common.oWsCustomer.Url)
            Assert.Equal(server & "BusinessService/wsReports.asmx", Common.oWsReports.Url)
            Assert.Equal(server & "BusinessService/wsStaffCommission.asmx", Common.oWsCommission.Url)
            Assert.Equal(server & "BusinessService/wsUtility.asmx", Common.oWsUtiltiy.Url)
            Assert.Equal(server & "APIV1/CustomerService.asmx", Common.oWsCustomerAPI.Url)
            Assert.Equal(server & "APIV1/UtilityService.asmx", Common.oWsUtilityAPI.Url)
            Assert.Equal(server & "APIV1/RepairOrderService.asmx", Common.oWsRepairOrderAPI.Url)
            Assert.Equal(server & "APIV1/StockService.asmx", Common.oWsStockAPI.Url)
            Assert.Equal(server & "APIV1/SaleService.asmx", Common.oWsSaleServiceAPI.Url)
            Assert.Equal(server & "APIV1/PriceBookService.asmx", Common.oWsPriceBookServiceAPI.Url)
            Assert.Equal(server & "APIV1/ExternalUtilityService.asmx", Common.oWsExternalUtilityAPI.Url)
        End Sub

        <Fact>
        Public Sub ConvertGenericListAndEncodePasswordGiveTheirResults()
            Dim list As New List(Of wsUtilityAPI.ReferenceData) From {
                New wsUtilityAPI.ReferenceData With {.ID = 1, .Name = "Mr", .DataType = 15},
                New wsUtilityAPI.ReferenceData With {.ID = 2, .Name = "Mrs", .DataType = 15}}

            ' Each list item becomes one row, in list order, and the ID column is typed Integer
            ' after the item's property rather than left as text.
            Dim ds As DataSet = Common.ConvertGenericList(list, "tblTitle")

            Dim table As DataTable = ds.Tables("tblTitle")
            Assert.Equal(2, table.Rows.Count)
            Assert.Equal("Mrs", table.Rows(1)("Name"))
            Assert.Equal(GetType(Integer), table.Columns("ID").DataType)
            ' The encoding is fixed: "password" must always give this 32-character uppercase hex
            ' string.
            Assert.Equal("5F9706BFAF87B74CDA08AE7B830DC6D0", Common.EncodePassword("password"))
        End Sub

    End Class

End Namespace
