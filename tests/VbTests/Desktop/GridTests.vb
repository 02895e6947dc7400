Imports System.Text.RegularExpressions
Imports Calritro.View.Common

Namespace Desktop

    ''' <summary>
    ''' 001's grid cells and new row (mCommon's grid helpers, CalendarCell), edited in the screens that use them as a
    ''' user edits them: a cell is entered, its editor opens and takes the input, and the user moves on.
    ''' </summary>
    <Collection("Desktop")>
    Public Class GridTests
        ''' <summary>
        ''' xUnit injects this fixture. Its Server.Store and its Outbox folder are where these tests
        ''' read back what the screens saved or sent.
        ''' </summary>
        Private ReadOnly fixture As P001.BusinessServerFixture

        Public Sub New(ByVal fixture As P001.BusinessServerFixture)
            Me.fixture = fixture
        End Sub

        ''' <summary>Enters the cell and gives its editor the text (a combo box picks the item of that text).</summary>
        Private Shared Function Edit(ByVal grid As DataGridView, ByVal row As Integer, ByVal column As Integer, ByVal text As String) As DataGridViewCell
            ' Making the cell current first is what lets BeginEdit(True) open that cell's editor,
            ' with its contents selected. EditingControl only exists while an edit is open. The
            ' value typed here is committed when a later call moves CurrentCell or when the caller
            ' calls EndEdit. Returning CurrentCell lets the caller read the cell's Value and
            ' FormattedValue afterwards.
            grid.CurrentCell = grid.Rows(row).Cells(column)
            grid.BeginEdit(True)
            grid.EditingControl.Text = text
            Return grid.CurrentCell
        End Function

        <Fact>
        Public Sub TheSiteAndUserPickedInTheGridAreSavedAsTheirIDs()
            ' The actions for frmNewTask are set up first; the screen itself is only started
            ' later, by the Run call with no shell action.
            OnForm("frmNewTask", Sub(f)
                                     Dim grid As DataGridView = Find(Of DataGridView)(f, "dgvSiteUser")
                                     Dim site As DataGridViewCell = Edit(grid, 0, 0, "Head Office")
                                     Edit(grid, 0, 1, "desktop")
                                     ' The cell shows "Head Office" but holds 1 as its Value, so
                                     ' the combo cell keeps the ID behind the picked name. The row
                                     ' saved below likewise expects SiteID 1 and UserID 2.
                                     Assert.Equal({1, "Head Office"}, {site.Value, site.FormattedValue})
                                     Click(f, "btnGenerate")
                                 End Sub)

            Run(Nothing, "Calritro.View.Utility", "frmNewTask")

            Assert.Equal({"Successfully saved."}, Messages)
            ' Each saved row is written as SiteID|UserID; exactly one row, 1|2, is expected.
            Assert.Equal({"1|2"}, fixture.Server.Store.Rows("tblNetworkChangePasswordRequestSiteUser").Select(Function(r) r("SiteID") & "|" & r("UserID")).ToArray())
        End Sub

        <Fact>
        Public Sub ACategoryTypedIntoTheNewRowIsSaved()
            Run(Sub()
                    Dim screen As Form = Tab("frmContactCategory")
                    Dim grid As DataGridView = Find(Of DataGridView)(screen, "dgvContactCategories")
                    ' NewRowIndex is the grid's placeholder row. Typing into it turns it into a
                    ' real row, so the same index stays valid for the next two edits, while the
                    ' placeholder moves down.
                    Dim row As Integer = grid.NewRowIndex
                    ' The three edits fill columns 1 to 3 with the type, the name and the
                    ' description. The saved row looked up by Name 'Buyer' expects CustomerTypeID
                    ' 2, so the type picked by its text is stored as its ID.
                    Edit(grid, row, 1, "Corporate")
                    Edit(grid, row, 2, "Buyer")
                    Edit(grid, row, 3, "Purchasing")
                    ' The last typed value sits only in the editing control until EndEdit commits
                    ' it. Without this call, btnSave could read the row without its description.
                    grid.EndEdit()
                    Click(screen, "btnSave")
                End Sub, "Calritro.View.Customer", "frmContactCategory")

            Assert.Equal({"Contact Category successfully saved"}, Messages)
            Assert.Equal({"2|Purchasing"}, fixture.Server.Store.Rows("tblContactCategory", "Name = 'Buyer'").Select(Function(r) r("CustomerTypeID") & "|" & r("Description")).ToArray())
        End Sub

        <Fact>
        Public Sub ParametersTypedIntoTheEmptyGridOfANewExportCommandAreSavedButTheOneDeleted()
            Run(Sub()
                    Dim search As Form = Tab("frmDataExportRequestSearch")
                    OnForm("frmDataExportRequest", Sub(f)
                                                       Find(Of TextBox)(f, "txtName").Text = "Contacts By Site"
                                                       Find(Of TextBox)(f, "txtSPName").Text = "spContactsBySite"
                                                       Dim grid As DataGridView = Find(Of DataGridView)(f, "dgvDetails")
                                                       ' This first edit goes into the placeholder row of
                                                       ' an empty grid. A DataView count of 1 shows that
                                                       ' the grid is bound to a DataView and that typing
                                                       ' the name alone created the row in its table.
                                                       Edit(grid, grid.NewRowIndex, 1, "Site")
                                                       Assert.Equal(1, CType(grid.DataSource, DataView).Count)
                                                       ' The new row is now row 0, so its remaining columns
                                                       ' are addressed by that index.
                                                       Edit(grid, 0, 2, "SiteID")
                                                       Edit(grid, 0, 3, "Site")
                                                       ' NewRowIndex has moved to 1 by now, so this second
                                                       ' parameter becomes row 1.
                                                       Edit(grid, grid.NewRowIndex, 1, "Created")
                                                       Edit(grid, 1, 2, "CreatedDate")
                                                       Edit(grid, 1, 3, "Date")
                                                       ' The third row gets only a name. It is left as the
                                                       ' current and last row, so it is the row the Delete
                                                       ' key removes.
                                                       Edit(grid, grid.NewRowIndex, 1, "Temp")
                                                       grid.EndEdit()
                                                       ' The user deletes the current (last) row with Delete.
                                                       GetType(DataGridView).GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(grid, {New KeyEventArgs(Keys.Delete)})
                                                       Click(f, "btnSave")
                                                   End Sub)
                    ' The frmDataExportRequest actions were registered above, before btnNew is
                    ' clicked, so they run on the form that btnNew opens; the search screen is
                    ' closed afterwards.
                    Click(search, "btnNew")
                    Click(search, "btnClose")
                End Sub, "Calritro.View.Utility", "frmDataExportRequestSearch")

            Assert.Equal({"Changes saved successfully"}, Messages)
            Dim command As Integer = fixture.Server.Store.Rows("ExportDataCommand", "CommandName = 'Contacts By Site'").Single()("CommandID")
            ' Only the two kept rows are expected; the deleted Temp row is absent. ParamType comes
            ' from the type column: Site is saved as 4 and Date as 3.
            Assert.Equal({"Site|SiteID|4", "Created|CreatedDate|3"},
                         fixture.Server.Store.Rows("ExportDataParam", "CommandID = " & command).Select(Function(r) r("ParamDisplayName") & "|" & r("ParamSPName") & "|" & r("ParamType")).ToArray())
        End Sub

        <Fact>
        Public Sub TheDatePickedInADateCellFiltersTheExport()
            ' The CSV goes into the fixture's Outbox, so it is deleted along with the received
            ' mail when the fixture is disposed.
            Dim csv As String = Path.Combine(fixture.Outbox, "created-from.csv")
            OnForm("frmDataExport", Sub(f)
                                        ' Selecting export type 1 fills dgvDetails with that
                                        ' command's parameters. Row 1, column 3 is a date cell,
                                        ' whose editor is a DateTimePicker.
                                        Find(Of ListBox)(f, "lstExportType").SelectedValue = 1
                                        Dim grid As DataGridView = Find(Of DataGridView)(f, "dgvDetails")
                                        grid.CurrentCell = grid.Rows(1).Cells(3)
                                        grid.BeginEdit(True)
                                        CType(grid.EditingControl, DateTimePicker).Value = New Date(2023, 12, 1)
                                        ' Moving to another cell commits the date picked in the
                                        ' editor, just as a user moving on would.
                                        grid.CurrentCell = grid.Rows(0).Cells(2)
                                        Click(f, "btnExport")
                                        ' The export asks for a one-time passcode sent by mail, so
                                        ' the test waits until a .eml file reaches the Outbox. It
                                        ' then takes the six digits that follow "data exporting: "
                                        ' in any of the received mails.
                                        WaitFor(Function() Directory.GetFiles(fixture.Outbox, "*.eml").Length > 0)
                                        Enter(f, "txtOneTimePassCode", Regex.Match(String.Concat(Directory.GetFiles(fixture.Outbox, "*.eml").Select(AddressOf File.ReadAllText)), "data exporting: (\d{6})").Groups(1).Value)
                                        ' The CSV path is queued before the passcode is confirmed,
                                        ' and the export writes to this path, since the assertions
                                        ' below read the file from it.
                                        Files.Enqueue(csv)
                                        Click(f, "btnOTPOK")
                                        Click(f, "btnCancel")
                                    End Sub)

            Run(Nothing, "Calritro.View.Utility", "frmDataExport")

            Assert.Equal("Data exported successfully", Messages.Last())
            ' Skip(1) drops the header line, and only the first three fields of each line are
            ' compared. Both expected rows have dates after the 2023-12-01 that was picked.
            Assert.Equal({"101,1,2024-03-01", "102,2,2024-05-10"}, File.ReadAllLines(csv).Skip(1).Select(Function(l) String.Join(",", l.Split(","c).Take(3))).ToArray())
        End Sub

    End Class

End Namespace
