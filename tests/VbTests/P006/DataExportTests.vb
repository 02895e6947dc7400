Imports System.Text.RegularExpressions
Imports Calritro.View.Common
Imports Calritro.Tests.Desktop

Namespace P006

    ''' <summary>
    ''' frmDataExport and frmDataExportRequest against the stand-in business server.
    ''' </summary>
    <Collection("Desktop")>
    Public Class DataExportTests
        ''' <summary>
        ''' xUnit passes the shared BusinessServerFixture through the constructor. Its Outbox and
        ''' Server.Store are what the tests inspect.
        ''' </summary>
        Private ReadOnly fixture As P001.BusinessServerFixture

        Public Sub New(ByVal fixture As P001.BusinessServerFixture)
            Me.fixture = fixture
        End Sub

        <Fact>
        Public Sub PersonalDataExportNeedsTheEmailedCodeThenSavesTheFilteredRowsAsCsv()
            Dim csv As String = Path.Combine(fixture.Outbox, "contacts.csv")
            ' A function rather than a snapshot, so every call re-reads the outbox and WaitFor can
            ' see mail arrive.
            Dim mails As Func(Of String()) = Function() Directory.GetFiles(fixture.Outbox, "*.eml").Select(Function(m) File.ReadAllText(m)).ToArray()
            OnForm("frmDataExport", Sub(f)
                                        Find(Of ListBox)(f, "lstExportType").SelectedValue = 1
                                        ' This lookup handler is registered before the cell click
                                        ' below, so it is in place when that click opens the
                                        ' lookup form.
                                        OnForm("frmDataExportLookup", Sub(lookup)
                                                                          Find(Of ListBox)(lookup, "lstLookup").SelectedIndex = 1
                                                                          Click(lookup, "btnSelect")
                                                                      End Sub)
                                        Raise(f, "dgvDetails_CellClick", f, New DataGridViewCellEventArgs(4, 0))
                                        ' Sets the date filter that is expected to narrow the
                                        ' export to the single row asserted at the end.
                                        Find(Of DataGridView)(f, "dgvDetails").Rows(1).Cells(3).Value = "01 Jan 2024"
                                        Click(f, "btnExport")
                                        WaitFor(Function() mails().Length > 0)
                                        ' The one-time code is the six digits after "data
                                        ' exporting: " in the first mail.
                                        Dim code As String = Regex.Match(mails()(0), "data exporting: (\d{6})").Groups(1).Value
                                        ' The first attempt swaps the first digit for 0 and is
                                        ' expected to be refused, giving the "incorrect" message
                                        ' asserted below.
                                        Find(Of TextBox)(f, "txtOneTimePassCode").Text = "0" & code.Substring(1)
                                        Click(f, "btnOTPOK")
                                        Find(Of TextBox)(f, "txtOneTimePassCode").Text = code
                                        ' The CSV path is queued before the correct code is
                                        ' confirmed, which is the step that saves the file.
                                        Files.Enqueue(csv)
                                        Click(f, "btnOTPOK")
                                        Click(f, "btnCancel")
                                    End Sub)

            Run(Nothing, "Calritro.View.Utility", "frmDataExport")

            Assert.Contains("desktop.user@calritro-demo.test", mails()(0))
            ' Messages must appear in this order: the personal-data warning, the wrong-code reply,
            ' then success.
            Assert.Equal({"This export contains the personal information" & Environment.NewLine & "Do you want to continue ?",
                          "Entered code is incorrect..." & Environment.NewLine & "Please enter the correct code.",
                          "Data exported successfully"}, Messages)
            ' Only customer 102 passes the filter, and its date is written as yyyy-MM-dd.
            Assert.Equal({"CustomerID,SiteID,CreatedDate,FirstName,LastName,Email", "102,2,2024-05-10,Ben,Jones,ben.jones@example.test"}, File.ReadAllLines(csv))
        End Sub

        <Fact>
        Public Sub EditsACommandAndItsParametersFromTheCommandList()
            Run(Sub()
                    Dim search As Form = Tab("frmDataExportRequestSearch")
                    Dim grid As DataGridView = Find(Of DataGridView)(search, "dgvCommands")
                    ' Selecting row 1 chooses the command that btnEdit opens; the
                    ' frmDataExportRequest handler above is then applied to it.
                    grid.CurrentCell = grid.Rows(1).Cells(0)
                    OnForm("frmDataExportRequest", Sub(f)
                                                       ' Saving with an empty name first must fail
                                                       ' validation, which gives the first expected
                                                       ' message.
                                                       Find(Of TextBox)(f, "txtName").Text = ""
                                                       Click(f, "btnSave")
                                                       Find(Of TextBox)(f, "txtName").Text = "Sales By Site And Date"
                                                       Dim params As DataView = Find(Of DataGridView)(f, "dgvDetails").DataSource
                                                       params(0)("ParamDisplayName") = "Store"
                                                       ' EndEdit commits the row edit to the view, so the
                                                       ' save sees the change.
                                                       params(0).EndEdit()
                                                       Dim added As DataRowView = params.AddNew()
                                                       added("ParamDisplayName") = "Sold From"
                                                       ' The name is given with "@", but it is stored
                                                       ' without it, as SaleDate in the assertion below.
                                                       added("ParamSPName") = "@SaleDate"
                                                       added("ParamType") = 3
                                                       added.EndEdit()
                                                       Click(f, "btnSave")
                                                   End Sub)
                    Click(search, "btnEdit")
                    Assert.Equal("Sales By Site And Date", Find(Of DataGridView)(search, "dgvCommands").Rows(1).Cells(0).Value)
                    Click(search, "btnClose")
                End Sub, "Calritro.View.Utility", "frmDataExportRequestSearch")

            Assert.Equal({"Name is required, Please enter a name", "Changes saved successfully"}, Messages)
            ' The renamed row keeps SiteID and type 4, and the new parameter follows it.
            Assert.Equal({"Store|SiteID|4", "Sold From|SaleDate|3"},
                         fixture.Server.Store.Rows("ExportDataParam", "CommandID = 2").Select(Function(r) r("ParamDisplayName") & "|" & r("ParamSPName") & "|" & r("ParamType")).ToArray())
        End Sub

        <Fact>
        Public Sub CreatesANewCommandWithPersonalDataOnceItsTakenNameIsChanged()
            ' The server's live table is used directly, so the rows this test adds can be removed
            ' afterwards by count.
            Dim commands As DataTable = fixture.Server.Store.Table("ExportDataCommand")
            Dim before As Integer = commands.Rows.Count
            Try
                Run(Sub()
                        Dim search As Form = Tab("frmDataExportRequestSearch")
                        OnForm("frmDataExportRequest", Sub(f)
                                                           ' "Customer Contacts" is already taken, so the first
                                                           ' save must report "Command Name already exists".
                                                           Find(Of TextBox)(f, "txtName").Text = "Customer Contacts"
                                                           Find(Of TextBox)(f, "txtSPName").Text = "spExportCustomerPhones"
                                                           Find(Of RadioButton)(f, "rbContainPersonalDataYes").Checked = True
                                                           Click(f, "btnSave")
                                                           Find(Of TextBox)(f, "txtName").Text = "Customer Phones"
                                                           Click(f, "btnSave")
                                                           ' The form closes itself after a successful save, so
                                                           ' Cancel is clicked only if it is still open.
                                                           If f.Visible Then Click(f, "btnCancel")
                                                       End Sub)
                        Click(search, "btnNew")
                        Click(search, "btnClose")
                    End Sub, "Calritro.View.Utility", "frmDataExportRequestSearch")

                Assert.Equal({"Command Name already exists", "Changes saved successfully"}, Messages)
                ' Exactly one row may be added, with the changed name and the personal-data flag.
                Assert.Equal({"Customer Phones|True"}, commands.Rows.Cast(Of DataRow)().Skip(before).Select(Function(r) r("CommandName") & "|" & r("IsContainPersonalData")).ToArray())
            Finally
                ' Rows appended after the original count are removed, so other tests see the table
                ' unchanged even if an assertion failed.
                While commands.Rows.Count > before
                    commands.Rows.RemoveAt(commands.Rows.Count - 1)
                End While
            End Try
        End Sub

    End Class

End Namespace
