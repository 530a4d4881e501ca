''' <summary>
''' Each test opens a real Form1 and works it through its own controls and menu. A tick is the
''' form's own Timer_Tick handler, called directly, so no test waits for the clock.
''' </summary>
Public Class Form1Tests
    Implements IDisposable

    ''' <summary>
    ''' Flags for reaching the form's private instance members by reflection. Tick, Running and
    ''' StartAt depend on them; if a member became Shared or Public, GetMethod, GetField or
    ''' GetProperty would return Nothing and the call after it would throw.
    ''' </summary>
    Const Hidden As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Instance
    ''' <summary>
    ''' The sixteen preset buttons, from three hours down to five minutes. The start test expects
    ''' every one of them disabled while timing, and the reset test expects every one enabled again.
    ''' </summary>
    ReadOnly Presets As String() = {"Button_3_0hr", "Button_2_5hr", "Button_2_0hr", "Button_1_5hr", "Button_1_0hr",
        "Button_55min", "Button_50min", "Button_45min", "Button_40min", "Button_35min", "Button_30min",
        "Button_25min", "Button_20min", "Button_15min", "Button_10min", "Button_5min"}
    ''' <summary>
    ''' xUnit builds a new Form1Tests for each test, so each test gets its own fresh form and no
    ''' state carries over from another test.
    ''' </summary>
    ReadOnly Form As New ExamTimer.Form1

    Public Sub New()
        ' The form is shown because Button.PerformClick raises Click only when the button can be
        ' selected, which needs it to be visible on a shown form.
        Form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Form.Dispose()
    End Sub

    Function Find(name As String) As Control
        ' Searches the whole control tree, nested containers included. Indexing (0) throws if no
        ' control has that name, so a renamed control fails at the lookup rather than at an
        ' assertion.
        Return Form.Controls.Find(name, True)(0)
    End Function

    Function Text(name As String) As String
        Return Find(name).Text
    End Function

    Sub Press(ParamArray names As String())
        For Each name In names
            ' Buttons are pressed in the order given. A disabled button's PerformClick raises
            ' nothing, which is how the tests see locked presets.
            DirectCast(Find(name), Button).PerformClick()
        Next
    End Sub

    Function MenuItem(top As Integer, index As Integer) As MenuItem
        ' Menu items are addressed by position. As the tests use them, top 0 holds Chinese,
        ' English and exit at 0, 1 and 2, and top 1 holds about at 0.
        Return Form.Menu.MenuItems(top).MenuItems(index)
    End Function

    Sub Tick(Optional count As Integer = 1)
        For i = 1 To count
            ' Calls the private handler with the form as sender, as the timer itself would. In the
            ' tests one call takes one second off the display.
            GetType(ExamTimer.Form1).GetMethod("Timer_Tick", Hidden).Invoke(Form, {Form, EventArgs.Empty})
        Next
    End Sub

    Function Running() As Boolean
        ' The countdown counts as running exactly when the form's private Timer property is
        ' enabled.
        Return DirectCast(GetType(ExamTimer.Form1).GetProperty("Timer", Hidden).GetValue(Form), Timer).Enabled
    End Function

    ''' <summary>Sets the form's own start time and has the form redraw its start and end labels.</summary>
    Sub StartAt(hour As Integer, minute As Integer)
        ' Pins a known start time in place of the real clock. Writing a field raises nothing, so
        ' both label updates must be called afterwards or the labels keep their old text.
        GetType(ExamTimer.Form1).GetField("StartHour", Hidden).SetValue(Form, hour)
        GetType(ExamTimer.Form1).GetField("StartMinute", Hidden).SetValue(Form, minute)
        GetType(ExamTimer.Form1).GetMethod("StartTimeUpdate", Hidden).Invoke(Form, Nothing)
        GetType(ExamTimer.Form1).GetMethod("EndTimeUpdate", Hidden).Invoke(Form, Nothing)
    End Sub

    Function AllTexts() As List(Of String)
        ' Snapshot of the form title, each control's Name=Text in depth-first order, and each menu
        ' caption and item Text=Checked, so two snapshots compare item by item.
        Dim texts As New List(Of String) From {Form.Text}
        ' The lambda recurses through its own variable, reaching controls nested inside panels.
        Dim walk As Action(Of Control) = Sub(parent)
                                             For Each child As Control In parent.Controls
                                                 texts.Add(child.Name & "=" & child.Text)
                                                 walk(child)
                                             Next
                                         End Sub
        walk(Form)
        For Each top As MenuItem In Form.Menu.MenuItems
            texts.Add(top.Text)
            For Each item As MenuItem In top.MenuItems
                texts.Add(item.Text & "=" & item.Checked)
            Next
        Next
        Return texts
    End Function

    <Fact>
    Public Sub OpensInChinese()
        Assert.Equal("測試計時器(Exam Timer)", Form.Text)
        Assert.Equal("00：00：00", Text("Label_TimeLeft"))
        Assert.Equal("限時： 0小時0分鐘", Text("Label_TimeLimit"))
        Assert.Equal("<開始時間>", Text("Label_StartTime"))
        Assert.Equal("<完結時間>", Text("Label_EndTime"))
    End Sub

    <Fact>
    Public Sub PresetSetsLimitAndTimeLeft()
        ' A preset replaces the limit rather than adding to it: 2.5 hours then 45 minutes gives
        ' 0:45, not 3:15.
        Press("Button_2_5hr")
        Assert.Equal("02：30：00", Text("Label_TimeLeft"))
        Assert.Equal("限時： 2小時30分鐘", Text("Label_TimeLimit"))
        Press("Button_45min")
        Assert.Equal("00：45：00", Text("Label_TimeLeft"))
        Assert.Equal("限時： 0小時45分鐘", Text("Label_TimeLimit"))
    End Sub

    <Fact>
    Public Sub PlusAndMinusChangeLimitAndTimeLeftTogether()
        ' 45 + 30 = 75 minutes, shown as 1 hour 15.
        Press("Button_45min", "Button_Add30min")
        Assert.Equal("01：15：00", Text("Label_TimeLeft"))
        Assert.Equal("限時： 1小時15分鐘", Text("Label_TimeLimit"))
        Press("Button_Sub30min")
        Assert.Equal("00：45：00", Text("Label_TimeLeft"))
        Assert.Equal("限時： 0小時45分鐘", Text("Label_TimeLimit"))
    End Sub

    <Fact>
    Public Sub MinusButtonsDoNothingBelowZero()
        ' From 25 minutes, taking 30 or 60 would go below zero, so both presses are ignored. Two
        ' tens leave 5, and the third ten is ignored.
        Press("Button_25min", "Button_Sub30min", "Button_Sub1hr")
        Assert.Equal("00：25：00", Text("Label_TimeLeft"))
        Press("Button_Sub10min", "Button_Sub10min", "Button_Sub10min")
        Assert.Equal("00：05：00", Text("Label_TimeLeft"))
        ' 5 − 5 = 0; the second five and the one-minute press would go negative and are ignored.
        Press("Button_Sub5min", "Button_Sub5min", "Button_Sub1min")
        Assert.Equal("00：00：00", Text("Label_TimeLeft"))
        Assert.Equal("限時： 0小時0分鐘", Text("Label_TimeLimit"))
    End Sub

    <Fact>
    Public Sub StartWritesTimesLocksPresetsAndCountsDown()
        ' With a zero limit Start changes nothing and the timer stays off.
        Press("StartButton")
        Assert.Equal("<開始時間>", Text("Label_StartTime"))
        Assert.True(Find("StartButton").Enabled)
        Assert.False(Running())

        Press("Button_1_0hr", "StartButton")
        Assert.Matches("^(上午|下午)\d+時\d+分$", Text("Label_StartTime"))
        Dim endText = Text("Label_EndTime")
        ' The end label must read as the start label does an hour later.
        Dim startHour = GetType(ExamTimer.Form1).GetField("StartHour", Hidden).GetValue(Form)
        Dim startMinute = GetType(ExamTimer.Form1).GetField("StartMinute", Hidden).GetValue(Form)
        ' Minutes from the recorded start to now, wrapped into a day: a start at 23:59 read at
        ' 00:00 gives (−23·60 − 59 + 1440) Mod 1440 = 1.
        Dim elapsed As Integer = ((Now.Hour - startHour) * 60 + Now.Minute - startMinute + 1440) Mod 1440
        Assert.InRange(elapsed, 0, 1)
        ' Mod 24 wraps hour 23 to 0. The start label redrawn an hour later must match the end
        ' label read before.
        StartAt((startHour + 1) Mod 24, startMinute)
        Assert.Equal(endText, Text("Label_StartTime"))
        Assert.True(Running())
        Assert.False(Find("StartButton").Enabled)
        Assert.All(Presets, Sub(name) Assert.False(Find(name).Enabled))
        ' The plus and minus buttons stay enabled while the timer runs.
        Assert.True(Find("Button_Add1hr").Enabled)
        Assert.True(Find("Button_Sub1min").Enabled)

        Tick()
        Assert.Equal("00：59：59", Text("Label_TimeLeft"))
    End Sub

    <Fact>
    Public Sub CountdownStopsOnTheTickAfterZero()
        ' A one-minute limit reaches zero after 60 ticks but stays enabled. Only the 61st tick
        ' stops it, and the display stays at zero.
        Press("Button_Add1min", "StartButton")
        Tick(60)
        Assert.Equal("00：00：00", Text("Label_TimeLeft"))
        Assert.True(Running())
        Tick()
        Assert.False(Running())
        Assert.Equal("00：00：00", Text("Label_TimeLeft"))
    End Sub

    <Fact>
    Public Sub PlusAndMinusWhileRunningMoveTheEndTime()
        Press("Button_1_0hr", "StartButton")
        ' 10:00 plus the one-hour limit gives 11:00. Adding 30 minutes gives 11:30, and taking an
        ' hour gives 10:30.
        StartAt(10, 0)
        Assert.Equal("上午11時0分", Text("Label_EndTime"))
        Press("Button_Add30min")
        Assert.Equal("上午11時30分", Text("Label_EndTime"))
        Press("Button_Sub1hr")
        Assert.Equal("上午10時30分", Text("Label_EndTime"))
    End Sub

    <Fact>
    Public Sub ResetClearsAndUnlocks()
        Press("Button_1_5hr", "StartButton", "Button_TimeReset")
        Assert.Equal("00：00：00", Text("Label_TimeLeft"))
        Assert.Equal("限時： 0小時0分鐘", Text("Label_TimeLimit"))
        Assert.Equal("<開始時間>", Text("Label_StartTime"))
        Assert.Equal("<完結時間>", Text("Label_EndTime"))
        Assert.True(Find("StartButton").Enabled)
        Assert.All(Presets, Sub(name) Assert.True(Find(name).Enabled))
    End Sub

    <Fact>
    Public Sub LanguageButtonTurnsEnglishAndBack()
        ' A language round trip must restore every text and checked state exactly.
        Dim opened = AllTexts()
        Press("Button_Language")
        Assert.Equal("<Start Time>", Text("Label_StartTime"))
        Assert.Equal("Start", Text("StartButton"))
        Assert.Equal("Setting(&S)", Form.Menu.MenuItems(0).Text)
        Press("Button_Language")
        Assert.Equal(opened, AllTexts())

        Press("Button_1_5hr", "StartButton")
        ' 14:05 shows as 2:05 p.m. The English minutes are two digits, unlike Chinese 5分. Adding
        ' 1.5 hours gives an end of 3:35.
        StartAt(14, 5)
        Press("Button_Language")
        Assert.Equal("Time Limit： 1 hour 30 minutes", Text("Label_TimeLimit"))
        Assert.Equal("2：05 p.m.", Text("Label_StartTime"))
        Assert.Equal("3：35 p.m.", Text("Label_EndTime"))
    End Sub

    <Fact>
    Public Sub SettingMenuSwitchesOnlyToTheOtherLanguage()
        ' The menu picks a language rather than toggling: choosing the current one, Chinese first
        ' and English later, changes nothing.
        MenuItem(0, 0).PerformClick()
        Assert.Equal("<開始時間>", Text("Label_StartTime"))
        MenuItem(0, 1).PerformClick()
        Assert.Equal("<Start Time>", Text("Label_StartTime"))
        Assert.False(MenuItem(0, 0).Checked)
        Assert.True(MenuItem(0, 1).Checked)
        MenuItem(0, 1).PerformClick()
        Assert.Equal("<Start Time>", Text("Label_StartTime"))
    End Sub

    <Fact>
    Public Sub ExitMenuClosesTheForm()
        ' The exit item disposes the form itself.
        MenuItem(0, 2).PerformClick()
        Assert.True(Form.IsDisposed)
    End Sub

    <Fact>
    Public Sub AboutMenuShowsPanelAndBackHidesIt()
        ' About shows the panel, and Button1 inside it hides it again.
        MenuItem(1, 0).PerformClick()
        Assert.True(Find("Panel1").Visible)
        Press("Button1")
        Assert.False(Find("Panel1").Visible)
    End Sub

    <Fact>
    Public Sub TwelveHourClockInBothLanguages()
        ' Each case is (hour, Chinese, English). Hours 0 and 12 both show as 12, 0–11 are morning
        ' and 12–23 afternoon. With no limit set, the end label equals the start label.
        Dim cases = {(0, "上午12時5分", "12：05 a.m."), (11, "上午11時5分", "11：05 a.m."),
                     (12, "下午12時5分", "12：05 p.m."), (23, "下午11時5分", "11：05 p.m.")}
        For Each english In {False, True}
            For Each c In cases
                StartAt(c.Item1, 5)
                Assert.Equal(If(english, c.Item3, c.Item2), Text("Label_StartTime"))
                Assert.Equal(If(english, c.Item3, c.Item2), Text("Label_EndTime"))
            Next
            ' Pressing the language button switches the second pass to English; the last press
            ' switches back to Chinese.
            Press("Button_Language")
        Next
    End Sub

    <Fact>
    Public Sub EndTimeCarriesPastMidnight()
        Press("Button_2_5hr")
        ' 22:45 + 2:30 = 25:15, which wraps past midnight to 1:15 in the morning.
        StartAt(22, 45)
        Assert.Equal("上午1時15分", Text("Label_EndTime"))
        Press("Button_Language")
        Assert.Equal("1：15 a.m.", Text("Label_EndTime"))
    End Sub

    <Fact>
    Public Sub EnglishLimitIsSingularAtZeroAndOne()
        Press("Button_Language")
        ' Units are singular at 0 and 1 and plural from 2, for hours and minutes separately.
        Assert.Equal("Time Limit： 0 hour 0 minute", Text("Label_TimeLimit"))
        Press("Button_Add1min", "Button_Add1hr")
        Assert.Equal("Time Limit： 1 hour 1 minute", Text("Label_TimeLimit"))
        Press("Button_Add1min")
        Assert.Equal("Time Limit： 1 hour 2 minutes", Text("Label_TimeLimit"))
        Press("Button_Add1hr")
        Assert.Equal("Time Limit： 2 hours 2 minutes", Text("Label_TimeLimit"))
        Press("Button_Sub1min")
        Assert.Equal("Time Limit： 2 hours 1 minute", Text("Label_TimeLimit"))
        Press("Button_Language", "Button_Language")
        Assert.Equal("Time Limit： 2 hours 1 minute", Text("Label_TimeLimit"))
    End Sub

    <Fact>
    Public Sub PlusButtonsStopAt99Hours()
        Press("Button_3_0hr")
        ' 3 + 96 = 99 hours; the next press would give 100 and is ignored.
        For i = 1 To 96
            Press("Button_Add1hr")
        Next
        Press("Button_Add1hr")
        Assert.Equal("99：00：00", Text("Label_TimeLeft"))
        ' Each step that would reach 100:00 is refused: the second 30, the third 10, the second 5
        ' and the fifth 1. That caps the limit at 99:59.
        Press("Button_Add30min", "Button_Add30min")
        Assert.Equal("99：30：00", Text("Label_TimeLeft"))
        Press("Button_Add10min", "Button_Add10min", "Button_Add10min")
        Assert.Equal("99：50：00", Text("Label_TimeLeft"))
        Press("Button_Add5min", "Button_Add5min")
        Assert.Equal("99：55：00", Text("Label_TimeLeft"))
        Press("Button_Add1min", "Button_Add1min", "Button_Add1min", "Button_Add1min", "Button_Add1min")
        Assert.Equal("99：59：00", Text("Label_TimeLeft"))
        Assert.Equal("限時： 99小時59分鐘", Text("Label_TimeLimit"))
    End Sub
End Class
