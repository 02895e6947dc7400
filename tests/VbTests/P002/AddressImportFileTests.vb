Imports System.Windows.Forms
Imports Calritro.Tests.Desktop

Namespace P002

    <Collection("Desktop")>
    Public Class AddressImportFileTests

        <Fact>
        Public Sub ASecondCsvFileShowsAloneInTheMappingGrid()
            Dim folder As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), "p002-import")).FullName
            File.WriteAllText(Path.Combine(folder, "first.csv"), "Street,Town,Post Code" & vbLf & "1 Canal Wharf,Leeds,LS11 5PS" & vbLf & "22 Stonegate,York,YO1 8AS" & vbLf)
            File.WriteAllText(Path.Combine(folder, "second.csv"), "Line 1,Post Code" & vbLf & "4 Mill Lane,HG1 2AB" & vbLf)
            Run(Sub()
                    Dim screen As Form = Tab("frmAddressImport")
                    For Each name In {"first.csv", "second.csv"}
                        Files.Enqueue(Path.Combine(folder, name))
                        Click(screen, "btnFileSearch")
                    Next
                    Dim grid As DataGridView = Find(Of DataGridView)(screen, "dgvMapData")
                    Assert.Equal({"Line 1", "Post Code"}, grid.Columns.Cast(Of DataGridViewColumn).Select(Function(c) c.HeaderText).ToArray())
                    ' Its one row, then the spacer, the mapping row and the trailing blank.
                    Assert.Equal(4, grid.Rows.Count)
                    Assert.Equal("4 Mill Lane", grid.Rows(0).Cells(0).Value)
                End Sub, "Calritro.View.Customer", "frmAddressImport")
        End Sub
    End Class

End Namespace
