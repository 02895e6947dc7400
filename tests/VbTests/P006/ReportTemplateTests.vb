Imports Calritro.View.Common
Imports Calritro.Tests.Desktop

Namespace P006

    ''' <summary>
    ''' frmCustomizableReportTemplateSearch with frmReportTemplate against the stand-in business server.
    ''' </summary>
    <Collection("Desktop")>
    Public Class ReportTemplateTests
        ''' <summary>
        ''' Walks a full template lifecycle in a single Run body: create a Word template from a
        ''' file, copy it, search for the copy, open it, then delete it. Every OnForm handler for
        ''' frmReportTemplate is registered before the toolbar item or button that opens it, and
        ''' each handler is used up in the order of those clicks. The seven-byte file is written to
        ''' the fixture's outbox and queued in Files for the browse step. After the run, the test
        ''' checks the messages in order, and then checks that the store keeps the seed template
        ''' plus the original carrying those bytes.
        ''' </summary>
        Private ReadOnly fixture As P001.BusinessServerFixture

        Public Sub New(ByVal fixture As P001.BusinessServerFixture)
            Me.fixture = fixture
        End Sub

        ''' <summary>
        ''' Moving CurrentCell to column 0 of the row is how the test picks the row that the
        ''' following button works on.
        ''' </summary>
        Private Shared Sub SelectRow(ByVal f As Form, ByVal index As Integer)
            Dim grid As DataGridView = Find(Of DataGridView)(f, "dgvResults")
            grid.CurrentCell = grid.Rows(index).Cells(0)
        End Sub

        <Fact>
        Public Sub SearchesCopiesOpensAndDeletesTemplates()
            Dim document As String = Path.Combine(fixture.Outbox, "welcome.docx")
            ' The same seven bytes are later reported as "7 bytes" on the opened copy and compared
            ' with the stored document.
            File.WriteAllBytes(document, New Byte() {80, 75, 3, 4, 1, 2, 3})
            Run(Sub()
                    Dim f As Form = Tab("frmCustomizableReportTemplateSearch")
                    OnForm("frmReportTemplate", Sub(template)
                                                    Find(Of TextBox)(template, "txtName").Text = "Welcome Letter"
                                                    Find(Of TextBox)(template, "txtDescription").Text = "Letter for new customers"
                                                    ' The path is queued before btnBrowse, so the browse
                                                    ' step has a file to take.
                                                    Files.Enqueue(document)
                                                    Click(template, "btnBrowse")
                                                    Click(template, "btnSave")
                                                End Sub)
                    ' The MSWord item of the New Template split button opens the first
                    ' frmReportTemplate, which the handler above fills in and saves.
                    CType(Find(Of ToolStrip)(f, "tsNewTemplate").Items(0), ToolStripSplitButton).DropDownItems("tsmiMSWord").PerformClick()

                    SelectRow(f, 1)   ' row 0 is the seed's invoice template
                    OnForm("frmReportTemplate", Sub(template)
                                                    ' A copy opens with its name already prefixed by
                                                    ' "Copy of ", and saving it adds a second template.
                                                    Assert.Equal("Copy of Welcome Letter", Find(Of TextBox)(template, "txtName").Text)
                                                    Click(template, "btnSave")
                                                End Sub)
                    Click(f, "btnCopy")

                    Find(Of TextBox)(f, "txtSearchString").Text = "copy"
                    Click(f, "btnSearch")
                    ' Only the copy has "copy" in its name, so the search leaves exactly one row.
                    Assert.Equal(1, Find(Of DataGridView)(f, "dgvResults").Rows.Count)
                    Assert.Equal({"Name", "Description"}, Find(Of DataGridView)(f, "dgvResults").Columns.Cast(Of DataGridViewColumn).Where(Function(c) c.Visible).Select(Function(c) c.HeaderText).ToArray())
                    SelectRow(f, 0)
                    OnForm("frmReportTemplate", Sub(template)
                                                    ' The copy carries the original's document, so the
                                                    ' label shows its size.
                                                    Assert.Equal("MSWord document, 7 bytes", Find(Of Label)(template, "lblDocument").Text)
                                                    Click(template, "btnCancel")
                                                End Sub)
                    Click(f, "btnEdit")

                    SelectRow(f, 0)
                    Click(f, "btnDelete")
                    ' After the delete, the grid is empty because the current "copy" search
                    ' matched only the deleted row.
                    Assert.Equal(0, Find(Of DataGridView)(f, "dgvResults").Rows.Count)
                    Click(f, "btnCancel")
                End Sub, "Calritro.View.Utility", "frmCustomizableReportTemplateSearch")

            ' The messages come in order: two saves, the delete confirmation, then the delete
            ' result.
            Assert.Equal({"Template saved successfully.", "Template saved successfully.", "Are you sure you want to delete this document format?", "Document type template successfully deleted"}, Messages)
            Dim templates As DataRow() = fixture.Server.Store.Rows("tblCustomizableReportTemplate")
            Assert.Equal({"Invoice (Open Office)", "Welcome Letter"}, templates.Select(Function(r) r("Name")).ToArray())
            ' The surviving Welcome Letter (index 1, after the seed) still holds the uploaded
            ' bytes.
            Assert.Equal(New Byte() {80, 75, 3, 4, 1, 2, 3}, templates(1)("CustomizableReportDocument"))
        End Sub

    End Class

End Namespace
