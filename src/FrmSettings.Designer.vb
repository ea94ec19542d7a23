<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmSettings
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SetTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.SetTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.SetTimePicker3 = New System.Windows.Forms.DateTimePicker()
        Me.CheckShootClock = New System.Windows.Forms.CheckBox()
        Me.CheckLogo = New System.Windows.Forms.CheckBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TextBoxPosX = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TextBoxPosY = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TextBoxSizeX = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TextBoxSizeY = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TextBoxPort = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TextBoxAddress = New System.Windows.Forms.TextBox()
        Me.RadioUp = New System.Windows.Forms.RadioButton()
        Me.RadioDown = New System.Windows.Forms.RadioButton()
        Me.ButtonSave = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Game length"
        '
        'SetTimePicker1
        '
        Me.SetTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.SetTimePicker1.CustomFormat = "HH:mm:ss"
        Me.SetTimePicker1.ShowUpDown = True
        Me.SetTimePicker1.Value = New Date(1971, 1, 1, 0, 20, 0, 0)
        Me.SetTimePicker1.Location = New System.Drawing.Point(170, 12)
        Me.SetTimePicker1.Name = "SetTimePicker1"
        Me.SetTimePicker1.Size = New System.Drawing.Size(150, 20)
        Me.SetTimePicker1.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 45)
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Shot clock preset 1"
        '
        'SetTimePicker2
        '
        Me.SetTimePicker2.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.SetTimePicker2.CustomFormat = "HH:mm:ss"
        Me.SetTimePicker2.ShowUpDown = True
        Me.SetTimePicker2.Value = New Date(1971, 1, 1, 0, 0, 24, 0)
        Me.SetTimePicker2.Location = New System.Drawing.Point(170, 42)
        Me.SetTimePicker2.Name = "SetTimePicker2"
        Me.SetTimePicker2.Size = New System.Drawing.Size(150, 20)
        Me.SetTimePicker2.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 75)
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Shot clock preset 2"
        '
        'SetTimePicker3
        '
        Me.SetTimePicker3.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.SetTimePicker3.CustomFormat = "HH:mm:ss"
        Me.SetTimePicker3.ShowUpDown = True
        Me.SetTimePicker3.Value = New Date(1971, 1, 1, 0, 0, 14, 0)
        Me.SetTimePicker3.Location = New System.Drawing.Point(170, 72)
        Me.SetTimePicker3.Name = "SetTimePicker3"
        Me.SetTimePicker3.Size = New System.Drawing.Size(150, 20)
        Me.SetTimePicker3.TabIndex = 5
        '
        'CheckShootClock
        '
        Me.CheckShootClock.AutoSize = True
        Me.CheckShootClock.Location = New System.Drawing.Point(12, 102)
        Me.CheckShootClock.Name = "CheckShootClock"
        Me.CheckShootClock.TabIndex = 6
        Me.CheckShootClock.Text = "Shot clock on the scoreboard"
        Me.CheckShootClock.UseVisualStyleBackColor = True
        '
        'CheckLogo
        '
        Me.CheckLogo.AutoSize = True
        Me.CheckLogo.Checked = True
        Me.CheckLogo.Location = New System.Drawing.Point(12, 132)
        Me.CheckLogo.Name = "CheckLogo"
        Me.CheckLogo.TabIndex = 7
        Me.CheckLogo.Text = "Logo on the matrix"
        Me.CheckLogo.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 165)
        Me.Label4.Name = "Label4"
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "Matrix position X"
        '
        'TextBoxPosX
        '
        Me.TextBoxPosX.Location = New System.Drawing.Point(170, 162)
        Me.TextBoxPosX.Name = "TextBoxPosX"
        Me.TextBoxPosX.Size = New System.Drawing.Size(150, 20)
        Me.TextBoxPosX.TabIndex = 9
        Me.TextBoxPosX.Text = "100"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 195)
        Me.Label5.Name = "Label5"
        Me.Label5.TabIndex = 10
        Me.Label5.Text = "Matrix position Y"
        '
        'TextBoxPosY
        '
        Me.TextBoxPosY.Location = New System.Drawing.Point(170, 192)
        Me.TextBoxPosY.Name = "TextBoxPosY"
        Me.TextBoxPosY.Size = New System.Drawing.Size(150, 20)
        Me.TextBoxPosY.TabIndex = 11
        Me.TextBoxPosY.Text = "100"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(12, 225)
        Me.Label6.Name = "Label6"
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "Matrix width"
        '
        'TextBoxSizeX
        '
        Me.TextBoxSizeX.Location = New System.Drawing.Point(170, 222)
        Me.TextBoxSizeX.Name = "TextBoxSizeX"
        Me.TextBoxSizeX.Size = New System.Drawing.Size(150, 20)
        Me.TextBoxSizeX.TabIndex = 13
        Me.TextBoxSizeX.Text = "704"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(12, 255)
        Me.Label7.Name = "Label7"
        Me.Label7.TabIndex = 14
        Me.Label7.Text = "Matrix height"
        '
        'TextBoxSizeY
        '
        Me.TextBoxSizeY.Location = New System.Drawing.Point(170, 252)
        Me.TextBoxSizeY.Name = "TextBoxSizeY"
        Me.TextBoxSizeY.Size = New System.Drawing.Size(150, 20)
        Me.TextBoxSizeY.TabIndex = 15
        Me.TextBoxSizeY.Text = "320"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(12, 285)
        Me.Label8.Name = "Label8"
        Me.Label8.TabIndex = 16
        Me.Label8.Text = "Serial port"
        '
        'TextBoxPort
        '
        Me.TextBoxPort.Location = New System.Drawing.Point(170, 282)
        Me.TextBoxPort.Name = "TextBoxPort"
        Me.TextBoxPort.Size = New System.Drawing.Size(150, 20)
        Me.TextBoxPort.TabIndex = 17
        Me.TextBoxPort.Text = "COM1"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(12, 315)
        Me.Label9.Name = "Label9"
        Me.Label9.TabIndex = 18
        Me.Label9.Text = "Display address"
        '
        'TextBoxAddress
        '
        Me.TextBoxAddress.Location = New System.Drawing.Point(170, 312)
        Me.TextBoxAddress.Name = "TextBoxAddress"
        Me.TextBoxAddress.Size = New System.Drawing.Size(150, 20)
        Me.TextBoxAddress.TabIndex = 19
        Me.TextBoxAddress.Text = "1"
        '
        'RadioUp
        '
        Me.RadioUp.AutoSize = True
        Me.RadioUp.Checked = True
        Me.RadioUp.Location = New System.Drawing.Point(12, 342)
        Me.RadioUp.Name = "RadioUp"
        Me.RadioUp.TabIndex = 20
        Me.RadioUp.Text = "Game clock counts up"
        Me.RadioUp.UseVisualStyleBackColor = True
        '
        'RadioDown
        '
        Me.RadioDown.AutoSize = True
        Me.RadioDown.Location = New System.Drawing.Point(12, 372)
        Me.RadioDown.Name = "RadioDown"
        Me.RadioDown.TabIndex = 21
        Me.RadioDown.Text = "Game clock counts down"
        Me.RadioDown.UseVisualStyleBackColor = True
        '
        'ButtonSave
        '
        Me.ButtonSave.Location = New System.Drawing.Point(245, 402)
        Me.ButtonSave.Name = "ButtonSave"
        Me.ButtonSave.Size = New System.Drawing.Size(75, 25)
        Me.ButtonSave.TabIndex = 22
        Me.ButtonSave.Text = "Save"
        Me.ButtonSave.UseVisualStyleBackColor = True
        '
        'FrmSettings
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(334, 450)
        Me.Controls.Add(Me.ButtonSave)
        Me.Controls.Add(Me.RadioDown)
        Me.Controls.Add(Me.RadioUp)
        Me.Controls.Add(Me.TextBoxAddress)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.TextBoxPort)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.TextBoxSizeY)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.TextBoxSizeX)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.TextBoxPosY)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.TextBoxPosX)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.CheckLogo)
        Me.Controls.Add(Me.CheckShootClock)
        Me.Controls.Add(Me.SetTimePicker3)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.SetTimePicker2)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.SetTimePicker1)
        Me.Controls.Add(Me.Label1)
        Me.Name = "FrmSettings"
        Me.Text = "Settings"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents SetTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents SetTimePicker2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents SetTimePicker3 As System.Windows.Forms.DateTimePicker
    Friend WithEvents CheckShootClock As System.Windows.Forms.CheckBox
    Friend WithEvents CheckLogo As System.Windows.Forms.CheckBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TextBoxPosX As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TextBoxPosY As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TextBoxSizeX As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TextBoxSizeY As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TextBoxPort As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TextBoxAddress As System.Windows.Forms.TextBox
    Friend WithEvents RadioUp As System.Windows.Forms.RadioButton
    Friend WithEvents RadioDown As System.Windows.Forms.RadioButton
    Friend WithEvents ButtonSave As System.Windows.Forms.Button
End Class
