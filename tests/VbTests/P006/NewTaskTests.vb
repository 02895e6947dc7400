Imports Calritro.View.Common

Namespace P006

    ''' <summary>
    ''' frmNewTask with frmScheduler against the stand-in business server.
    ''' </summary>
    <Collection("P006")>
    Public Class NewTaskTests
        Private ReadOnly fixture As ServerFixture

        Public Sub New(ByVal fixture As ServerFixture)
            Me.fixture = fixture
        End Sub

        ''' <summary>
        ''' Enters a site and its user in a new row of the grid as a user does: the site cell's combo box
        ''' shows (EditingControlShowing), the site is picked in it, and the user cell takes a user.
        ''' </summary>
        Private Shared Sub EnterSiteUser(ByVal f As Form, ByVal siteID As Integer, ByVal userID As Integer)
            Dim grid As DataGridView = Desk.Find(Of DataGridView)(f, "dgvSiteUser")
            grid.Rows.Add()
            grid.CurrentCell = grid.Rows(0).Cells(0)
            Dim combo As New ComboBox With {.DisplayMember = "Name", .ValueMember = "SiteID"}
            f.Controls.Add(combo)
            combo.DataSource = CType(grid.Columns(0), DataGridViewComboBoxColumn).DataSource
            combo.SelectedIndex = -1
            Desk.Raise(f, "dgvSiteUser_EditingControlShowing", New DataGridViewEditingControlShowingEventArgs(combo, grid.DefaultCellStyle))
            combo.SelectedValue = siteID
            grid.Rows(0).Cells(0).Value = siteID
            grid.Rows(0).Cells(1).Value = userID
        End Sub

        <Fact>
        Public Sub CreatesARecurringPasswordChangeRequestOnTheScheduleSet()
            Using desk As New Desk(fixture)
                desk.Step("frmNewTask", Sub(f)
                                            Desk.Find(Of RadioButton)(f, "rbRecurring").Checked = True
                                            Desk.Click(f, "btnSchedule")
                                        End Sub)
                desk.Step("frmScheduler", Sub(f)
                                              Desk.Find(Of ComboBox)(f, "cbFrequencyType").SelectedIndex = 1
                                              Desk.Find(Of NumericUpDown)(f, "nbWeeklyRecurs").Value = 2
                                              Desk.Find(Of CheckBox)(f, "chkMonday").Checked = True
                                              Desk.Find(Of CheckBox)(f, "chkFriday").Checked = True
                                              Desk.Find(Of DateTimePicker)(f, "dtpStartTime").Value = Today.AddHours(9.5)
                                              Desk.Click(f, "btnReturn")
                                          End Sub)
                desk.Step("frmNewTask", Sub(f)
                                            Assert.StartsWith("Occurs every week on Monday ,Friday, at 9:30:0.", Desk.Find(Of Label)(f, "lblSummary").Text)
                                            EnterSiteUser(f, 1, 1)
                                            Desk.Click(f, "btnGenerate")
                                        End Sub)

                desk.Run("frmNewTask")

                Assert.Equal({"Successfully saved."}, desk.Messages)
                Dim request As DataRow = desk.Server.Store.Rows("tblNetworkChangePasswordRequest").Single()
                Assert.True(request("bRecurring"))
                Assert.Equal({"1|1"}, desk.Server.Store.Rows("tblNetworkChangePasswordRequestSiteUser", "NetworkChangePasswordRequestID = " & request("NetworkChangePasswordRequestID")).Select(Function(r) r("SiteID") & "|" & r("UserID")).ToArray())
                Dim job As DataRow = desk.Server.Store.Rows("tblJob", "JobID = 3").Single()
                Assert.Equal({8, 2, 34}, {job("FrequencyType"), job("FrequencyRecurrenceFactor"), job("FrequencyInterval")})
                Assert.Equal("DEMO_NetworkChangePasswordRequestSchedule", job("ScheduleName"))
            End Using
        End Sub

    End Class

End Namespace
