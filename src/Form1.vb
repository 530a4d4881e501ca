''' <summary>
''' Runs a Windows Forms exam countdown timer that keeps its limit and remaining time in hour,
''' minute and second fields shared by all handlers. Preset buttons set the limit and the remaining
''' time together, and the adjust buttons shift both by the same step. Each of these changes goes
''' through TimeUpdate, which normalizes the fields and redraws the limit and remaining-time labels.
''' Start records the current wall-clock hour and minute, derives the end time from them plus the
''' limit, and enables a one-second timer whose ticks count the remaining seconds down to zero. The
''' Chinese flag picks the label language and every formatter reads it, so ChangeToEnglish and
''' ChangeToChinese set it before they re-render.
''' </summary>
Public Class Form1

    Public Sub New()
        MyBase.New()

        '這個呼叫是 Windows Form Designer 所需的。
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Configured time limit. TimeUpdate keeps MinuteLimit within 0 to 59 by carrying into or
    ''' borrowing from HourLimit, and EndTimeUpdate relies on that range.
    ''' </summary>
    Dim HourLimit = 0
    Dim MinuteLimit = 0
    ''' <summary>
    ''' Remaining countdown. The add and subtract handlers move these by the same step as the limit
    ''' fields, and TimeUpdate normalizes seconds and minutes into 0 to 59.
    ''' </summary>
    Dim HourLeft = 0
    Dim MinuteLeft = 0
    Dim SecondLeft = 0
    ''' <summary>
    ''' Wall-clock hour (0 to 23) and minute captured when Start is pressed; EndTimeUpdate and the
    ''' language switches re-render from these values.
    ''' </summary>
    Dim StartHour = 0
    Dim StartMinute = 0
    ''' <summary>
    ''' End clock time, recomputed from scratch on each EndTimeUpdate call.
    ''' </summary>
    Dim EndHour = 0
    Dim EndMinute = 0
    ''' <summary>
    ''' Language flag: True renders Chinese text, False renders English; every label formatter
    ''' branches on it.
    ''' </summary>
    Dim Chinese = True

    ''' <summary>
    ''' The timer starts disabled with a one-second interval, so nothing counts until Start enables
    ''' it, and each tick then removes one second.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Timer.Interval = 1000
        Timer.Enabled = False
    End Sub

    Private Sub Timer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer.Tick
        ' When all three counters are zero the countdown has finished, so the timer disables
        ' itself instead of decrementing into negative time. Start stays disabled afterwards until
        ' Reset re-enables it.
        If HourLeft = 0 And MinuteLeft = 0 And SecondLeft = 0 Then
            Timer.Enabled = False
        Else
            ' SecondLeft may drop to -1 here, and TimeUpdate then borrows from the larger fields.
            ' Example: 1:00:00 gives SecondLeft -1 → 59, MinuteLeft -1 → 59, HourLeft 1 → 0, shown
            ' as 00：59：59.
            SecondLeft = SecondLeft - 1
            TimeUpdate()
        End If
    End Sub

    Private Sub StartButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StartButton.Click
        ' Start is ignored while no time remains, since the first tick would only stop the timer
        ' again.
        If HourLeft <> 0 Or MinuteLeft <> 0 Or SecondLeft <> 0 Then
            ' Only the hour and minute are recorded, so the start and end times shown ignore the
            ' seconds of the start moment.
            StartHour = Now.Hour
            StartMinute = Now.Minute
            StartTimeUpdate()
            EndTimeUpdate()
            Timer.Enabled = True
            ' Start and the preset buttons are locked while counting, so a preset cannot overwrite
            ' the remaining time mid-countdown. The add and subtract buttons stay usable and
            ' refresh the end time. Reset re-enables these buttons.
            StartButton.Enabled = False
            Button_3_0hr.Enabled = False
            Button_2_5hr.Enabled = False
            Button_2_0hr.Enabled = False
            Button_1_5hr.Enabled = False
            Button_1_0hr.Enabled = False
            Button_55min.Enabled = False
            Button_50min.Enabled = False
            Button_45min.Enabled = False
            Button_40min.Enabled = False
            Button_35min.Enabled = False
            Button_30min.Enabled = False
            Button_25min.Enabled = False
            Button_20min.Enabled = False
            Button_15min.Enabled = False
            Button_10min.Enabled = False
            Button_5min.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Renders the start time in 12-hour form: hour 0 shows as 12 in the morning, 1 to 11 stay
    ''' unchanged, 12 shows as 12 in the afternoon, and 13 to 23 are reduced by 12. Chinese text
    ''' leaves the minute unpadded, while English pads it to two digits. Example: 13:05 gives 下午1時5分
    ''' or 1：05 p.m.
    ''' </summary>
    Private Sub StartTimeUpdate()
        Select Case Chinese
            Case True
                If StartHour = 0 Then
                    Label_StartTime.Text = "上午12時" & StartMinute & "分"
                ElseIf (StartHour > 0) And (StartHour < 12) Then
                    Label_StartTime.Text = "上午" & StartHour & "時" & StartMinute & "分"
                ElseIf StartHour = 12 Then
                    Label_StartTime.Text = "下午12時" & StartMinute & "分"
                Else
                    Label_StartTime.Text = "下午" & StartHour - 12 & "時" & StartMinute & "分"
                End If
            Case False
                ' The English branch writes the padded minute first, then prefixes the hour and
                ' appends the suffix, using the label text as scratch space between the steps.
                If StartMinute < 10 Then
                    Label_StartTime.Text = "0" & StartMinute
                Else
                    Label_StartTime.Text = StartMinute
                End If
                If StartHour = 0 Then
                    Label_StartTime.Text = "12：" & Label_StartTime.Text & " a.m."
                ElseIf (StartHour > 0) And (StartHour < 12) Then
                    Label_StartTime.Text = StartHour & "：" & Label_StartTime.Text & " a.m."
                ElseIf StartHour = 12 Then
                    Label_StartTime.Text = "12：" & Label_StartTime.Text & " p.m."
                Else
                    Label_StartTime.Text = StartHour - 12 & "：" & Label_StartTime.Text & " p.m."
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Derives the end clock time as the start time plus the configured limit, not plus the
    ''' remaining time. Adjusting both by the same step while running therefore moves the end time
    ''' by that step.
    ''' </summary>
    Private Sub EndTimeUpdate()
        EndHour = 0
        EndMinute = 0
        ' StartMinute is at most 59 and TimeUpdate keeps MinuteLimit at most 59, so the sum is at
        ' most 118 and one 60-minute carry is enough.
        EndMinute = StartMinute + MinuteLimit
        If EndMinute > 59 Then
            EndHour = EndHour + 1
            EndMinute = EndMinute - 60
        End If
        ' Example: a start of 22:50 with a 1 hour 30 limit gives EndMinute 80 → 20 with a carry,
        ' then EndHour 1 + 22 + 1 = 24. The loop below wraps that to 0, which is shown as 12:20 in
        ' the morning.
        EndHour = EndHour + StartHour + HourLimit
        ' A day is removed until the hour is below 24, as a limit may run past a day.
        Do While EndHour > 23
            EndHour = EndHour - 24
        Loop
        ' Formatting follows the same 12-hour rules as StartTimeUpdate.
        Select Case Chinese
            Case True
                If EndHour = 0 Then
                    Label_EndTime.Text = "上午12時" & EndMinute & "分"
                ElseIf (EndHour > 0) And (EndHour < 12) Then
                    Label_EndTime.Text = "上午" & EndHour & "時" & EndMinute & "分"
                ElseIf EndHour = 12 Then
                    Label_EndTime.Text = "下午12時" & EndMinute & "分"
                Else
                    Label_EndTime.Text = "下午" & EndHour - 12 & "時" & EndMinute & "分"
                End If
            Case False
                If EndMinute < 10 Then
                    Label_EndTime.Text = "0" & EndMinute
                Else
                    Label_EndTime.Text = EndMinute
                End If
                If EndHour = 0 Then
                    Label_EndTime.Text = "12：" & Label_EndTime.Text & " a.m."
                ElseIf (EndHour > 0) And (EndHour < 12) Then
                    Label_EndTime.Text = EndHour & "：" & Label_EndTime.Text & " a.m."
                ElseIf EndHour = 12 Then
                    Label_EndTime.Text = "12：" & Label_EndTime.Text & " p.m."
                Else
                    Label_EndTime.Text = EndHour - 12 & "：" & Label_EndTime.Text & " p.m."
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Normalizes the limit and remaining-time fields, then redraws Label_TimeLimit and
    ''' Label_TimeLeft. Each normalization is a single carry or borrow. That is enough because
    ''' presets write in-range values and the other callers change minutes by at most 30, or seconds
    ''' by 1, from an already normalized state.
    ''' </summary>
    Private Sub TimeUpdate()
        If MinuteLimit > 59 Then
            HourLimit = HourLimit + 1
            MinuteLimit = MinuteLimit - 60
        End If

        If MinuteLimit < 0 Then
            HourLimit = HourLimit - 1
            MinuteLimit = MinuteLimit + 60
        End If

        If Chinese Then
            Label_TimeLimit.Text = "限時： " & HourLimit & "小時" & MinuteLimit & "分鐘"
        ElseIf HourLimit > 1 Then
            If MinuteLimit > 1 Then
                Label_TimeLimit.Text = "Time Limit： " & HourLimit & " hours " & MinuteLimit & " minutes"
            Else
                Label_TimeLimit.Text = "Time Limit： " & HourLimit & " hours " & MinuteLimit & " minute"
            End If
        Else
            If MinuteLimit > 1 Then
                Label_TimeLimit.Text = "Time Limit： " & HourLimit & " hour " & MinuteLimit & " minutes"
            Else
                Label_TimeLimit.Text = "Time Limit： " & HourLimit & " hour " & MinuteLimit & " minute"
            End If
        End If

        ' Seconds are normalized before minutes, and minutes before hours, because each borrow can
        ' push the next larger field out of range. The label is built right to left in the same
        ' order.
        If SecondLeft > 59 Then
            MinuteLeft = MinuteLeft + 1
            SecondLeft = SecondLeft - 60
        End If

        If SecondLeft < 0 Then
            MinuteLeft = MinuteLeft - 1
            SecondLeft = SecondLeft + 60
        End If

        ' Each part is zero-padded to two digits behind a full-width colon. Example: 0 h 5 m 7 s
        ' renders as 00：05：07.
        If SecondLeft < 10 Then
            Label_TimeLeft.Text = "：0" & SecondLeft
        Else
            Label_TimeLeft.Text = "：" & SecondLeft
        End If

        If MinuteLeft > 59 Then
            HourLeft = HourLeft + 1
            MinuteLeft = MinuteLeft - 60
        End If

        If MinuteLeft < 0 Then
            HourLeft = HourLeft - 1
            MinuteLeft = MinuteLeft + 60
        End If

        If MinuteLeft < 10 Then
            Label_TimeLeft.Text = "：0" & MinuteLeft & Label_TimeLeft.Text
        Else
            Label_TimeLeft.Text = "：" & MinuteLeft & Label_TimeLeft.Text
        End If

        ' Hours pad to two digits below 10. The add handlers cap HourLeft at 99, so this part
        ' keeps two digits.
        If HourLeft < 10 Then
            Label_TimeLeft.Text = "0" & HourLeft & Label_TimeLeft.Text
        Else
            Label_TimeLeft.Text = HourLeft & Label_TimeLeft.Text
        End If
    End Sub

    ''' <summary>
    ''' Guarded so that HourLeft never exceeds 99. The end time is recomputed only while the timer
    ''' runs, because StartHour and StartMinute hold a real start only after Start.
    ''' </summary>
    Private Sub Button_Add1hr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Add1hr.Click
        If HourLeft < 99 Then
            HourLimit = HourLimit + 1
            HourLeft = HourLeft + 1
            TimeUpdate()
            If Timer.Enabled = True Then EndTimeUpdate()
        End If
    End Sub

    Private Sub Button_Add30min_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Add30min.Click
        ' Accepted below 99 hours, or at 99 hours only while the result stays under 60 minutes, so
        ' the display never reaches 100 hours. Example: 99:29 plus 30 gives 99:59, while 99:30 is
        ' refused.
        If HourLeft < 99 Or MinuteLeft < 30 Then
            MinuteLimit = MinuteLimit + 30
            MinuteLeft = MinuteLeft + 30
            TimeUpdate()
            If Timer.Enabled = True Then EndTimeUpdate()
        End If
    End Sub

    Private Sub Button_Add10min_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Add10min.Click
        ' Same cap as the 30-minute step: at 99 hours, only a MinuteLeft below 50 is accepted.
        If HourLeft < 99 Or MinuteLeft < 50 Then
            MinuteLimit = MinuteLimit + 10
            MinuteLeft = MinuteLeft + 10
            TimeUpdate()
            If Timer.Enabled = True Then EndTimeUpdate()
        End If
    End Sub

    Private Sub Button_Add5min_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Add5min.Click
        If HourLeft < 99 Or MinuteLeft < 55 Then
            MinuteLimit = MinuteLimit + 5
            MinuteLeft = MinuteLeft + 5
            TimeUpdate()
            If Timer.Enabled = True Then EndTimeUpdate()
        End If
    End Sub

    Private Sub Button_Add1min_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Add1min.Click
        If HourLeft < 99 Or MinuteLeft < 59 Then
            MinuteLimit = MinuteLimit + 1
            MinuteLeft = MinuteLeft + 1
            TimeUpdate()
            If Timer.Enabled = True Then EndTimeUpdate()
        End If
    End Sub

    ''' <summary>
    ''' Refused when no whole hour remains, so HourLeft cannot go negative.
    ''' </summary>
    Private Sub Button_Sub1hr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Sub1hr.Click
        If HourLeft > 0 Then
            HourLimit = HourLimit - 1
            HourLeft = HourLeft - 1
            TimeUpdate()
            If Timer.Enabled = True Then EndTimeUpdate()
        End If
    End Sub

    Private Sub Button_Sub30min_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Sub30min.Click
        ' Accepted only if an hour is available to borrow from or at least 30 minutes remain, so
        ' the minutes cannot go below zero overall. SecondLeft is not considered, so 0:29:40
        ' cannot lose 30 minutes.
        If HourLeft > 0 Or MinuteLeft > 29 Then
            MinuteLimit = MinuteLimit - 30
            MinuteLeft = MinuteLeft - 30
            TimeUpdate()
            If Timer.Enabled = True Then EndTimeUpdate()
        End If
    End Sub

    Private Sub Button_Sub10min_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Sub10min.Click
        ' Same rule for a 10-minute step: an hour to borrow from, or at least 10 minutes left.
        If HourLeft > 0 Or MinuteLeft > 9 Then
            MinuteLimit = MinuteLimit - 10
            MinuteLeft = MinuteLeft - 10
            TimeUpdate()
            If Timer.Enabled = True Then EndTimeUpdate()
        End If
    End Sub

    Private Sub Button_Sub5min_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Sub5min.Click
        If HourLeft > 0 Or MinuteLeft > 4 Then
            MinuteLimit = MinuteLimit - 5
            MinuteLeft = MinuteLeft - 5
            TimeUpdate()
            If Timer.Enabled = True Then EndTimeUpdate()
        End If
    End Sub

    Private Sub Button_Sub1min_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Sub1min.Click
        ' Needs at least one whole minute, so with only seconds remaining the button does nothing.
        If HourLeft > 0 Or MinuteLeft > 0 Then
            MinuteLimit = MinuteLimit - 1
            MinuteLeft = MinuteLeft - 1
            TimeUpdate()
            If Timer.Enabled = True Then EndTimeUpdate()
        End If
    End Sub

    ''' <summary>
    ''' Presets set the limit and the remaining time to the same value, clear the seconds and
    ''' redraw. They do not start the timer and are disabled while it runs.
    ''' </summary>
    Private Sub Button_3_0hr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_3_0hr.Click
        HourLimit = 3
        MinuteLimit = 0
        HourLeft = 3
        MinuteLeft = 0
        SecondLeft = 0
        TimeUpdate()
    End Sub

    Private Sub Button_2_5hr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_2_5hr.Click
        HourLimit = 2
        MinuteLimit = 30
        HourLeft = 2
        MinuteLeft = 30
        SecondLeft = 0
        TimeUpdate()
    End Sub

    Private Sub Button_2_0hr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_2_0hr.Click
        HourLimit = 2
        MinuteLimit = 0
        HourLeft = 2
        MinuteLeft = 0
        SecondLeft = 0
        TimeUpdate()
    End Sub

    Private Sub Button_1_5hr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_1_5hr.Click
        HourLimit = 1
        MinuteLimit = 30
        HourLeft = 1
        MinuteLeft = 30
        SecondLeft = 0
        TimeUpdate()
    End Sub

    Private Sub Button_1_0hr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_1_0hr.Click
        HourLimit = 1
        MinuteLimit = 0
        HourLeft = 1
        MinuteLeft = 0
        SecondLeft = 0
        TimeUpdate()
    End Sub

    ''' <summary>
    ''' Minute presets keep HourLimit and HourLeft at zero, so only the minute fields carry the
    ''' value.
    ''' </summary>
    Private Sub Button_55min_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_55min.Click
        HourLimit = 0
        MinuteLimit = 55
        HourLeft = 0
        MinuteLeft = 55
        SecondLeft = 0
        TimeUpdate()
    End Sub

    Private Sub Button_50min_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_50min.Click
        HourLimit = 0
        MinuteLimit = 50
        HourLeft = 0
        MinuteLeft = 50
        SecondLeft = 0
        TimeUpdate()
    End Sub

    Private Sub Button_45min_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_45min.Click
        HourLimit = 0
        MinuteLimit = 45
        HourLeft = 0
        MinuteLeft = 45
        SecondLeft = 0
        TimeUpdate()
    End Sub

    Private Sub Button_40min_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_40min.Click
        HourLimit = 0
        MinuteLimit = 40
        HourLeft = 0
        MinuteLeft = 40
        SecondLeft = 0
        TimeUpdate()
    End Sub

    Private Sub Button_35min_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_35min.Click
        HourLimit = 0
        MinuteLimit = 35
        HourLeft = 0
        MinuteLeft = 35
        SecondLeft = 0
        TimeUpdate()
    End Sub

    Private Sub Button_30min_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_30min.Click
        HourLimit = 0
        MinuteLimit = 30
        HourLeft = 0
        MinuteLeft = 30
        SecondLeft = 0
        TimeUpdate()
    End Sub

    Private Sub Button_25min_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_25min.Click
        HourLimit = 0
        MinuteLimit = 25
        HourLeft = 0
        MinuteLeft = 25
        SecondLeft = 0
        TimeUpdate()
    End Sub

    Private Sub Button_20min_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_20min.Click
        HourLimit = 0
        MinuteLimit = 20
        HourLeft = 0
        MinuteLeft = 20
        SecondLeft = 0
        TimeUpdate()
    End Sub

    Private Sub Button_15min_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_15min.Click
        HourLimit = 0
        MinuteLimit = 15
        HourLeft = 0
        MinuteLeft = 15
        SecondLeft = 0
        TimeUpdate()
    End Sub

    Private Sub Button_10min_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_10min.Click
        HourLimit = 0
        MinuteLimit = 10
        HourLeft = 0
        MinuteLeft = 10
        SecondLeft = 0
        TimeUpdate()
    End Sub

    Private Sub Button_5min_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_5min.Click
        HourLimit = 0
        MinuteLimit = 5
        HourLeft = 0
        MinuteLeft = 5
        SecondLeft = 0
        TimeUpdate()
    End Sub

    ''' <summary>
    ''' Zeroes every counter and clock field and restores the placeholders in the current language.
    ''' The timer is not disabled here, but on its next tick all counters are zero and it disables
    ''' itself.
    ''' </summary>
    Private Sub Button_TimeReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_TimeReset.Click
        HourLimit = 0
        MinuteLimit = 0
        HourLeft = 0
        MinuteLeft = 0
        SecondLeft = 0
        TimeUpdate()
        StartHour = 0
        StartMinute = 0
        EndHour = 0
        EndMinute = 0
        If Chinese Then
            ' The language switches compare these placeholder strings literally to tell an unset
            ' label from a rendered time, so the texts must match exactly.
            Label_StartTime.Text = "<開始時間>"
            Label_EndTime.Text = "<完結時間>"
        Else
            Label_StartTime.Text = "<Start Time>"
            Label_EndTime.Text = "<End Time>"
        End If
        ' Re-enables the controls that Start disabled.
        StartButton.Enabled = True
        Button_3_0hr.Enabled = True
        Button_2_5hr.Enabled = True
        Button_2_0hr.Enabled = True
        Button_1_5hr.Enabled = True
        Button_1_0hr.Enabled = True
        Button_55min.Enabled = True
        Button_50min.Enabled = True
        Button_45min.Enabled = True
        Button_40min.Enabled = True
        Button_35min.Enabled = True
        Button_30min.Enabled = True
        Button_25min.Enabled = True
        Button_20min.Enabled = True
        Button_15min.Enabled = True
        Button_10min.Enabled = True
        Button_5min.Enabled = True
    End Sub

    ''' <summary>
    ''' Switches every visible text to English. Chinese is set to False first, so the
    ''' StartTimeUpdate and EndTimeUpdate calls below render in English.
    ''' </summary>
    Private Sub ChangeToEnglish()
        Chinese = False
        Button_Language.Text = "中文版 (Chinese)"
        Label1.Text = " Time Left："
        Label2.Text = "(hh:mm:ss)"
        Label3.Text = "　　Time："
        Label4.Text = "From"
        Label5.Text = "To"
        GroupBox1.Text = "Change Time Limit"
        GroupBox2.Text = "Select Time Limit"
        Button_Add1hr.Text = "+1hr"
        Button_Add30min.Text = "+30mins"
        Button_Add10min.Text = "+10mins"
        Button_Add5min.Text = "+5mins"
        Button_Add1min.Text = "+1min"
        Button_Sub1hr.Text = "-1hr"
        Button_Sub30min.Text = "-30mins"
        Button_Sub10min.Text = "-10mins"
        Button_Sub5min.Text = "-5mins"
        Button_Sub1min.Text = "-1min"
        Button_3_0hr.Text = " 3  hrs"
        Button_2_5hr.Text = "2.5 hrs"
        Button_2_0hr.Text = " 2  hrs"
        Button_1_5hr.Text = "1.5 hrs"
        Button_1_0hr.Text = " 1   hr"
        Button_55min.Text = "55 mins"
        Button_50min.Text = "50 mins"
        Button_45min.Text = "45 mins"
        Button_40min.Text = "40 mins"
        Button_35min.Text = "35 mins"
        Button_30min.Text = "30 mins"
        Button_25min.Text = "25 mins"
        Button_20min.Text = "20 mins"
        Button_15min.Text = "15 mins"
        Button_10min.Text = "10 mins"
        Button_5min.Text = "5 mins"
        Button_TimeReset.Text = "Reset"
        StartButton.Text = "Start"
        ' A placeholder is swapped for its English counterpart. Any other text means a start was
        ' recorded, so the label is re-rendered from StartHour and StartMinute. The end label is
        ' re-derived from the current limit rather than translated.
        If Label_StartTime.Text = "<開始時間>" Then
            Label_StartTime.Text = "<Start Time>"
        Else
            StartTimeUpdate()
        End If
        If Label_EndTime.Text = "<完結時間>" Then
            Label_EndTime.Text = "<End Time>"
        Else
            EndTimeUpdate()
        End If
        ' Repeats the English limit formatting of TimeUpdate, so the two must be changed together.
        If HourLimit > 1 Then
            If MinuteLimit > 1 Then
                Label_TimeLimit.Text = "Time Limit： " & HourLimit & " hours " & MinuteLimit & " minutes"
            Else
                Label_TimeLimit.Text = "Time Limit： " & HourLimit & " hours " & MinuteLimit & " minute"
            End If
        Else
            If MinuteLimit > 1 Then
                Label_TimeLimit.Text = "Time Limit： " & HourLimit & " hour " & MinuteLimit & " minutes"
            Else
                Label_TimeLimit.Text = "Time Limit： " & HourLimit & " hour " & MinuteLimit & " minute"
            End If
        End If
        ' The &S, &H, &X and &A markers make the following letter the menu access key. MenuItem3
        ' and MenuItem4 carry the check mark for the active language.
        MenuItem1.Text = "Setting(&S)"
        MenuItem2.Text = "Help(&H)"
        MenuItem3.Checked = False
        MenuItem4.Checked = True
        MenuItem5.Text = "Exit(&X)"
        MenuItem6.Text = "About Exam Timer(&A)"
    End Sub

    ''' <summary>
    ''' Mirror of ChangeToEnglish. Chinese is set first so the re-render calls produce Chinese text,
    ''' and the placeholder checks look for the English placeholders that Reset writes.
    ''' </summary>
    Private Sub ChangeToChinese()
        Chinese = True
        Button_Language.Text = "英文版 (English)"
        Label1.Text = " 尚餘時間："
        Label2.Text = "(時:分:秒)"
        Label3.Text = "測試時間："
        Label4.Text = " 由"
        Label5.Text = "至"
        GroupBox1.Text = "增減時間"
        GroupBox2.Text = "測試時間"
        Button_Add1hr.Text = "+1小時"
        Button_Add30min.Text = "+30分鐘"
        Button_Add10min.Text = "+10分鐘"
        Button_Add5min.Text = "+5分鐘"
        Button_Add1min.Text = "+1分鐘"
        Button_Sub1hr.Text = "-1小時"
        Button_Sub30min.Text = "-30分鐘"
        Button_Sub10min.Text = "-10分鐘"
        Button_Sub5min.Text = "-5分鐘"
        Button_Sub1min.Text = "-1分鐘"
        Button_3_0hr.Text = " 3  小時"
        Button_2_5hr.Text = "2.5 小時"
        Button_2_0hr.Text = " 2  小時"
        Button_1_5hr.Text = "1.5 小時"
        Button_1_0hr.Text = " 1  小時"
        Button_55min.Text = "55分鐘"
        Button_50min.Text = "50分鐘"
        Button_45min.Text = "45分鐘"
        Button_40min.Text = "40分鐘"
        Button_35min.Text = "35分鐘"
        Button_30min.Text = "30分鐘"
        Button_25min.Text = "25分鐘"
        Button_20min.Text = "20分鐘"
        Button_15min.Text = "15分鐘"
        Button_10min.Text = "10分鐘"
        Button_5min.Text = "5分鐘"
        Button_TimeReset.Text = "重設"
        StartButton.Text = "測試開始"
        If Label_StartTime.Text = "<Start Time>" Then
            Label_StartTime.Text = "<開始時間>"
        Else
            StartTimeUpdate()
        End If
        If Label_EndTime.Text = "<End Time>" Then
            Label_EndTime.Text = "<完結時間>"
        Else
            EndTimeUpdate()
        End If
        ' Same Chinese limit text as TimeUpdate produces.
        Label_TimeLimit.Text = "限時： " & HourLimit & "小時" & MinuteLimit & "分鐘"
        MenuItem1.Text = "設定(&S)"
        MenuItem2.Text = "說明(&H)"
        MenuItem3.Checked = True
        MenuItem4.Checked = False
        MenuItem5.Text = "結束(&X)"
        MenuItem6.Text = "關於測試計時器(&A)"
    End Sub

    ''' <summary>
    ''' Toggles to the language opposite the current flag.
    ''' </summary>
    Private Sub Button_Language_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Language.Click
        Select Case Chinese
            Case True
                ChangeToEnglish()
            Case False
                ChangeToChinese()
        End Select
    End Sub

    Private Sub MenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem3.Click
        ' Switches only when the language actually changes, so choosing the active language does
        ' nothing.
        If Chinese = False Then
            ChangeToChinese()
        End If
    End Sub

    Private Sub MenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem4.Click
        ' Same rule as the Chinese menu choice: the switch runs only when Chinese is currently
        ' active.
        If Chinese = True Then
            ChangeToEnglish()
        End If
    End Sub

    Private Sub MenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem5.Click
        ' Closes the form.
        Me.Close()
    End Sub

    Private Sub MenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem6.Click
        ' Shows Panel1, and Button1 hides it again. MenuItem6 is the entry whose text
        ' ChangeToEnglish and ChangeToChinese set to the About label.
        Panel1.Visible = True
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Panel1.Visible = False
    End Sub
End Class
