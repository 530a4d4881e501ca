Partial Class Form1
    Inherits System.Windows.Forms.Form

    '覆寫 Dispose 以清除元件清單。
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    '為 Windows Form Designer 的必要項
    Private components As System.ComponentModel.IContainer

    '注意: 以下為 Windows Form Designer 所需的程序
    '可以使用 Windows Form Designer 進行修改。
    '請不要使用程式碼編輯器進行修改。
    Friend WithEvents Timer As System.Windows.Forms.Timer
    Friend WithEvents StartButton As System.Windows.Forms.Button
    Friend WithEvents Label_TimeLeft As System.Windows.Forms.Label
    Friend WithEvents MainMenu As System.Windows.Forms.MainMenu
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents Label_TimeLimit As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label_StartTime As System.Windows.Forms.Label
    Friend WithEvents Label_EndTime As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Button_Add1hr As System.Windows.Forms.Button
    Friend WithEvents Button_Add5min As System.Windows.Forms.Button
    Friend WithEvents Button_10min As System.Windows.Forms.Button
    Friend WithEvents Button_1_0hr As System.Windows.Forms.Button
    Friend WithEvents Button_55min As System.Windows.Forms.Button
    Friend WithEvents Button_Add1min As System.Windows.Forms.Button
    Friend WithEvents Button_Language As System.Windows.Forms.Button
    Friend WithEvents Button_Sub1hr As System.Windows.Forms.Button
    Friend WithEvents Button_Sub1min As System.Windows.Forms.Button
    Friend WithEvents Button_Sub5min As System.Windows.Forms.Button
    Friend WithEvents Button_Add10min As System.Windows.Forms.Button
    Friend WithEvents Button_Sub10min As System.Windows.Forms.Button
    Friend WithEvents Button_Add30min As System.Windows.Forms.Button
    Friend WithEvents Button_Sub30min As System.Windows.Forms.Button
    Friend WithEvents Button_2_0hr As System.Windows.Forms.Button
    Friend WithEvents Button_3_0hr As System.Windows.Forms.Button
    Friend WithEvents Button_5min As System.Windows.Forms.Button
    Friend WithEvents Button_15min As System.Windows.Forms.Button
    Friend WithEvents Button_20min As System.Windows.Forms.Button
    Friend WithEvents Button_25min As System.Windows.Forms.Button
    Friend WithEvents Button_30min As System.Windows.Forms.Button
    Friend WithEvents Button_TimeReset As System.Windows.Forms.Button
    Friend WithEvents Button_2_5hr As System.Windows.Forms.Button
    Friend WithEvents Button_1_5hr As System.Windows.Forms.Button
    Friend WithEvents Button_35min As System.Windows.Forms.Button
    Friend WithEvents Button_40min As System.Windows.Forms.Button
    Friend WithEvents Button_45min As System.Windows.Forms.Button
    Friend WithEvents Button_50min As System.Windows.Forms.Button
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem4 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem5 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem6 As System.Windows.Forms.MenuItem
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.Label_TimeLimit = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label_TimeLeft = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label_StartTime = New System.Windows.Forms.Label
        Me.Timer = New System.Windows.Forms.Timer(Me.components)
        Me.StartButton = New System.Windows.Forms.Button
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label_EndTime = New System.Windows.Forms.Label
        Me.Button_Add5min = New System.Windows.Forms.Button
        Me.Button_10min = New System.Windows.Forms.Button
        Me.MainMenu = New System.Windows.Forms.MainMenu
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.MenuItem3 = New System.Windows.Forms.MenuItem
        Me.MenuItem4 = New System.Windows.Forms.MenuItem
        Me.MenuItem5 = New System.Windows.Forms.MenuItem
        Me.MenuItem2 = New System.Windows.Forms.MenuItem
        Me.MenuItem6 = New System.Windows.Forms.MenuItem
        Me.Label2 = New System.Windows.Forms.Label
        Me.Button_1_0hr = New System.Windows.Forms.Button
        Me.Button_55min = New System.Windows.Forms.Button
        Me.Button_Add1min = New System.Windows.Forms.Button
        Me.Button_Add1hr = New System.Windows.Forms.Button
        Me.Button_Sub1hr = New System.Windows.Forms.Button
        Me.Button_Sub1min = New System.Windows.Forms.Button
        Me.Button_Sub5min = New System.Windows.Forms.Button
        Me.Button_Add10min = New System.Windows.Forms.Button
        Me.Button_Sub10min = New System.Windows.Forms.Button
        Me.Button_Add30min = New System.Windows.Forms.Button
        Me.Button_Sub30min = New System.Windows.Forms.Button
        Me.Button_2_0hr = New System.Windows.Forms.Button
        Me.Button_3_0hr = New System.Windows.Forms.Button
        Me.Button_5min = New System.Windows.Forms.Button
        Me.Button_15min = New System.Windows.Forms.Button
        Me.Button_20min = New System.Windows.Forms.Button
        Me.Button_25min = New System.Windows.Forms.Button
        Me.Button_30min = New System.Windows.Forms.Button
        Me.Button_2_5hr = New System.Windows.Forms.Button
        Me.Button_1_5hr = New System.Windows.Forms.Button
        Me.Button_35min = New System.Windows.Forms.Button
        Me.Button_40min = New System.Windows.Forms.Button
        Me.Button_45min = New System.Windows.Forms.Button
        Me.Button_50min = New System.Windows.Forms.Button
        Me.Button_TimeReset = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Button_Language = New System.Windows.Forms.Button
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label_TimeLimit
        '
        Me.Label_TimeLimit.BackColor = System.Drawing.SystemColors.Control
        Me.Label_TimeLimit.Font = New System.Drawing.Font("DFKai-SB", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label_TimeLimit.Location = New System.Drawing.Point(16, 8)
        Me.Label_TimeLimit.Name = "Label_TimeLimit"
        Me.Label_TimeLimit.Size = New System.Drawing.Size(688, 24)
        Me.Label_TimeLimit.TabIndex = 1
        Me.Label_TimeLimit.Text = "限時： 0小時0分鐘"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("DFKai-SB", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label1.Location = New System.Drawing.Point(8, 72)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(128, 24)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = " 尚餘時間："
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label_TimeLeft
        '
        Me.Label_TimeLeft.BackColor = System.Drawing.Color.White
        Me.Label_TimeLeft.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_TimeLeft.Font = New System.Drawing.Font("DFKai-SB", 72.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label_TimeLeft.Location = New System.Drawing.Point(144, 48)
        Me.Label_TimeLeft.Name = "Label_TimeLeft"
        Me.Label_TimeLeft.Size = New System.Drawing.Size(560, 96)
        Me.Label_TimeLeft.TabIndex = 4
        Me.Label_TimeLeft.Text = "00：00：00"
        Me.Label_TimeLeft.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("DFKai-SB", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label3.Location = New System.Drawing.Point(24, 176)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(112, 24)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "測試時間："
        '
        'Label_StartTime
        '
        Me.Label_StartTime.BackColor = System.Drawing.Color.White
        Me.Label_StartTime.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_StartTime.Font = New System.Drawing.Font("DFKai-SB", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label_StartTime.Location = New System.Drawing.Point(192, 176)
        Me.Label_StartTime.Name = "Label_StartTime"
        Me.Label_StartTime.Size = New System.Drawing.Size(184, 24)
        Me.Label_StartTime.TabIndex = 7
        Me.Label_StartTime.Text = "<開始時間>"
        Me.Label_StartTime.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Timer
        '
        '
        'StartButton
        '
        Me.StartButton.BackColor = System.Drawing.SystemColors.Control
        Me.StartButton.Font = New System.Drawing.Font("DFKai-SB", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.StartButton.Location = New System.Drawing.Point(584, 280)
        Me.StartButton.Name = "StartButton"
        Me.StartButton.Size = New System.Drawing.Size(128, 232)
        Me.StartButton.TabIndex = 14
        Me.StartButton.Text = "測試開始"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("DFKai-SB", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label4.Location = New System.Drawing.Point(136, 176)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(48, 24)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = " 由"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("DFKai-SB", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label5.Location = New System.Drawing.Point(392, 176)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(32, 24)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "至"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label_EndTime
        '
        Me.Label_EndTime.BackColor = System.Drawing.Color.White
        Me.Label_EndTime.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_EndTime.Font = New System.Drawing.Font("DFKai-SB", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label_EndTime.Location = New System.Drawing.Point(440, 176)
        Me.Label_EndTime.Name = "Label_EndTime"
        Me.Label_EndTime.Size = New System.Drawing.Size(184, 24)
        Me.Label_EndTime.TabIndex = 9
        Me.Label_EndTime.Text = "<完結時間>"
        Me.Label_EndTime.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Button_Add5min
        '
        Me.Button_Add5min.BackColor = System.Drawing.SystemColors.Control
        Me.Button_Add5min.Font = New System.Drawing.Font("DFKai-SB", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Button_Add5min.Location = New System.Drawing.Point(16, 152)
        Me.Button_Add5min.Name = "Button_Add5min"
        Me.Button_Add5min.Size = New System.Drawing.Size(88, 32)
        Me.Button_Add5min.TabIndex = 18
        Me.Button_Add5min.Text = "+5分鐘"
        '
        'Button_10min
        '
        Me.Button_10min.BackColor = System.Drawing.SystemColors.Control
        Me.Button_10min.Font = New System.Drawing.Font("DFKai-SB", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Button_10min.Location = New System.Drawing.Point(216, 152)
        Me.Button_10min.Name = "Button_10min"
        Me.Button_10min.Size = New System.Drawing.Size(88, 32)
        Me.Button_10min.TabIndex = 39
        Me.Button_10min.Text = "10分鐘"
        '
        'MainMenu
        '
        Me.MainMenu.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem1, Me.MenuItem2})
        '
        'MenuItem1
        '
        Me.MenuItem1.Index = 0
        Me.MenuItem1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem3, Me.MenuItem4, Me.MenuItem5})
        Me.MenuItem1.Text = "設定(&S)"
        '
        'MenuItem3
        '
        Me.MenuItem3.Checked = True
        Me.MenuItem3.Index = 0
        Me.MenuItem3.Text = "中文版(Chinese)(&C)"
        '
        'MenuItem4
        '
        Me.MenuItem4.Index = 1
        Me.MenuItem4.Text = "英文版(English)(&E)"
        '
        'MenuItem5
        '
        Me.MenuItem5.Index = 2
        Me.MenuItem5.Text = "結束(&X)"
        '
        'MenuItem2
        '
        Me.MenuItem2.Index = 1
        Me.MenuItem2.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem6})
        Me.MenuItem2.Text = "說明(&H)"
        '
        'MenuItem6
        '
        Me.MenuItem6.Index = 0
        Me.MenuItem6.Text = "關於測試計時器(&A)"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("DFKai-SB", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label2.Location = New System.Drawing.Point(8, 96)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(128, 24)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "(時:分:秒)"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Button_1_0hr
        '
        Me.Button_1_0hr.BackColor = System.Drawing.SystemColors.Control
        Me.Button_1_0hr.Font = New System.Drawing.Font("DFKai-SB", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Button_1_0hr.Location = New System.Drawing.Point(16, 192)
        Me.Button_1_0hr.Name = "Button_1_0hr"
        Me.Button_1_0hr.Size = New System.Drawing.Size(96, 32)
        Me.Button_1_0hr.TabIndex = 29
        Me.Button_1_0hr.Text = " 1  小時"
        '
        'Button_55min
        '
        Me.Button_55min.BackColor = System.Drawing.SystemColors.Control
        Me.Button_55min.Font = New System.Drawing.Font("DFKai-SB", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Button_55min.Location = New System.Drawing.Point(120, 32)
        Me.Button_55min.Name = "Button_55min"
        Me.Button_55min.Size = New System.Drawing.Size(88, 32)
        Me.Button_55min.TabIndex = 30
        Me.Button_55min.Text = "55分鐘"
        '
        'Button_Add1min
        '
        Me.Button_Add1min.BackColor = System.Drawing.SystemColors.Control
        Me.Button_Add1min.Font = New System.Drawing.Font("DFKai-SB", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Button_Add1min.Location = New System.Drawing.Point(16, 192)
        Me.Button_Add1min.Name = "Button_Add1min"
        Me.Button_Add1min.Size = New System.Drawing.Size(88, 32)
        Me.Button_Add1min.TabIndex = 19
        Me.Button_Add1min.Text = "+1分鐘"
        '
        'Button_Add1hr
        '
        Me.Button_Add1hr.BackColor = System.Drawing.SystemColors.Control
        Me.Button_Add1hr.Font = New System.Drawing.Font("DFKai-SB", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Button_Add1hr.Location = New System.Drawing.Point(16, 32)
        Me.Button_Add1hr.Name = "Button_Add1hr"
        Me.Button_Add1hr.Size = New System.Drawing.Size(88, 32)
        Me.Button_Add1hr.TabIndex = 15
        Me.Button_Add1hr.Text = "+1小時"
        '
        'Button_Sub1hr
        '
        Me.Button_Sub1hr.BackColor = System.Drawing.SystemColors.Control
        Me.Button_Sub1hr.Font = New System.Drawing.Font("DFKai-SB", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Button_Sub1hr.Location = New System.Drawing.Point(112, 32)
        Me.Button_Sub1hr.Name = "Button_Sub1hr"
        Me.Button_Sub1hr.Size = New System.Drawing.Size(88, 32)
        Me.Button_Sub1hr.TabIndex = 20
        Me.Button_Sub1hr.Text = "-1小時"
        '
        'Button_Sub1min
        '
        Me.Button_Sub1min.BackColor = System.Drawing.SystemColors.Control
        Me.Button_Sub1min.Font = New System.Drawing.Font("DFKai-SB", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Button_Sub1min.Location = New System.Drawing.Point(112, 192)
        Me.Button_Sub1min.Name = "Button_Sub1min"
        Me.Button_Sub1min.Size = New System.Drawing.Size(88, 32)
        Me.Button_Sub1min.TabIndex = 24
        Me.Button_Sub1min.Text = "-1分鐘"
        '
        'Button_Sub5min
        '
        Me.Button_Sub5min.BackColor = System.Drawing.SystemColors.Control
        Me.Button_Sub5min.Font = New System.Drawing.Font("DFKai-SB", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Button_Sub5min.Location = New System.Drawing.Point(112, 152)
        Me.Button_Sub5min.Name = "Button_Sub5min"
        Me.Button_Sub5min.Size = New System.Drawing.Size(88, 32)
        Me.Button_Sub5min.TabIndex = 23
        Me.Button_Sub5min.Text = "-5分鐘"
        '
        'Button_Add10min
        '
        Me.Button_Add10min.BackColor = System.Drawing.SystemColors.Control
        Me.Button_Add10min.Font = New System.Drawing.Font("DFKai-SB", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Button_Add10min.Location = New System.Drawing.Point(16, 112)
        Me.Button_Add10min.Name = "Button_Add10min"
        Me.Button_Add10min.Size = New System.Drawing.Size(88, 32)
        Me.Button_Add10min.TabIndex = 17
        Me.Button_Add10min.Text = "+10分鐘"
        '
        'Button_Sub10min
        '
        Me.Button_Sub10min.BackColor = System.Drawing.SystemColors.Control
        Me.Button_Sub10min.Font = New System.Drawing.Font("DFKai-SB", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Button_Sub10min.Location = New System.Drawing.Point(112, 112)
        Me.Button_Sub10min.Name = "Button_Sub10min"
        Me.Button_Sub10min.Size = New System.Drawing.Size(88, 32)
        Me.Button_Sub10min.TabIndex = 22
        Me.Button_Sub10min.Text = "-10分鐘"
        '
        'Button_Add30min
        '
        Me.Button_Add30min.BackColor = System.Drawing.SystemColors.Control
        Me.Button_Add30min.Font = New System.Drawing.Font("DFKai-SB", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Button_Add30min.Location = New System.Drawing.Point(16, 72)
        Me.Button_Add30min.Name = "Button_Add30min"
        Me.Button_Add30min.Size = New System.Drawing.Size(88, 32)
        Me.Button_Add30min.TabIndex = 16
        Me.Button_Add30min.Text = "+30分鐘"
        '
        'Button_Sub30min
        '
        Me.Button_Sub30min.BackColor = System.Drawing.SystemColors.Control
        Me.Button_Sub30min.Font = New System.Drawing.Font("DFKai-SB", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Button_Sub30min.Location = New System.Drawing.Point(112, 72)
        Me.Button_Sub30min.Name = "Button_Sub30min"
        Me.Button_Sub30min.Size = New System.Drawing.Size(88, 32)
        Me.Button_Sub30min.TabIndex = 21
        Me.Button_Sub30min.Text = "-30分鐘"
        '
        'Button_2_0hr
        '
        Me.Button_2_0hr.BackColor = System.Drawing.SystemColors.Control
        Me.Button_2_0hr.Font = New System.Drawing.Font("DFKai-SB", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Button_2_0hr.Location = New System.Drawing.Point(16, 112)
        Me.Button_2_0hr.Name = "Button_2_0hr"
        Me.Button_2_0hr.Size = New System.Drawing.Size(96, 32)
        Me.Button_2_0hr.TabIndex = 27
        Me.Button_2_0hr.Text = " 2  小時"
        '
        'Button_3_0hr
        '
        Me.Button_3_0hr.BackColor = System.Drawing.SystemColors.Control
        Me.Button_3_0hr.Font = New System.Drawing.Font("DFKai-SB", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Button_3_0hr.Location = New System.Drawing.Point(16, 32)
        Me.Button_3_0hr.Name = "Button_3_0hr"
        Me.Button_3_0hr.Size = New System.Drawing.Size(96, 32)
        Me.Button_3_0hr.TabIndex = 25
        Me.Button_3_0hr.Text = " 3  小時"
        '
        'Button_5min
        '
        Me.Button_5min.BackColor = System.Drawing.SystemColors.Control
        Me.Button_5min.Font = New System.Drawing.Font("DFKai-SB", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Button_5min.Location = New System.Drawing.Point(216, 192)
        Me.Button_5min.Name = "Button_5min"
        Me.Button_5min.Size = New System.Drawing.Size(88, 32)
        Me.Button_5min.TabIndex = 40
        Me.Button_5min.Text = "5分鐘"
        '
        'Button_15min
        '
        Me.Button_15min.BackColor = System.Drawing.SystemColors.Control
        Me.Button_15min.Font = New System.Drawing.Font("DFKai-SB", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Button_15min.Location = New System.Drawing.Point(216, 112)
        Me.Button_15min.Name = "Button_15min"
        Me.Button_15min.Size = New System.Drawing.Size(88, 32)
        Me.Button_15min.TabIndex = 38
        Me.Button_15min.Text = "15分鐘"
        '
        'Button_20min
        '
        Me.Button_20min.BackColor = System.Drawing.SystemColors.Control
        Me.Button_20min.Font = New System.Drawing.Font("DFKai-SB", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Button_20min.Location = New System.Drawing.Point(216, 72)
        Me.Button_20min.Name = "Button_20min"
        Me.Button_20min.Size = New System.Drawing.Size(88, 32)
        Me.Button_20min.TabIndex = 37
        Me.Button_20min.Text = "20分鐘"
        '
        'Button_25min
        '
        Me.Button_25min.BackColor = System.Drawing.SystemColors.Control
        Me.Button_25min.Font = New System.Drawing.Font("DFKai-SB", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Button_25min.Location = New System.Drawing.Point(216, 32)
        Me.Button_25min.Name = "Button_25min"
        Me.Button_25min.Size = New System.Drawing.Size(88, 32)
        Me.Button_25min.TabIndex = 36
        Me.Button_25min.Text = "25分鐘"
        '
        'Button_30min
        '
        Me.Button_30min.BackColor = System.Drawing.SystemColors.Control
        Me.Button_30min.Font = New System.Drawing.Font("DFKai-SB", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Button_30min.Location = New System.Drawing.Point(120, 232)
        Me.Button_30min.Name = "Button_30min"
        Me.Button_30min.Size = New System.Drawing.Size(88, 32)
        Me.Button_30min.TabIndex = 35
        Me.Button_30min.Text = "30分鐘"
        '
        'Button_2_5hr
        '
        Me.Button_2_5hr.BackColor = System.Drawing.SystemColors.Control
        Me.Button_2_5hr.Font = New System.Drawing.Font("DFKai-SB", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Button_2_5hr.Location = New System.Drawing.Point(16, 72)
        Me.Button_2_5hr.Name = "Button_2_5hr"
        Me.Button_2_5hr.Size = New System.Drawing.Size(96, 32)
        Me.Button_2_5hr.TabIndex = 26
        Me.Button_2_5hr.Text = "2.5 小時"
        '
        'Button_1_5hr
        '
        Me.Button_1_5hr.BackColor = System.Drawing.SystemColors.Control
        Me.Button_1_5hr.Font = New System.Drawing.Font("DFKai-SB", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Button_1_5hr.Location = New System.Drawing.Point(16, 152)
        Me.Button_1_5hr.Name = "Button_1_5hr"
        Me.Button_1_5hr.Size = New System.Drawing.Size(96, 32)
        Me.Button_1_5hr.TabIndex = 28
        Me.Button_1_5hr.Text = "1.5 小時"
        '
        'Button_35min
        '
        Me.Button_35min.BackColor = System.Drawing.SystemColors.Control
        Me.Button_35min.Font = New System.Drawing.Font("DFKai-SB", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Button_35min.Location = New System.Drawing.Point(120, 192)
        Me.Button_35min.Name = "Button_35min"
        Me.Button_35min.Size = New System.Drawing.Size(88, 32)
        Me.Button_35min.TabIndex = 34
        Me.Button_35min.Text = "35分鐘"
        '
        'Button_40min
        '
        Me.Button_40min.BackColor = System.Drawing.SystemColors.Control
        Me.Button_40min.Font = New System.Drawing.Font("DFKai-SB", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Button_40min.Location = New System.Drawing.Point(120, 152)
        Me.Button_40min.Name = "Button_40min"
        Me.Button_40min.Size = New System.Drawing.Size(88, 32)
        Me.Button_40min.TabIndex = 33
        Me.Button_40min.Text = "40分鐘"
        '
        'Button_45min
        '
        Me.Button_45min.BackColor = System.Drawing.SystemColors.Control
        Me.Button_45min.Font = New System.Drawing.Font("DFKai-SB", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Button_45min.Location = New System.Drawing.Point(120, 112)
        Me.Button_45min.Name = "Button_45min"
        Me.Button_45min.Size = New System.Drawing.Size(88, 32)
        Me.Button_45min.TabIndex = 32
        Me.Button_45min.Text = "45分鐘"
        '
        'Button_50min
        '
        Me.Button_50min.BackColor = System.Drawing.SystemColors.Control
        Me.Button_50min.Font = New System.Drawing.Font("DFKai-SB", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Button_50min.Location = New System.Drawing.Point(120, 72)
        Me.Button_50min.Name = "Button_50min"
        Me.Button_50min.Size = New System.Drawing.Size(88, 32)
        Me.Button_50min.TabIndex = 31
        Me.Button_50min.Text = "50分鐘"
        '
        'Button_TimeReset
        '
        Me.Button_TimeReset.BackColor = System.Drawing.SystemColors.Control
        Me.Button_TimeReset.Font = New System.Drawing.Font("DFKai-SB", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Button_TimeReset.Location = New System.Drawing.Point(216, 232)
        Me.Button_TimeReset.Name = "Button_TimeReset"
        Me.Button_TimeReset.Size = New System.Drawing.Size(88, 32)
        Me.Button_TimeReset.TabIndex = 41
        Me.Button_TimeReset.Text = "重設"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Button_Add5min)
        Me.GroupBox1.Controls.Add(Me.Button_Sub10min)
        Me.GroupBox1.Controls.Add(Me.Button_Sub5min)
        Me.GroupBox1.Controls.Add(Me.Button_Sub1min)
        Me.GroupBox1.Controls.Add(Me.Button_Sub1hr)
        Me.GroupBox1.Controls.Add(Me.Button_Add30min)
        Me.GroupBox1.Controls.Add(Me.Button_Add10min)
        Me.GroupBox1.Controls.Add(Me.Button_Add1hr)
        Me.GroupBox1.Controls.Add(Me.Button_Sub30min)
        Me.GroupBox1.Controls.Add(Me.Button_Add1min)
        Me.GroupBox1.Font = New System.Drawing.Font("DFKai-SB", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(24, 248)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(216, 240)
        Me.GroupBox1.TabIndex = 12
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "增減時間"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Button_55min)
        Me.GroupBox2.Controls.Add(Me.Button_5min)
        Me.GroupBox2.Controls.Add(Me.Button_2_5hr)
        Me.GroupBox2.Controls.Add(Me.Button_10min)
        Me.GroupBox2.Controls.Add(Me.Button_20min)
        Me.GroupBox2.Controls.Add(Me.Button_35min)
        Me.GroupBox2.Controls.Add(Me.Button_15min)
        Me.GroupBox2.Controls.Add(Me.Button_1_5hr)
        Me.GroupBox2.Controls.Add(Me.Button_30min)
        Me.GroupBox2.Controls.Add(Me.Button_50min)
        Me.GroupBox2.Controls.Add(Me.Button_40min)
        Me.GroupBox2.Controls.Add(Me.Button_45min)
        Me.GroupBox2.Controls.Add(Me.Button_2_0hr)
        Me.GroupBox2.Controls.Add(Me.Button_3_0hr)
        Me.GroupBox2.Controls.Add(Me.Button_1_0hr)
        Me.GroupBox2.Controls.Add(Me.Button_25min)
        Me.GroupBox2.Controls.Add(Me.Button_TimeReset)
        Me.GroupBox2.Font = New System.Drawing.Font("DFKai-SB", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(248, 248)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(320, 280)
        Me.GroupBox2.TabIndex = 13
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "測試時間"
        '
        'Button_Language
        '
        Me.Button_Language.Font = New System.Drawing.Font("DFKai-SB", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Button_Language.Location = New System.Drawing.Point(40, 496)
        Me.Button_Language.Name = "Button_Language"
        Me.Button_Language.Size = New System.Drawing.Size(184, 32)
        Me.Button_Language.TabIndex = 15
        Me.Button_Language.Text = "英文版 (English)"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.GroupBox3)
        Me.Panel1.Location = New System.Drawing.Point(8, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(712, 544)
        Me.Panel1.TabIndex = 16
        Me.Panel1.Visible = False
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Button1)
        Me.GroupBox3.Controls.Add(Me.Label10)
        Me.GroupBox3.Controls.Add(Me.Label12)
        Me.GroupBox3.Controls.Add(Me.Label11)
        Me.GroupBox3.Controls.Add(Me.Label9)
        Me.GroupBox3.Controls.Add(Me.Label8)
        Me.GroupBox3.Controls.Add(Me.Label6)
        Me.GroupBox3.Controls.Add(Me.Label7)
        Me.GroupBox3.Location = New System.Drawing.Point(48, 64)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(616, 408)
        Me.GroupBox3.TabIndex = 3
        Me.GroupBox3.TabStop = False
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("DFKai-SB", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Button1.Location = New System.Drawing.Point(464, 336)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(120, 32)
        Me.Button1.TabIndex = 7
        Me.Button1.Text = "返回(Back)"
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("DFKai-SB", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label10.Location = New System.Drawing.Point(152, 192)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(320, 24)
        Me.Label10.TabIndex = 6
        Me.Label10.Text = "(Designed by：Lee Ming Wai)"
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("DFKai-SB", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label12.Location = New System.Drawing.Point(152, 264)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(320, 24)
        Me.Label12.TabIndex = 5
        Me.Label12.Text = "Website：http://timer-author.example"
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("DFKai-SB", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label11.Location = New System.Drawing.Point(152, 232)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(320, 24)
        Me.Label11.TabIndex = 4
        Me.Label11.Text = "E-mail：author@mail.example"
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("DFKai-SB", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label9.Location = New System.Drawing.Point(152, 168)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(320, 24)
        Me.Label9.TabIndex = 3
        Me.Label9.Text = "設計者：李明偉"
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("DFKai-SB", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label8.Location = New System.Drawing.Point(32, 104)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(328, 24)
        Me.Label8.TabIndex = 2
        Me.Label8.Text = "Copyright (C) 2008"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("DFKai-SB", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label6.Location = New System.Drawing.Point(32, 40)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(232, 24)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "測試計時器(Exam Timer)"
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("DFKai-SB", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label7.Location = New System.Drawing.Point(32, 72)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(328, 24)
        Me.Label7.TabIndex = 1
        Me.Label7.Text = "Version1.0 (Build 080418#1727)"
        '
        'Form1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 15)
        Me.ClientSize = New System.Drawing.Size(728, 553)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Button_Language)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label_EndTime)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.StartButton)
        Me.Controls.Add(Me.Label_StartTime)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label_TimeLeft)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label_TimeLimit)
        Me.Menu = Me.MainMenu
        Me.Name = "Form1"
        Me.Text = "測試計時器(Exam Timer)"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
