Imports Calritro.Reports
Imports Calritro.View.Common
Imports CrystalDecisions.Shared

Namespace P004
    Public Class ReportClassTests
        <Fact>
        Public Sub ExportToDiskWritesAPdfOfTheDataAndParameters()
            Dim text = ExportInvoice()
            Assert.Contains("CompanyName: ACME Ltd", text)
            Assert.Contains("VatText: VAT", text)
            Assert.Contains("Description | Quantity", text)
            Assert.Contains("Widget | 3", text)
            Assert.Contains("Gadget | -1", text)
        End Sub

        <Fact>
        Public Sub ExportToDiskTranslatesTheLabelsWhenTranslationIsOn()
            cSession.bUseLanguageTranslation = True
            Try
                Dim label = mCommon.TranslateText("CompanyName", "RPT_")
                Assert.NotEqual("CompanyName", label)
                Assert.Contains(label & ": ACME Ltd", ExportInvoice())
            Finally
                cSession.bUseLanguageTranslation = False
            End Try
        End Sub

        Private Shared Function ExportInvoice() As String
            Dim lines As New DataTable()
            lines.Columns.Add("Description")
            lines.Columns.Add("Quantity", GetType(Integer))
            lines.Rows.Add("Widget", 3)
            lines.Rows.Add("Gadget", -1)
            Dim report As New rptInvoice()
            report.SetDataSource(lines)
            report.SetParameterValue("CompanyName", "ACME Ltd")
            report.SetParameterValue("VatText", New ParameterDiscreteValue With {.Value = "VAT"})
            Dim pdf = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".pdf")
            report.ExportToDisk(ExportFormatType.PortableDocFormat, pdf)
            Return P003.PdfText.TextOf(pdf)
        End Function
    End Class
End Namespace
