<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Main
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Main))
        Me.Timer_TextBox_A = New System.Windows.Forms.TextBox()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripUSB = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.TimerFTDI = New System.Windows.Forms.Timer(Me.components)
        Me.BackgroundWorkerFTDI = New System.ComponentModel.BackgroundWorker()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.TimerValue = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ChangeTimer1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChangeTimer2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CheckLoop = New System.Windows.Forms.CheckBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.ButtClearList = New System.Windows.Forms.Button()
        Me.ButtRecordTime = New System.Windows.Forms.Button()
        Me.ButShow = New System.Windows.Forms.Button()
        Me.ButScoreboard = New System.Windows.Forms.Button()
        Me.CheckOnlyHours = New System.Windows.Forms.CheckBox()
        Me.ButtonReset = New System.Windows.Forms.Button()
        Me.ButtonStop = New System.Windows.Forms.Button()
        Me.ButtonStart = New System.Windows.Forms.Button()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.SettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ScoreBoardToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TennisScoreBoardToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LEDMatrixToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FootballToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GasPricesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BasketballMatrixToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TextShowNow = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TimersGroup = New System.Windows.Forms.GroupBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ButSet10 = New System.Windows.Forms.Button()
        Me.ButSet9 = New System.Windows.Forms.Button()
        Me.ButSet8 = New System.Windows.Forms.Button()
        Me.ButSet7 = New System.Windows.Forms.Button()
        Me.ButSet6 = New System.Windows.Forms.Button()
        Me.ButResetTimer10 = New System.Windows.Forms.Button()
        Me.ButResetTimer9 = New System.Windows.Forms.Button()
        Me.ButResetTimer8 = New System.Windows.Forms.Button()
        Me.ButResetTimer7 = New System.Windows.Forms.Button()
        Me.ButResetTimer6 = New System.Windows.Forms.Button()
        Me.ButChangeTimer10 = New System.Windows.Forms.Button()
        Me.ButChangeTimer9 = New System.Windows.Forms.Button()
        Me.ButChangeTimer8 = New System.Windows.Forms.Button()
        Me.ButChangeTimer7 = New System.Windows.Forms.Button()
        Me.ButChangeTimer6 = New System.Windows.Forms.Button()
        Me.ComboUP10 = New System.Windows.Forms.ComboBox()
        Me.ComboUP9 = New System.Windows.Forms.ComboBox()
        Me.ComboUP8 = New System.Windows.Forms.ComboBox()
        Me.ComboUP7 = New System.Windows.Forms.ComboBox()
        Me.ComboUP6 = New System.Windows.Forms.ComboBox()
        Me.RadioTimer10 = New System.Windows.Forms.RadioButton()
        Me.RadioTimer9 = New System.Windows.Forms.RadioButton()
        Me.RadioTimer8 = New System.Windows.Forms.RadioButton()
        Me.RadioTimer7 = New System.Windows.Forms.RadioButton()
        Me.RadioTimer6 = New System.Windows.Forms.RadioButton()
        Me.ButSet5 = New System.Windows.Forms.Button()
        Me.ButChangeTimer5 = New System.Windows.Forms.Button()
        Me.ButResetTimer5 = New System.Windows.Forms.Button()
        Me.ComboUP5 = New System.Windows.Forms.ComboBox()
        Me.ComboUP4 = New System.Windows.Forms.ComboBox()
        Me.ComboUP3 = New System.Windows.Forms.ComboBox()
        Me.ComboUP2 = New System.Windows.Forms.ComboBox()
        Me.ComboUP1 = New System.Windows.Forms.ComboBox()
        Me.RadioTimer5 = New System.Windows.Forms.RadioButton()
        Me.ButSet4 = New System.Windows.Forms.Button()
        Me.ButSet3 = New System.Windows.Forms.Button()
        Me.ButSet2 = New System.Windows.Forms.Button()
        Me.ButSet1 = New System.Windows.Forms.Button()
        Me.ButChangeTimer4 = New System.Windows.Forms.Button()
        Me.ButChangeTimer3 = New System.Windows.Forms.Button()
        Me.ButChangeTimer2 = New System.Windows.Forms.Button()
        Me.ButChangeTimer1 = New System.Windows.Forms.Button()
        Me.ButResetTimer4 = New System.Windows.Forms.Button()
        Me.ButResetTimer3 = New System.Windows.Forms.Button()
        Me.ButResetTimer2 = New System.Windows.Forms.Button()
        Me.ButResetTimer1 = New System.Windows.Forms.Button()
        Me.RadioTimer4 = New System.Windows.Forms.RadioButton()
        Me.RadioTimer3 = New System.Windows.Forms.RadioButton()
        Me.RadioTimer2 = New System.Windows.Forms.RadioButton()
        Me.RadioTimer1 = New System.Windows.Forms.RadioButton()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.CheckSingleDisp = New System.Windows.Forms.CheckBox()
        Me.StatusStrip1.SuspendLayout()
        Me.TimerValue.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TimersGroup.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Timer_TextBox_A
        '
        Me.Timer_TextBox_A.BackColor = System.Drawing.SystemColors.InfoText
        Me.Timer_TextBox_A.Cursor = System.Windows.Forms.Cursors.Default
        Me.Timer_TextBox_A.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Timer_TextBox_A.ForeColor = System.Drawing.Color.Red
        Me.Timer_TextBox_A.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Timer_TextBox_A.Location = New System.Drawing.Point(459, 49)
        Me.Timer_TextBox_A.Name = "Timer_TextBox_A"
        Me.Timer_TextBox_A.ReadOnly = True
        Me.Timer_TextBox_A.Size = New System.Drawing.Size(275, 62)
        Me.Timer_TextBox_A.TabIndex = 0
        Me.Timer_TextBox_A.TabStop = False
        Me.Timer_TextBox_A.Text = "0000"
        Me.Timer_TextBox_A.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'StatusStrip1
        '
        Me.StatusStrip1.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripUSB, Me.ToolStripStatusLabel1, Me.ToolStripStatusLabel2})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 535)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(1008, 22)
        Me.StatusStrip1.TabIndex = 1
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripUSB
        '
        Me.ToolStripUSB.Image = My.Resources.Resources.ledCornerGray
        Me.ToolStripUSB.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripUSB.Name = "ToolStripUSB"
        Me.ToolStripUSB.Size = New System.Drawing.Size(50, 17)
        Me.ToolStripUSB.Text = "USB"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(0, 17)
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Size = New System.Drawing.Size(13, 17)
        Me.ToolStripStatusLabel2.Text = "  "
        '
        'TimerFTDI
        '
        Me.TimerFTDI.Enabled = True
        Me.TimerFTDI.Interval = 1000
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 10
        '
        'TimerValue
        '
        Me.TimerValue.AccessibleDescription = "Tim"
        Me.TimerValue.AccessibleName = ""
        Me.TimerValue.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.TimerValue.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ChangeTimer1, Me.ChangeTimer2})
        Me.TimerValue.Name = "ContextMenuStrip1"
        Me.TimerValue.Size = New System.Drawing.Size(158, 48)
        Me.TimerValue.Text = "Ghange Value"
        '
        'ChangeTimer1
        '
        Me.ChangeTimer1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1, Me.ToolStripMenuItem2, Me.ToolStripMenuItem3})
        Me.ChangeTimer1.Name = "ChangeTimer1"
        Me.ChangeTimer1.Size = New System.Drawing.Size(157, 22)
        Me.ChangeTimer1.Text = "Change Timer 1"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(181, 22)
        Me.ToolStripMenuItem1.Text = "ToolStripMenuItem1"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(181, 22)
        Me.ToolStripMenuItem2.Text = "ToolStripMenuItem2"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(181, 22)
        Me.ToolStripMenuItem3.Text = "ToolStripMenuItem3"
        '
        'ChangeTimer2
        '
        Me.ChangeTimer2.Name = "ChangeTimer2"
        Me.ChangeTimer2.Size = New System.Drawing.Size(157, 22)
        Me.ChangeTimer2.Text = "Change Timer 2"
        '
        'CheckLoop
        '
        Me.CheckLoop.AutoSize = True
        Me.CheckLoop.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.CheckLoop.Location = New System.Drawing.Point(817, 176)
        Me.CheckLoop.Name = "CheckLoop"
        Me.CheckLoop.Size = New System.Drawing.Size(174, 28)
        Me.CheckLoop.TabIndex = 11
        Me.CheckLoop.Text = "Loop Countdown"
        Me.CheckLoop.UseVisualStyleBackColor = True
        '
        'ToolTip1
        '
        Me.ToolTip1.IsBalloon = True
        '
        'ListBox1
        '
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Location = New System.Drawing.Point(12, 103)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(223, 342)
        Me.ListBox1.TabIndex = 15
        Me.ToolTip1.SetToolTip(Me.ListBox1, "Lost of time records")
        '
        'ButtClearList
        '
        Me.ButtClearList.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ButtClearList.Location = New System.Drawing.Point(123, 460)
        Me.ButtClearList.Name = "ButtClearList"
        Me.ButtClearList.Size = New System.Drawing.Size(112, 34)
        Me.ButtClearList.TabIndex = 16
        Me.ButtClearList.Text = "CLear List"
        Me.ToolTip1.SetToolTip(Me.ButtClearList, "Clear all the records" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "in the list.")
        Me.ButtClearList.UseVisualStyleBackColor = True
        '
        'ButtRecordTime
        '
        Me.ButtRecordTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ButtRecordTime.Location = New System.Drawing.Point(12, 460)
        Me.ButtRecordTime.Name = "ButtRecordTime"
        Me.ButtRecordTime.Size = New System.Drawing.Size(105, 34)
        Me.ButtRecordTime.TabIndex = 17
        Me.ButtRecordTime.Text = "Record"
        Me.ToolTip1.SetToolTip(Me.ButtRecordTime, "Make a new record" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "in the list." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Press " & Global.Microsoft.VisualBasic.ChrW(34) & "F10" & Global.Microsoft.VisualBasic.ChrW(34))
        Me.ButtRecordTime.UseVisualStyleBackColor = True
        '
        'ButShow
        '
        Me.ButShow.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ButShow.Location = New System.Drawing.Point(5, 74)
        Me.ButShow.Name = "ButShow"
        Me.ButShow.Size = New System.Drawing.Size(162, 40)
        Me.ButShow.TabIndex = 10
        Me.ButShow.Text = "Show Now"
        Me.ToolTip1.SetToolTip(Me.ButShow, "Load dcunter down value" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Press " & Global.Microsoft.VisualBasic.ChrW(34) & "F1" & Global.Microsoft.VisualBasic.ChrW(34))
        Me.ButShow.UseVisualStyleBackColor = True
        '
        'ButScoreboard
        '
        Me.ButScoreboard.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.ButScoreboard.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ButScoreboard.Location = New System.Drawing.Point(812, 453)
        Me.ButScoreboard.Name = "ButScoreboard"
        Me.ButScoreboard.Size = New System.Drawing.Size(174, 40)
        Me.ButScoreboard.TabIndex = 20
        Me.ButScoreboard.Text = "ScoreBoard"
        Me.ToolTip1.SetToolTip(Me.ButScoreboard, "Load dcunter down value" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Press " & Global.Microsoft.VisualBasic.ChrW(34) & "F1" & Global.Microsoft.VisualBasic.ChrW(34))
        Me.ButScoreboard.UseVisualStyleBackColor = False
        '
        'CheckOnlyHours
        '
        Me.CheckOnlyHours.AutoSize = True
        Me.CheckOnlyHours.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.CheckOnlyHours.Location = New System.Drawing.Point(817, 210)
        Me.CheckOnlyHours.Name = "CheckOnlyHours"
        Me.CheckOnlyHours.Size = New System.Drawing.Size(124, 28)
        Me.CheckOnlyHours.TabIndex = 23
        Me.CheckOnlyHours.Text = "Only Hours"
        Me.ToolTip1.SetToolTip(Me.CheckOnlyHours, "Sets the timer display to show only Houres and minutes")
        Me.CheckOnlyHours.UseVisualStyleBackColor = True
        '
        'ButtonReset
        '
        Me.ButtonReset.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ButtonReset.Image = My.Resources.Resources.Reset
        Me.ButtonReset.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonReset.Location = New System.Drawing.Point(12, 49)
        Me.ButtonReset.Name = "ButtonReset"
        Me.ButtonReset.Size = New System.Drawing.Size(223, 40)
        Me.ButtonReset.TabIndex = 12
        Me.ButtonReset.Text = "Reset"
        Me.ButtonReset.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.ButtonReset, "Reset the counter" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Press " & Global.Microsoft.VisualBasic.ChrW(34) & "F11" & Global.Microsoft.VisualBasic.ChrW(34))
        Me.ButtonReset.UseVisualStyleBackColor = True
        '
        'ButtonStop
        '
        Me.ButtonStop.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ButtonStop.Image = My.Resources.Resources.Stop_Normal_Orange_icon
        Me.ButtonStop.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonStop.Location = New System.Drawing.Point(817, 46)
        Me.ButtonStop.Name = "ButtonStop"
        Me.ButtonStop.Size = New System.Drawing.Size(174, 51)
        Me.ButtonStop.TabIndex = 5
        Me.ButtonStop.Text = "  Stop"
        Me.ToolTip1.SetToolTip(Me.ButtonStop, "Stops the timer " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Press " & Global.Microsoft.VisualBasic.ChrW(34) & "Esc" & Global.Microsoft.VisualBasic.ChrW(34))
        Me.ButtonStop.UseVisualStyleBackColor = True
        '
        'ButtonStart
        '
        Me.ButtonStart.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ButtonStart.Image = My.Resources.Resources.Play_Hot_icon
        Me.ButtonStart.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonStart.Location = New System.Drawing.Point(817, 103)
        Me.ButtonStart.Name = "ButtonStart"
        Me.ButtonStart.Size = New System.Drawing.Size(174, 51)
        Me.ButtonStart.TabIndex = 2
        Me.ButtonStart.Text = "  Start"
        Me.ToolTip1.SetToolTip(Me.ButtonStart, "Starts the counter" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Press " & Global.Microsoft.VisualBasic.ChrW(34) & "F12" & Global.Microsoft.VisualBasic.ChrW(34))
        Me.ButtonStart.UseVisualStyleBackColor = True
        '
        'MenuStrip1
        '
        Me.MenuStrip1.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SettingsToolStripMenuItem, Me.ScoreBoardToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Padding = New System.Windows.Forms.Padding(4, 1, 0, 1)
        Me.MenuStrip1.Size = New System.Drawing.Size(1008, 31)
        Me.MenuStrip1.TabIndex = 18
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'SettingsToolStripMenuItem
        '
        Me.SettingsToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.SettingsToolStripMenuItem.Name = "SettingsToolStripMenuItem"
        Me.SettingsToolStripMenuItem.Size = New System.Drawing.Size(91, 29)
        Me.SettingsToolStripMenuItem.Text = "Settings"
        '
        'ScoreBoardToolStripMenuItem
        '
        Me.ScoreBoardToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TennisScoreBoardToolStripMenuItem, Me.LEDMatrixToolStripMenuItem, Me.FootballToolStripMenuItem, Me.GasPricesToolStripMenuItem, Me.BasketballMatrixToolStripMenuItem})
        Me.ScoreBoardToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ScoreBoardToolStripMenuItem.Name = "ScoreBoardToolStripMenuItem"
        Me.ScoreBoardToolStripMenuItem.Size = New System.Drawing.Size(121, 29)
        Me.ScoreBoardToolStripMenuItem.Text = "ScoreBoard"
        '
        'TennisScoreBoardToolStripMenuItem
        '
        Me.TennisScoreBoardToolStripMenuItem.Name = "TennisScoreBoardToolStripMenuItem"
        Me.TennisScoreBoardToolStripMenuItem.Size = New System.Drawing.Size(254, 30)
        Me.TennisScoreBoardToolStripMenuItem.Text = "Tennis ScoreBoard"
        '
        'LEDMatrixToolStripMenuItem
        '
        Me.LEDMatrixToolStripMenuItem.Name = "LEDMatrixToolStripMenuItem"
        Me.LEDMatrixToolStripMenuItem.Size = New System.Drawing.Size(254, 30)
        Me.LEDMatrixToolStripMenuItem.Text = "LED Matrix"
        '
        'FootballToolStripMenuItem
        '
        Me.FootballToolStripMenuItem.Name = "FootballToolStripMenuItem"
        Me.FootballToolStripMenuItem.Size = New System.Drawing.Size(254, 30)
        Me.FootballToolStripMenuItem.Text = "Football ScoreBoard"
        '
        'GasPricesToolStripMenuItem
        '
        Me.GasPricesToolStripMenuItem.Name = "GasPricesToolStripMenuItem"
        Me.GasPricesToolStripMenuItem.Size = New System.Drawing.Size(254, 30)
        Me.GasPricesToolStripMenuItem.Text = "Gas Prices"
        '
        'BasketballMatrixToolStripMenuItem
        '
        Me.BasketballMatrixToolStripMenuItem.Name = "BasketballMatrixToolStripMenuItem"
        Me.BasketballMatrixToolStripMenuItem.Size = New System.Drawing.Size(254, 30)
        Me.BasketballMatrixToolStripMenuItem.Text = "Basketball Matrix"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(63, 29)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'TextShowNow
        '
        Me.TextShowNow.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.TextShowNow.Location = New System.Drawing.Point(6, 37)
        Me.TextShowNow.MaxLength = 12
        Me.TextShowNow.Name = "TextShowNow"
        Me.TextShowNow.Size = New System.Drawing.Size(161, 31)
        Me.TextShowNow.TabIndex = 19
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.TextShowNow)
        Me.GroupBox1.Controls.Add(Me.ButShow)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(812, 322)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(174, 121)
        Me.GroupBox1.TabIndex = 20
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Imediate Display"
        '
        'TimersGroup
        '
        Me.TimersGroup.Controls.Add(Me.Label10)
        Me.TimersGroup.Controls.Add(Me.Label9)
        Me.TimersGroup.Controls.Add(Me.Label8)
        Me.TimersGroup.Controls.Add(Me.Label7)
        Me.TimersGroup.Controls.Add(Me.Label6)
        Me.TimersGroup.Controls.Add(Me.Label5)
        Me.TimersGroup.Controls.Add(Me.Label4)
        Me.TimersGroup.Controls.Add(Me.Label3)
        Me.TimersGroup.Controls.Add(Me.Label2)
        Me.TimersGroup.Controls.Add(Me.Label1)
        Me.TimersGroup.Controls.Add(Me.ButSet10)
        Me.TimersGroup.Controls.Add(Me.ButSet9)
        Me.TimersGroup.Controls.Add(Me.ButSet8)
        Me.TimersGroup.Controls.Add(Me.ButSet7)
        Me.TimersGroup.Controls.Add(Me.ButSet6)
        Me.TimersGroup.Controls.Add(Me.ButResetTimer10)
        Me.TimersGroup.Controls.Add(Me.ButResetTimer9)
        Me.TimersGroup.Controls.Add(Me.ButResetTimer8)
        Me.TimersGroup.Controls.Add(Me.ButResetTimer7)
        Me.TimersGroup.Controls.Add(Me.ButResetTimer6)
        Me.TimersGroup.Controls.Add(Me.ButChangeTimer10)
        Me.TimersGroup.Controls.Add(Me.ButChangeTimer9)
        Me.TimersGroup.Controls.Add(Me.ButChangeTimer8)
        Me.TimersGroup.Controls.Add(Me.ButChangeTimer7)
        Me.TimersGroup.Controls.Add(Me.ButChangeTimer6)
        Me.TimersGroup.Controls.Add(Me.ComboUP10)
        Me.TimersGroup.Controls.Add(Me.ComboUP9)
        Me.TimersGroup.Controls.Add(Me.ComboUP8)
        Me.TimersGroup.Controls.Add(Me.ComboUP7)
        Me.TimersGroup.Controls.Add(Me.ComboUP6)
        Me.TimersGroup.Controls.Add(Me.RadioTimer10)
        Me.TimersGroup.Controls.Add(Me.RadioTimer9)
        Me.TimersGroup.Controls.Add(Me.RadioTimer8)
        Me.TimersGroup.Controls.Add(Me.RadioTimer7)
        Me.TimersGroup.Controls.Add(Me.RadioTimer6)
        Me.TimersGroup.Controls.Add(Me.ButSet5)
        Me.TimersGroup.Controls.Add(Me.ButChangeTimer5)
        Me.TimersGroup.Controls.Add(Me.ButResetTimer5)
        Me.TimersGroup.Controls.Add(Me.ComboUP5)
        Me.TimersGroup.Controls.Add(Me.ComboUP4)
        Me.TimersGroup.Controls.Add(Me.ComboUP3)
        Me.TimersGroup.Controls.Add(Me.ComboUP2)
        Me.TimersGroup.Controls.Add(Me.ComboUP1)
        Me.TimersGroup.Controls.Add(Me.RadioTimer5)
        Me.TimersGroup.Controls.Add(Me.ButSet4)
        Me.TimersGroup.Controls.Add(Me.ButSet3)
        Me.TimersGroup.Controls.Add(Me.ButSet2)
        Me.TimersGroup.Controls.Add(Me.ButSet1)
        Me.TimersGroup.Controls.Add(Me.ButChangeTimer4)
        Me.TimersGroup.Controls.Add(Me.ButChangeTimer3)
        Me.TimersGroup.Controls.Add(Me.ButChangeTimer2)
        Me.TimersGroup.Controls.Add(Me.ButChangeTimer1)
        Me.TimersGroup.Controls.Add(Me.ButResetTimer4)
        Me.TimersGroup.Controls.Add(Me.ButResetTimer3)
        Me.TimersGroup.Controls.Add(Me.ButResetTimer2)
        Me.TimersGroup.Controls.Add(Me.ButResetTimer1)
        Me.TimersGroup.Controls.Add(Me.RadioTimer4)
        Me.TimersGroup.Controls.Add(Me.RadioTimer3)
        Me.TimersGroup.Controls.Add(Me.RadioTimer2)
        Me.TimersGroup.Controls.Add(Me.RadioTimer1)
        Me.TimersGroup.Location = New System.Drawing.Point(252, 124)
        Me.TimersGroup.Name = "TimersGroup"
        Me.TimersGroup.Size = New System.Drawing.Size(539, 376)
        Me.TimersGroup.TabIndex = 21
        Me.TimersGroup.TabStop = False
        Me.TimersGroup.Text = "Timers"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label10.Location = New System.Drawing.Point(6, 345)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(38, 25)
        Me.Label10.TabIndex = 59
        Me.Label10.Text = "10"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label9.Location = New System.Drawing.Point(17, 309)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(25, 25)
        Me.Label9.TabIndex = 58
        Me.Label9.Text = "9"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label8.Location = New System.Drawing.Point(17, 272)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(25, 25)
        Me.Label8.TabIndex = 57
        Me.Label8.Text = "8"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label7.Location = New System.Drawing.Point(17, 236)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(25, 25)
        Me.Label7.TabIndex = 56
        Me.Label7.Text = "7"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label6.Location = New System.Drawing.Point(17, 200)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(25, 25)
        Me.Label6.TabIndex = 55
        Me.Label6.Text = "6"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label5.Location = New System.Drawing.Point(17, 164)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(25, 25)
        Me.Label5.TabIndex = 54
        Me.Label5.Text = "5"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label4.Location = New System.Drawing.Point(17, 129)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(25, 25)
        Me.Label4.TabIndex = 53
        Me.Label4.Text = "4"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label3.Location = New System.Drawing.Point(17, 93)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(25, 25)
        Me.Label3.TabIndex = 52
        Me.Label3.Text = "3"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label2.Location = New System.Drawing.Point(17, 57)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(25, 25)
        Me.Label2.TabIndex = 51
        Me.Label2.Text = "2"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label1.Location = New System.Drawing.Point(17, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(25, 25)
        Me.Label1.TabIndex = 50
        Me.Label1.Text = "1"
        '
        'ButSet10
        '
        Me.ButSet10.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ButSet10.Location = New System.Drawing.Point(473, 338)
        Me.ButSet10.Name = "ButSet10"
        Me.ButSet10.Size = New System.Drawing.Size(57, 29)
        Me.ButSet10.TabIndex = 49
        Me.ButSet10.Text = "Set"
        Me.ButSet10.UseVisualStyleBackColor = True
        '
        'ButSet9
        '
        Me.ButSet9.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ButSet9.Location = New System.Drawing.Point(473, 302)
        Me.ButSet9.Name = "ButSet9"
        Me.ButSet9.Size = New System.Drawing.Size(57, 29)
        Me.ButSet9.TabIndex = 48
        Me.ButSet9.Text = "Set"
        Me.ButSet9.UseVisualStyleBackColor = True
        '
        'ButSet8
        '
        Me.ButSet8.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ButSet8.Location = New System.Drawing.Point(473, 266)
        Me.ButSet8.Name = "ButSet8"
        Me.ButSet8.Size = New System.Drawing.Size(57, 29)
        Me.ButSet8.TabIndex = 47
        Me.ButSet8.Text = "Set"
        Me.ButSet8.UseVisualStyleBackColor = True
        '
        'ButSet7
        '
        Me.ButSet7.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ButSet7.Location = New System.Drawing.Point(473, 231)
        Me.ButSet7.Name = "ButSet7"
        Me.ButSet7.Size = New System.Drawing.Size(57, 29)
        Me.ButSet7.TabIndex = 46
        Me.ButSet7.Text = "Set"
        Me.ButSet7.UseVisualStyleBackColor = True
        '
        'ButSet6
        '
        Me.ButSet6.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ButSet6.Location = New System.Drawing.Point(473, 195)
        Me.ButSet6.Name = "ButSet6"
        Me.ButSet6.Size = New System.Drawing.Size(57, 29)
        Me.ButSet6.TabIndex = 45
        Me.ButSet6.Text = "Set"
        Me.ButSet6.UseVisualStyleBackColor = True
        '
        'ButResetTimer10
        '
        Me.ButResetTimer10.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ButResetTimer10.Location = New System.Drawing.Point(388, 338)
        Me.ButResetTimer10.Name = "ButResetTimer10"
        Me.ButResetTimer10.Size = New System.Drawing.Size(80, 29)
        Me.ButResetTimer10.TabIndex = 44
        Me.ButResetTimer10.Text = "Reset"
        Me.ButResetTimer10.UseVisualStyleBackColor = True
        '
        'ButResetTimer9
        '
        Me.ButResetTimer9.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ButResetTimer9.Location = New System.Drawing.Point(388, 302)
        Me.ButResetTimer9.Name = "ButResetTimer9"
        Me.ButResetTimer9.Size = New System.Drawing.Size(80, 29)
        Me.ButResetTimer9.TabIndex = 43
        Me.ButResetTimer9.Text = "Reset"
        Me.ButResetTimer9.UseVisualStyleBackColor = True
        '
        'ButResetTimer8
        '
        Me.ButResetTimer8.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ButResetTimer8.Location = New System.Drawing.Point(388, 266)
        Me.ButResetTimer8.Name = "ButResetTimer8"
        Me.ButResetTimer8.Size = New System.Drawing.Size(80, 29)
        Me.ButResetTimer8.TabIndex = 42
        Me.ButResetTimer8.Text = "Reset"
        Me.ButResetTimer8.UseVisualStyleBackColor = True
        '
        'ButResetTimer7
        '
        Me.ButResetTimer7.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ButResetTimer7.Location = New System.Drawing.Point(388, 231)
        Me.ButResetTimer7.Name = "ButResetTimer7"
        Me.ButResetTimer7.Size = New System.Drawing.Size(80, 29)
        Me.ButResetTimer7.TabIndex = 41
        Me.ButResetTimer7.Text = "Reset"
        Me.ButResetTimer7.UseVisualStyleBackColor = True
        '
        'ButResetTimer6
        '
        Me.ButResetTimer6.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ButResetTimer6.Location = New System.Drawing.Point(388, 195)
        Me.ButResetTimer6.Name = "ButResetTimer6"
        Me.ButResetTimer6.Size = New System.Drawing.Size(80, 29)
        Me.ButResetTimer6.TabIndex = 40
        Me.ButResetTimer6.Text = "Reset"
        Me.ButResetTimer6.UseVisualStyleBackColor = True
        '
        'ButChangeTimer10
        '
        Me.ButChangeTimer10.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ButChangeTimer10.Location = New System.Drawing.Point(276, 338)
        Me.ButChangeTimer10.Name = "ButChangeTimer10"
        Me.ButChangeTimer10.Size = New System.Drawing.Size(105, 29)
        Me.ButChangeTimer10.TabIndex = 39
        Me.ButChangeTimer10.Text = "START"
        Me.ButChangeTimer10.UseVisualStyleBackColor = True
        '
        'ButChangeTimer9
        '
        Me.ButChangeTimer9.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ButChangeTimer9.Location = New System.Drawing.Point(276, 302)
        Me.ButChangeTimer9.Name = "ButChangeTimer9"
        Me.ButChangeTimer9.Size = New System.Drawing.Size(105, 29)
        Me.ButChangeTimer9.TabIndex = 38
        Me.ButChangeTimer9.Text = "START"
        Me.ButChangeTimer9.UseVisualStyleBackColor = True
        '
        'ButChangeTimer8
        '
        Me.ButChangeTimer8.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ButChangeTimer8.Location = New System.Drawing.Point(276, 266)
        Me.ButChangeTimer8.Name = "ButChangeTimer8"
        Me.ButChangeTimer8.Size = New System.Drawing.Size(105, 29)
        Me.ButChangeTimer8.TabIndex = 37
        Me.ButChangeTimer8.Text = "START"
        Me.ButChangeTimer8.UseVisualStyleBackColor = True
        '
        'ButChangeTimer7
        '
        Me.ButChangeTimer7.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ButChangeTimer7.Location = New System.Drawing.Point(276, 231)
        Me.ButChangeTimer7.Name = "ButChangeTimer7"
        Me.ButChangeTimer7.Size = New System.Drawing.Size(105, 29)
        Me.ButChangeTimer7.TabIndex = 36
        Me.ButChangeTimer7.Text = "START"
        Me.ButChangeTimer7.UseVisualStyleBackColor = True
        '
        'ButChangeTimer6
        '
        Me.ButChangeTimer6.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ButChangeTimer6.Location = New System.Drawing.Point(276, 195)
        Me.ButChangeTimer6.Name = "ButChangeTimer6"
        Me.ButChangeTimer6.Size = New System.Drawing.Size(105, 29)
        Me.ButChangeTimer6.TabIndex = 35
        Me.ButChangeTimer6.Text = "START"
        Me.ButChangeTimer6.UseVisualStyleBackColor = True
        '
        'ComboUP10
        '
        Me.ComboUP10.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ComboUP10.FormattingEnabled = True
        Me.ComboUP10.Items.AddRange(New Object() {"UP", "DOWN"})
        Me.ComboUP10.Location = New System.Drawing.Point(192, 341)
        Me.ComboUP10.Margin = New System.Windows.Forms.Padding(6)
        Me.ComboUP10.Name = "ComboUP10"
        Me.ComboUP10.Size = New System.Drawing.Size(74, 26)
        Me.ComboUP10.TabIndex = 34
        '
        'ComboUP9
        '
        Me.ComboUP9.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ComboUP9.FormattingEnabled = True
        Me.ComboUP9.Items.AddRange(New Object() {"UP", "DOWN"})
        Me.ComboUP9.Location = New System.Drawing.Point(192, 305)
        Me.ComboUP9.Margin = New System.Windows.Forms.Padding(6)
        Me.ComboUP9.Name = "ComboUP9"
        Me.ComboUP9.Size = New System.Drawing.Size(74, 26)
        Me.ComboUP9.TabIndex = 33
        '
        'ComboUP8
        '
        Me.ComboUP8.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ComboUP8.FormattingEnabled = True
        Me.ComboUP8.Items.AddRange(New Object() {"UP", "DOWN"})
        Me.ComboUP8.Location = New System.Drawing.Point(192, 270)
        Me.ComboUP8.Margin = New System.Windows.Forms.Padding(6)
        Me.ComboUP8.Name = "ComboUP8"
        Me.ComboUP8.Size = New System.Drawing.Size(74, 26)
        Me.ComboUP8.TabIndex = 32
        '
        'ComboUP7
        '
        Me.ComboUP7.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ComboUP7.FormattingEnabled = True
        Me.ComboUP7.Items.AddRange(New Object() {"UP", "DOWN"})
        Me.ComboUP7.Location = New System.Drawing.Point(192, 234)
        Me.ComboUP7.Margin = New System.Windows.Forms.Padding(6)
        Me.ComboUP7.Name = "ComboUP7"
        Me.ComboUP7.Size = New System.Drawing.Size(74, 26)
        Me.ComboUP7.TabIndex = 31
        '
        'ComboUP6
        '
        Me.ComboUP6.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ComboUP6.FormattingEnabled = True
        Me.ComboUP6.Items.AddRange(New Object() {"UP", "DOWN"})
        Me.ComboUP6.Location = New System.Drawing.Point(192, 198)
        Me.ComboUP6.Margin = New System.Windows.Forms.Padding(6)
        Me.ComboUP6.Name = "ComboUP6"
        Me.ComboUP6.Size = New System.Drawing.Size(74, 26)
        Me.ComboUP6.TabIndex = 30
        '
        'RadioTimer10
        '
        Me.RadioTimer10.AutoSize = True
        Me.RadioTimer10.ContextMenuStrip = Me.TimerValue
        Me.RadioTimer10.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.RadioTimer10.ForeColor = System.Drawing.SystemColors.AppWorkspace
        Me.RadioTimer10.Location = New System.Drawing.Point(64, 341)
        Me.RadioTimer10.Name = "RadioTimer10"
        Me.RadioTimer10.Size = New System.Drawing.Size(122, 29)
        Me.RadioTimer10.TabIndex = 29
        Me.RadioTimer10.TabStop = True
        Me.RadioTimer10.Text = "Timer 10"
        Me.RadioTimer10.UseVisualStyleBackColor = True
        '
        'RadioTimer9
        '
        Me.RadioTimer9.AutoSize = True
        Me.RadioTimer9.ContextMenuStrip = Me.TimerValue
        Me.RadioTimer9.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.RadioTimer9.ForeColor = System.Drawing.SystemColors.AppWorkspace
        Me.RadioTimer9.Location = New System.Drawing.Point(64, 305)
        Me.RadioTimer9.Name = "RadioTimer9"
        Me.RadioTimer9.Size = New System.Drawing.Size(109, 29)
        Me.RadioTimer9.TabIndex = 28
        Me.RadioTimer9.TabStop = True
        Me.RadioTimer9.Text = "Timer 9"
        Me.RadioTimer9.UseVisualStyleBackColor = True
        '
        'RadioTimer8
        '
        Me.RadioTimer8.AutoSize = True
        Me.RadioTimer8.ContextMenuStrip = Me.TimerValue
        Me.RadioTimer8.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.RadioTimer8.ForeColor = System.Drawing.SystemColors.AppWorkspace
        Me.RadioTimer8.Location = New System.Drawing.Point(64, 270)
        Me.RadioTimer8.Name = "RadioTimer8"
        Me.RadioTimer8.Size = New System.Drawing.Size(109, 29)
        Me.RadioTimer8.TabIndex = 27
        Me.RadioTimer8.TabStop = True
        Me.RadioTimer8.Text = "Timer 8"
        Me.RadioTimer8.UseVisualStyleBackColor = True
        '
        'RadioTimer7
        '
        Me.RadioTimer7.AutoSize = True
        Me.RadioTimer7.ContextMenuStrip = Me.TimerValue
        Me.RadioTimer7.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.RadioTimer7.ForeColor = System.Drawing.SystemColors.AppWorkspace
        Me.RadioTimer7.Location = New System.Drawing.Point(64, 234)
        Me.RadioTimer7.Name = "RadioTimer7"
        Me.RadioTimer7.Size = New System.Drawing.Size(109, 29)
        Me.RadioTimer7.TabIndex = 26
        Me.RadioTimer7.TabStop = True
        Me.RadioTimer7.Text = "Timer 7"
        Me.RadioTimer7.UseVisualStyleBackColor = True
        '
        'RadioTimer6
        '
        Me.RadioTimer6.AutoSize = True
        Me.RadioTimer6.ContextMenuStrip = Me.TimerValue
        Me.RadioTimer6.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.RadioTimer6.ForeColor = System.Drawing.SystemColors.AppWorkspace
        Me.RadioTimer6.Location = New System.Drawing.Point(64, 198)
        Me.RadioTimer6.Name = "RadioTimer6"
        Me.RadioTimer6.Size = New System.Drawing.Size(109, 29)
        Me.RadioTimer6.TabIndex = 25
        Me.RadioTimer6.TabStop = True
        Me.RadioTimer6.Text = "Timer 6"
        Me.RadioTimer6.UseVisualStyleBackColor = True
        '
        'ButSet5
        '
        Me.ButSet5.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ButSet5.Location = New System.Drawing.Point(473, 159)
        Me.ButSet5.Name = "ButSet5"
        Me.ButSet5.Size = New System.Drawing.Size(57, 29)
        Me.ButSet5.TabIndex = 24
        Me.ButSet5.Text = "Set"
        Me.ButSet5.UseVisualStyleBackColor = True
        '
        'ButChangeTimer5
        '
        Me.ButChangeTimer5.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ButChangeTimer5.Location = New System.Drawing.Point(276, 159)
        Me.ButChangeTimer5.Name = "ButChangeTimer5"
        Me.ButChangeTimer5.Size = New System.Drawing.Size(105, 29)
        Me.ButChangeTimer5.TabIndex = 23
        Me.ButChangeTimer5.Text = "START"
        Me.ButChangeTimer5.UseVisualStyleBackColor = True
        '
        'ButResetTimer5
        '
        Me.ButResetTimer5.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ButResetTimer5.Location = New System.Drawing.Point(388, 159)
        Me.ButResetTimer5.Name = "ButResetTimer5"
        Me.ButResetTimer5.Size = New System.Drawing.Size(80, 29)
        Me.ButResetTimer5.TabIndex = 22
        Me.ButResetTimer5.Text = "Reset"
        Me.ButResetTimer5.UseVisualStyleBackColor = True
        '
        'ComboUP5
        '
        Me.ComboUP5.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ComboUP5.FormattingEnabled = True
        Me.ComboUP5.Items.AddRange(New Object() {"UP", "DOWN"})
        Me.ComboUP5.Location = New System.Drawing.Point(192, 162)
        Me.ComboUP5.Margin = New System.Windows.Forms.Padding(6)
        Me.ComboUP5.Name = "ComboUP5"
        Me.ComboUP5.Size = New System.Drawing.Size(74, 26)
        Me.ComboUP5.TabIndex = 21
        '
        'ComboUP4
        '
        Me.ComboUP4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ComboUP4.FormattingEnabled = True
        Me.ComboUP4.Items.AddRange(New Object() {"UP", "DOWN"})
        Me.ComboUP4.Location = New System.Drawing.Point(192, 127)
        Me.ComboUP4.Margin = New System.Windows.Forms.Padding(6)
        Me.ComboUP4.Name = "ComboUP4"
        Me.ComboUP4.Size = New System.Drawing.Size(74, 26)
        Me.ComboUP4.TabIndex = 20
        '
        'ComboUP3
        '
        Me.ComboUP3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ComboUP3.FormattingEnabled = True
        Me.ComboUP3.Items.AddRange(New Object() {"UP", "DOWN"})
        Me.ComboUP3.Location = New System.Drawing.Point(192, 91)
        Me.ComboUP3.Margin = New System.Windows.Forms.Padding(6)
        Me.ComboUP3.Name = "ComboUP3"
        Me.ComboUP3.Size = New System.Drawing.Size(74, 26)
        Me.ComboUP3.TabIndex = 19
        '
        'ComboUP2
        '
        Me.ComboUP2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ComboUP2.FormattingEnabled = True
        Me.ComboUP2.Items.AddRange(New Object() {"UP", "DOWN"})
        Me.ComboUP2.Location = New System.Drawing.Point(192, 55)
        Me.ComboUP2.Margin = New System.Windows.Forms.Padding(6)
        Me.ComboUP2.Name = "ComboUP2"
        Me.ComboUP2.Size = New System.Drawing.Size(74, 26)
        Me.ComboUP2.TabIndex = 18
        '
        'ComboUP1
        '
        Me.ComboUP1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ComboUP1.FormattingEnabled = True
        Me.ComboUP1.Items.AddRange(New Object() {"UP", "DOWN"})
        Me.ComboUP1.Location = New System.Drawing.Point(192, 19)
        Me.ComboUP1.Margin = New System.Windows.Forms.Padding(6)
        Me.ComboUP1.Name = "ComboUP1"
        Me.ComboUP1.Size = New System.Drawing.Size(74, 26)
        Me.ComboUP1.TabIndex = 17
        '
        'RadioTimer5
        '
        Me.RadioTimer5.AutoSize = True
        Me.RadioTimer5.ContextMenuStrip = Me.TimerValue
        Me.RadioTimer5.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.RadioTimer5.ForeColor = System.Drawing.SystemColors.AppWorkspace
        Me.RadioTimer5.Location = New System.Drawing.Point(64, 162)
        Me.RadioTimer5.Name = "RadioTimer5"
        Me.RadioTimer5.Size = New System.Drawing.Size(109, 29)
        Me.RadioTimer5.TabIndex = 16
        Me.RadioTimer5.TabStop = True
        Me.RadioTimer5.Text = "Timer 5"
        Me.RadioTimer5.UseVisualStyleBackColor = True
        '
        'ButSet4
        '
        Me.ButSet4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ButSet4.Location = New System.Drawing.Point(473, 123)
        Me.ButSet4.Name = "ButSet4"
        Me.ButSet4.Size = New System.Drawing.Size(57, 29)
        Me.ButSet4.TabIndex = 15
        Me.ButSet4.Text = "Set"
        Me.ButSet4.UseVisualStyleBackColor = True
        '
        'ButSet3
        '
        Me.ButSet3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ButSet3.Location = New System.Drawing.Point(473, 88)
        Me.ButSet3.Name = "ButSet3"
        Me.ButSet3.Size = New System.Drawing.Size(57, 29)
        Me.ButSet3.TabIndex = 14
        Me.ButSet3.Text = "Set"
        Me.ButSet3.UseVisualStyleBackColor = True
        '
        'ButSet2
        '
        Me.ButSet2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ButSet2.Location = New System.Drawing.Point(473, 52)
        Me.ButSet2.Name = "ButSet2"
        Me.ButSet2.Size = New System.Drawing.Size(57, 29)
        Me.ButSet2.TabIndex = 13
        Me.ButSet2.Text = "Set"
        Me.ButSet2.UseVisualStyleBackColor = True
        '
        'ButSet1
        '
        Me.ButSet1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ButSet1.Location = New System.Drawing.Point(473, 16)
        Me.ButSet1.Name = "ButSet1"
        Me.ButSet1.Size = New System.Drawing.Size(57, 29)
        Me.ButSet1.TabIndex = 12
        Me.ButSet1.Text = "Set"
        Me.ButSet1.UseVisualStyleBackColor = True
        '
        'ButChangeTimer4
        '
        Me.ButChangeTimer4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ButChangeTimer4.Location = New System.Drawing.Point(276, 123)
        Me.ButChangeTimer4.Name = "ButChangeTimer4"
        Me.ButChangeTimer4.Size = New System.Drawing.Size(105, 29)
        Me.ButChangeTimer4.TabIndex = 11
        Me.ButChangeTimer4.Text = "START"
        Me.ButChangeTimer4.UseVisualStyleBackColor = True
        '
        'ButChangeTimer3
        '
        Me.ButChangeTimer3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ButChangeTimer3.Location = New System.Drawing.Point(276, 88)
        Me.ButChangeTimer3.Name = "ButChangeTimer3"
        Me.ButChangeTimer3.Size = New System.Drawing.Size(105, 29)
        Me.ButChangeTimer3.TabIndex = 10
        Me.ButChangeTimer3.Text = "START"
        Me.ButChangeTimer3.UseVisualStyleBackColor = True
        '
        'ButChangeTimer2
        '
        Me.ButChangeTimer2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ButChangeTimer2.Location = New System.Drawing.Point(276, 52)
        Me.ButChangeTimer2.Name = "ButChangeTimer2"
        Me.ButChangeTimer2.Size = New System.Drawing.Size(105, 29)
        Me.ButChangeTimer2.TabIndex = 9
        Me.ButChangeTimer2.Text = "START"
        Me.ButChangeTimer2.UseVisualStyleBackColor = True
        '
        'ButChangeTimer1
        '
        Me.ButChangeTimer1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ButChangeTimer1.Location = New System.Drawing.Point(276, 16)
        Me.ButChangeTimer1.Name = "ButChangeTimer1"
        Me.ButChangeTimer1.Size = New System.Drawing.Size(105, 29)
        Me.ButChangeTimer1.TabIndex = 8
        Me.ButChangeTimer1.Text = "START"
        Me.ButChangeTimer1.UseVisualStyleBackColor = True
        '
        'ButResetTimer4
        '
        Me.ButResetTimer4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ButResetTimer4.Location = New System.Drawing.Point(388, 123)
        Me.ButResetTimer4.Name = "ButResetTimer4"
        Me.ButResetTimer4.Size = New System.Drawing.Size(80, 29)
        Me.ButResetTimer4.TabIndex = 7
        Me.ButResetTimer4.Text = "Reset"
        Me.ButResetTimer4.UseVisualStyleBackColor = True
        '
        'ButResetTimer3
        '
        Me.ButResetTimer3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ButResetTimer3.Location = New System.Drawing.Point(388, 88)
        Me.ButResetTimer3.Name = "ButResetTimer3"
        Me.ButResetTimer3.Size = New System.Drawing.Size(80, 29)
        Me.ButResetTimer3.TabIndex = 6
        Me.ButResetTimer3.Text = "Reset"
        Me.ButResetTimer3.UseVisualStyleBackColor = True
        '
        'ButResetTimer2
        '
        Me.ButResetTimer2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ButResetTimer2.Location = New System.Drawing.Point(388, 52)
        Me.ButResetTimer2.Name = "ButResetTimer2"
        Me.ButResetTimer2.Size = New System.Drawing.Size(80, 29)
        Me.ButResetTimer2.TabIndex = 5
        Me.ButResetTimer2.Text = "Reset"
        Me.ButResetTimer2.UseVisualStyleBackColor = True
        '
        'ButResetTimer1
        '
        Me.ButResetTimer1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ButResetTimer1.Location = New System.Drawing.Point(388, 16)
        Me.ButResetTimer1.Name = "ButResetTimer1"
        Me.ButResetTimer1.Size = New System.Drawing.Size(80, 29)
        Me.ButResetTimer1.TabIndex = 4
        Me.ButResetTimer1.Text = "Reset"
        Me.ButResetTimer1.UseVisualStyleBackColor = True
        '
        'RadioTimer4
        '
        Me.RadioTimer4.AutoSize = True
        Me.RadioTimer4.ContextMenuStrip = Me.TimerValue
        Me.RadioTimer4.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.RadioTimer4.ForeColor = System.Drawing.SystemColors.AppWorkspace
        Me.RadioTimer4.Location = New System.Drawing.Point(64, 127)
        Me.RadioTimer4.Name = "RadioTimer4"
        Me.RadioTimer4.Size = New System.Drawing.Size(109, 29)
        Me.RadioTimer4.TabIndex = 3
        Me.RadioTimer4.TabStop = True
        Me.RadioTimer4.Text = "Timer 4"
        Me.RadioTimer4.UseVisualStyleBackColor = True
        '
        'RadioTimer3
        '
        Me.RadioTimer3.AutoSize = True
        Me.RadioTimer3.ContextMenuStrip = Me.TimerValue
        Me.RadioTimer3.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.RadioTimer3.ForeColor = System.Drawing.SystemColors.AppWorkspace
        Me.RadioTimer3.Location = New System.Drawing.Point(64, 91)
        Me.RadioTimer3.Name = "RadioTimer3"
        Me.RadioTimer3.Size = New System.Drawing.Size(109, 29)
        Me.RadioTimer3.TabIndex = 2
        Me.RadioTimer3.TabStop = True
        Me.RadioTimer3.Text = "Timer 3"
        Me.RadioTimer3.UseVisualStyleBackColor = True
        '
        'RadioTimer2
        '
        Me.RadioTimer2.AutoSize = True
        Me.RadioTimer2.ContextMenuStrip = Me.TimerValue
        Me.RadioTimer2.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.RadioTimer2.ForeColor = System.Drawing.SystemColors.AppWorkspace
        Me.RadioTimer2.Location = New System.Drawing.Point(64, 55)
        Me.RadioTimer2.Name = "RadioTimer2"
        Me.RadioTimer2.Size = New System.Drawing.Size(109, 29)
        Me.RadioTimer2.TabIndex = 1
        Me.RadioTimer2.TabStop = True
        Me.RadioTimer2.Text = "Timer 2"
        Me.RadioTimer2.UseVisualStyleBackColor = True
        '
        'RadioTimer1
        '
        Me.RadioTimer1.AutoSize = True
        Me.RadioTimer1.ContextMenuStrip = Me.TimerValue
        Me.RadioTimer1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.RadioTimer1.ForeColor = System.Drawing.SystemColors.AppWorkspace
        Me.RadioTimer1.Location = New System.Drawing.Point(64, 19)
        Me.RadioTimer1.Name = "RadioTimer1"
        Me.RadioTimer1.Size = New System.Drawing.Size(109, 29)
        Me.RadioTimer1.TabIndex = 0
        Me.RadioTimer1.TabStop = True
        Me.RadioTimer1.Text = "Timer 1"
        Me.RadioTimer1.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.VB_logo2
        Me.PictureBox1.Location = New System.Drawing.Point(889, 11)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(107, 22)
        Me.PictureBox1.TabIndex = 13
        Me.PictureBox1.TabStop = False
        '
        'Timer2
        '
        Me.Timer2.Interval = 60000
        '
        'CheckSingleDisp
        '
        Me.CheckSingleDisp.AutoSize = True
        Me.CheckSingleDisp.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.CheckSingleDisp.Location = New System.Drawing.Point(818, 244)
        Me.CheckSingleDisp.Name = "CheckSingleDisp"
        Me.CheckSingleDisp.Size = New System.Drawing.Size(147, 28)
        Me.CheckSingleDisp.TabIndex = 24
        Me.CheckSingleDisp.Text = "Single Display"
        Me.ToolTip1.SetToolTip(Me.CheckSingleDisp, "Sets the timer display to show only Houres and minutes")
        Me.CheckSingleDisp.UseVisualStyleBackColor = True
        '
        'Main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1008, 557)
        Me.Controls.Add(Me.CheckSingleDisp)
        Me.Controls.Add(Me.CheckOnlyHours)
        Me.Controls.Add(Me.ButScoreboard)
        Me.Controls.Add(Me.TimersGroup)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.ButtRecordTime)
        Me.Controls.Add(Me.ButtClearList)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.ButtonReset)
        Me.Controls.Add(Me.CheckLoop)
        Me.Controls.Add(Me.ButtonStop)
        Me.Controls.Add(Me.ButtonStart)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.Timer_TextBox_A)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Main"
        Me.Text = "BelviLia"
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.TimerValue.ResumeLayout(False)
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TimersGroup.ResumeLayout(False)
        Me.TimersGroup.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Timer_TextBox_A As System.Windows.Forms.TextBox
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripUSB As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents TimerFTDI As System.Windows.Forms.Timer
    Friend WithEvents BackgroundWorkerFTDI As System.ComponentModel.BackgroundWorker
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel2 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ButtonStart As System.Windows.Forms.Button
    Friend WithEvents ButtonStop As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents CheckLoop As System.Windows.Forms.CheckBox
    Friend WithEvents ButtonReset As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents ButtClearList As System.Windows.Forms.Button
    Friend WithEvents ButtRecordTime As System.Windows.Forms.Button
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents SettingsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TextShowNow As System.Windows.Forms.TextBox
    Friend WithEvents ButShow As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents TimersGroup As System.Windows.Forms.GroupBox
    Friend WithEvents RadioTimer4 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioTimer3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioTimer2 As System.Windows.Forms.RadioButton
    Friend WithEvents TimerValue As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ChangeTimer1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ChangeTimer2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ButResetTimer4 As System.Windows.Forms.Button
    Friend WithEvents ButResetTimer3 As System.Windows.Forms.Button
    Friend WithEvents ButResetTimer2 As System.Windows.Forms.Button
    Friend WithEvents ButResetTimer1 As System.Windows.Forms.Button
    Friend WithEvents ButChangeTimer4 As System.Windows.Forms.Button
    Friend WithEvents ButChangeTimer3 As System.Windows.Forms.Button
    Friend WithEvents ButChangeTimer2 As System.Windows.Forms.Button
    Friend WithEvents ButChangeTimer1 As System.Windows.Forms.Button
    Friend WithEvents ButSet4 As System.Windows.Forms.Button
    Friend WithEvents ButSet3 As System.Windows.Forms.Button
    Friend WithEvents ButSet2 As System.Windows.Forms.Button
    Friend WithEvents ButSet1 As System.Windows.Forms.Button
    Friend WithEvents ComboUP4 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboUP3 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboUP2 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboUP1 As System.Windows.Forms.ComboBox
    Friend WithEvents ButScoreboard As System.Windows.Forms.Button
    Public WithEvents RadioTimer5 As System.Windows.Forms.RadioButton
    Public WithEvents RadioTimer1 As System.Windows.Forms.RadioButton
    Friend WithEvents ScoreBoardToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TennisScoreBoardToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LEDMatrixToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CheckOnlyHours As System.Windows.Forms.CheckBox
    Friend WithEvents ButSet10 As System.Windows.Forms.Button
    Friend WithEvents ButSet9 As System.Windows.Forms.Button
    Friend WithEvents ButSet8 As System.Windows.Forms.Button
    Friend WithEvents ButSet7 As System.Windows.Forms.Button
    Friend WithEvents ButSet6 As System.Windows.Forms.Button
    Friend WithEvents ButResetTimer10 As System.Windows.Forms.Button
    Friend WithEvents ButResetTimer9 As System.Windows.Forms.Button
    Friend WithEvents ButResetTimer8 As System.Windows.Forms.Button
    Friend WithEvents ButResetTimer7 As System.Windows.Forms.Button
    Friend WithEvents ButResetTimer6 As System.Windows.Forms.Button
    Friend WithEvents ButChangeTimer10 As System.Windows.Forms.Button
    Friend WithEvents ButChangeTimer9 As System.Windows.Forms.Button
    Friend WithEvents ButChangeTimer8 As System.Windows.Forms.Button
    Friend WithEvents ButChangeTimer7 As System.Windows.Forms.Button
    Friend WithEvents ButChangeTimer6 As System.Windows.Forms.Button
    Friend WithEvents ComboUP10 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboUP9 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboUP8 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboUP7 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboUP6 As System.Windows.Forms.ComboBox
    Public WithEvents RadioTimer10 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioTimer9 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioTimer8 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioTimer7 As System.Windows.Forms.RadioButton
    Public WithEvents RadioTimer6 As System.Windows.Forms.RadioButton
    Friend WithEvents ButSet5 As System.Windows.Forms.Button
    Friend WithEvents ButChangeTimer5 As System.Windows.Forms.Button
    Friend WithEvents ButResetTimer5 As System.Windows.Forms.Button
    Friend WithEvents ComboUP5 As System.Windows.Forms.ComboBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents FootballToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GasPricesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BasketballMatrixToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents CheckSingleDisp As System.Windows.Forms.CheckBox
End Class
