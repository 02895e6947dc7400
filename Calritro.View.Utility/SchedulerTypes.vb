''' <summary>
''' Schedule values of a job row as frmScheduler stores them: the frequency types and the
''' relative weeks of a SQL Agent schedule (freq_type, freq_relative_interval).
''' </summary>
Public Enum Calendar
    DAILY = 4
    WEEKLY = 8
    MONTHLY = 16
    MONTHLYREL = 32
    FIRSTWEEKOFMONTH = 1
    SECONDWEEKOFMONTH = 2
    THIRDWEEKOFMONTH = 4
    FOURTHWEEKOFMONTH = 8
    LASTWEEKOFMONTH = 16
End Enum

''' <summary>
''' The names fill the frequency combo in this order: daily, weekly, monthly.
''' </summary>
Public Enum Occurs
    DAILY
    WEEKLY
    MONTHLY
End Enum

''' <summary>
''' The week of the month of a relative monthly schedule, stored as FrequencyRelativeInterval.
''' </summary>
Public Enum StartDays
    First_Week = 1
    Second_Week = 2
    Third_Week = 4
    Fourth_Week = 8
    Last_Week = 16
End Enum

''' <summary>
''' The day of a relative monthly schedule, stored as FrequencyInterval. The values start at 1
''' and follow the combo order.
''' </summary>
Public Enum MonthlyFrequencyFullIntervals
    Sunday = 1
    Monday = 2
    Tuesday = 3
    Wednesday = 4
    Thursday = 5
    Friday = 6
    Saturday = 7
    Day = 8
    Weekday = 9
    Weekend_Day = 10
End Enum

''' <summary>
''' The job whose schedule rows JobList and StockTakeRequestJobList return. frmNewTask asks for
''' its password-change job as job 3.
''' </summary>
Public Enum JobType
    NetworkChangePasswordRequest = 2
    Send_StockTakeRequest = 3
End Enum
