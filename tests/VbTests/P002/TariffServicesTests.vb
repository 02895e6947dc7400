Imports System.Windows.Forms
Imports Calritro.View.Common
Imports Calritro.Tests.Desktop

Namespace P002

    <Collection("Desktop")>
    Public Class TariffServicesTests

        <Fact>
        Public Sub EachTariffTickedShowsItsOwnServices()
            ' Each entry is the comma-joined, sorted list of service codes shown after one tariff
            ' tick, kept in tick order, so the final assertion compares one set per row.
            Dim shown As New List(Of String)
            ' Two price plans give the tariff grid rows 0 and 1, which the loop below ticks in
            ' turn.
            Dim plans As New List(Of wsNetworkIntegration.PricePlan) From {New wsNetworkIntegration.PricePlan With {.Code = "H100", .Description = "600MIN", .RecurringCost = 20},
                                                                            New wsNetworkIntegration.PricePlan With {.Code = "H200", .Description = "700MIN", .RecurringCost = 25}}
            Run(Sub()
                    OnForm("frmTarrifAndServiceSelection", Sub(f)
                                                               Dim tariffs As DataGridView = Find(Of DataGridView)(f, "dgvTarriffs")
                                                               For row As Integer = 0 To 1
                                                                   ' Raising the click handler on the Selected column's
                                                                   ' cell ticks a row without mouse input. The services
                                                                   ' grid is looked up again after each tick, so each
                                                                   ' read sees that tick's result.
                                                                   Raise(f, "dgvTarriffs_CellContentClick", tariffs, New DataGridViewCellEventArgs(tariffs.Columns("Selected").Index, row))
                                                                   Dim services As DataTable = Find(Of DataGridView)(f, "dgvServices").DataSource
                                                                   ' Codes are sorted before joining so the check
                                                                   ' ignores row order, e.g. rows S300, S100, S200 give
                                                                   ' "S100,S200,S300".
                                                                   shown.Add(String.Join(",", services.Rows.Cast(Of DataRow).Select(Function(r) r("Code").ToString()).OrderBy(Function(c) c)))
                                                               Next
                                                               f.Close()
                                                           End Sub)
                    Open("Calritro.View.Customer", "frmTarrifAndServiceSelection", Sub(f)
                                                                                 ' CallByName with CallType.Let sets these properties
                                                                                 ' by name before the form is shown.
                                                                                 CallByName(f, "ListPricePlan", CallType.Let, plans)
                                                                                 CallByName(f, "ContractInfo", CallType.Let, New wsNetworkIntegration.ContractInfo)
                                                                             End Sub)
                End Sub)
            ' The second list holds only S200, so services shown for the first tariff must not
            ' remain after the second tick.
            Assert.Equal({"S100,S200,S300", "S200"}, shown.ToArray())
        End Sub
    End Class

End Namespace
