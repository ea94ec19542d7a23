<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmFootball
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TextHome = New System.Windows.Forms.TextBox()
        Me.ButHomePlus = New System.Windows.Forms.Button()
        Me.ButHomeMinus = New System.Windows.Forms.Button()
        Me.TextGuest = New System.Windows.Forms.TextBox()
        Me.ButGuestPlus = New System.Windows.Forms.Button()
        Me.ButGuestMinus = New System.Windows.Forms.Button()
        Me.TextPeriod = New System.Windows.Forms.TextBox()
        Me.ButPeriodPlus = New System.Windows.Forms.Button()
        Me.ButPeriodMinus = New System.Windows.Forms.Button()
        Me.TextTime = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 100
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Home"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 45)
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Guest"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 75)
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Period"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 105)
        Me.Label4.Name = "Label4"
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Time"
        '
        'TextHome
        '
        Me.TextHome.ReadOnly = True
        Me.TextHome.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextHome.Location = New System.Drawing.Point(80, 12)
        Me.TextHome.Name = "TextHome"
        Me.TextHome.Size = New System.Drawing.Size(60, 20)
        Me.TextHome.TabIndex = 4
        Me.TextHome.Text = "0"
        '
        'ButHomePlus
        '
        Me.ButHomePlus.Location = New System.Drawing.Point(145, 12)
        Me.ButHomePlus.Name = "ButHomePlus"
        Me.ButHomePlus.Size = New System.Drawing.Size(35, 22)
        Me.ButHomePlus.TabIndex = 5
        Me.ButHomePlus.Text = "+1"
        Me.ButHomePlus.UseVisualStyleBackColor = True
        '
        'ButHomeMinus
        '
        Me.ButHomeMinus.Location = New System.Drawing.Point(185, 12)
        Me.ButHomeMinus.Name = "ButHomeMinus"
        Me.ButHomeMinus.Size = New System.Drawing.Size(35, 22)
        Me.ButHomeMinus.TabIndex = 6
        Me.ButHomeMinus.Text = "-1"
        Me.ButHomeMinus.UseVisualStyleBackColor = True
        '
        'TextGuest
        '
        Me.TextGuest.ReadOnly = True
        Me.TextGuest.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextGuest.Location = New System.Drawing.Point(80, 42)
        Me.TextGuest.Name = "TextGuest"
        Me.TextGuest.Size = New System.Drawing.Size(60, 20)
        Me.TextGuest.TabIndex = 7
        Me.TextGuest.Text = "0"
        '
        'ButGuestPlus
        '
        Me.ButGuestPlus.Location = New System.Drawing.Point(145, 42)
        Me.ButGuestPlus.Name = "ButGuestPlus"
        Me.ButGuestPlus.Size = New System.Drawing.Size(35, 22)
        Me.ButGuestPlus.TabIndex = 8
        Me.ButGuestPlus.Text = "+1"
        Me.ButGuestPlus.UseVisualStyleBackColor = True
        '
        'ButGuestMinus
        '
        Me.ButGuestMinus.Location = New System.Drawing.Point(185, 42)
        Me.ButGuestMinus.Name = "ButGuestMinus"
        Me.ButGuestMinus.Size = New System.Drawing.Size(35, 22)
        Me.ButGuestMinus.TabIndex = 9
        Me.ButGuestMinus.Text = "-1"
        Me.ButGuestMinus.UseVisualStyleBackColor = True
        '
        'TextPeriod
        '
        Me.TextPeriod.ReadOnly = True
        Me.TextPeriod.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextPeriod.Location = New System.Drawing.Point(80, 72)
        Me.TextPeriod.Name = "TextPeriod"
        Me.TextPeriod.Size = New System.Drawing.Size(60, 20)
        Me.TextPeriod.TabIndex = 10
        Me.TextPeriod.Text = "1"
        '
        'ButPeriodPlus
        '
        Me.ButPeriodPlus.Location = New System.Drawing.Point(145, 72)
        Me.ButPeriodPlus.Name = "ButPeriodPlus"
        Me.ButPeriodPlus.Size = New System.Drawing.Size(35, 22)
        Me.ButPeriodPlus.TabIndex = 11
        Me.ButPeriodPlus.Text = "+1"
        Me.ButPeriodPlus.UseVisualStyleBackColor = True
        '
        'ButPeriodMinus
        '
        Me.ButPeriodMinus.Location = New System.Drawing.Point(185, 72)
        Me.ButPeriodMinus.Name = "ButPeriodMinus"
        Me.ButPeriodMinus.Size = New System.Drawing.Size(35, 22)
        Me.ButPeriodMinus.TabIndex = 12
        Me.ButPeriodMinus.Text = "-1"
        Me.ButPeriodMinus.UseVisualStyleBackColor = True
        '
        'TextTime
        '
        Me.TextTime.ReadOnly = True
        Me.TextTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextTime.Location = New System.Drawing.Point(80, 102)
        Me.TextTime.Name = "TextTime"
        Me.TextTime.Size = New System.Drawing.Size(60, 20)
        Me.TextTime.TabIndex = 13
        Me.TextTime.Text = "00:00:00"
        '
        'FrmFootball
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(240, 140)
        Me.Controls.Add(Me.TextTime)
        Me.Controls.Add(Me.ButPeriodMinus)
        Me.Controls.Add(Me.ButPeriodPlus)
        Me.Controls.Add(Me.TextPeriod)
        Me.Controls.Add(Me.ButGuestMinus)
        Me.Controls.Add(Me.ButGuestPlus)
        Me.Controls.Add(Me.TextGuest)
        Me.Controls.Add(Me.ButHomeMinus)
        Me.Controls.Add(Me.ButHomePlus)
        Me.Controls.Add(Me.TextHome)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Name = "FrmFootball"
        Me.Text = "Football ScoreBoard"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TextHome As System.Windows.Forms.TextBox
    Friend WithEvents ButHomePlus As System.Windows.Forms.Button
    Friend WithEvents ButHomeMinus As System.Windows.Forms.Button
    Friend WithEvents TextGuest As System.Windows.Forms.TextBox
    Friend WithEvents ButGuestPlus As System.Windows.Forms.Button
    Friend WithEvents ButGuestMinus As System.Windows.Forms.Button
    Friend WithEvents TextPeriod As System.Windows.Forms.TextBox
    Friend WithEvents ButPeriodPlus As System.Windows.Forms.Button
    Friend WithEvents ButPeriodMinus As System.Windows.Forms.Button
    Friend WithEvents TextTime As System.Windows.Forms.TextBox
End Class
