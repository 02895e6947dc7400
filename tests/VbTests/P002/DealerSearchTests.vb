Imports System.Windows.Forms
Imports Calritro.Tests.Desktop

Namespace P002

    <Collection("Desktop")>
    Public Class DealerSearchTests

        <Fact>
        Public Sub DealerSearchListsOnlyTheDealersOfTheTypedNameAndVatNumber()
            Run(Sub()
                    Dim screen As Form = Tab("frmDealerSearch")
                    ' This lambda reads the grid again on each call, so it always shows the latest
                    ' search.
                    Dim found = Function() Find(Of DataGridView)(screen, "dgvDetails").Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells("OrganisationName").Value)).ToArray()
                    ' The name is typed in lower case and still finds a match, so the name filter
                    ' ignores case.
                    Enter(screen, "txtName", "york")
                    Click(screen, "btnSearch")
                    Assert.Equal({"York Mobiles"}, found())
                    ' The name box is cleared so that only the VAT number filter, a partial
                    ' number, applies to the second search.
                    Enter(screen, "txtName", "")
                    Enter(screen, "txtVatNumber", "GB9876")
                    Click(screen, "btnSearch")
                    Assert.Equal({"Leeds Phone Centre"}, found())
                End Sub, "Calritro.View.Customer", "frmDealerSearch")
        End Sub

    End Class

End Namespace
