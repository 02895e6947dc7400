Imports System.Globalization
Imports System.Text
Imports Calritro.UtilityServices.AddonCommon
Imports CrystalDecisions.CrystalReports.Engine
Imports ICSharpCode.SharpZipLib.Zip
Imports Microsoft.Win32

Namespace P003
    Public Class CommonFuncTests
        ''' <summary>
        ''' This is the registry key where executables register their paths. The test reads and
        ''' temporarily deletes its soffice.exe entry to reach the "not installed" branch.
        ''' </summary>
        Private Const AppPaths As String = "SOFTWARE\Microsoft\Windows\CurrentVersion\App Paths"

        <Fact>
        Public Sub OpenOfficePrintFillsTheTemplateAndReturnsLibreOfficesPdf()
            ' A GUID in "N" format gives a fresh folder for each run, so templates and outputs
            ' from repeated runs never collide.
            Dim folder = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N"))
            Directory.CreateDirectory(folder)
            Dim template = Path.Combine(folder, "invoice.odt")
            ' Placeholders are escaped as &lt;…&gt;, so they appear in content.xml as literal text
            ' such as <CustomerName>. A "|D" or "|C" suffix pairs a field with a format, checked
            ' below as a short date and as currency. The table's second row holds the per-line
            ' placeholders, which are expected once for each row of Lines.
            WriteTemplate(template,
                "<text:p>Customer &lt;CustomerName&gt; on &lt;InvoiceDate|D&gt; owes &lt;Total|C&gt;&lt;Unknown&gt;</text:p>" &
                "<table:table table:name=""Table""><table:table-column table:number-columns-repeated=""2""/>" &
                "<table:table-row><table:table-cell><text:p>Item</text:p></table:table-cell><table:table-cell><text:p>Price</text:p></table:table-cell></table:table-row>" &
                "<table:table-row><table:table-cell><text:p>&lt;Item&gt;</text:p></table:table-cell><table:table-cell><text:p>&lt;Price|C&gt;</text:p></table:table-cell></table:table-row>" &
                "</table:table>")
            Dim data As New DataSet()
            ' Table 0 ("Master") supplies the single-value fields. Table 1 ("Lines") supplies the
            ' rows of the document's table.
            data.Tables.Add("Master").Columns.AddRange({New DataColumn("CustomerName"), New DataColumn("InvoiceDate", GetType(Date)), New DataColumn("Total", GetType(Decimal))})
            data.Tables(0).Rows.Add("Jane Doe", New Date(2024, 3, 5), 12.345D)
            data.Tables.Add("Lines").Columns.AddRange({New DataColumn("Item"), New DataColumn("Price", GetType(Decimal))})
            data.Tables(1).Rows.Add("Widget", 2.5D)
            data.Tables(1).Rows.Add("Gadget", 7D)

            Dim pdf As String = ""
            ' pdf starts empty and is then read as the PDF's path, so OpenOfficePrint must assign
            ' it through this argument. "£" is the currency symbol expected in the output.
            Assert.True(New CommonFunc().OpenOfficePrint(data, template, 0, True, pdf, "£"))

            Dim text = PdfText.TextOf(pdf)
            ' The expected date uses the current culture's short pattern, so the check holds on
            ' any locale; under en-GB it is 05/03/2024.
            Dim day = New Date(2024, 3, 5).ToString(CultureInfo.CurrentCulture.DateTimeFormat.ShortDatePattern)
            ' The total 12.345 is expected as £12.34, with two decimals and the passed symbol.
            Assert.Contains("Customer Jane Doe on " & day & " owes £12.34", text)
            ' Lines rows must come out in DataTable order, Widget before Gadget.
            Assert.True(text.IndexOf("Widget") < text.IndexOf("Gadget"), text)
            Assert.Contains("£2.5", text)
            Assert.Contains("£7", text)
            ' A placeholder with no matching column must vanish rather than print its name.
            Assert.DoesNotContain("Unknown", text)
            ' After a successful call, no INV.odt may remain in the template's folder.
            Assert.False(File.Exists(Path.Combine(folder, "INV.odt")))

            ' Without LibreOffice registered, the same call fails with its own message.
            Dim sofficePath = Registry.LocalMachine.OpenSubKey(AppPaths & "\soffice.exe").GetValue("Path")
            ' Writing under HKLM needs an elevated process. Without this entry, the call cannot
            ' locate LibreOffice.
            Registry.LocalMachine.OpenSubKey(AppPaths, True).DeleteSubKey("soffice.exe")
            Try
                Dim ex = Assert.Throws(Of Exception)(Function() New CommonFunc().OpenOfficePrint(data, template, 0, True, pdf, "£"))
                Assert.Equal("Open Office is not installed", ex.Message)
            Finally
                ' The Finally rebuilds the key and its Path value even if the assertion fails, so
                ' later tests can still find LibreOffice.
                Using key = Registry.LocalMachine.CreateSubKey(AppPaths & "\soffice.exe")
                    key.SetValue("Path", sofficePath)
                End Using
            End Try
        End Sub

        <Fact>
        Public Sub OpenOfficePrintKeepsAmpersandsInTheDataAndFillsAFieldAfterAnEmailAddress()
            ' CreateDirectory returns a DirectoryInfo, so the folder is made and its path taken in
            ' one step.
            Dim folder = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N"))).FullName
            Dim template = Path.Combine(folder, "invoice.odt")
            ' A literal e-mail address sits between two placeholders. The <Phone> placeholder
            ' after the "@" must still be filled.
            WriteTemplate(template,
                "<text:p>Dear &lt;CustomerName&gt;, mail accounts@calritro.test or call &lt;Phone&gt;.</text:p>" &
                "<table:table table:name=""Table""><table:table-column/>" &
                "<table:table-row><table:table-cell><text:p>Item</text:p></table:table-cell></table:table-row>" &
                "<table:table-row><table:table-cell><text:p>&lt;Item&gt;</text:p></table:table-cell></table:table-row>" &
                "</table:table>")
            Dim data As New DataSet()
            data.Tables.Add("Master").Columns.AddRange({New DataColumn("CustomerName"), New DataColumn("Phone")})
            ' These "&" values must be escaped when written into content.xml, yet must print as a
            ' plain "&" in the PDF.
            data.Tables(0).Rows.Add("Smith & Sons", "01904 000000")
            data.Tables.Add("Lines").Columns.Add("Item")
            data.Tables(1).Rows.Add("Nuts & Bolts")

            Dim pdf As String = ""
            ' The result is ignored and the currency argument is left out, so the optional default
            ' is used.
            Call New CommonFunc().OpenOfficePrint(data, template, 0, True, pdf)

            Dim text = PdfText.TextOf(pdf)
            Assert.Contains("Dear Smith & Sons, mail accounts@calritro.test or call 01904 000000.", text)
            Assert.Contains("Nuts & Bolts", text)
        End Sub

        <Fact>
        Public Sub SetImageSizeLaysOutTheLogosOfAPreprintedInvoice()
            Dim invoice As New LogoReport()
            ' This width bounds the logo layout. Checked against the assertions below: 4970 + 1000
            ' = 5970, 30 short of 6000; the site logo's 3950 + 1000 = 4950, 20 short of the logo's
            ' left edge.
            invoice.ReportDefinition.Sections(0).ReportObjects("InvoicePreprintedSubReport").Width = 6000
            Dim logoSection = invoice.OpenSubreport("crptInvoiceCompanyLogoSub.rpt").ReportDefinition.Sections("Section3")
            Dim company As New DataSet()
            company.Tables.Add().Columns.AddRange({New DataColumn("ImageWidth", GetType(Decimal)), New DataColumn("ImageHeight", GetType(Decimal)),
                New DataColumn("bLogoinActualSize", GetType(Boolean)), New DataColumn("SiteLogo", GetType(Byte())), New DataColumn("bUseSiteLogo", GetType(Boolean))})
            ' Width 1000, height 500, actual size on, a non-null site logo and bUseSiteLogo on:
            ' both logos are expected at 1000 × 500.
            company.Tables(0).Rows.Add(1000D, 500D, True, New Byte() {1}, True)

            ' SetImageSize takes the report as Object, hence this variable.
            Dim report As Object = invoice
            Call New CommonFunc().SetImageSize(report, company)

            Dim logo = logoSection.ReportObjects("Logo1")
            Dim siteLogo = logoSection.ReportObjects("SiteLogo1")
            Assert.Equal({4970, 1000, 500}, {logo.Left, logo.Width, logo.Height})
            Assert.Equal({3950, 1000, 500}, {siteLogo.Left, siteLogo.Width, siteLogo.Height})
            ' CanGrow must be off so the logo keeps the size that was set.
            Assert.False(logo.ObjectFormat.EnableCanGrow)
        End Sub

        ''' <summary>A report whose first section holds the invoice's logo subreport.</summary>
        Private Class LogoReport
            Inherits ReportClass

            Public ReadOnly Property Section1 As Section
                Get
                    Return ReportDefinition.Sections(0)
                End Get
            End Property
        End Class

        ''' <summary>
        ''' Builds the smallest ODF text package the test needs: a mimetype entry, a manifest
        ''' listing content.xml, and content.xml wrapping body in office:text, with the text and
        ''' table namespaces declared.
        ''' </summary>
        Private Shared Sub WriteTemplate(fileName As String, body As String)
            ' mimetype is listed first because ODF expects it as the package's first entry.
            Dim parts As New Dictionary(Of String, String) From {
                {"mimetype", "application/vnd.oasis.opendocument.text"},
                {"META-INF/manifest.xml", "<?xml version=""1.0"" encoding=""UTF-8""?><manifest:manifest xmlns:manifest=""urn:oasis:names:tc:opendocument:xmlns:manifest:1.0"" manifest:version=""1.2"">" &
                    "<manifest:file-entry manifest:full-path=""/"" manifest:media-type=""application/vnd.oasis.opendocument.text""/><manifest:file-entry manifest:full-path=""content.xml"" manifest:media-type=""text/xml""/></manifest:manifest>"},
                {"content.xml", "<?xml version=""1.0"" encoding=""UTF-8""?><office:document-content xmlns:office=""urn:oasis:names:tc:opendocument:xmlns:office:1.0"" xmlns:text=""urn:oasis:names:tc:opendocument:xmlns:text:1.0"" " &
                    "xmlns:table=""urn:oasis:names:tc:opendocument:xmlns:table:1.0"" office:version=""1.2""><office:body><office:text>" & body & "</office:text></office:body></office:document-content>"}}
            ' Zip64 is turned off so the package has plain zip headers, which ODF readers accept.
            Using zip As New ZipOutputStream(File.Create(fileName)) With {.UseZip64 = UseZip64.Off}
                For Each part In parts
                    zip.PutNextEntry(New ZipEntry(part.Key))
                    Dim bytes = Encoding.UTF8.GetBytes(part.Value)
                    zip.Write(bytes, 0, bytes.Length)
                Next
            End Using
        End Sub
    End Class
End Namespace
