Imports Calritro.View.Common

Namespace P001

    ''' <summary>
    ''' Starts the stand-in business server (with its SMTP receiver) once for the jobs of 001 that talk to it.
    ''' </summary>
    Public Class BusinessServerFixture
        Implements IDisposable

        Public ReadOnly Outbox As String = Path.Combine(Path.GetTempPath(), "p001-outbox-" & Guid.NewGuid().ToString("N"))
        Public ReadOnly Server As BusinessServer.Server

        Public Sub New()
            Server = BusinessServer.Server.Start(Outbox)
            Common.oWS = New ws.wsMain() With {.Url = BusinessServer.Server.Prefix & "Service/wsMain.asmx"}
            Common.oWsReference = Nothing
            cSession.DealerCode = "D001"
            cSession.UserName = "desktop"
            cSession.Password = "desktop-pass"
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            Server.Dispose()
            ' True deletes the Outbox together with every mail and file the tests left in it, once
            ' the server has stopped.
            Directory.Delete(Outbox, True)
        End Sub
    End Class

    ''' <summary>
    ''' IClassFixture gives every test in this class the same fixture instance, so they share one
    ''' server and one Outbox.
    ''' </summary>
    Public Class ServerJobsTests
        Implements IClassFixture(Of BusinessServerFixture)

        Private ReadOnly fixture As BusinessServerFixture

        Public Sub New(ByVal fixture As BusinessServerFixture)
            Me.fixture = fixture
        End Sub

        <Fact>
        Public Sub GetReferenceDataFillsTheSessionCacheFromTheServer()
            ' The cache is cleared first, so the checks see only what this call loaded.
            cSession.ReferenceData = Nothing

            ' Only Title is requested. The cache must then hold the server's four titles, in
            ' order, and no entry for a type that was not asked for.
            Common.GetReferenceData({wsReference.ReferenceDataType.Title})

            Assert.Equal({"Mr", "Mrs", "Ms", "Dr"}, cSession.ReferenceData(wsReference.ReferenceDataType.Title).Select(Function(r) r.Name).ToArray())
            Assert.False(cSession.ReferenceData.ContainsKey(wsReference.ReferenceDataType.CommunicationType))
        End Sub

        <Fact>
        Public Sub CMailSendSendsItsMailKindsThroughSmtpWithTheServersData()
            ' The company data fetched here is what the mails use for the sender's details and the
            ' company name in their subjects.
            cSession.CompanyData = Common.oWS.CompanyList(cSession.DealerCode)
            Dim order As New DataSet()
            With order.Tables.Add("tblSaleOrder")
                For Each col As String In {"CustomerID", "SaleOrderRef", "InvoiceAddress", "DeliveryAddress", "DeliveryMethodID", "IsCancelRemainder", "IsPartialDeliveryAccepted", "IsBackOrdered"}
                    .Columns.Add(col)
                Next
                ' CustomerID 5 and DeliveryMethodID 1 are resolved on the server. The approved
                ' mail's body is expected to show the buyer's name and the name of the delivery
                ' method.
                .Rows.Add(5, "SO-1", "1 Market St", "2 Dock Rd", 1, False, False, False)
            End With
            With order.Tables.Add("tblSaleOrderDetail")
                .Columns.Add("ProductName") : .Columns.Add("Quantity") : .Columns.Add("SellingPrice", GetType(Decimal)) : .Columns.Add("ExchangeRate", GetType(Decimal))
                .Rows.Add("Handset", 2, 10D, 1D)
            End With
            Dim invoice As New DataSet()
            invoice.Tables.Add("tblCustomer").Columns.Add("CustomerID")
            invoice.Tables("tblCustomer").Rows.Add(5)
            invoice.Tables.Add("tblInvoice").Columns.Add("InvoiceReference")
            invoice.Tables("tblInvoice").Rows.Add("INV-7")

            Assert.True(New cMail().Send(cMail.enumMailType.DistributionSaleAuthorized, order, False))
            Assert.True(New cMail().Send(cMail.enumMailType.Invoice, invoice, False, strMessage:="Your invoice is attached."))

            ' Each received mail is one file in the Outbox, so the two sends must leave exactly
            ' two files.
            Dim mails As String() = Directory.GetFiles(fixture.Outbox).Select(Function(f) File.ReadAllText(f)).ToArray()
            Assert.Equal(2, mails.Length)
            Dim approved As String = mails.Single(Function(m) m.Contains("Subject: Your Order with Calritro Demo Ltd Approved: SO-1"))
            Assert.Contains("To: jane@buyer.test", approved)
            ' The body starts after the blank line that ends the headers and is Base64.
            ' FromBase64String skips the leading CRLFs, and the result is read as UTF-8 before the
            ' text is searched.
            Dim approvedBody As String = System.Text.Encoding.UTF8.GetString(Convert.FromBase64String(approved.Substring(approved.IndexOf(vbCrLf & vbCrLf))))
            Assert.Contains("Buyer Trading Ltd", approvedBody)
            Assert.Contains("Next day courier", approvedBody)
            Dim invoiceMail As String = mails.Single(Function(m) m.Contains("Subject: Invoice with Calritro Demo Ltd [INV-7]"))
            Assert.Contains("Your invoice is attached.", invoiceMail)
        End Sub

        <Fact>
        Public Sub PrintCustomizableReportFetchesATemplateMissingFromTheSiteChannelsAsItsOwnDocument()
            ' The site-channel table is left empty, so template 1 is not among the site's channels
            ' and has to be fetched from the server.
            cSession.ReportPrinter = "Office"
            cSession.LogedInEmployeeID = 2
            cSession.LoggedInSite = Common.oWS.SiteList(1, cSession.DealerCode)
            cSession.dsSiteChannels = New DataSet()
            cSession.dsSiteChannels.Tables.Add("tblCustomizableReportSiteChannel")
            Dim template As String = Path.Combine(Path.GetTempPath(), "2", "1$1$0.odt")
            ' The template file is deleted first, so its presence afterwards can only come from
            ' this call's fetch.
            File.Delete(template)
            Dim report As New DataSet()
            report.Tables.Add("tblMain").Columns.Add("InvoiceNumber")
            report.Tables("tblMain").Rows.Add("INV-7")

            ' Template 1 of the seed is the Open Office invoice; the print after the fetch needs Open Office.
            Dim err As Exception = Record.Exception(Sub() Common.PrintCustomizableReport(report, 1, 1, 0, bPDFGenerate:=True))

            Assert.True(File.Exists(template), If(err Is Nothing, "", err.Message))
        End Sub

    End Class

    ''' <summary>
    ''' One cMail instance sending two kinds in turn, as a screen that keeps its cMail does, and sends of one
    ''' call that make more than the usual single mail or go the company's modern-authentication way.
    ''' </summary>
    Public Class MailInstanceTests
        Implements IClassFixture(Of BusinessServerFixture)

        ''' <summary>
        ''' This class has its own fixture instance, so its server and Outbox are separate from
        ''' those of ServerJobsTests.
        ''' </summary>
        Private ReadOnly fixture As BusinessServerFixture

        Public Sub New(ByVal fixture As BusinessServerFixture)
            Me.fixture = fixture
        End Sub

        <Fact>
        Public Sub ALaterMailOnTheSameCMailCarriesNoneOfTheSelfBillsFilesOrBody()
            cSession.CompanyData = Common.oWS.CompanyList(cSession.DealerCode)
            ' Three small files under the Outbox serve as attachments, so they are removed along
            ' with it.
            Dim folder As String = Directory.CreateDirectory(Path.Combine(fixture.Outbox, "files")).FullName
            Dim selfBillPdf As String = Path.Combine(folder, "selfbill.pdf"), linesCsv As String = Path.Combine(folder, "selfbill-lines.csv"), statementPdf As String = Path.Combine(folder, "statement.pdf")
            For Each f As String In {selfBillPdf, linesCsv, statementPdf}
                File.WriteAllText(f, "file")
            Next
            Dim customer As New DataSet()
            With customer.Tables.Add("tblCustomer")
                .Columns.Add("CustomerID") : .Columns.Add("CustomerReference")
                .Rows.Add(5, DBNull.Value)
            End With
            Dim mail As New cMail()

            ' The self-bill send carries a main file, an extra CSV attachment and a body, all on
            ' the same cMail instance the next send reuses.
            Assert.True(mail.Send(cMail.enumMailType.SelfBills, customer, False, selfBillPdf, strFileAttachmentArr:={linesCsv}, strMessage:="Self-bill for March"))
            Dim message As String = Nothing
            ' The message variable starts as Nothing and is expected to be "" afterwards, so Send
            ' passes strMessage back by reference.
            Assert.True(mail.Send(cMail.enumMailType.AccountStatement, customer, False, statementPdf, strMessage:=message))

            Dim statement As String = Directory.GetFiles(fixture.Outbox).Select(Function(f) File.ReadAllText(f)).Single(Function(m) m.Contains("Subject: Account Statement with Calritro Demo Ltd"))
            Assert.Contains("statement.pdf", statement)
            ' The statement mail names its own PDF but not the earlier CSV, so attachments from
            ' the first send do not carry over to the second.
            Assert.DoesNotContain("selfbill-lines.csv", statement)
            Assert.Equal("", message)
        End Sub

        <Fact>
        Public Sub AFulfilmentImportMailsEachDespatchToItsOwnCustomer()
            cSession.CompanyData = Common.oWS.CompanyList(cSession.DealerCode)
            Dim import As New DataSet()
            With import.Tables.Add("tblFulfilmentDespatchFileImportHeader")
                For Each col As String In {"DespatchID", "Email", "SaleOrderRef", "ChannelID", "CustomerSaleOrderRef", "OrganisationName", "DeliveryAddress", "Deliverymethod", "CourierTrackingNumber", "Courier", "CurrierLink", "SaleDate", "CurrencySymbol", "SaleOrderStatusID"}
                    .Columns.Add(col)
                Next
                ' The two despatch headers, 1 and 2, each carry their own address. The detail rows
                ' below are tied to their header by DespatchID.
                .Rows.Add(1, "ann@first.test", "SO-71", 1, "", "First Ltd", "1 Quay St", "Courier", "TRK-1", 0, "", "2024-03-01", "", 5)
                .Rows.Add(2, "bob@second.test", "SO-72", 1, "", "Second plc", "2 Mill Ln", "Courier", "TRK-2", 0, "", "2024-03-02", "", 5)
            End With
            With import.Tables.Add("tblFulfilmentDespatchFileImportDetail")
                .Columns.Add("DespatchID", GetType(Integer)) : .Columns.Add("SaleOrderDetailID", GetType(Integer)) : .Columns.Add("QtyDespatched", GetType(Integer))
                .Columns.Add("ProductName") : .Columns.Add("SellingPrice", GetType(Decimal)) : .Columns.Add("ExchangeRate", GetType(Decimal))
                .Rows.Add(1, 11, 1, "Handset", 10D, 1D)
                .Rows.Add(2, 12, 2, "Charger", 5D, 1D)
            End With

            ' A single Send call on the whole import must produce one mail per header row.
            Assert.True(New cMail().Send(cMail.enumMailType.FulfilmentDespatchImportMail, import, False))

            ' The filter " Despatched: SO-7" matches both SO-71 and SO-72, so each despatch mail
            ' is then picked out by its full subject.
            Dim mails As String() = Directory.GetFiles(fixture.Outbox).Select(Function(f) File.ReadAllText(f)).Where(Function(m) m.Contains(" Despatched: SO-7")).ToArray()
            Assert.Contains("To: ann@first.test", mails.Single(Function(m) m.Contains("Subject: Your Order with Calritro Demo Ltd Despatched: SO-71")))
            Assert.Contains("To: bob@second.test", mails.Single(Function(m) m.Contains("Subject: Your Order with Calritro Demo Ltd Despatched: SO-72")))
        End Sub

        <Fact>
        Public Sub AModernAuthenticationMailWithNoAttachmentIsSent()
            cSession.CompanyData = Common.oWS.CompanyList(cSession.DealerCode)
            cSession.CompanyData.Tables(0).Rows(0)("bUseModernAuth") = True

            Assert.True(New cMail().SendGeneralEmail(False, "jane@buyer.test", "Opening hours", strMessage:="We open at nine."))

            Dim mail As String = Directory.GetFiles(fixture.Outbox).Select(Function(f) File.ReadAllText(f)).Single(Function(m) m.Contains("Subject: Opening hours"))
            Assert.Contains("To: jane@buyer.test", mail)
        End Sub

    End Class

End Namespace
