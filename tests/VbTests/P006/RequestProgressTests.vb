Imports Calritro.View.Common
Imports Calritro.View.Utility
Imports Calritro.Tests.Desktop

Namespace P006

    ''' <summary>
    ''' frmRequestProgress and frmRequestProgressTMobile activate a saved sale's connections with the stand-in
    ''' network integration service, as the sale wizard opens them after the sale is saved.
    ''' </summary>
    <Collection("Desktop")>
    Public Class RequestProgressTests
        Private ReadOnly fixture As P001.BusinessServerFixture

        Public Sub New(ByVal fixture As P001.BusinessServerFixture)
            Me.fixture = fixture
        End Sub

        ''' <summary>The saved sale: its order and one connection per network path, on the tariff Vodafone Red of the product cache.</summary>
        Private Shared Function Sale(ByVal ParamArray connections() As Integer) As DataSet
            ' Every sale is order 9001 at site 1, and the component and detail tables are given
            ' columns but no rows.
            Dim ds As New DataSet()
            ds.Tables.Add("tblSaleOrder").Columns.AddRange({New DataColumn("SaleOrderID", GetType(Integer)), New DataColumn("SiteID", GetType(Integer))})
            ds.Tables("tblSaleOrder").Rows.Add(9001, 1)
            ds.Tables.Add("tblConnectionComponent").Columns.AddRange({New DataColumn("ConnectionID", GetType(Integer)), New DataColumn("ProductID", GetType(Integer)), New DataColumn("SaleOrderDetailID", GetType(Integer))})
            ds.Tables.Add("tblSaleOrderDetail").Columns.Add("SaleOrderDetailID", GetType(Integer))
            Dim connection As DataTable = ds.Tables.Add("tblConnection")
            For Each column As String In {"ConnectionID", "ConnectionTypeID", "bPrePay", "MainTariffID", "PhoneNumber", "PhoneNumberSimCard", "EMEINumber", "SIMSerialNumber", "TariffSupplierProductCode", "OfferID",
                                          "ServiceOptions", "NetworkVendorTransactionID", "PACNumber", "PortEstimatedActivationDate", "ExistingPhoneNumberForPort", "RecurringPaymentType", "UsagePaymentType", "SimSwapDelay"}
                ' bPrePay is Boolean; ConnectionID, MainTariffID and any name ending in "TypeID"
                ' are Integer; the rest are String. For example, "ConnectionTypeID" becomes
                ' Integer, while "RecurringPaymentType" stays String.
                connection.Columns.Add(column, If(column = "bPrePay", GetType(Boolean), If(column = "ConnectionID" OrElse column.EndsWith("TypeID") OrElse column = "MainTariffID", GetType(Integer), GetType(String))))
            Next
            For Each id As Integer In connections
                ' Rows.Add fills the first five columns in order. For id 101 that gives type 1,
                ' not prepaid, tariff 9003 and phone "07700900101", which is the phone the
                ' assertions expect.
                Dim row As DataRow = connection.Rows.Add(id, 1, False, 9003, "07700900" & id)
                row("EMEINumber") = "3569380356438" & id
                row("SIMSerialNumber") = "89441000000000000" & id
                row("TariffSupplierProductCode") = "UNL24"
                ' Each connection gets its own vendor transaction ID, "SALE9001-" plus its id; the
                ' seeded transaction and the ExternalTransactionID checks rely on it.
                row("NetworkVendorTransactionID") = "SALE9001-" & id
            Next
            Return ds
        End Function

        Private Shared Function Customer() As DataRow
            Dim t As New DataTable("tblCustomer")
            For Each column As String In {"CustomerID", "CustomerTypeID", "Title", "FirstName", "LastName", "BirthDay", "Phone", "Mobile", "Email", "EmploymentStatusID", "EmploymentTypeID",
                                          "ResedentialStatusID", "AddressLine1", "AddressLine4", "City", "PostCode"}
                ' BirthDay is the only typed column, so numeric arguments such as 1 are stored as
                ' the strings the String columns convert them to.
                t.Columns.Add(column, If(column = "BirthDay", GetType(Date), GetType(String)))
            Next
            ' The returned row belongs to its own table, so each test can change its fields
            ' without affecting other tests.
            Return t.Rows.Add(1, 1, "Mr ", "David", "Evans", New Date(1985, 4, 12), "01132000000", "07700900777", "d.evans@example.test", 1, "Engineer", 1, "12 Park Road", "Headingley", "Leeds", "LS6 2AA")
        End Function

        <Fact>
        Public Sub ActivatesEachNetworksConnectionsRecordsThemAndReturnsTheConnectedIDs()
            Run(Sub()
                    ' 101 Vodafone, 102 T-Mobile, 103 EE, 104 the MVNO process (30); the sale's credit check was recorded.
                    Dim checked As DataRow = fixture.Server.Store.Table("tblNetworkIntegTransaction").Rows.Add()
                    checked("NetworkIntegTransactionID") = 1
                    checked("VendorTransactionID") = "SALE9001-101"
                    checked("TransactionType") = 1
                    ' The dictionary keys are connection IDs as strings, and each value is the
                    ' network or process ID for that connection.
                    Dim progress As New frmRequestProgress(Sale(101, 102, 103, 104), New Dictionary(Of String, Integer) From {{"101", 11}, {"102", 13}, {"103", 14}, {"104", 30}})
                    progress.CustomerDatarow = Customer()
                    progress.SaleOrderID = 9001
                    ' The value 30 matches connection 104's entry in the dictionary above.
                    progress.MVNO_EBUSINESS_PROCESS_ID = 30
                    progress.MVNO_NETWORK_ID = 31
                    progress.ShowDialog()

                    ' Entries are "ConnectionID|PhoneNumber", plus a third part for the T-Mobile,
                    ' EE and MVNO connections. The numbers in those suffixes run from 2 to 4 here
                    ' and continue to 5 on the later T-Mobile form.
                    Assert.Equal({"101|07700900101", "102|07700900102|TM-2", "103|07700900103|EE-3", "104|07700900104|MV-4"}, progress.SuccessfulConnection)
                    Assert.False(progress.IsCancelSaleOrder)
                    Dim transactions As DataRow() = fixture.Server.Store.Rows("tblNetworkIntegTransaction")
                    ' Each connection gets its own TransactionType 2 row, in the same order as the
                    ' sale.
                    Assert.Equal({"101", "102", "103", "104"}, transactions.Where(Function(r) Equals(r("TransactionType"), 2)).Select(Function(r) CStr(r("RequestedConnectionIDs"))).ToArray())
                    Assert.Equal(4, transactions.Count(Function(r) Equals(r("FunctionID"), 3)))

                    ' The T-Mobile form runs alone on a one-connection sale, without SaleOrderID
                    ' or the MVNO settings.
                    Dim tmobile As New frmRequestProgressTMobile(Sale(201), New Dictionary(Of String, Integer) From {{"201", 13}})
                    tmobile.CustomerDatarow = Customer()
                    tmobile.ShowDialog()

                    Assert.Equal({"201|07700900201|TM-5"}, tmobile.SuccessfulConnection)
                    ' This single list holds the messages from both forms.
                    Assert.Equal({"Successfully completed", "Connection successfully completed"}, Messages)
                End Sub)
        End Sub

        ''' <summary>Runs the body on the client, then takes out the transactions and network connections it left, so the other cases see the seed's.</summary>
        Private Sub KeepingTransactions(ByVal body As Action)
            ' Only these two tables are restored, and only rows appended at the end are removed,
            ' so a case that edits or deletes existing rows would leave those changes behind.
            Dim tables As DataTable() = {fixture.Server.Store.Table("tblNetworkIntegTransaction"), fixture.Server.Store.Table("NetworkConnection")}
            Dim before As Integer() = tables.Select(Function(t) t.Rows.Count).ToArray()
            ' The transaction count before the body becomes the index of the first row this case
            ' adds.
            firstNew = before(0)
            Try
                ' The Finally below runs even when an assertion in the body fails, so later cases
                ' still see the seed's rows.
                Run(Sub() body())
            Finally
                For i As Integer = 0 To tables.Length - 1
                    While tables(i).Rows.Count > before(i)
                        tables(i).Rows.RemoveAt(tables(i).Rows.Count - 1)
                    End While
                Next
            End Try
        End Sub

        ''' <summary>
        ''' firstNew is set only by KeepingTransactions; until then it stays 0, and Transactions
        ''' would then count every row.
        ''' </summary>
        Private firstNew As Integer

        ''' <summary>The transactions of this case that fit the filter.</summary>
        Private Function Transactions(ByVal filter As String) As DataRow()
            Dim t As DataTable = fixture.Server.Store.Table("tblNetworkIntegTransaction")
            ' The filter uses DataTable expression syntax, and rows whose index is below firstNew
            ' belong to earlier cases, so they are dropped.
            Return t.Select(filter).Where(Function(r) t.Rows.IndexOf(r) >= firstNew).ToArray()
        End Function

        <Fact>
        Public Sub VodafoneChecksTheCreditOfACustomerWithNoResidentialStatusAndCompletesANewLineWithoutIMEIAndAnUpgrade()
            KeepingTransactions(Sub()
                                    Dim ds As DataSet = Sale(301, 302)
                                    ' Row 0 (301) loses its IMEI and row 1 (302) becomes type 2,
                                    ' which are the two cases the test name describes.
                                    ds.Tables("tblConnection").Rows(0)("EMEINumber") = ""
                                    ds.Tables("tblConnection").Rows(1)("ConnectionTypeID") = 2
                                    Dim progress As New frmRequestProgress(ds, New Dictionary(Of String, Integer) From {{"301", 11}, {"302", 11}})
                                    progress.CustomerDatarow = Customer()
                                    progress.CustomerDatarow("CustomerID") = 501
                                    ' A DBNull residential status is the missing value the credit
                                    ' check has to handle.
                                    progress.CustomerDatarow("ResedentialStatusID") = DBNull.Value
                                    progress.SaleOrderID = 9001
                                    progress.ShowDialog()

                                    Assert.Equal({"301|07700900301", "302"}, progress.SuccessfulConnection)
                                    Assert.Equal(1, Transactions("VendorTransactionID = 'SALE9001-302' AND TransactionType = 3").Length)
                                    Assert.Equal(1, Transactions("FunctionID = 3 AND TransactionType = 0").Length)
                                End Sub)
        End Sub

        <Fact>
        Public Sub VodafoneWaitsWhileTheCreditCheckIsUnderReviewAndThenCompletesTheLine()
            KeepingTransactions(Sub()
                                    Dim progress As New frmRequestProgress(Sale(303), New Dictionary(Of String, Integer) From {{"303", 11}})
                                    progress.CustomerDatarow = Customer()
                                    progress.CustomerDatarow("CustomerID") = 501
                                    ' This customer differs from Customer() only in CustomerID and
                                    ' EmploymentStatusID.
                                    progress.CustomerDatarow("EmploymentStatusID") = 3
                                    progress.SaleOrderID = 9001
                                    progress.ShowDialog()

                                    Assert.Equal({"303|07700900303"}, progress.SuccessfulConnection)
                                    Assert.Equal(1, Transactions("FunctionID = 1 AND TransactionType = 1 AND ConnectionID = 303").Length)
                                End Sub)
        End Sub

        <Fact>
        Public Sub EachRequestOfTMobileEEAndMvnoSendsItsOwnConnectionsVendorTransactionID()
            KeepingTransactions(Sub()
                                    ' T-Mobile and EE each send a request for types 1 and 3 and one for type 2.
                                    Dim ds As DataSet = Sale(401, 402, 403, 404, 405)
                                    ' Rows 1 and 3 (402 and 404) become type 2, so T-Mobile and EE
                                    ' each have one type 1 connection and one type 2 connection.
                                    ds.Tables("tblConnection").Rows(1)("ConnectionTypeID") = 2
                                    ds.Tables("tblConnection").Rows(3)("ConnectionTypeID") = 2
                                    Dim progress As New frmRequestProgress(ds, New Dictionary(Of String, Integer) From {{"401", 13}, {"402", 13}, {"403", 14}, {"404", 14}, {"405", 30}})
                                    progress.CustomerDatarow = Customer()
                                    progress.SaleOrderID = 9001
                                    progress.MVNO_EBUSINESS_PROCESS_ID = 30
                                    progress.MVNO_NETWORK_ID = 31
                                    progress.ShowDialog()

                                    Dim sent As DataTable = fixture.Server.Store.Table("NetworkConnection")
                                    ' The filter compares against a quoted literal, and the check
                                    ' expects the five rows in the order they were sent.
                                    Assert.Equal({"401", "402", "403", "404", "405"}, sent.Select("ConnectionID >= '401'").Select(Function(r) CStr(r("ConnectionID"))).ToArray())
                                    ' Every sent row must carry its own connection's "SALE9001-"
                                    ' ID, not another connection's ID from the same request.
                                    Assert.All(sent.Select("ConnectionID >= '401'"), Sub(r) Assert.Equal("SALE9001-" & CStr(r("ConnectionID")), r("ExternalTransactionID")))
                                End Sub)
        End Sub

        <Fact>
        Public Sub MvnoRecordsAndReportsOnlyTheConnectionsThatSucceeded()
            KeepingTransactions(Sub()
                                    Dim ds As DataSet = Sale(304, 305)
                                    ' Connection 304 has no SIM serial, while 305 becomes type 2.
                                    ds.Tables("tblConnection").Rows(0)("SIMSerialNumber") = DBNull.Value
                                    ds.Tables("tblConnection").Rows(1)("ConnectionTypeID") = 2
                                    Dim progress As New frmRequestProgress(ds, New Dictionary(Of String, Integer) From {{"304", 30}, {"305", 30}})
                                    progress.CustomerDatarow = Customer()
                                    progress.SaleOrderID = 9001
                                    progress.MVNO_EBUSINESS_PROCESS_ID = 30
                                    progress.MVNO_NETWORK_ID = 31
                                    progress.ShowDialog()

                                    Assert.Equal(1, progress.SuccessfulConnection.Count)
                                    Assert.StartsWith("305|", progress.SuccessfulConnection(0))
                                    ' Both connections are still recorded as requests, even though
                                    ' only 305 succeeds.
                                    Assert.Equal({"304", "305"}, Transactions("TransactionType = 2").Select(Function(r) CStr(r("RequestedConnectionIDs"))).ToArray())
                                    Assert.Equal(1, Transactions("FunctionID = 3").Length)
                                    ' Only the first two messages are checked, and the failure
                                    ' message for 304 comes before the success message.
                                    Assert.Equal({"Connection failed. You can try to connect again from workflow (Connection Pending)", "Connection successfully completed"}, Messages.Take(2).ToArray())
                                End Sub)
        End Sub

    End Class

End Namespace
