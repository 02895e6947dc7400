Imports Calritro.View.Common

Namespace Desktop

    ''' <summary>
    ''' 001's dialogs, opened in the running client as their callers open them.
    ''' </summary>
    <Collection("Desktop")>
    Public Class DialogTests

        <Fact>
        Public Sub TheDialogsShowWhatTheyAreGivenAndReturnTheUsersAnswer()
            ' Four dialogs are opened in turn in one run, and each is checked for two things: what
            ' it was given shows in its controls, and what the user chose comes back through its
            ' properties.
            Run(Sub()
                    Dim note As New frmNoteViewer With {.Note = "Call back on Monday", .Title = "Customer Notes"}
                    note.Show()
                    Assert.Equal("customer notes", frmMainTabbed.tcMain.SelectedTab.Text)
                    Assert.Equal("Call back on Monday", Find(Of RichTextBox)(note, "txtNote").Text)

                    Dim offer As New frmMarketingMessage("Upgrade to 5G for free?")
                    ' The handler clicks OK as soon as the form is shown, standing in for the
                    ' user. The assertion below then expects Yes as the DialogResult, so this form
                    ' reports its OK button as Yes.
                    AddHandler offer.Shown, Sub() Find(Of Button)(offer, "btnOk").PerformClick()
                    offer.Show()
                    Assert.Equal(DialogResult.Yes, offer.DialogResult)

                    ' Using disposes the progress form at End Using, so it does not stay open
                    ' behind the dialogs that follow.
                    Using progress As New frmProgress("Saving the order")
                        progress.Show()
                        Assert.Equal("Saving the order", Find(Of Label)(progress, "lblProgressMsg").Text)
                    End Using

                    ' A GUID in the file name keeps each run's PDF apart from the files of earlier
                    ' or parallel runs in the shared temp folder.
                    Dim pdf As String = Path.Combine(Path.GetTempPath(), "desktop-" & Guid.NewGuid().ToString("N") & ".pdf")
                    ' The text is a minimal one-page PDF, so the viewer has a real file to load.
                    ' The checks below expect the embedded control's Text to be this path and its
                    ' single PictureBox to hold a rendered image.
                    File.WriteAllText(pdf, "%PDF-1.4" & vbLf & "1 0 obj<</Type/Catalog/Pages 2 0 R>>endobj 2 0 obj<</Type/Pages/Kids[3 0 R]/Count 1>>endobj 3 0 obj<</Type/Page/Parent 2 0 R/MediaBox[0 0 200 100]>>endobj" & vbLf & "trailer<</Root 1 0 R>>" & vbLf & "%%EOF")
                    Dim viewer As New frmPDFViewer With {.FilePath = pdf}
                    viewer.Show()
                    Dim acrobat As Control = Find(Of Control)(viewer, "axAcroPDF1")
                    Assert.Equal(pdf, acrobat.Text)
                    Assert.NotNull(acrobat.Controls.OfType(Of PictureBox).Single().Image)

                    ' The invoice lines go to the dialog as EmailData, in a table named
                    ' tblInvoiceDetail with a typed date column, two orders long.
                    Dim invoice As New DataSet()
                    With invoice.Tables.Add("tblInvoiceDetail")
                        .Columns.Add("SaleOrderReference") : .Columns.Add("SaleOrderDate", GetType(DateTime))
                        .Rows.Add("SO-1", New DateTime(2024, 3, 1)) : .Rows.Add("SO-2", New DateTime(2024, 3, 2))
                    End With
                    Dim mail As New frmCustomizableEmailSend With {.EmailType = 7, .ApplicationID = 1, .MainPerson = "Ann Lee", .Reference = "INV-7", .EmailData = invoice}
                    Dim subject As String = Nothing
                    ' Everything happens inside Shown, once the form has loaded: the subject the
                    ' dialog filled in is read before anything is typed, then the recipient boxes
                    ' are filled and OK is clicked.
                    AddHandler mail.Shown, Sub()
                                               subject = Find(Of TextBox)(mail, "txtsubject").Text
                                               Find(Of TextBox)(mail, "txtEmail").Text = "ann@example.test"
                                               Find(Of TextBox)(mail, "txtCc").Text = "a@example.test;b@example.test"
                                               Find(Of Button)(mail, "btnOk").PerformClick()
                                           End Sub
                    ' Mono's WebBrowser has no engine to show the rendered mail in: the dialog's Load says so in a message box.
                    mail.Show()
                    ' The expected subject contains the Reference INV-7, so the dialog builds the
                    ' subject from the values it was given.
                    Assert.Equal("Invoice INV-7 from Calritro Demo Ltd", subject)
                    Assert.True(mail.IsComplete)
                    Assert.Equal({"ann@example.test", "Invoice INV-7 from Calritro Demo Ltd"}, {mail.EmailSendAdd, mail.Subject})
                    ' The Cc box held two addresses joined by a semicolon; the dialog hands them
                    ' back split into EmailSendAddCC, in the order they were typed.
                    Assert.Equal({"a@example.test", "b@example.test"}, mail.EmailSendAddCC)
                End Sub)
        End Sub

    End Class

End Namespace
