Imports Calritro.View.Common
Imports Calritro.Tests.Desktop

Namespace P006

    ''' <summary>
    ''' frmNewTask with frmScheduler against the stand-in business server.
    ''' </summary>
    <Collection("Desktop")>
    Public Class NewTaskTests
        Private ReadOnly fixture As P001.BusinessServerFixture

        ''' <summary>
        ''' xUnit supplies the "Desktop" collection fixture, so this test shares the store with the
        ''' other classes in that collection.
        ''' </summary>
        Public Sub New(ByVal fixture As P001.BusinessServerFixture)
            Me.fixture = fixture
        End Sub

        ''' <summary>
        ''' Enters a site and its user in a new row of the grid as a user does: the site cell's combo box
        ''' shows (EditingControlShowing), the site is picked in it, and the user cell takes a user.
        ''' </summary>
        Private Shared Sub EnterSiteUser(ByVal f As Form, ByVal siteID As Integer, ByVal userID As Integer)
            Dim grid As DataGridView = Find(Of DataGridView)(f, "dgvSiteUser")
            grid.Rows.Add()
            grid.CurrentCell = grid.Rows(0).Cells(0)
            ' This combo box stands in for the grid's editing control, and it binds to Name for
            ' display and SiteID for value.
            Dim combo As New ComboBox With {.DisplayMember = "Name", .ValueMember = "SiteID"}
            ' Placing the combo on the form gives it the form's BindingContext, which the
            ' DataSource binding on the next line needs to fill its items.
            f.Controls.Add(combo)
            ' The combo reuses the site column's own list, so it offers the same sites the form
            ' loaded.
            combo.DataSource = CType(grid.Columns(0), DataGridViewComboBoxColumn).DataSource
            ' Setting DataSource selects the first item, so clearing the selection makes the later
            ' SelectedValue assignment an actual change.
            combo.SelectedIndex = -1
            ' The form's handler receives the combo as its editing control before the pick, so any
            ' handlers it attaches see the selection.
            Raise(f, "dgvSiteUser_EditingControlShowing", f, New DataGridViewEditingControlShowingEventArgs(combo, grid.DefaultCellStyle))
            combo.SelectedValue = siteID
            ' The cell values are written directly, because no real edit session commits the
            ' combo's value to the grid.
            grid.Rows(0).Cells(0).Value = siteID
            grid.Rows(0).Cells(1).Value = userID
        End Sub

        <Fact>
        Public Sub CreatesARecurringPasswordChangeRequestOnTheScheduleSet()
            OnForm("frmNewTask", Sub(f)
                                     Find(Of RadioButton)(f, "rbRecurring").Checked = True
                                     OnForm("frmScheduler", Sub(scheduler)
                                                                Find(Of ComboBox)(scheduler, "cbFrequencyType").SelectedIndex = 1
                                                                Find(Of NumericUpDown)(scheduler, "nbWeeklyRecurs").Value = 2
                                                                Find(Of CheckBox)(scheduler, "chkMonday").Checked = True
                                                                Find(Of CheckBox)(scheduler, "chkFriday").Checked = True
                                                                ' 9.5 hours after midnight is 9:30, which is the
                                                                ' time the summary assertion below expects.
                                                                Find(Of DateTimePicker)(scheduler, "dtpStartTime").Value = Today.AddHours(9.5)
                                                                Click(scheduler, "btnReturn")
                                                            End Sub)
                                     Click(f, "btnSchedule")
                                     ' The summary check uses StartsWith, so any text after the
                                     ' time does not matter.
                                     Assert.StartsWith("Occurs every week on Monday ,Friday, at 9:30:0.", Find(Of Label)(f, "lblSummary").Text)
                                     EnterSiteUser(f, 1, 1)
                                     Click(f, "btnGenerate")
                                 End Sub)

            Run(Nothing, "Calritro.View.Utility", "frmNewTask")

            Assert.Equal({"Successfully saved."}, Messages)
            ' Single fails the test if the save made no request row or more than one.
            Dim request As DataRow = fixture.Server.Store.Rows("tblNetworkChangePasswordRequest").Single()
            Assert.True(request("bRecurring"))
            ' The site-user rows are filtered to the new request and written as "SiteID|UserID",
            ' so EnterSiteUser(f, 1, 1) gives "1|1".
            Assert.Equal({"1|1"}, fixture.Server.Store.Rows("tblNetworkChangePasswordRequestSiteUser", "NetworkChangePasswordRequestID = " & request("NetworkChangePasswordRequestID")).Select(Function(r) r("SiteID") & "|" & r("UserID")).ToArray())
            Dim job As DataRow = fixture.Server.Store.Rows("tblJob", "JobID = 3").Single()
            ' The middle value, 2, is the weekly recurrence set in nbWeeklyRecurs.
            Assert.Equal({8, 2, 34}, {job("FrequencyType"), job("FrequencyRecurrenceFactor"), job("FrequencyInterval")})
            Assert.Equal("D001_NetworkChangePasswordRequestSchedule", job("ScheduleName"))
        End Sub

    End Class

End Namespace
