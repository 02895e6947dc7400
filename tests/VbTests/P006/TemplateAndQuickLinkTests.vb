Imports Calritro.View.Common

Namespace P006

    ''' <summary>
    ''' frmImportExportTemplates and frmQuickLinkSetup, through their presenters, against the stand-in business server.
    ''' </summary>
    Public Class TemplateAndQuickLinkTests

        Private Shared Sub ClickCell(ByVal f As Form, ByVal grid As String, ByVal column As Integer, ByVal row As Integer)
            Dim dgv As DataGridView = Desk.Find(Of DataGridView)(f, grid)
            dgv.CurrentCell = dgv.Rows(row).Cells(1)
            Desk.Raise(f, grid & "_CellClick", New DataGridViewCellEventArgs(column, row))
        End Sub

        <Fact>
        Public Sub UploadsAndDownloadsATemplateFile()
            Using desk As New Desk()
                Dim upload As String = Path.Combine(desk.Server.Outbox, "pricebook.xlsx")
                Dim download As String = Path.Combine(desk.Server.Outbox, "downloaded.xlsx")
                File.WriteAllBytes(upload, New Byte() {80, 75, 3, 4, 20, 0, 6, 0})
                desk.Step("frmImportExportTemplates", Sub(f)
                                                          Assert.Equal({"Product Import", "Price Book Import"}, Desk.Find(Of DataGridView)(f, "dgvTemplates").Rows.Cast(Of DataGridViewRow)().Select(Function(r) r.Cells(1).Value).ToArray())
                                                          ClickCell(f, "dgvTemplates", 3, 1)
                                                          desk.Files.Enqueue(upload)
                                                          ClickCell(f, "dgvTemplates", 2, 1)
                                                          Desk.Click(f, "btnSave")
                                                          desk.Files.Enqueue(download)
                                                          ClickCell(f, "dgvTemplates", 3, 1)
                                                          Desk.Click(f, "btnClose")
                                                      End Sub)

                desk.Run("frmImportExportTemplates")

                Assert.Equal({"No file has been uploaded for this template.", "The file is attached to Price Book Import. Save to upload it.",
                              "Templates saved successfully.", "Template downloaded successfully."}, desk.Messages)
                Assert.Equal(File.ReadAllBytes(upload), File.ReadAllBytes(download))
            End Using
        End Sub

        <Fact>
        Public Sub SavesTheQuickLinksOfATypeAndFetchesTheProfilesLinksAgain()
            Using desk As New Desk()
                desk.Step("frmQuickLinkSetup", Sub(f)
                                                   Dim links As DataTable = Desk.Find(Of DataGridView)(f, "dgvQuickLinks").DataSource
                                                   Assert.Equal({"Data Export|frmDataExport"}, links.Rows.Cast(Of DataRow)().Select(Function(r) r("QuicklinkName") & "|" & r("ScreenName")).ToArray())
                                                   links.Rows(0)("QuicklinkName") = "Export Data"
                                                   Dim added As DataRow = links.NewRow()
                                                   added("QuicklinkName") = "Reports"
                                                   added("QuicklinkShortcutKey") = "F7"
                                                   added("ScreenName") = "frmReports"
                                                   links.Rows.Add(added)
                                                   Desk.Click(f, "btnSave")
                                                   Desk.Click(f, "btnCancel")
                                               End Sub)

                desk.Run("frmQuickLinkSetup")

                Assert.Equal({"Quick links saved successfully."}, desk.Messages)
                Assert.Equal({"Export Data|F6", "Reports|F7"}, desk.Server.Store.Rows("QuickLink").Select(Function(r) r("QuicklinkName") & "|" & r("QuicklinkShortcutKey")).ToArray())
                Assert.Equal({"frmDataExport", "frmReports"}, desk.Server.Store.Rows("QuickLinkParameter").Select(Function(r) r("Value")).ToArray())
                Assert.Equal("Export Data", cSession.UserProfileQuickLinks.QuickLinkList.Single().QuicklinkName)
            End Using
        End Sub

    End Class

End Namespace
