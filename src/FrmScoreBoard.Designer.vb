<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmScoreBoard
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
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Timer_TextBox_A = New System.Windows.Forms.TextBox()
        Me.ButtExit = New System.Windows.Forms.Button()
        Me.TextScore1 = New System.Windows.Forms.TextBox()
        Me.TextScore2 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ButSet1 = New System.Windows.Forms.Button()
        Me.ButScore1Plus = New System.Windows.Forms.Button()
        Me.ButScore1Minus = New System.Windows.Forms.Button()
        Me.ButScore2Minus = New System.Windows.Forms.Button()
        Me.ButScore2Plus = New System.Windows.Forms.Button()
        Me.TextPeriod = New System.Windows.Forms.TextBox()
        Me.ButPeriodMinus = New System.Windows.Forms.Button()
        Me.ButPeriodPlus = New System.Windows.Forms.Button()
        Me.BuzzerBut = New System.Windows.Forms.Button()
        Me.TextBoxBuzzerDelay = New System.Windows.Forms.TextBox()
        Me.But_Reset = New System.Windows.Forms.Button()
        Me.ButScore1Plus3 = New System.Windows.Forms.Button()
        Me.ButScore1Plus2 = New System.Windows.Forms.Button()
        Me.ButScore2Plus3 = New System.Windows.Forms.Button()
        Me.ButScore2Plus2 = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.CheckGame = New System.Windows.Forms.CheckBox()
        Me.Attack_timerText = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.ButAttackSet2 = New System.Windows.Forms.Button()
        Me.ButAttackSet1 = New System.Windows.Forms.Button()
        Me.PicRunning = New System.Windows.Forms.PictureBox()
        Me.ButtonStop = New System.Windows.Forms.Button()
        Me.ButtonStart = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.FileSystemWatcher1 = New System.IO.FileSystemWatcher()
        Me.TextTF1 = New System.Windows.Forms.TextBox()
        Me.TextTF2 = New System.Windows.Forms.TextBox()
        Me.ButtonTF2Plus = New System.Windows.Forms.Button()
        Me.ButtonTF2Minus = New System.Windows.Forms.Button()
        Me.ButtonTF1Plus = New System.Windows.Forms.Button()
        Me.ButtonTF1Minus = New System.Windows.Forms.Button()
        Me.TeamFoulEnable = New System.Windows.Forms.CheckBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.ButtonTOL1Minus = New System.Windows.Forms.Button()
        Me.ButtonTOL1Plus = New System.Windows.Forms.Button()
        Me.ButtonTOL2Minus = New System.Windows.Forms.Button()
        Me.ButtonTOL2Plus = New System.Windows.Forms.Button()
        Me.TextTOL2 = New System.Windows.Forms.TextBox()
        Me.TextTOL1 = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.GroupBoxShootClock = New System.Windows.Forms.GroupBox()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        CType(Me.PicRunning, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FileSystemWatcher1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBoxShootClock.SuspendLayout()
        Me.SuspendLayout()
        '
        'Timer_TextBox_A
        '
        Me.Timer_TextBox_A.BackColor = System.Drawing.SystemColors.InfoText
        Me.Timer_TextBox_A.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Timer_TextBox_A.Cursor = System.Windows.Forms.Cursors.Default
        Me.Timer_TextBox_A.Font = New System.Drawing.Font("Microsoft Sans Serif", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Timer_TextBox_A.ForeColor = System.Drawing.Color.Red
        Me.Timer_TextBox_A.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Timer_TextBox_A.Location = New System.Drawing.Point(428, 47)
        Me.Timer_TextBox_A.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Timer_TextBox_A.Name = "Timer_TextBox_A"
        Me.Timer_TextBox_A.ReadOnly = True
        Me.Timer_TextBox_A.Size = New System.Drawing.Size(174, 80)
        Me.Timer_TextBox_A.TabIndex = 15
        Me.Timer_TextBox_A.TabStop = False
        Me.Timer_TextBox_A.Text = "00"
        Me.Timer_TextBox_A.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ButtExit
        '
        Me.ButtExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ButtExit.Location = New System.Drawing.Point(9, 57)
        Me.ButtExit.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButtExit.Name = "ButtExit"
        Me.ButtExit.Size = New System.Drawing.Size(106, 29)
        Me.ButtExit.TabIndex = 16
        Me.ButtExit.Text = "Exit"
        Me.ButtExit.UseVisualStyleBackColor = True
        '
        'TextScore1
        '
        Me.TextScore1.BackColor = System.Drawing.SystemColors.InfoText
        Me.TextScore1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextScore1.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextScore1.Font = New System.Drawing.Font("Microsoft Sans Serif", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.TextScore1.ForeColor = System.Drawing.Color.Gold
        Me.TextScore1.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextScore1.Location = New System.Drawing.Point(357, 164)
        Me.TextScore1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextScore1.MaxLength = 3
        Me.TextScore1.Name = "TextScore1"
        Me.TextScore1.Size = New System.Drawing.Size(117, 80)
        Me.TextScore1.TabIndex = 17
        Me.TextScore1.TabStop = False
        Me.TextScore1.Text = "00"
        Me.TextScore1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextScore2
        '
        Me.TextScore2.BackColor = System.Drawing.SystemColors.InfoText
        Me.TextScore2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextScore2.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextScore2.Font = New System.Drawing.Font("Microsoft Sans Serif", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.TextScore2.ForeColor = System.Drawing.Color.Gold
        Me.TextScore2.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextScore2.Location = New System.Drawing.Point(594, 163)
        Me.TextScore2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextScore2.MaxLength = 3
        Me.TextScore2.Name = "TextScore2"
        Me.TextScore2.Size = New System.Drawing.Size(117, 80)
        Me.TextScore2.TabIndex = 18
        Me.TextScore2.TabStop = False
        Me.TextScore2.Text = "00"
        Me.TextScore2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label1.Location = New System.Drawing.Point(348, 47)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(57, 16)
        Me.Label1.TabIndex = 22
        Me.Label1.Text = "Running"
        '
        'ButSet1
        '
        Me.ButSet1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ButSet1.Location = New System.Drawing.Point(310, 93)
        Me.ButSet1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButSet1.Name = "ButSet1"
        Me.ButSet1.Size = New System.Drawing.Size(79, 31)
        Me.ButSet1.TabIndex = 23
        Me.ButSet1.Text = "Set"
        Me.ToolTip1.SetToolTip(Me.ButSet1, "Key: F11")
        Me.ButSet1.UseVisualStyleBackColor = True
        '
        'ButScore1Plus
        '
        Me.ButScore1Plus.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ButScore1Plus.Location = New System.Drawing.Point(478, 164)
        Me.ButScore1Plus.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButScore1Plus.Name = "ButScore1Plus"
        Me.ButScore1Plus.Size = New System.Drawing.Size(41, 31)
        Me.ButScore1Plus.TabIndex = 24
        Me.ButScore1Plus.Text = "+1"
        Me.ToolTip1.SetToolTip(Me.ButScore1Plus, "Key: F1")
        Me.ButScore1Plus.UseVisualStyleBackColor = True
        '
        'ButScore1Minus
        '
        Me.ButScore1Minus.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ButScore1Minus.Location = New System.Drawing.Point(478, 208)
        Me.ButScore1Minus.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButScore1Minus.Name = "ButScore1Minus"
        Me.ButScore1Minus.Size = New System.Drawing.Size(41, 31)
        Me.ButScore1Minus.TabIndex = 25
        Me.ButScore1Minus.Text = "-1"
        Me.ToolTip1.SetToolTip(Me.ButScore1Minus, "Key: F4")
        Me.ButScore1Minus.UseVisualStyleBackColor = True
        '
        'ButScore2Minus
        '
        Me.ButScore2Minus.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ButScore2Minus.Location = New System.Drawing.Point(715, 208)
        Me.ButScore2Minus.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButScore2Minus.Name = "ButScore2Minus"
        Me.ButScore2Minus.Size = New System.Drawing.Size(41, 31)
        Me.ButScore2Minus.TabIndex = 27
        Me.ButScore2Minus.Text = "-1"
        Me.ToolTip1.SetToolTip(Me.ButScore2Minus, "Key: Shift + F4")
        Me.ButScore2Minus.UseVisualStyleBackColor = True
        '
        'ButScore2Plus
        '
        Me.ButScore2Plus.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ButScore2Plus.Location = New System.Drawing.Point(715, 164)
        Me.ButScore2Plus.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButScore2Plus.Name = "ButScore2Plus"
        Me.ButScore2Plus.Size = New System.Drawing.Size(41, 31)
        Me.ButScore2Plus.TabIndex = 26
        Me.ButScore2Plus.Text = "+1"
        Me.ToolTip1.SetToolTip(Me.ButScore2Plus, "Key: Shift + F1")
        Me.ButScore2Plus.UseVisualStyleBackColor = True
        '
        'TextPeriod
        '
        Me.TextPeriod.BackColor = System.Drawing.SystemColors.InfoText
        Me.TextPeriod.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextPeriod.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextPeriod.Font = New System.Drawing.Font("Microsoft Sans Serif", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.TextPeriod.ForeColor = System.Drawing.Color.Red
        Me.TextPeriod.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextPeriod.Location = New System.Drawing.Point(661, 487)
        Me.TextPeriod.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextPeriod.MaxLength = 1
        Me.TextPeriod.Name = "TextPeriod"
        Me.TextPeriod.Size = New System.Drawing.Size(84, 80)
        Me.TextPeriod.TabIndex = 29
        Me.TextPeriod.TabStop = False
        Me.TextPeriod.Text = "0"
        Me.TextPeriod.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ButPeriodMinus
        '
        Me.ButPeriodMinus.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ButPeriodMinus.Location = New System.Drawing.Point(750, 533)
        Me.ButPeriodMinus.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButPeriodMinus.Name = "ButPeriodMinus"
        Me.ButPeriodMinus.Size = New System.Drawing.Size(41, 31)
        Me.ButPeriodMinus.TabIndex = 31
        Me.ButPeriodMinus.Text = "-1"
        Me.ToolTip1.SetToolTip(Me.ButPeriodMinus, "Key: F10")
        Me.ButPeriodMinus.UseVisualStyleBackColor = True
        '
        'ButPeriodPlus
        '
        Me.ButPeriodPlus.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ButPeriodPlus.Location = New System.Drawing.Point(750, 487)
        Me.ButPeriodPlus.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButPeriodPlus.Name = "ButPeriodPlus"
        Me.ButPeriodPlus.Size = New System.Drawing.Size(41, 31)
        Me.ButPeriodPlus.TabIndex = 30
        Me.ButPeriodPlus.Text = "+1"
        Me.ToolTip1.SetToolTip(Me.ButPeriodPlus, "Key: F9")
        Me.ButPeriodPlus.UseVisualStyleBackColor = True
        '
        'BuzzerBut
        '
        Me.BuzzerBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.BuzzerBut.Location = New System.Drawing.Point(136, 14)
        Me.BuzzerBut.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.BuzzerBut.Name = "BuzzerBut"
        Me.BuzzerBut.Size = New System.Drawing.Size(70, 29)
        Me.BuzzerBut.TabIndex = 38
        Me.BuzzerBut.Text = "Buzzer"
        Me.BuzzerBut.UseVisualStyleBackColor = True
        '
        'TextBoxBuzzerDelay
        '
        Me.TextBoxBuzzerDelay.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.TextBoxBuzzerDelay.Location = New System.Drawing.Point(212, 16)
        Me.TextBoxBuzzerDelay.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBoxBuzzerDelay.Name = "TextBoxBuzzerDelay"
        Me.TextBoxBuzzerDelay.Size = New System.Drawing.Size(32, 26)
        Me.TextBoxBuzzerDelay.TabIndex = 39
        Me.TextBoxBuzzerDelay.Text = "10"
        Me.TextBoxBuzzerDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'But_Reset
        '
        Me.But_Reset.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.But_Reset.Location = New System.Drawing.Point(9, 14)
        Me.But_Reset.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.But_Reset.Name = "But_Reset"
        Me.But_Reset.Size = New System.Drawing.Size(106, 29)
        Me.But_Reset.TabIndex = 40
        Me.But_Reset.Text = "New Game"
        Me.But_Reset.UseVisualStyleBackColor = True
        '
        'ButScore1Plus3
        '
        Me.ButScore1Plus3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ButScore1Plus3.Location = New System.Drawing.Point(310, 208)
        Me.ButScore1Plus3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButScore1Plus3.Name = "ButScore1Plus3"
        Me.ButScore1Plus3.Size = New System.Drawing.Size(41, 31)
        Me.ButScore1Plus3.TabIndex = 42
        Me.ButScore1Plus3.Text = "+3"
        Me.ToolTip1.SetToolTip(Me.ButScore1Plus3, "Key: F3")
        Me.ButScore1Plus3.UseVisualStyleBackColor = True
        '
        'ButScore1Plus2
        '
        Me.ButScore1Plus2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ButScore1Plus2.Location = New System.Drawing.Point(310, 163)
        Me.ButScore1Plus2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButScore1Plus2.Name = "ButScore1Plus2"
        Me.ButScore1Plus2.Size = New System.Drawing.Size(41, 31)
        Me.ButScore1Plus2.TabIndex = 41
        Me.ButScore1Plus2.Text = "+2"
        Me.ToolTip1.SetToolTip(Me.ButScore1Plus2, "Key: F2")
        Me.ButScore1Plus2.UseVisualStyleBackColor = True
        '
        'ButScore2Plus3
        '
        Me.ButScore2Plus3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ButScore2Plus3.Location = New System.Drawing.Point(545, 208)
        Me.ButScore2Plus3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButScore2Plus3.Name = "ButScore2Plus3"
        Me.ButScore2Plus3.Size = New System.Drawing.Size(43, 31)
        Me.ButScore2Plus3.TabIndex = 44
        Me.ButScore2Plus3.Text = "+3"
        Me.ToolTip1.SetToolTip(Me.ButScore2Plus3, "Key: Shift + F3")
        Me.ButScore2Plus3.UseVisualStyleBackColor = True
        '
        'ButScore2Plus2
        '
        Me.ButScore2Plus2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ButScore2Plus2.Location = New System.Drawing.Point(545, 164)
        Me.ButScore2Plus2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButScore2Plus2.Name = "ButScore2Plus2"
        Me.ButScore2Plus2.Size = New System.Drawing.Size(43, 31)
        Me.ButScore2Plus2.TabIndex = 43
        Me.ButScore2Plus2.Text = "+2"
        Me.ToolTip1.SetToolTip(Me.ButScore2Plus2, "Key: Shift + F2")
        Me.ButScore2Plus2.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.Label2.Location = New System.Drawing.Point(357, 135)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(68, 25)
        Me.Label2.TabIndex = 45
        Me.Label2.Text = "Home"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.Label3.Location = New System.Drawing.Point(645, 134)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(69, 25)
        Me.Label3.TabIndex = 46
        Me.Label3.Text = "Guest"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.Label5.Location = New System.Drawing.Point(663, 432)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(74, 25)
        Me.Label5.TabIndex = 48
        Me.Label5.Text = "Period"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.Label6.Location = New System.Drawing.Point(430, 18)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(59, 25)
        Me.Label6.TabIndex = 49
        Me.Label6.Text = "Time"
        '
        'CheckGame
        '
        Me.CheckGame.AutoSize = True
        Me.CheckGame.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckGame.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.CheckGame.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.CheckGame.Location = New System.Drawing.Point(148, 59)
        Me.CheckGame.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CheckGame.Name = "CheckGame"
        Me.CheckGame.Size = New System.Drawing.Size(97, 24)
        Me.CheckGame.TabIndex = 50
        Me.CheckGame.Text = "Game On"
        Me.CheckGame.UseVisualStyleBackColor = True
        '
        'Attack_timerText
        '
        Me.Attack_timerText.BackColor = System.Drawing.SystemColors.InfoText
        Me.Attack_timerText.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Attack_timerText.Cursor = System.Windows.Forms.Cursors.Default
        Me.Attack_timerText.Font = New System.Drawing.Font("Microsoft Sans Serif", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Attack_timerText.ForeColor = System.Drawing.Color.Red
        Me.Attack_timerText.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Attack_timerText.Location = New System.Drawing.Point(102, 25)
        Me.Attack_timerText.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Attack_timerText.Name = "Attack_timerText"
        Me.Attack_timerText.ReadOnly = True
        Me.Attack_timerText.Size = New System.Drawing.Size(112, 80)
        Me.Attack_timerText.TabIndex = 51
        Me.Attack_timerText.TabStop = False
        Me.Attack_timerText.Text = "00"
        Me.Attack_timerText.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Button1.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Button1.Location = New System.Drawing.Point(223, 25)
        Me.Button1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(69, 31)
        Me.Button1.TabIndex = 52
        Me.Button1.Text = "Set"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'ButAttackSet2
        '
        Me.ButAttackSet2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ButAttackSet2.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.ButAttackSet2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButAttackSet2.Location = New System.Drawing.Point(10, 72)
        Me.ButAttackSet2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButAttackSet2.Name = "ButAttackSet2"
        Me.ButAttackSet2.Size = New System.Drawing.Size(74, 31)
        Me.ButAttackSet2.TabIndex = 53
        Me.ButAttackSet2.Text = "Set2"
        Me.ButAttackSet2.UseVisualStyleBackColor = True
        '
        'ButAttackSet1
        '
        Me.ButAttackSet1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ButAttackSet1.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.ButAttackSet1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButAttackSet1.Location = New System.Drawing.Point(10, 25)
        Me.ButAttackSet1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButAttackSet1.Name = "ButAttackSet1"
        Me.ButAttackSet1.Size = New System.Drawing.Size(74, 31)
        Me.ButAttackSet1.TabIndex = 54
        Me.ButAttackSet1.Text = "Set1"
        Me.ButAttackSet1.UseVisualStyleBackColor = True
        '
        'PicRunning
        '
        Me.PicRunning.Image = My.Resources.Resources.Aqua_Ball_Red_icon
        Me.PicRunning.Location = New System.Drawing.Point(313, 44)
        Me.PicRunning.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PicRunning.Name = "PicRunning"
        Me.PicRunning.Size = New System.Drawing.Size(32, 32)
        Me.PicRunning.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicRunning.TabIndex = 21
        Me.PicRunning.TabStop = False
        '
        'ButtonStop
        '
        Me.ButtonStop.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ButtonStop.Image = My.Resources.Resources.Stop_Normal_Orange_icon
        Me.ButtonStop.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonStop.Location = New System.Drawing.Point(651, 47)
        Me.ButtonStop.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButtonStop.Name = "ButtonStop"
        Me.ButtonStop.Size = New System.Drawing.Size(106, 34)
        Me.ButtonStop.TabIndex = 20
        Me.ButtonStop.Text = "  Stop"
        Me.ToolTip1.SetToolTip(Me.ButtonStop, "Key: ESC")
        Me.ButtonStop.UseVisualStyleBackColor = True
        '
        'ButtonStart
        '
        Me.ButtonStart.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ButtonStart.Image = My.Resources.Resources.Play_Hot_icon
        Me.ButtonStart.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonStart.Location = New System.Drawing.Point(651, 89)
        Me.ButtonStart.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButtonStart.Name = "ButtonStart"
        Me.ButtonStart.Size = New System.Drawing.Size(106, 35)
        Me.ButtonStart.TabIndex = 19
        Me.ButtonStart.Text = "  Start"
        Me.ToolTip1.SetToolTip(Me.ButtonStart, "Key: F12")
        Me.ButtonStart.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.VB_logo2
        Me.PictureBox1.Location = New System.Drawing.Point(909, 9)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(106, 23)
        Me.PictureBox1.TabIndex = 14
        Me.PictureBox1.TabStop = False
        '
        'FileSystemWatcher1
        '
        Me.FileSystemWatcher1.EnableRaisingEvents = True
        Me.FileSystemWatcher1.SynchronizingObject = Me
        '
        'TextTF1
        '
        Me.TextTF1.BackColor = System.Drawing.SystemColors.InfoText
        Me.TextTF1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextTF1.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextTF1.Font = New System.Drawing.Font("Microsoft Sans Serif", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.TextTF1.ForeColor = System.Drawing.Color.Red
        Me.TextTF1.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextTF1.Location = New System.Drawing.Point(63, 48)
        Me.TextTF1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextTF1.MaxLength = 2
        Me.TextTF1.Name = "TextTF1"
        Me.TextTF1.Size = New System.Drawing.Size(70, 80)
        Me.TextTF1.TabIndex = 32
        Me.TextTF1.TabStop = False
        Me.TextTF1.Text = "0"
        Me.TextTF1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextTF2
        '
        Me.TextTF2.BackColor = System.Drawing.SystemColors.InfoText
        Me.TextTF2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextTF2.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextTF2.Font = New System.Drawing.Font("Microsoft Sans Serif", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.TextTF2.ForeColor = System.Drawing.Color.Gold
        Me.TextTF2.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextTF2.Location = New System.Drawing.Point(426, 48)
        Me.TextTF2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextTF2.MaxLength = 2
        Me.TextTF2.Name = "TextTF2"
        Me.TextTF2.Size = New System.Drawing.Size(70, 80)
        Me.TextTF2.TabIndex = 33
        Me.TextTF2.TabStop = False
        Me.TextTF2.Text = "0"
        Me.TextTF2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ButtonTF2Plus
        '
        Me.ButtonTF2Plus.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ButtonTF2Plus.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.ButtonTF2Plus.Location = New System.Drawing.Point(501, 48)
        Me.ButtonTF2Plus.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButtonTF2Plus.Name = "ButtonTF2Plus"
        Me.ButtonTF2Plus.Size = New System.Drawing.Size(41, 31)
        Me.ButtonTF2Plus.TabIndex = 34
        Me.ButtonTF2Plus.Text = "+1"
        Me.ToolTip1.SetToolTip(Me.ButtonTF2Plus, "Key: F7")
        Me.ButtonTF2Plus.UseVisualStyleBackColor = True
        '
        'ButtonTF2Minus
        '
        Me.ButtonTF2Minus.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ButtonTF2Minus.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.ButtonTF2Minus.Location = New System.Drawing.Point(501, 95)
        Me.ButtonTF2Minus.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButtonTF2Minus.Name = "ButtonTF2Minus"
        Me.ButtonTF2Minus.Size = New System.Drawing.Size(41, 31)
        Me.ButtonTF2Minus.TabIndex = 35
        Me.ButtonTF2Minus.Text = "-1"
        Me.ToolTip1.SetToolTip(Me.ButtonTF2Minus, "Key: F8")
        Me.ButtonTF2Minus.UseVisualStyleBackColor = True
        '
        'ButtonTF1Plus
        '
        Me.ButtonTF1Plus.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ButtonTF1Plus.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.ButtonTF1Plus.Location = New System.Drawing.Point(13, 48)
        Me.ButtonTF1Plus.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButtonTF1Plus.Name = "ButtonTF1Plus"
        Me.ButtonTF1Plus.Size = New System.Drawing.Size(44, 31)
        Me.ButtonTF1Plus.TabIndex = 36
        Me.ButtonTF1Plus.Text = "+1"
        Me.ToolTip1.SetToolTip(Me.ButtonTF1Plus, "Key: F5")
        Me.ButtonTF1Plus.UseVisualStyleBackColor = True
        '
        'ButtonTF1Minus
        '
        Me.ButtonTF1Minus.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ButtonTF1Minus.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.ButtonTF1Minus.Location = New System.Drawing.Point(13, 95)
        Me.ButtonTF1Minus.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButtonTF1Minus.Name = "ButtonTF1Minus"
        Me.ButtonTF1Minus.Size = New System.Drawing.Size(44, 31)
        Me.ButtonTF1Minus.TabIndex = 37
        Me.ButtonTF1Minus.Text = "-1"
        Me.ToolTip1.SetToolTip(Me.ButtonTF1Minus, "Key: F6")
        Me.ButtonTF1Minus.UseVisualStyleBackColor = True
        '
        'TeamFoulEnable
        '
        Me.TeamFoulEnable.AutoSize = True
        Me.TeamFoulEnable.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TeamFoulEnable.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.TeamFoulEnable.ForeColor = System.Drawing.Color.YellowGreen
        Me.TeamFoulEnable.Location = New System.Drawing.Point(465, 18)
        Me.TeamFoulEnable.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TeamFoulEnable.Name = "TeamFoulEnable"
        Me.TeamFoulEnable.Size = New System.Drawing.Size(78, 24)
        Me.TeamFoulEnable.TabIndex = 55
        Me.TeamFoulEnable.Text = "Enable"
        Me.TeamFoulEnable.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ButtonTOL1Minus)
        Me.GroupBox1.Controls.Add(Me.ButtonTOL1Plus)
        Me.GroupBox1.Controls.Add(Me.ButtonTOL2Minus)
        Me.GroupBox1.Controls.Add(Me.ButtonTOL2Plus)
        Me.GroupBox1.Controls.Add(Me.TextTOL2)
        Me.GroupBox1.Controls.Add(Me.TextTOL1)
        Me.GroupBox1.Controls.Add(Me.TeamFoulEnable)
        Me.GroupBox1.Controls.Add(Me.ButtonTF1Minus)
        Me.GroupBox1.Controls.Add(Me.ButtonTF1Plus)
        Me.GroupBox1.Controls.Add(Me.ButtonTF2Minus)
        Me.GroupBox1.Controls.Add(Me.ButtonTF2Plus)
        Me.GroupBox1.Controls.Add(Me.TextTF2)
        Me.GroupBox1.Controls.Add(Me.TextTF1)
        Me.GroupBox1.Controls.Add(Me.TextBox1)
        Me.GroupBox1.Controls.Add(Me.TextBox3)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.GroupBox1.Location = New System.Drawing.Point(235, 263)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox1.Size = New System.Drawing.Size(555, 139)
        Me.GroupBox1.TabIndex = 56
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Team Fouls"
        '
        'ButtonTOL1Minus
        '
        Me.ButtonTOL1Minus.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ButtonTOL1Minus.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.ButtonTOL1Minus.Location = New System.Drawing.Point(150, 95)
        Me.ButtonTOL1Minus.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButtonTOL1Minus.Name = "ButtonTOL1Minus"
        Me.ButtonTOL1Minus.Size = New System.Drawing.Size(44, 31)
        Me.ButtonTOL1Minus.TabIndex = 61
        Me.ButtonTOL1Minus.Text = "-1"
        Me.ToolTip1.SetToolTip(Me.ButtonTOL1Minus, "Key: F6")
        Me.ButtonTOL1Minus.UseVisualStyleBackColor = True
        '
        'ButtonTOL1Plus
        '
        Me.ButtonTOL1Plus.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ButtonTOL1Plus.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.ButtonTOL1Plus.Location = New System.Drawing.Point(150, 48)
        Me.ButtonTOL1Plus.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButtonTOL1Plus.Name = "ButtonTOL1Plus"
        Me.ButtonTOL1Plus.Size = New System.Drawing.Size(44, 31)
        Me.ButtonTOL1Plus.TabIndex = 60
        Me.ButtonTOL1Plus.Text = "+1"
        Me.ToolTip1.SetToolTip(Me.ButtonTOL1Plus, "Key: F5")
        Me.ButtonTOL1Plus.UseVisualStyleBackColor = True
        '
        'ButtonTOL2Minus
        '
        Me.ButtonTOL2Minus.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ButtonTOL2Minus.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.ButtonTOL2Minus.Location = New System.Drawing.Point(365, 95)
        Me.ButtonTOL2Minus.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButtonTOL2Minus.Name = "ButtonTOL2Minus"
        Me.ButtonTOL2Minus.Size = New System.Drawing.Size(41, 31)
        Me.ButtonTOL2Minus.TabIndex = 59
        Me.ButtonTOL2Minus.Text = "-1"
        Me.ToolTip1.SetToolTip(Me.ButtonTOL2Minus, "Key: F8")
        Me.ButtonTOL2Minus.UseVisualStyleBackColor = True
        '
        'ButtonTOL2Plus
        '
        Me.ButtonTOL2Plus.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ButtonTOL2Plus.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.ButtonTOL2Plus.Location = New System.Drawing.Point(365, 48)
        Me.ButtonTOL2Plus.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButtonTOL2Plus.Name = "ButtonTOL2Plus"
        Me.ButtonTOL2Plus.Size = New System.Drawing.Size(41, 31)
        Me.ButtonTOL2Plus.TabIndex = 58
        Me.ButtonTOL2Plus.Text = "+1"
        Me.ToolTip1.SetToolTip(Me.ButtonTOL2Plus, "Key: F7")
        Me.ButtonTOL2Plus.UseVisualStyleBackColor = True
        '
        'TextTOL2
        '
        Me.TextTOL2.BackColor = System.Drawing.SystemColors.InfoText
        Me.TextTOL2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextTOL2.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextTOL2.Font = New System.Drawing.Font("Microsoft Sans Serif", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.TextTOL2.ForeColor = System.Drawing.Color.Gold
        Me.TextTOL2.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextTOL2.Location = New System.Drawing.Point(293, 48)
        Me.TextTOL2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextTOL2.MaxLength = 2
        Me.TextTOL2.Name = "TextTOL2"
        Me.TextTOL2.Size = New System.Drawing.Size(70, 80)
        Me.TextTOL2.TabIndex = 57
        Me.TextTOL2.TabStop = False
        Me.TextTOL2.Text = "0"
        Me.TextTOL2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextTOL1
        '
        Me.TextTOL1.BackColor = System.Drawing.SystemColors.InfoText
        Me.TextTOL1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextTOL1.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextTOL1.Font = New System.Drawing.Font("Microsoft Sans Serif", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.TextTOL1.ForeColor = System.Drawing.Color.Red
        Me.TextTOL1.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextTOL1.Location = New System.Drawing.Point(199, 48)
        Me.TextTOL1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextTOL1.MaxLength = 2
        Me.TextTOL1.Name = "TextTOL1"
        Me.TextTOL1.Size = New System.Drawing.Size(70, 80)
        Me.TextTOL1.TabIndex = 56
        Me.TextTOL1.TabStop = False
        Me.TextTOL1.Text = "0"
        Me.TextTOL1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.SystemColors.InfoText
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 72.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.TextBox1.ForeColor = System.Drawing.Color.Red
        Me.TextBox1.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox1.Location = New System.Drawing.Point(-46, -291)
        Me.TextBox1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(267, 116)
        Me.TextBox1.TabIndex = 15
        Me.TextBox1.TabStop = False
        Me.TextBox1.Text = "00"
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3
        '
        Me.TextBox3.BackColor = System.Drawing.SystemColors.InfoText
        Me.TextBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox3.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 72.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.TextBox3.ForeColor = System.Drawing.Color.Gold
        Me.TextBox3.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox3.Location = New System.Drawing.Point(243, -111)
        Me.TextBox3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox3.MaxLength = 2
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(164, 116)
        Me.TextBox3.TabIndex = 18
        Me.TextBox3.TabStop = False
        Me.TextBox3.Text = "00"
        Me.TextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBoxShootClock
        '
        Me.GroupBoxShootClock.Controls.Add(Me.TextBox6)
        Me.GroupBoxShootClock.Controls.Add(Me.TextBox7)
        Me.GroupBoxShootClock.Controls.Add(Me.ButAttackSet1)
        Me.GroupBoxShootClock.Controls.Add(Me.TextBox8)
        Me.GroupBoxShootClock.Controls.Add(Me.ButAttackSet2)
        Me.GroupBoxShootClock.Controls.Add(Me.Attack_timerText)
        Me.GroupBoxShootClock.Controls.Add(Me.Button1)
        Me.GroupBoxShootClock.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.GroupBoxShootClock.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.GroupBoxShootClock.Location = New System.Drawing.Point(235, 447)
        Me.GroupBoxShootClock.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBoxShootClock.Name = "GroupBoxShootClock"
        Me.GroupBoxShootClock.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBoxShootClock.Size = New System.Drawing.Size(303, 117)
        Me.GroupBoxShootClock.TabIndex = 57
        Me.GroupBoxShootClock.TabStop = False
        Me.GroupBoxShootClock.Text = "Shot Clock"
        '
        'TextBox6
        '
        Me.TextBox6.BackColor = System.Drawing.SystemColors.InfoText
        Me.TextBox6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox6.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 72.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.TextBox6.ForeColor = System.Drawing.Color.Red
        Me.TextBox6.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox6.Location = New System.Drawing.Point(-46, -291)
        Me.TextBox6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.ReadOnly = True
        Me.TextBox6.Size = New System.Drawing.Size(267, 116)
        Me.TextBox6.TabIndex = 15
        Me.TextBox6.TabStop = False
        Me.TextBox6.Text = "00"
        Me.TextBox6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox7
        '
        Me.TextBox7.BackColor = System.Drawing.SystemColors.InfoText
        Me.TextBox7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox7.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 72.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.TextBox7.ForeColor = System.Drawing.Color.Gold
        Me.TextBox7.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox7.Location = New System.Drawing.Point(-105, -111)
        Me.TextBox7.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox7.MaxLength = 2
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(164, 116)
        Me.TextBox7.TabIndex = 17
        Me.TextBox7.TabStop = False
        Me.TextBox7.Text = "00"
        Me.TextBox7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox8
        '
        Me.TextBox8.BackColor = System.Drawing.SystemColors.InfoText
        Me.TextBox8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox8.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 72.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.TextBox8.ForeColor = System.Drawing.Color.Gold
        Me.TextBox8.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox8.Location = New System.Drawing.Point(243, -111)
        Me.TextBox8.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox8.MaxLength = 2
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(124, 116)
        Me.TextBox8.TabIndex = 18
        Me.TextBox8.TabStop = False
        Me.TextBox8.Text = "00"
        Me.TextBox8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ToolTip1
        '
        Me.ToolTip1.IsBalloon = True
        '
        'FrmScoreBoard
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.ClientSize = New System.Drawing.Size(1024, 575)
        Me.ControlBox = False
        Me.Controls.Add(Me.GroupBoxShootClock)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.CheckGame)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.ButScore2Plus3)
        Me.Controls.Add(Me.ButScore2Plus2)
        Me.Controls.Add(Me.ButScore1Plus3)
        Me.Controls.Add(Me.ButScore1Plus2)
        Me.Controls.Add(Me.But_Reset)
        Me.Controls.Add(Me.TextBoxBuzzerDelay)
        Me.Controls.Add(Me.BuzzerBut)
        Me.Controls.Add(Me.ButPeriodMinus)
        Me.Controls.Add(Me.ButPeriodPlus)
        Me.Controls.Add(Me.TextPeriod)
        Me.Controls.Add(Me.ButScore2Minus)
        Me.Controls.Add(Me.ButScore2Plus)
        Me.Controls.Add(Me.ButScore1Minus)
        Me.Controls.Add(Me.ButScore1Plus)
        Me.Controls.Add(Me.ButSet1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PicRunning)
        Me.Controls.Add(Me.ButtonStop)
        Me.Controls.Add(Me.ButtonStart)
        Me.Controls.Add(Me.TextScore2)
        Me.Controls.Add(Me.TextScore1)
        Me.Controls.Add(Me.ButtExit)
        Me.Controls.Add(Me.Timer_TextBox_A)
        Me.Controls.Add(Me.PictureBox1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "FrmScoreBoard"
        Me.Text = "FrmScoreBoard"
        CType(Me.PicRunning, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FileSystemWatcher1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBoxShootClock.ResumeLayout(False)
        Me.GroupBoxShootClock.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Timer_TextBox_A As System.Windows.Forms.TextBox
    Friend WithEvents ButtExit As System.Windows.Forms.Button
    Friend WithEvents TextScore1 As System.Windows.Forms.TextBox
    Friend WithEvents TextScore2 As System.Windows.Forms.TextBox
    Friend WithEvents ButtonStop As System.Windows.Forms.Button
    Friend WithEvents ButtonStart As System.Windows.Forms.Button
    Friend WithEvents PicRunning As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ButSet1 As System.Windows.Forms.Button
    Friend WithEvents ButScore1Plus As System.Windows.Forms.Button
    Friend WithEvents ButScore1Minus As System.Windows.Forms.Button
    Friend WithEvents ButScore2Minus As System.Windows.Forms.Button
    Friend WithEvents ButScore2Plus As System.Windows.Forms.Button
    Friend WithEvents TextPeriod As System.Windows.Forms.TextBox
    Friend WithEvents ButPeriodMinus As System.Windows.Forms.Button
    Friend WithEvents ButPeriodPlus As System.Windows.Forms.Button
    Friend WithEvents BuzzerBut As System.Windows.Forms.Button
    Friend WithEvents TextBoxBuzzerDelay As System.Windows.Forms.TextBox
    Friend WithEvents But_Reset As System.Windows.Forms.Button
    Friend WithEvents ButScore1Plus3 As System.Windows.Forms.Button
    Friend WithEvents ButScore1Plus2 As System.Windows.Forms.Button
    Friend WithEvents ButScore2Plus3 As System.Windows.Forms.Button
    Friend WithEvents ButScore2Plus2 As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents CheckGame As System.Windows.Forms.CheckBox
    Friend WithEvents Attack_timerText As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ButAttackSet2 As System.Windows.Forms.Button
    Friend WithEvents ButAttackSet1 As System.Windows.Forms.Button
    Friend WithEvents FileSystemWatcher1 As System.IO.FileSystemWatcher
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents TeamFoulEnable As System.Windows.Forms.CheckBox
    Friend WithEvents ButtonTF1Minus As System.Windows.Forms.Button
    Friend WithEvents ButtonTF1Plus As System.Windows.Forms.Button
    Friend WithEvents ButtonTF2Minus As System.Windows.Forms.Button
    Friend WithEvents ButtonTF2Plus As System.Windows.Forms.Button
    Friend WithEvents TextTF2 As System.Windows.Forms.TextBox
    Friend WithEvents TextTF1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBoxShootClock As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents ButtonTOL1Minus As System.Windows.Forms.Button
    Friend WithEvents ButtonTOL1Plus As System.Windows.Forms.Button
    Friend WithEvents ButtonTOL2Minus As System.Windows.Forms.Button
    Friend WithEvents ButtonTOL2Plus As System.Windows.Forms.Button
    Friend WithEvents TextTOL2 As System.Windows.Forms.TextBox
    Friend WithEvents TextTOL1 As System.Windows.Forms.TextBox
End Class
