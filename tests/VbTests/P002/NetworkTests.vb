Imports System.Windows.Forms
Imports Calritro.View.Common
Imports Calritro.Tests.Desktop

Namespace P002

    <Collection("Desktop")>
    Public Class NetworkTests
        Private ReadOnly fixture As P001.BusinessServerFixture

        Public Sub New(ByVal fixture As P001.BusinessServerFixture)
            Me.fixture = fixture
        End Sub

        <Fact>
        Public Sub UpgradeCheckVetsTheCustomersConnectionWithTheNetworkAndSavesTheResult()
            Dim tobeMade As DataTable = Nothing
            Run(Sub()
                    ' The first customer listed for the session's dealer is handed to the screen
                    ' before it loads.
                    Dim customer As DataRow = Common.oWS.CustomerListAll(1, cSession.DealerCode).Tables("tblCustomer").Rows(0)
                    Dim screen As Form = Open("Calritro.View.Customer", "frmCustomerUpgradeCheckEligibilityStatus", Sub(f) CallByName(f, "CustomerDataRow", CallType.Let, customer))
                    Dim grid As DataGridView = Find(Of DataGridView)(screen, "dgvUpgradeEligibilityStatus")
                    Dim connections As DataTable = grid.DataSource
                    Assert.Equal({"07700900123", "07700900456"}, connections.Rows.Cast(Of DataRow).Select(Function(r) r("PhoneNumber").ToString()).ToArray())
                    connections.Rows(0)("Select") = True
                    ' The proof handler is registered before btnCheck, which shows the proof
                    ' selection.
                    OnForm("frmProofSelection", Sub(proofs)
                                                    CType(Find(Of DataGridView)(proofs, "dgvProofs").DataSource, DataTable).Rows(0)("Select") = True
                                                    Click(proofs, "btnOK")
                                                End Sub)
                    Click(screen, "btnCheck")
                    Assert.Equal(1, connections.Rows(0)("ResponseID"))
                    Click(screen, "btnComplete")
                    ' Only the connection ticked before the check ends up in ConnectionsTobeMade.
                    tobeMade = CallByName(screen, "ConnectionsTobeMade", CallType.Get)
                End Sub)
            Assert.Equal("07700900123", tobeMade.Rows.Cast(Of DataRow).Single()("PhoneNumber"))
            ' Connection 501 is marked eligible for upgrade in the store.
            Dim saved As DataRow = fixture.Server.Store.Rows("tblConnection", "ConnectionID = 501").Single()
            Assert.Equal(1, saved("EligibleForUpgrade"))
            Dim check As DataRow = fixture.Server.Store.Rows("tblNetworkIntegCreditCheck", "PhoneNumber = '07700900123'").Single()
            ' The credit check row holds CreditClass and ProofID as the network's answer gave
            ' them.
            Assert.Equal({"A", ",71|3"}, {check("CreditClass"), check("ProofID")})
            ' The connection and its credit check share one vendor transaction ID, which links the
            ' two rows.
            Assert.Equal(saved("VendorTransactionID"), check("NetworkVendorTransactionID"))
        End Sub
        <Fact>
        Public Sub FetchOfferListsTheOffersWithinTheChargeLimitAndTheCtnUsageAndReturnsTheTickedOne()
            Dim offers As New List(Of String)
            Dim usage As String = ""
            Dim chosen As wsNetworkIntegration.Offer = Nothing
            Run(Sub()
                    OnForm("frmFetchOffer", Sub(f)
                                                Dim grid As DataGridView = Find(Of DataGridView)(f, "dgvOffers")
                                                ' With MRC 25 and ApplyMRCThreshold "Y", EEUP20 is
                                                ' the only offer listed.
                                                offers.AddRange(grid.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells("OfferID").Value.ToString()))
                                                ' The usage handler is registered before btnChkUsage
                                                ' and closes that form after reading its minutes and
                                                ' data labels.
                                                OnForm("frmAverageUsage", Sub(u)
                                                                              usage = Find(Of Label)(u, "lblLocalMins").Text & " min, " & Find(Of Label)(u, "lblData").Text
                                                                              u.Close()
                                                                          End Sub)
                                                Click(f, "btnChkUsage")
                                                ' Raising the content click on the Selected cell of
                                                ' row 0 ticks the first offer, and btnSelect then
                                                ' returns it.
                                                Raise(f, "dgvOffers_CellContentClick", grid, New DataGridViewCellEventArgs(grid.Columns("Selected").Index, 0))
                                                Click(f, "btnSelect")
                                            End Sub)
                    Dim contract As New wsNetworkIntegration.ContractInfo With {.TransactionID = "T-1", .ExternalTransactionID = "APP-1",
                        .ConnectionInfo = {New wsNetworkIntegration.ConnectionInfo With {.MSISDN = "07700900789"}}}
                    Dim screen As Form = Open("Calritro.View.Customer", "frmFetchOffer", Sub(f)
                                                                              CallByName(f, "NetworkID", CallType.Let, 21)
                                                                              CallByName(f, "MRC", CallType.Let, 25D)
                                                                              CallByName(f, "ApplyMRCThreshold", CallType.Let, "Y")
                                                                              CallByName(f, "ContractInfo", CallType.Let, contract)
                                                                              ' NetworkLogin reads the dealer's stored credentials
                                                                              ' for network 21.
                                                                              CallByName(f, "NetworkAuth", CallType.Let, NetworkLogin(21))
                                                                          End Sub)
                    chosen = CallByName(screen, "OfferInfo", CallType.Get)
                End Sub)
            Assert.Equal({"EEUP20"}, offers.ToArray())
            Assert.Equal("412 min, 3.5 GB", usage)
            Assert.Equal("EEUP20", chosen.PricePlan.Code)
        End Sub

        <Fact>
        Public Sub FetchOfferAsksForAnOfferWhenTheTickedOneIsUnticked()
            Dim chosen As wsNetworkIntegration.Offer = Nothing
            Run(Sub()
                    OnForm("frmFetchOffer", Sub(f)
                                                Dim grid As DataGridView = Find(Of DataGridView)(f, "dgvOffers")
                                                Dim tick As New DataGridViewCellEventArgs(grid.Columns("Selected").Index, 0)
                                                ' Two clicks on the same cell tick the offer and
                                                ' then untick it, leaving nothing selected.
                                                Raise(f, "dgvOffers_CellContentClick", grid, tick)
                                                Raise(f, "dgvOffers_CellContentClick", grid, tick)
                                                Click(f, "btnSelect")
                                                ' With nothing ticked, btnSelect shows the message
                                                ' checked below and leaves the form open.
                                                Assert.True(f.Visible)
                                                ' A third click ticks the offer again, so the second
                                                ' Select closes the form with it.
                                                Raise(f, "dgvOffers_CellContentClick", grid, tick)
                                                Click(f, "btnSelect")
                                            End Sub)
                    Dim screen As Form = Open("Calritro.View.Customer", "frmFetchOffer", Sub(f)
                                                                              CallByName(f, "NetworkID", CallType.Let, 21)
                                                                              CallByName(f, "MRC", CallType.Let, 25D)
                                                                              CallByName(f, "ApplyMRCThreshold", CallType.Let, "Y")
                                                                              CallByName(f, "ContractInfo", CallType.Let, New wsNetworkIntegration.ContractInfo With {.TransactionID = "T-1", .ExternalTransactionID = "APP-1",
                                                                                  .ConnectionInfo = {New wsNetworkIntegration.ConnectionInfo With {.MSISDN = "07700900789"}}})
                                                                              CallByName(f, "NetworkAuth", CallType.Let, NetworkLogin(21))
                                                                          End Sub)
                    chosen = CallByName(screen, "OfferInfo", CallType.Get)
                End Sub)
            ' The refused Select is the only message raised in this test.
            Assert.Equal({"Please select an Offer to proceed"}, Messages)
            Assert.Equal("EEUP20", chosen.PricePlan.Code)
        End Sub

        <Fact>
        Public Sub TariffSelectionReturnsThePlanWithItsServicesAndTheListsReturnTheChosenRow()
            Dim selection As DataSet = Nothing
            Dim tariff As DataRow = Nothing
            Dim address As wsNetworkIntegration.Address = Nothing
            Dim plans As New List(Of wsNetworkIntegration.PricePlan) From {New wsNetworkIntegration.PricePlan With {.Code = "H100", .Description = "600MIN", .RecurringCost = 20},
                                                                            New wsNetworkIntegration.PricePlan With {.Code = "H200", .Description = "700MIN", .RecurringCost = 25}}
            Run(Sub()
                    OnForm("frmTarrifAndServiceSelection", Sub(f)
                                                               Dim tariffs As DataGridView = Find(Of DataGridView)(f, "dgvTarriffs")
                                                               ' Row 0 of the tariff grid is the first plan in the
                                                               ' list, H100.
                                                               Raise(f, "dgvTarriffs_CellContentClick", tariffs, New DataGridViewCellEventArgs(tariffs.Columns("Selected").Index, 0))
                                                               ' Choosing All lists every service, so S100 can be
                                                               ' found in the services grid by its code.
                                                               Find(Of RadioButton)(f, "rbtAll").Checked = True
                                                               Dim services As DataGridView = Find(Of DataGridView)(f, "dgvServices")
                                                               ' S100's row is found by its code, not by a fixed
                                                               ' index.
                                                               Dim boost As Integer = services.Rows.Cast(Of DataGridViewRow).Single(Function(r) r.Cells("Code").Value = "S100").Index
                                                               Raise(f, "dgvServices_CellContentClick", services, New DataGridViewCellEventArgs(services.Columns("Selected").Index, boost))
                                                               Click(f, "btnSelect")
                                                           End Sub)
                    Dim screen As Form = Open("Calritro.View.Customer", "frmTarrifAndServiceSelection", Sub(f)
                                                                                              CallByName(f, "ListPricePlan", CallType.Let, plans)
                                                                                              CallByName(f, "ContractInfo", CallType.Let, New wsNetworkIntegration.ContractInfo)
                                                                                              CallByName(f, "NetworkAuth", CallType.Let, NetworkLogin(5))
                                                                                          End Sub)
                    selection = CallByName(screen, "TariffAndTariffOption", CallType.Get)

                    Dim list As Form = Open("Calritro.View.Customer", "frmTariffsList", Sub(f) CallByName(f, "ListPricePlan", CallType.Let, plans))
                    ' Row 1 of the list is the second plan, H200.
                    Find(Of DataGridView)(list, "dgvTariffsList").Rows(1).Selected = True
                    Click(list, "btnSelect")
                    tariff = CallByName(list, "SelectedPricePlan", CallType.Get)

                    OnForm("frmMultipleAddresses", Sub(f)
                                                       Dim grid As DataGridView = Find(Of DataGridView)(f, "dgvAddress")
                                                       ' The current cell is put on row 1, so Select
                                                       ' returns the second address, key 760.
                                                       grid.CurrentCell = grid.Rows(1).Cells("LineAddress")
                                                       Click(f, "btnSelect")
                                                   End Sub)
                    Dim addresses As New List(Of wsNetworkIntegration.Address) From {New wsNetworkIntegration.Address With {.AddressKey = "560", .AddressLine1 = "560 Harbour Road", .City = "Leeds"},
                                                                                    New wsNetworkIntegration.Address With {.AddressKey = "760", .AddressLine1 = "760 Hill Road", .City = "York"}}
                    address = CallByName(Open("Calritro.View.Customer", "frmMultipleAddresses", Sub(f) CallByName(f, "ListAddress", CallType.Let, addresses)), "Address", CallType.Get)
                End Sub)
            Assert.Equal("H100", selection.Tables("tblTariff").Rows.Cast(Of DataRow).Single()("Code"))
            ' Only S100 was clicked, yet S200 is returned with it, so it comes with the plan, and
            ' the codes are sorted because their order is not fixed.
            Assert.Equal({"S100", "S200"}, selection.Tables("tblTariffOption").Rows.Cast(Of DataRow).Select(Function(r) r("Code").ToString()).OrderBy(Function(c) c).ToArray())
            Assert.Equal("H200", tariff("Code"))
            Assert.Equal("760", address.AddressKey)
        End Sub

        <Fact>
        Public Sub UpgradeCheckAsksEachNetworkAtItsOwnAddress()
            ' Nothing answers at T-Mobile's address here: only T-Mobile's check fails.
            Dim tmobile As DataRow = fixture.Server.Store.Rows("tblEBusinessProcess", "EBusinessProcessID = 13").Single()
            ' The network row's current address is kept so the Finally block can put it back in
            ' the shared store.
            Dim address As Object = tmobile("AddressToSend")
            ' This points network process 13 at a local port where nothing answers, so only its
            ' checks fail.
            tmobile("AddressToSend") = "http://127.0.0.1:8766/NetworkService.asmx"
            Try
                Run(Sub()
                        Dim screen As Form = OpenUpgradeCheck()
                        Dim vodafone As DataRow = NewConnection(screen, "07700900456", 1)
                        ' The first check is for a network 1 connection.
                        Click(screen, "btnCheck")
                        ' This handler and the Cancel queued below serve the next check: its proof
                        ' screen is closed unanswered, and the Cancel answers a prompt it raises.
                        OnForm("frmProofSelection", Sub(proofs) proofs.Close())
                        Answers.Enqueue(DialogResult.Cancel)
                        ' The next check is for a network 5 connection.
                        NewConnection(screen, "07700900123", 5)
                        Click(screen, "btnCheck")
                        Dim again As DataRow = NewConnection(screen, "07700900456", 1)
                        Click(screen, "btnCheck")
                        ' Both network 1 rows get 0, before and after the failing check, so a
                        ' failure at one network's address does not spill over to another network.
                        Assert.Equal({0, 0}, {vodafone("ResponseID"), again("ResponseID")})
                    End Sub)
            Finally
                ' The address is restored in Finally, so the shared store is put right even if Run
                ' throws.
                tmobile("AddressToSend") = address
            End Try
        End Sub

        <Fact>
        Public Sub UpgradeCheckWorksWithAShortNetworkDealerCode()
            Dim login As DataRow = fixture.Server.Store.Rows("tblNetworkIntegDetail", "NetworkID = 1").Single()
            Dim dealer As Object = login("DealerID")
            ' The dealer ID is cut to three characters for this test and restored in Finally.
            login("DealerID") = "VF1"
            Dim checkedRow As DataRow = Nothing
            Try
                Run(Sub()
                        Dim screen As Form = OpenUpgradeCheck()
                        checkedRow = NewConnection(screen, "07700900456", 1)
                        Click(screen, "btnCheck")
                    End Sub)
            Finally
                login("DealerID") = dealer
            End Try
            Assert.Equal(0, checkedRow("ResponseID"))
            ' The vendor transaction ID begins with the short dealer code set above.
            Assert.StartsWith("VF1001", CStr(checkedRow("VendorTransactionID")))
        End Sub

        ''' <summary>The upgrade check of the seed's first customer, as the customer screens open it.</summary>
        Private Shared Function OpenUpgradeCheck() As Form
            ' This is the same customer row the first upgrade test hands to the screen.
            Dim customer As DataRow = Common.oWS.CustomerListAll(1, cSession.DealerCode).Tables("tblCustomer").Rows(0)
            Return Open("Calritro.View.Customer", "frmCustomerUpgradeCheckEligibilityStatus", Sub(f) CallByName(f, "CustomerDataRow", CallType.Let, customer))
        End Function

        ''' <summary>Adds a row with Add New Row, types the number and network into it and ticks it, the other rows unticked.</summary>
        Private Shared Function NewConnection(ByVal screen As Form, ByVal phone As String, ByVal network As Integer) As DataRow
            ' The other rows are unticked below, so the next check covers only the row just added.
            Click(screen, "btnAddNewRow")
            Dim connections As DataTable = Find(Of DataGridView)(screen, "dgvUpgradeEligibilityStatus").DataSource
            For Each other As DataRow In connections.Rows
                other("Select") = False
            Next
            ' The newly added row is the last row of the grid's table.
            Dim row As DataRow = connections.Rows(connections.Rows.Count - 1)
            row("PhoneNumber") = phone
            row("NetworkID") = network
            row("Select") = True
            Return row
        End Function

        ''' <summary>The dealer's login with the network, as the sale wizard hands it to the network screens.</summary>
        Private Shared Function NetworkLogin(ByVal networkID As Integer) As wsNetworkIntegration.Authentication
            ' The dealer's stored credentials for the given network are read from the web service
            ' and mapped onto an Authentication object.
            Dim login As DataRow = Common.oWS.GetNetworkIntegratePassword(networkID, cSession.DealerCode).Tables("tblNetworkIntegDetail").Rows(0)
            Return New wsNetworkIntegration.Authentication With {.UserName = login("UserName"), .Password = login("Password"), .DealerCode = login("DealerID")}
        End Function
    End Class

End Namespace
