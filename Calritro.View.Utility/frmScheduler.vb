' Lets a user set when a recurring job runs: daily, on chosen weekdays, or monthly by day number
' or by relative week and weekday. A readable summary is kept in step with the controls. On load
' it fills the combo boxes from enum names, fetches the job DataSet from the web service and
' copies the first row of tblJob into the controls. Every control change then rebuilds the summary
' through SetJobStatus. On Return the settings are written back into that row, or a new one, and
' the caller reads the result through Job and Summery.
Imports Calritro.View.Presenter
Imports Calritro.View.Common

Public Class frmScheduler
    Inherits frmBase
    ''' <summary>
    ''' Job DataSet from the web service; only the first row of the tblJob table is read or written,
    ''' so it acts as the single schedule record.
    ''' </summary>
    Private dsJob As DataSet
    Private Const strJobTable As String = "tblJob"
    ''' <summary>
    ''' Chooses between the two schedule names in JobScheduleName and the two ScheduleId values
    ''' written by UpdateJobSchedule.
    ''' </summary>
    Private ownerIsFrmStockTakeRequest As Boolean = False
    #Region "Properties"
    ''' <summary>
    ''' Maps the frequency combo text onto a Calendar frequency constant, defaulting to DAILY when
    ''' the combo is empty.
    ''' </summary>
    Private ReadOnly Property OccurDayValue() As Integer
        Get
            Dim iDayValue As Integer
            Try
                iDayValue = Calendar.DAILY
                If Not String.IsNullOrEmpty(cbFrequencyType.Text) Then
                    ' Enum.Parse throws if the text is not an Occurs member; the Catch then shows
                    ' the error and the Get ends without a Return, so the property yields 0, the
                    ' Integer default, which matches none of the Calendar cases below.
                    Dim frequencyEnum As Occurs = [Enum].Parse(GetType(Occurs), cbFrequencyType.Text)
                    Select Case frequencyEnum
                        Case Occurs.DAILY
                            iDayValue = Calendar.DAILY
                        Case Occurs.WEEKLY
                            iDayValue = Calendar.WEEKLY
                        Case Occurs.MONTHLY
                            iDayValue = Calendar.MONTHLY
                    End Select
                End If
                Return iDayValue
            Catch ex As Exception
                MessageBox.Show(ex.Message.ToString, "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Maps the week-of-month combo text to a Calendar constant; there is no Try here, so text that
    ''' is not a StartDays name throws to the caller.
    ''' </summary>
    Private ReadOnly Property StartDayValue() As Integer
        Get
            Dim startDayAE As StartDays
            Dim iStartDayValue As Integer = Calendar.FIRSTWEEKOFMONTH
            startDayAE = [Enum].Parse(GetType(StartDays), cbDayStart.Text)
            Select Case startDayAE
                Case StartDays.First_Week
                    iStartDayValue = Calendar.FIRSTWEEKOFMONTH
                Case StartDays.Second_Week
                    iStartDayValue = Calendar.SECONDWEEKOFMONTH
                Case StartDays.Third_Week
                    iStartDayValue = Calendar.THIRDWEEKOFMONTH
                Case StartDays.Fourth_Week
                    iStartDayValue = Calendar.FOURTHWEEKOFMONTH
                Case StartDays.Last_Week
                    iStartDayValue = Calendar.LASTWEEKOFMONTH
            End Select

            Return iStartDayValue
        End Get
    End Property

    ''' <summary>
    ''' Builds the schedule name from the dealer code and a fixed suffix, e.g.
    ''' "{DealerCode}_NetworkChangePasswordRequestSchedule" when the flag is False.
    ''' </summary>
    Private ReadOnly Property JobScheduleName() As String
        Get
            If ownerIsFrmStockTakeRequest Then
                Return String.Format("{0}_{1}", cSession.DealerCode, "StockTakeRequestSchedule")
            Else
                Return String.Format("{0}_{1}", cSession.DealerCode, "NetworkChangePasswordRequestSchedule")
            End If
        End Get
    End Property

    ''' <summary>
    ''' Exposes the DataSet edited by UpdateJobSchedule so the calling form can read the saved
    ''' schedule row after this form closes.
    ''' </summary>
    Public ReadOnly Property Job() As DataSet
        Get
            Return dsJob
        End Get
    End Property

    ''' <summary>
    ''' Returns the same summary text shown to the user, as last built by SetJobStatus.
    ''' </summary>
    Public ReadOnly Property Summery() As String
        Get
            Return lblSummary.Text
        End Get
    End Property
#End Region

    ''' <summary>
    ''' Grants access only when the session's employee-function table holds exactly one row with
    ''' FunctionID 239; zero or duplicate rows both give False.
    ''' </summary>
    Private Function IsValidUser()
        Try
            Dim isValid As Boolean = False
            Dim dataRows() As DataRow
            Dim emplFnDataSet As DataSet = cSession.EmployeeFunction
            dataRows = emplFnDataSet.Tables(0).Select("FunctionID=239")
            isValid = IIf(dataRows.Length = 1, True, False)
            Return isValid
        Catch ex As Exception
            MessageBox.Show(ex.Message, "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Function
    ''' <summary>
    ''' Encodes the ticked weekdays as a bit mask, one bit per day: Sunday 1, Monday 2, Tuesday 4,
    ''' Wednesday 8, Thursday 16, Friday 32, Saturday 64.
    ''' </summary>
    Public Function GetWeeklyFrequencyIntervalValue() As Integer
        ' Example: Monday, Wednesday and Friday ticked give 2 + 8 + 32 = 42; no day ticked gives
        ' 0.
        Dim iFreqDayOfWeek As Integer = 0
        If chkMonday.Checked Then
            ' Monday is tested first while the mask is still 0, so plain assignment gives the same
            ' result as adding.
            iFreqDayOfWeek = 2
        End If
        If chkTuesday.Checked Then
            iFreqDayOfWeek += 4
        End If
        If chkWednesday.Checked Then
            iFreqDayOfWeek += 8
        End If
        If chkThursday.Checked Then
            iFreqDayOfWeek += 16
        End If
        If chkFriday.Checked Then
            iFreqDayOfWeek += 32
        End If
        If chkSaturday.Checked Then
            iFreqDayOfWeek += 64
        End If

        If chkSunday.Checked Then
            iFreqDayOfWeek += 1
        End If
        Return iFreqDayOfWeek
    End Function
    ''' <summary>
    ''' Asks the web service for the status of the loaded schedule and reports True only when it
    ''' answers "Stopped" after trimming.
    ''' </summary>
    Private Function IsJobStopped() As Boolean
        Dim blnIsStopped As Boolean = False
        Try
            ' With no schedule row yet there is nothing to query, so the job counts as not stopped
            ' and saving can go ahead.
            If dsJob.Tables(strJobTable).Rows.Count = 0 Then
                Return False
            End If
            Dim job As String = CType(Calritro.View.Common.Common.oWS.GetJobStatus(dsJob.Tables(strJobTable).Rows(0)("ScheduleName").ToString, cSession.DealerCode), String)
            If job.Trim = "Stopped" Then
                blnIsStopped = True
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message.ToString, "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' Any failure, including a missing DataSet or table, is treated as stopped, so
            ' btnReturn refuses to save.
            Return True
        End Try
        Return blnIsStopped
    End Function

    ''' <summary>
    ''' Fills the week-of-month combo in Enum.GetNames order, which follows the enum values;
    ''' SetScheduleJobSettings relies on that order when it picks indexes 0 to 4.
    ''' </summary>
    Private Sub BindStartDayNames()
        Try
            Dim namesStartDay() As String = [Enum].GetNames(GetType(StartDays))
            For Each name As String In namesStartDay
                cbDayStart.Items.Add(name)
            Next
            cbDayStart.SelectedIndex = 0
        Catch ex As Exception
            MessageBox.Show(ex.Message.ToString, "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Fills the weekday combo for relative monthly schedules; SetScheduleJobSettings later selects
    ''' an item by enum value minus one, so item order must follow the enum values.
    ''' </summary>
    Private Sub BindStartDays()
        Try
            Dim namesStartDay() As String = [Enum].GetNames(GetType(MonthlyFrequencyFullIntervals))
            For Each name As String In namesStartDay
                cbDay.Items.Add(name)
            Next
            cbDay.SelectedIndex = 0
        Catch ex As Exception
            MessageBox.Show(ex.Message, "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Fills the frequency combo; selecting index 0 raises SelectedIndexChanged, which sets panel
    ''' visibility and the summary straight away.
    ''' </summary>
    Private Sub BindOccures()
        Try
            Dim namesOccurs() As String = [Enum].GetNames(GetType(Occurs))
            For Each name As String In namesOccurs
                cbFrequencyType.Items.Add(name)
            Next
            cbFrequencyType.SelectedIndex = 0
        Catch ex As Exception
            MessageBox.Show(ex.Message.ToString, "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Loads the job list for the network change password type and copies its first row into the
    ''' controls.
    ''' </summary>
    Private Sub BindData()
        Try
            dsJob = Calritro.View.Common.Common.oWS.JobList(JobType.NetworkChangePasswordRequest, cSession.DealerCode)
            SetScheduleJobSettings()
        Catch ex As Exception
            MessageBox.Show(ex.Message.ToString, "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Writes the current control values into the first tblJob row, or into a new row when the
    ''' table is empty. Only the in-memory DataSet changes; the caller reads it back through Job.
    ''' </summary>
    Private Sub UpdateJobSchedule(ByVal blnEnable As Boolean)
        Try
            Dim blnUpdate As Boolean
            Dim row As DataRow = Nothing
            ' An existing row is updated and stamped with the updating employee. A new row gets
            ' the creating employee and is marked active instead.
            If Not (dsJob.Tables(strJobTable) Is Nothing) AndAlso (dsJob.Tables(strJobTable).Rows.Count > 0) Then
                row = dsJob.Tables(strJobTable).Rows(0)
                row("UpdatedEmployeeID") = cSession.LogedInEmployeeID
                blnUpdate = True
            Else
                row = dsJob.Tables(strJobTable).NewRow
                row("CreatedEmployeeID") = cSession.LogedInEmployeeID
                row("bActive") = True
            End If
            row("ScheduleName") = JobScheduleName
            row("StartDate") = dtpStartDate.Value.Date
            row("EndDate") = dtpEndDate.Value.Date
            row("ScheduleTime") = dtpStartTime.Value
            row("IsNoEndDate") = rbnNoEndDate.Checked
            ' Recurrence factor and relative interval start at 0, so a daily schedule stores 0 for
            ' both; the weekly and monthly branches below overwrite them.
            row("FrequencyRecurrenceFactor") = 0

            If ownerIsFrmStockTakeRequest Then
                row("ScheduleId") = CType(mCommon.Jobs.SENDSTOCKTAKEREQUEST, Integer)
            Else
                row("ScheduleId") = CType(mCommon.Jobs.SENDNETWORKCHANGEREQUEST, Integer)
            End If
            row("FrequencyRelativeInterval") = 0

            ' Because the combo only yields DAILY, WEEKLY or MONTHLY, the relative monthly type is
            ' chosen by the rbnThe radio button rather than by the combo.
            Select Case OccurDayValue

                Case Calendar.DAILY
                    row("FrequencyType") = Calendar.DAILY
                    row("FrequencyInterval") = ndDailyFrequencyInterval.Value
                Case Calendar.WEEKLY
                    row("FrequencyType") = Calendar.WEEKLY
                    row("FrequencyRecurrenceFactor") = Convert.ToInt32(nbWeeklyRecurs.Value)
                    ' Stores the weekday bit mask and also the separate Recurs flags, so
                    ' SetScheduleJobSettings can restore the check boxes without decoding the
                    ' mask.
                    row("FrequencyInterval") = GetWeeklyFrequencyIntervalValue()
                    row("RecursMonday") = chkMonday.Checked
                    row("RecursTuesday") = chkTuesday.Checked
                    row("RecursWednesday") = chkWednesday.Checked
                    row("RecursThuesday") = chkThursday.Checked
                    row("RecursFriday") = chkFriday.Checked
                    row("RecursSaturday") = chkSaturday.Checked
                    row("RecursSunday") = chkSunday.Checked
                Case Calendar.MONTHLY
                    ' With neither monthly radio button checked, no FrequencyType is written, so a
                    ' new row keeps its column default and an existing row keeps its old type.
                    If rbnDay.Checked Then
                        row("FrequencyType") = Calendar.MONTHLY
                        row("FrequencyInterval") = Convert.ToInt32(ndDay.Value)
                        row("FrequencyRecurrenceFactor") = Convert.ToInt32(ndMonths.Value)
                    ElseIf rbnThe.Checked Then
                        row("FrequencyType") = Calendar.MONTHLYREL
                        row("FrequencyRecurrenceFactor") = Convert.ToInt32(ndDayMonths.Value)
                        ' Stores the numeric enum value of the chosen weekday name, e.g. the
                        ' member whose value is 3 stores 3; SetScheduleJobSettings turns it back
                        ' into combo index 2.
                        row("FrequencyInterval") = CInt(CType([Enum].Parse(GetType(MonthlyFrequencyFullIntervals), cbDay.Text), Short))
                        ' Stores the StartDays enum value itself, not the Calendar constant from
                        ' StartDayValue; loading parses it back as StartDays.
                        row("FrequencyRelativeInterval") = CInt([Enum].Parse(GetType(StartDays), cbDayStart.Text))
                    End If

            End Select
            ' The new row is added only after every column is set, so a failure above leaves no
            ' half-filled row in the table.
            If Not blnUpdate Then
                dsJob.Tables(strJobTable).Rows.Add(row)
            End If
            Return
        Catch ex As Exception
            MessageBox.Show(ex.Message, "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Copies the first tblJob row into the controls; an absent table or an empty table leaves the
    ''' defaults from SetInitialScheduleSettings untouched.
    ''' </summary>
    Private Sub SetScheduleJobSettings()
        Try
            If Not dsJob.Tables(strJobTable) Is Nothing AndAlso dsJob.Tables(strJobTable).Rows.Count > 0 Then

                Dim dJobRow As DataRow
                dJobRow = dsJob.Tables(strJobTable).Rows(0)
                Dim iFrequencyType As Integer = dJobRow("FrequencyType")
                ' A stored type of 32 is folded to 16 only for choosing the combo index below; the
                ' later Select still uses the raw stored value.
                If iFrequencyType = 32 Then
                    iFrequencyType = 16
                End If

                Select Case iFrequencyType
                    Case Calendar.DAILY
                        ' Changing SelectedIndex raises cbOccurs_SelectedIndexChanged, which
                        ' resets panels and may force No End Date; the fields restored below run
                        ' after it and take precedence.
                        cbFrequencyType.SelectedIndex = 0
                    Case Calendar.WEEKLY
                        cbFrequencyType.SelectedIndex = 1
                    Case Calendar.MONTHLY, Calendar.MONTHLYREL
                        cbFrequencyType.SelectedIndex = 2
                End Select
                ' Null dates and times are skipped so the pickers keep their current values
                ' instead of failing the cast.
                If Not IsDBNull(dJobRow("StartDate")) Then
                    Me.dtpStartDate.Value = CType(dJobRow("StartDate"), DateTime)
                End If
                If Not IsDBNull(dJobRow("EndDate")) Then
                    Me.dtpEndDate.Value = CType(dJobRow("EndDate"), DateTime)
                End If
                If Not IsDBNull(dJobRow("ScheduleTime")) Then
                    Me.dtpStartTime.Value = CType(dJobRow("ScheduleTime"), DateTime)
                End If
                ' Unlike the dates, IsNoEndDate is cast without a null check, so a null there
                ' throws into the Catch and the remaining settings are not loaded.
                If CType(dJobRow("IsNoEndDate"), Boolean) Then
                    Me.rbnNoEndDate.Checked = True
                Else
                    Me.rbnEndDate.Checked = True
                End If
                Select Case CType(dJobRow("FrequencyType"), Integer)
                    Case Calendar.DAILY
                        Me.pnlDaily.Visible = True
                        Me.pnlWeekly.Visible = False
                        Me.pnlMonthly.Visible = False
                        Me.ndDailyFrequencyInterval.Value = CType(dJobRow("FrequencyInterval"), Decimal)

                    Case Calendar.WEEKLY
                        Me.pnlDaily.Visible = False
                        Me.pnlWeekly.Visible = True
                        Me.pnlMonthly.Visible = False
                        Me.nbWeeklyRecurs.Value = CType(dJobRow("FrequencyRecurrenceFactor"), Decimal)
                        Me.chkMonday.Checked = CType(dJobRow("RecursMonday"), Boolean)
                        Me.chkTuesday.Checked = CType(dJobRow("RecursTuesday"), Boolean)
                        Me.chkWednesday.Checked = CType(dJobRow("RecursWednesday"), Boolean)
                        Me.chkThursday.Checked = CType(dJobRow("RecursThuesday"), Boolean)
                        Me.chkFriday.Checked = CType(dJobRow("RecursFriday"), Boolean)
                        Me.chkSaturday.Checked = CType(dJobRow("RecursSaturday"), Boolean)
                        Me.chkSunday.Checked = CType(dJobRow("RecursSunday"), Boolean)
                    Case Calendar.MONTHLY, Calendar.MONTHLYREL
                        Me.pnlDaily.Visible = False
                        Me.pnlWeekly.Visible = False
                        Me.pnlMonthly.Visible = True
                        If dJobRow("FrequencyType") = Calendar.MONTHLY Then
                            Me.ndDay.Value = CType(dJobRow("FrequencyInterval"), Decimal)
                            Me.ndMonths.Value = CType(dJobRow("FrequencyRecurrenceFactor"), Decimal)
                            ' Day-of-month mode: the relative-mode inputs are disabled to match
                            ' the rbnDay default set at load.
                            Me.ndDayMonths.Enabled = False
                            Me.cbDay.Enabled = False
                            Me.cbDayStart.Enabled = False
                        ElseIf dJobRow("FrequencyType") = Calendar.MONTHLYREL Then
                            Me.ndDayMonths.Value = CType(dJobRow("FrequencyRecurrenceFactor"), Decimal)
                            ' The stored interval is converted to its string form, parsed as a
                            ' MonthlyFrequencyFullIntervals value and shifted down by one to
                            ' become a combo index, assuming the enum values start at 1 and follow
                            ' item order.
                            Me.cbDay.SelectedIndex = CType([Enum].Parse(GetType(MonthlyFrequencyFullIntervals), CType(dJobRow("FrequencyInterval"), String)), Short) - 1
                            ' Each StartDays member maps to its position in the combo as filled by
                            ' BindStartDayNames; an unknown value throws in Enum.Parse and ends
                            ' loading.
                            Select Case CType([Enum].Parse(GetType(StartDays), dJobRow("FrequencyRelativeInterval").ToString), StartDays)
                                Case StartDays.First_Week
                                    cbDayStart.SelectedIndex = 0
                                Case StartDays.Second_Week
                                    cbDayStart.SelectedIndex = 1
                                Case StartDays.Third_Week
                                    cbDayStart.SelectedIndex = 2
                                Case StartDays.Fourth_Week
                                    cbDayStart.SelectedIndex = 3
                                Case StartDays.Last_Week
                                    cbDayStart.SelectedIndex = 4

                            End Select
                            Me.ndDay.Enabled = False
                            Me.ndMonths.Enabled = False
                            Me.ndDayMonths.Enabled = True
                            Me.cbDay.Enabled = True
                            Me.cbDayStart.Enabled = True

                            ' Checking rbnThe raises its CheckedChanged handler, which re-applies
                            ' the same enable states and refreshes the summary.
                            Me.rbnThe.Checked = True
                        End If
                End Select

            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Default state before any stored schedule is applied: day-of-month mode and no end date.
    ''' </summary>
    Private Sub SetInitialScheduleSettings()
        Try
            Me.rbnDay.Checked = True
            Me.rbnNoEndDate.Checked = True
            Me.dtpEndDate.Enabled = False
            SetJobStatus()
        Catch ex As Exception
            MessageBox.Show(ex.Message.ToString, "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the summary label from the current control values; every value-changed handler
    ''' below funnels into here.
    ''' </summary>
    Private Sub SetJobStatus()
        Try
            Dim jobStatus As New System.Text.StringBuilder()

            jobStatus.Append("Occurs every ")
            Select Case OccurDayValue
                Case Calendar.DAILY
                    jobStatus.Append("day at ")
                Case Calendar.WEEKLY
                    jobStatus.Append("week on ")
                    If chkMonday.Checked Then
                        ' Each ticked day is appended with a trailing comma, so the list ends with
                        ' a comma unless Sunday is ticked.
                        jobStatus.Append("Monday ,")
                    End If
                    If chkTuesday.Checked Then
                        jobStatus.Append("Tuesday,")
                    End If
                    If chkWednesday.Checked Then
                        jobStatus.Append("Wednesday,")
                    End If
                    If chkThursday.Checked Then
                        jobStatus.Append("Thursday,")
                    End If
                    If chkFriday.Checked Then
                        jobStatus.Append("Friday,")
                    End If
                    If chkSaturday.Checked Then
                        jobStatus.Append("Saturday,")
                    End If
                    If chkSunday.Checked Then
                        jobStatus.Append("Sunday")
                    End If
                    jobStatus.Append(" at ")
                Case Calendar.MONTHLY
                    If rbnDay.Checked Then
                        jobStatus.Append("month on ")
                        jobStatus.Append(ndDay.Value.ToString)
                        jobStatus.Append(" at ")
                    ElseIf rbnThe.Checked Then
                        ' Relative monthly text reads like "First_Week Monday of every 2 month(s)
                        ' at ", using the raw enum names from the combos.
                        jobStatus.Append(cbDayStart.Text)
                        jobStatus.Append(" ")
                        jobStatus.Append(cbDay.Text)
                        jobStatus.Append(" ")
                        jobStatus.Append(" of every ")
                        jobStatus.Append(ndDayMonths.Value.ToString)
                        jobStatus.Append(" ")
                        jobStatus.Append("month(s)")
                        jobStatus.Append(" at ")
                    End If

            End Select
            ' Time parts are not zero-padded, e.g. 9:05:00 becomes "9:5:0".
            jobStatus.Append(String.Format("{0}:{1}:{2}", dtpStartTime.Value.Hour, dtpStartTime.Value.Minute.ToString.ToString, dtpStartTime.Value.Second.ToString))
            jobStatus.Append(".")
            jobStatus.Append("Schedule will be used starting on ")
            ' The start date is written day-month-year without padding; the end date and the
            ' weekly recurrence count are not part of the summary.
            jobStatus.Append(String.Format("{0}-{1}-{2}", dtpStartDate.Value.Day.ToString, dtpStartDate.Value.Month.ToString, dtpStartDate.Value.Year.ToString))
            lblSummary.Text = jobStatus.ToString
        Catch ex As Exception
            MessageBox.Show(ex.Message, "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Two entry paths. When opened from frmNewTask it skips the access check, shows the Return
    ''' button and loads the stock take job list. Otherwise it checks access and loads the network
    ''' change password job list through BindData.
    ''' </summary>
    Private Sub frmScheduler_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            If TypeOf CalritroOwner Is frmNewTask Then

                ownerIsFrmStockTakeRequest = False
                Me.btnReturn.Visible = True
                Me.Height = 370
                Me.Text = mCommon.TranslateText("network change password request scheduler", "")
                ' Combos are bound before any settings are applied because the later steps set
                ' their indexes and parse their text.
                BindOccures()
                BindStartDayNames()
                BindStartDays()
                SetInitialScheduleSettings()
                dsJob = Calritro.View.Common.Common.oWS.StockTakeRequestJobList(JobType.Send_StockTakeRequest, cSession.DealerCode)
                SetScheduleJobSettings()
                ' Returning here keeps the access check and BindData below from running for this
                ' owner.
                Return
            End If
            If Not IsValidUser() Then
                MessageBox.Show("You don't have rights to access this screen.", "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                ' Close is requested but the method carries on, so the binding steps below still
                ' run for the closing form.
                Me.Close()
            End If
            BindOccures()
            BindStartDayNames()
            BindStartDays()
            SetInitialScheduleSettings()
            BindData()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Saves only when the job is not reported stopped and the start date is neither later than the
    ''' end date nor before today; any failure leaves the form open.
    ''' </summary>
    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        Try
            If Not IsJobStopped() Then
                ' The end picker is compared even when No End Date is chosen, so its value must
                ' still not be earlier than the start date.
                If dtpStartDate.Value.Date > dtpEndDate.Value.Date Or dtpStartDate.Value.Date < Today Then
                    MsgBox("Invalid date range.", MsgBoxStyle.Critical, "calritro connect")
                    Exit Sub
                Else
                    UpdateJobSchedule(False)
                End If
                Me.Close()
            Else
                MessageBox.Show("Unable to start the sql job.start the job server manually or start job later.", "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "calritro connect")
        End Try
    End Sub
    ''' <summary>
    ''' Radio CheckedChanged fires for both the checked and the unchecked button, so switching month
    ''' modes runs this pair of handlers twice.
    ''' </summary>
    Private Sub rbnDay_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbnDay.CheckedChanged
        Call cbOccurs_SelectedIndexChanged(Nothing, Nothing)
        Call SetJobStatus()
    End Sub

    Private Sub rbnThe_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbnThe.CheckedChanged
        Call cbOccurs_SelectedIndexChanged(Nothing, Nothing)
        Call SetJobStatus()
    End Sub

    ''' <summary>
    ''' Shows the panel for the chosen frequency and enables the inputs of the active monthly mode,
    ''' then refreshes the summary.
    ''' </summary>
    Private Sub cbOccurs_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbFrequencyType.SelectedIndexChanged
        Select Case OccurDayValue
            Case Calendar.DAILY
                Me.pnlDaily.Visible = True
                Me.pnlWeekly.Visible = False
                Me.pnlMonthly.Visible = False
                ' Choosing daily always switches back to No End Date, which in turn disables the
                ' end picker.
                Me.rbnNoEndDate.Checked = True

            Case Calendar.WEEKLY
                Me.pnlDaily.Visible = False
                Me.pnlWeekly.Visible = True
                Me.pnlMonthly.Visible = False

            Case Calendar.MONTHLY, Calendar.MONTHLYREL
                Me.pnlDaily.Visible = False
                Me.pnlWeekly.Visible = False
                Me.pnlMonthly.Visible = True
                If Me.rbnDay.Checked Then
                    Me.cbDayStart.Enabled = False
                    Me.cbDay.Enabled = False
                    Me.ndDayMonths.Enabled = False
                    ' ndMonths is disabled and then enabled again, so in day-of-month mode it ends
                    ' up enabled together with ndDay.
                    Me.ndMonths.Enabled = False
                    Me.ndDay.Enabled = True
                    Me.ndMonths.Enabled = True
                ElseIf Me.rbnThe.Checked Then
                    Me.cbDayStart.Enabled = True
                    Me.cbDay.Enabled = True
                    Me.ndDayMonths.Enabled = True
                    Me.ndDay.Enabled = False
                    Me.ndMonths.Enabled = False
                End If
            Case Else

        End Select
        SetJobStatus()
    End Sub

    ''' <summary>
    ''' The end picker is usable only while End Date is chosen; its value is still saved to the row
    ''' either way.
    ''' </summary>
    Private Sub rbnNoEndDate_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbnNoEndDate.CheckedChanged
        dtpEndDate.Enabled = False
        SetJobStatus()
    End Sub

    Private Sub rbnEndDate_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbnEndDate.CheckedChanged
        dtpEndDate.Enabled = True
        SetJobStatus()
    End Sub
    Private Sub ndDay_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ndDay.ValueChanged
        Call SetJobStatus()
    End Sub

    Private Sub ndMonths_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ndMonths.ValueChanged
        Call SetJobStatus()
    End Sub

    Private Sub cbDayStart_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbDayStart.SelectedIndexChanged
        Call SetJobStatus()
    End Sub

    Private Sub cbDay_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbDay.SelectedIndexChanged
        Call SetJobStatus()
    End Sub

    Private Sub ndDayMonths_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ndDayMonths.ValueChanged
        Call SetJobStatus()
    End Sub

    Private Sub dtpStartDate_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtpStartDate.ValueChanged
        Call SetJobStatus()
    End Sub

    ''' <summary>
    ''' Refreshes the summary even though the end date itself does not appear in the summary text.
    ''' </summary>
    Private Sub dtpEndDate_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtpEndDate.ValueChanged
        Call SetJobStatus()
    End Sub

    Private Sub dtpStartTime_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtpStartTime.ValueChanged
        Call SetJobStatus()
    End Sub


    Private Sub chkMonday_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkMonday.CheckedChanged
        Call SetJobStatus()
    End Sub

    ''' <summary>
    ''' The weekly recurrence count is saved by UpdateJobSchedule but is not shown in the summary.
    ''' </summary>
    Private Sub nbWeeklyRecurs_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nbWeeklyRecurs.ValueChanged
        Call SetJobStatus()
    End Sub

    Private Sub chkWednesday_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkWednesday.CheckedChanged
        Call SetJobStatus()
    End Sub

    Private Sub chkFriday_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkFriday.CheckedChanged
        Call SetJobStatus()
    End Sub

    Private Sub chkSaturday_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkSaturday.CheckedChanged
        Call SetJobStatus()
    End Sub

    Private Sub chkSunday_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkSunday.CheckedChanged
        Call SetJobStatus()
    End Sub

    Private Sub chkThursday_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkThursday.CheckedChanged
        Call SetJobStatus()
    End Sub

    Private Sub chkTuesday_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkTuesday.CheckedChanged
        Call SetJobStatus()
    End Sub

    ''' <summary>
    ''' The daily interval is saved as FrequencyInterval but, like the weekly count, is not part of
    ''' the summary.
    ''' </summary>
    Private Sub ndDailyFrequencyInterval_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ndDailyFrequencyInterval.ValueChanged
        Call SetJobStatus()
    End Sub
End Class
