Imports Calritro.View.Common

Namespace P006

    ''' <summary>
    ''' frmCustomizableReportTemplateSearch with frmReportTemplate against the stand-in business server.
    ''' </summary>
    Public Class ReportTemplateTests

        Private Shared Sub SelectRow(ByVal f As Form, ByVal index As Integer)
            Dim grid As DataGridView = Desk.Find(Of DataGridView)(f, "dgvResults")
            grid.CurrentCell = grid.Rows(index).Cells(0)
        End Sub

        <Fact>
        Public Sub SearchesCopiesOpensAndDeletesTemplates()
            Using desk As New Desk()
                Dim document As String = Path.Combine(desk.Server.Outbox, "welcome.docx")
                File.WriteAllBytes(document, New Byte() {80, 75, 3, 4, 1, 2, 3})
                desk.Step("frmCustomizableReportTemplateSearch", Sub(f) CType(Desk.Find(Of ToolStrip)(f, "tsNewTemplate").Items(0), ToolStripSplitButton).DropDownItems("tsmiMSWord").PerformClick())
                desk.Step("frmReportTemplate", Sub(f)
                                                   Desk.Find(Of TextBox)(f, "txtName").Text = "Welcome Letter"
                                                   Desk.Find(Of TextBox)(f, "txtDescription").Text = "Letter for new customers"
                                                   desk.Files.Enqueue(document)
                                                   Desk.Click(f, "btnBrowse")
                                                   Desk.Click(f, "btnSave")
                                               End Sub)
                desk.Step("frmCustomizableReportTemplateSearch", Sub(f)
                                                                     SelectRow(f, 0)
                                                                     Desk.Click(f, "btnCopy")
                                                                 End Sub)
                desk.Step("frmReportTemplate", Sub(f)
                                                   Assert.Equal("Copy of Welcome Letter", Desk.Find(Of TextBox)(f, "txtName").Text)
                                                   Desk.Click(f, "btnSave")
                                               End Sub)
                desk.Step("frmCustomizableReportTemplateSearch", Sub(f)
                                                                     Desk.Find(Of TextBox)(f, "txtSearchString").Text = "copy"
                                                                     Desk.Click(f, "btnSearch")
                                                                     Assert.Equal(1, Desk.Find(Of DataGridView)(f, "dgvResults").Rows.Count)
                                                                     SelectRow(f, 0)
                                                                     Desk.Click(f, "btnEdit")
                                                                 End Sub)
                desk.Step("frmReportTemplate", Sub(f)
                                                   Assert.Equal("MSWord document, 7 bytes", Desk.Find(Of Label)(f, "lblDocument").Text)
                                                   Desk.Click(f, "btnCancel")
                                               End Sub)
                desk.Step("frmCustomizableReportTemplateSearch", Sub(f)
                                                                     SelectRow(f, 0)
                                                                     Desk.Click(f, "btnDelete")
                                                                     Assert.Equal(0, Desk.Find(Of DataGridView)(f, "dgvResults").Rows.Count)
                                                                     Desk.Click(f, "btnCancel")
                                                                 End Sub)

                desk.Run("frmCustomizableReportTemplateSearch")

                Assert.Equal({"Template saved successfully.", "Template saved successfully.", "Are you sure you want to delete this document format?", "Document type template successfully deleted"}, desk.Messages)
                Dim templates As DataRow() = desk.Server.Store.Rows("tblCustomizableReportTemplate")
                Assert.Equal({"Welcome Letter"}, templates.Select(Function(r) r("Name")).ToArray())
                Assert.Equal(New Byte() {80, 75, 3, 4, 1, 2, 3}, templates(0)("CustomizableReportDocument"))
            End Using
        End Sub

    End Class

End Namespace
