Imports Calritro.View.Common
Imports Calritro.Tests.Desktop

Namespace P006

    ''' <summary>
    ''' frmImportExportTemplates and frmQuickLinkSetup, through their presenters, against the stand-in business server.
    ''' </summary>
    <Collection("Desktop")>
    Public Class TemplateAndQuickLinkTests
        Private ReadOnly fixture As P001.BusinessServerFixture

        Public Sub New(ByVal fixture As P001.BusinessServerFixture)
            Me.fixture = fixture
        End Sub

        Private Shared Sub ClickCell(ByVal f As Form, ByVal grid As String, ByVal column As Integer, ByVal row As Integer)
            Dim dgv As DataGridView = Find(Of DataGridView)(f, grid)
            ' The current cell always moves to column 1 of the row, which holds the template name,
            ' while the raised event carries the clicked column.
            dgv.CurrentCell = dgv.Rows(row).Cells(1)
            Raise(f, grid & "_CellClick", f, New DataGridViewCellEventArgs(column, row))
        End Sub

        <Fact>
        Public Sub UploadsAndDownloadsATemplateFile()
            Dim upload As String = Path.Combine(fixture.Outbox, "pricebook.xlsx")
            Dim download As String = Path.Combine(fixture.Outbox, "downloaded.xlsx")
            File.WriteAllBytes(upload, New Byte() {80, 75, 3, 4, 20, 0, 6, 0})
            Run(Sub()
                    Dim f As Form = Tab("frmImportExportTemplates")
                    Assert.Equal({"Product Import", "Price Book Import"}, Find(Of DataGridView)(f, "dgvTemplates").Rows.Cast(Of DataGridViewRow)().Select(Function(r) r.Cells(1).Value).ToArray())
                    ' Column 3 on row 1 before any upload gives the "No file has been uploaded"
                    ' message.
                    ClickCell(f, "dgvTemplates", 3, 1)
                    Files.Enqueue(upload)
                    ' Column 2 takes the queued upload path and attaches it to Price Book Import,
                    ' but the file is only sent by btnSave.
                    ClickCell(f, "dgvTemplates", 2, 1)
                    Click(f, "btnSave")
                    Files.Enqueue(download)
                    ' The same column 3 click now downloads to the queued path, because a file has
                    ' been saved.
                    ClickCell(f, "dgvTemplates", 3, 1)
                    Click(f, "btnClose")
                End Sub, "Calritro.View.Utility", "frmImportExportTemplates")

            Assert.Equal({"No file has been uploaded for this template.", "The file is attached to Price Book Import. Save to upload it.",
                          "Templates saved successfully.", "Template downloaded successfully."}, Messages)
            ' The downloaded bytes must match the uploaded bytes exactly, which shows the upload
            ' and download round trip.
            Assert.Equal(File.ReadAllBytes(upload), File.ReadAllBytes(download))
        End Sub

        <Fact>
        Public Sub SavesTheQuickLinksOfATypeAndFetchesTheProfilesLinksAgain()
            Run(Sub()
                    Dim f As Form = Tab("frmQuickLinkSetup")
                    ' The grid's DataSource is a DataTable, and edits to that table are what
                    ' btnSave sends.
                    Dim links As DataTable = Find(Of DataGridView)(f, "dgvQuickLinks").DataSource
                    Assert.Equal({"Data Export|frmDataExport"}, links.Rows.Cast(Of DataRow)().Select(Function(r) r("QuicklinkName") & "|" & r("ScreenName")).ToArray())
                    ' The existing link is renamed in place, and its F6 shortcut is kept, as the
                    ' store check below expects.
                    links.Rows(0)("QuicklinkName") = "Export Data"
                    Dim added As DataRow = links.NewRow()
                    added("QuicklinkName") = "Reports"
                    added("QuicklinkShortcutKey") = "F7"
                    added("ScreenName") = "frmReports"
                    links.Rows.Add(added)
                    Click(f, "btnSave")
                    Click(f, "btnCancel")
                End Sub, "Calritro.View.Utility", "frmQuickLinkSetup")

            Assert.Equal({"Quick links saved successfully."}, Messages)
            Assert.Equal({"Export Data|F6", "Reports|F7"}, fixture.Server.Store.Rows("QuickLink").Select(Function(r) r("QuicklinkName") & "|" & r("QuicklinkShortcutKey")).ToArray())
            ' Each link's parameter row stores its screen name as Value, in the same order as the
            ' links.
            Assert.Equal({"frmDataExport", "frmReports"}, fixture.Server.Store.Rows("QuickLinkParameter").Select(Function(r) r("Value")).ToArray())
            ' After the save, the profile's links hold only the renamed link and not the added
            ' "Reports".
            Assert.Equal("Export Data", cSession.UserProfileQuickLinks.QuickLinkList.Single().QuicklinkName)
        End Sub

        <Fact>
        Public Sub SavesEveryNewQuickLinkAddedBeforeTheSave()
            Dim tables As DataTable() = {fixture.Server.Store.Table("QuickLink"), fixture.Server.Store.Table("QuickLinkParameter")}
            ' The row counts are taken before the run, so the Finally can remove the rows this
            ' case adds even when an assertion fails.
            Dim before As Integer() = tables.Select(Function(t) t.Rows.Count).ToArray()
            Try
                Run(Sub()
                        Dim f As Form = Tab("frmQuickLinkSetup")
                        Dim links As DataTable = Find(Of DataGridView)(f, "dgvQuickLinks").DataSource
                        ' Two rows are added before a single save, so both must be stored by one
                        ' click.
                        For Each link As String() In {New String() {"Scheduler", "F8", "frmScheduler"}, New String() {"Tasks", "F9", "frmNewTask"}}
                            Dim added As DataRow = links.NewRow()
                            added("QuicklinkName") = link(0)
                            added("QuicklinkShortcutKey") = link(1)
                            added("ScreenName") = link(2)
                            links.Rows.Add(added)
                        Next
                        Click(f, "btnSave")
                        Click(f, "btnCancel")
                    End Sub, "Calritro.View.Utility", "frmQuickLinkSetup")

                Assert.Equal({"Quick links saved successfully."}, Messages)
                ' Skip(before) reads only the rows this save appended.
                Assert.Equal({"Scheduler|F8", "Tasks|F9"}, tables(0).Rows.Cast(Of DataRow)().Skip(before(0)).Select(Function(r) r("QuicklinkName") & "|" & r("QuicklinkShortcutKey")).ToArray())
                Assert.Equal({"frmScheduler", "frmNewTask"}, tables(1).Rows.Cast(Of DataRow)().Skip(before(1)).Select(Function(r) r("Value")).ToArray())
            Finally
                For i As Integer = 0 To tables.Length - 1
                    While tables(i).Rows.Count > before(i)
                        tables(i).Rows.RemoveAt(tables(i).Rows.Count - 1)
                    End While
                Next
            End Try
        End Sub

    End Class

End Namespace
