Imports Calritro.Reports
Imports Calritro.View.Common
Imports CrystalDecisions.Shared

Namespace P004
    Public Class ReportClassTests
        <Fact>
        Public Sub ExportToDiskWritesAPdfOfTheDataAndParameters()
            ' The export is checked through the text poppler extracts from the PDF.
            Dim text = ExportInvoice()
            Assert.Contains("CompanyName: ACME Ltd", text)
            Assert.Contains("VatText: VAT", text)
            ' Each field of a row is readable, however wide the row: a field a line, a long value wrapped.
            Dim words = String.Join(" ", text.Split(New Char() {" "c, ChrW(10)}, StringSplitOptions.RemoveEmptyEntries))
            Assert.Contains("Description: Widget Quantity: 3 CustomerName: Jane Smith Address: " & Address, words)
            ' The negative quantity must print as -1.
            Assert.Contains("Description: Gadget Quantity: -1", words)
        End Sub

        <Fact>
        Public Sub ExportToDiskTranslatesTheLabelsWhenTranslationIsOn()
            ' This flag is shared state, so the Finally turns it back off and later tests see
            ' untranslated labels.
            cSession.bUseLanguageTranslation = True
            Try
                ' Requiring the label to differ from its key proves translation is really applied.
                ' Otherwise the Contains check below would pass trivially.
                Dim label = mCommon.TranslateText("CompanyName", "RPT_")
                Assert.NotEqual("CompanyName", label)
                Assert.Contains(label & ": ACME Ltd", ExportInvoice())
            Finally
                cSession.bUseLanguageTranslation = False
            End Try
        End Sub

        ''' <summary>
        ''' The address is long enough to force wrapping in the PDF.
        ''' </summary>
        Private Const Address = "Flat 12, Riverside Court, 148 Long Meadow Road, Little Snoring on the Marsh, Fakenham, Norfolk, NR21 0AB, United Kingdom"

        Private Shared Function ExportInvoice() As String
            Dim lines As New DataTable()
            lines.Columns.Add("Description")
            lines.Columns.Add("Quantity", GetType(Integer))
            lines.Columns.Add("CustomerName")
            lines.Columns.Add("Address")
            lines.Rows.Add("Widget", 3, "Jane Smith", Address)
            lines.Rows.Add("Gadget", -1, "Jane Smith", Address)
            Dim report As New rptInvoice()
            report.SetDataSource(lines)
            report.SetParameterValue("CompanyName", "ACME Ltd")
            ' One parameter is set as a plain value and one as a ParameterDiscreteValue; both must
            ' reach the output.
            report.SetParameterValue("VatText", New ParameterDiscreteValue With {.Value = "VAT"})
            Dim pdf = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".pdf")
            report.ExportToDisk(ExportFormatType.PortableDocFormat, pdf)
            Return P003.PdfText.TextOf(pdf)
        End Function
    End Class
End Namespace
