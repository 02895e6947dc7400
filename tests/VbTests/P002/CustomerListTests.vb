Imports System.Windows.Forms
Imports Calritro.View.Common
Imports Calritro.Tests.Desktop

Namespace P002

    <Collection("Desktop")>
    Public Class CustomerListTests
        Private ReadOnly fixture As P001.BusinessServerFixture

        Public Sub New(ByVal fixture As P001.BusinessServerFixture)
            Me.fixture = fixture
        End Sub

        <Fact>
        Public Sub DealerSearchFindsDealersByItsFiltersAndHandsTheChosenOneToTheAddressImport()
            Dim found As New List(Of String)
            Run(Sub()
                    Dim screen As Form = Tab("frmAddressImport")
                    ' With Dealer chosen, btnIndCustomer opens the dealer search, whose handler is
                    ' registered before the click.
                    Find(Of RadioButton)(screen, "rbnDealer").Checked = True
                    OnForm("frmDealerSearch", Sub(search)
                                                  Find(Of ComboBox)(search, "cmbDealerCategory").Text = "Franchise"
                                                  Click(search, "btnSearch")
                                                  ' The grid rows are read after the search and before
                                                  ' Select, so the list holds everything the category
                                                  ' filter returned.
                                                  For Each row As DataGridViewRow In Find(Of DataGridView)(search, "dgvDetails").Rows
                                                      found.Add(row.Cells("OrganisationName").Value)
                                                  Next
                                                  Click(search, "btnSelect")
                                              End Sub)
                    Click(screen, "btnIndCustomer")
                    Assert.Equal("Leeds Phone Centre", Find(Of TextBox)(screen, "txtdelcus").Text)
                    ' The form exposes the chosen dealer's ID and customer type as properties, and
                    ' both are read back here.
                    Assert.Equal(3, CallByName(screen, "CustomerID", CallType.Get))
                    Assert.Equal(6, CallByName(screen, "CustomerType", CallType.Get))
                End Sub, "Calritro.View.Customer", "frmAddressImport")
            ' Only one dealer matched the category filter.
            Assert.Equal({"Leeds Phone Centre"}, found.ToArray())
        End Sub

        <Fact>
        Public Sub ContactCategoriesAreListedAndSavedPerCustomerType()
            Run(Sub()
                    Dim screen As Form = Tab("frmContactCategory")
                    Dim grid As DataGridView = Find(Of DataGridView)(screen, "dgvContactCategories")
                    ' One is taken off the grid's row count for the blank row used to type new
                    ' entries, leaving the 3 categories loaded.
                    Assert.Equal(3, grid.Rows.Count - 1)
                    Dim categories As DataTable = grid.DataSource
                    ' The new row has no Name, so the first save is refused.
                    Dim added As DataRow = categories.Rows.Add(DBNull.Value, 2, DBNull.Value, "Buys the phones")
                    Click(screen, "btnSave")
                    Assert.Equal("Name is mandatory", Messages.Last())
                    ' The same row is given a name and saved again, without being added a second
                    ' time.
                    added("Name") = "Purchasing"
                    Click(screen, "btnSave")
                    Assert.Equal("Contact Category successfully saved", Messages.Last())
                    ' The grid is looked up again after the save and now holds one more category
                    ' than before.
                    Assert.Equal(4, Find(Of DataGridView)(screen, "dgvContactCategories").Rows.Count - 1)
                End Sub, "Calritro.View.Customer", "frmContactCategory")
            Assert.Equal(1, fixture.Server.Store.Rows("tblContactCategory", "CustomerTypeID = 2 AND Name = 'Purchasing'").Length)
        End Sub

        <Fact>
        Public Sub CreditReferencesListShowsTheCustomersReferences()
            Run(Sub()
                    ' CustomerID is set in Open's setup, before the list loads.
                    Dim screen As Form = Open("Calritro.View.Customer", "frmCustomerCreditReferencesList", Sub(f) CallByName(f, "CustomerID", CallType.Let, 1))
                    Dim grid As DataGridView = Find(Of DataGridView)(screen, "dgvCustomerCreditReferencesList")
                    Assert.Equal({"TM-55001", "VF-77120"}, grid.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells("Reference").Value.ToString()).ToArray())
                End Sub)
        End Sub
        <Fact>
        Public Sub TestformOpensItsFourScreens()
            Dim opened As New List(Of String)
            Run(Sub()
                    ' This form only holds four buttons, each opening one of the screens listed
                    ' below.
                    Dim harness As Form = Open("Calritro.View.Customer", "testform")
                    For Each screen In {"frmAddressImport", "frmMultipleAddresses", "frmTarrifAndServiceSelection", "frmFetchOffer"}
                        ' All four handlers are registered before any click, and each handler
                        ' closes its form so the next click can go ahead.
                        OnForm(screen, Sub(f)
                                           opened.Add(f.Name)
                                           f.Close()
                                       End Sub)
                    Next
                    For Each button In {"Button1", "Button2", "Button3", "Button4"}
                        Click(harness, button)
                    Next
                End Sub)
            ' The screens opened in the same order as the buttons were clicked.
            Assert.Equal({"frmAddressImport", "frmMultipleAddresses", "frmTarrifAndServiceSelection", "frmFetchOffer"}, opened.ToArray())
        End Sub
    End Class

End Namespace
