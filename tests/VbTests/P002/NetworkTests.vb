Imports System.Windows.Forms
Imports Calritro.View.Common

Namespace P002

    <Collection("P002")>
    Public Class NetworkTests
        Private ReadOnly fixture As ServerFixture

        Public Sub New(ByVal fixture As ServerFixture)
            Me.fixture = fixture
        End Sub

        <Fact>
        Public Sub UpgradeCheckVetsTheCustomersConnectionWithTheNetworkAndSavesTheResult()
            Dim tobeMade As DataTable = Nothing
            Desktop.Run(fixture, Sub()
                                     Dim customer As DataRow = Common.oWS.CustomerListAll(1, cSession.DealerCode).Tables("tblCustomer").Rows(0)
                                     Dim screen As frmBase = Desktop.Open("frmCustomerUpgradeCheckEligibilityStatus", Sub(f) CallByName(f, "CustomerDataRow", CallType.Let, customer))
                                     Dim grid As DataGridView = Find(Of DataGridView)(screen, "dgvUpgradeEligibilityStatus")
                                     Dim connections As DataTable = grid.DataSource
                                     Assert.Equal({"07700900123", "07700900456"}, connections.Rows.Cast(Of DataRow).Select(Function(r) r("PhoneNumber").ToString()).ToArray())
                                     connections.Rows(0)("Select") = True
                                     OnForm("frmProofSelection", Sub(proofs)
                                                                     CType(Find(Of DataGridView)(proofs, "dgvProofs").DataSource, DataTable).Rows(0)("Select") = True
                                                                     Click(proofs, "btnOK")
                                                                 End Sub)
                                     Click(screen, "btnCheck")
                                     Assert.Equal(1, connections.Rows(0)("ResponseID"))
                                     Click(screen, "btnComplete")
                                     tobeMade = CallByName(screen, "ConnectionsTobeMade", CallType.Get)
                                 End Sub)
            Assert.Equal("07700900123", tobeMade.Rows.Cast(Of DataRow).Single()("PhoneNumber"))
            Dim saved As DataRow = fixture.Server.Store.Rows("tblConnection", "ConnectionID = 501").Single()
            Assert.Equal(1, saved("EligibleForUpgrade"))
            Dim check As DataRow = fixture.Server.Store.Rows("tblNetworkIntegCreditCheck", "PhoneNumber = '07700900123'").Single()
            Assert.Equal({"A", ",71|3"}, {check("CreditClass"), check("ProofID")})
            Assert.Equal(saved("VendorTransactionID"), check("NetworkVendorTransactionID"))
        End Sub
    End Class

End Namespace
