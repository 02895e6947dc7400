Imports System.Windows.Forms
Imports Calritro.Tests.Desktop

Namespace P002

    <Collection("Desktop")>
    Public Class AddressImportFileTests

        <Fact>
        Public Sub ASecondCsvFileShowsAloneInTheMappingGrid()
            ' Both tests in this file share this temp folder, and CreateDirectory returns the
            ' existing folder if it is already there, so each test's WriteAllText calls overwrite
            ' any files left from an earlier run.
            Dim folder As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), "p002-import")).FullName
            ' The first file has three headers and two data rows, and the second has only two
            ' headers and one row, so any leftover from the first load would show up as an extra
            ' column or row.
            File.WriteAllText(Path.Combine(folder, "first.csv"), "Street,Town,Post Code" & vbLf & "1 Canal Wharf,Leeds,LS11 5PS" & vbLf & "22 Stonegate,York,YO1 8AS" & vbLf)
            File.WriteAllText(Path.Combine(folder, "second.csv"), "Line 1,Post Code" & vbLf & "4 Mill Lane,HG1 2AB" & vbLf)
            Run(Sub()
                    Dim screen As Form = Tab("frmAddressImport")
                    ' Each path is queued just before its Browse click, so the first click loads
                    ' the first file and the second click loads the second file over it.
                    For Each name In {"first.csv", "second.csv"}
                        Files.Enqueue(Path.Combine(folder, name))
                        Click(screen, "btnFileSearch")
                    Next
                    Dim grid As DataGridView = Find(Of DataGridView)(screen, "dgvMapData")
                    ' Only the second file's two headers appear as columns, so the first file's
                    ' Town column has been dropped.
                    Assert.Equal({"Line 1", "Post Code"}, grid.Columns.Cast(Of DataGridViewColumn).Select(Function(c) c.HeaderText).ToArray())
                    ' Its one row, then the spacer, the mapping row and the trailing blank.
                    Assert.Equal(4, grid.Rows.Count)
                    Assert.Equal("4 Mill Lane", grid.Rows(0).Cells(0).Value)
                End Sub, "Calritro.View.Customer", "frmAddressImport")
        End Sub

        <Fact>
        Public Sub EmptyLinesOfACsvFileAreDroppedAndEveryAddressStays()
            Dim csv As String = Path.Combine(Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), "p002-import")).FullName, "gapped.csv")
            ' The two lines made of nothing but commas sit between the two addresses, so a reader
            ' that stopped at the first blank line would lose the second address.
            File.WriteAllText(csv, "Street,Town,Post Code" & vbLf & "1 Canal Wharf,Leeds,LS11 5PS" & vbLf & ",," & vbLf & ",," & vbLf & "22 Stonegate,York,YO1 8AS" & vbLf)
            Run(Sub()
                    Dim screen As Form = Tab("frmAddressImport")
                    Files.Enqueue(csv)
                    Click(screen, "btnFileSearch")
                    Dim grid As DataGridView = Find(Of DataGridView)(screen, "dgvMapData")
                    Assert.Equal({"1 Canal Wharf", "22 Stonegate"}, {grid.Rows(0).Cells(0).Value, grid.Rows(1).Cells(0).Value})
                    ' The two kept addresses plus the same three extra rows as in the first test
                    ' make 5, just as one row plus three makes 4 there, so neither comma-only line
                    ' became a row.
                    Assert.Equal(5, grid.Rows.Count)
                End Sub, "Calritro.View.Customer", "frmAddressImport")
        End Sub
    End Class

End Namespace
