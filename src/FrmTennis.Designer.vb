<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmTennis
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
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.LabelPlayer1 = New System.Windows.Forms.Label()
        Me.TextPoints1 = New System.Windows.Forms.TextBox()
        Me.ButPoints1Plus = New System.Windows.Forms.Button()
        Me.ButPoints1Minus = New System.Windows.Forms.Button()
        Me.TextGames1 = New System.Windows.Forms.TextBox()
        Me.ButGames1Plus = New System.Windows.Forms.Button()
        Me.ButGames1Minus = New System.Windows.Forms.Button()
        Me.TextSets1 = New System.Windows.Forms.TextBox()
        Me.ButSets1Plus = New System.Windows.Forms.Button()
        Me.ButSets1Minus = New System.Windows.Forms.Button()
        Me.LabelPlayer2 = New System.Windows.Forms.Label()
        Me.TextPoints2 = New System.Windows.Forms.TextBox()
        Me.ButPoints2Plus = New System.Windows.Forms.Button()
        Me.ButPoints2Minus = New System.Windows.Forms.Button()
        Me.TextGames2 = New System.Windows.Forms.TextBox()
        Me.ButGames2Plus = New System.Windows.Forms.Button()
        Me.ButGames2Minus = New System.Windows.Forms.Button()
        Me.TextSets2 = New System.Windows.Forms.TextBox()
        Me.ButSets2Plus = New System.Windows.Forms.Button()
        Me.ButSets2Minus = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(100, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Points"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(200, 12)
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Games"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(300, 12)
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Sets"
        '
        'LabelPlayer1
        '
        Me.LabelPlayer1.AutoSize = True
        Me.LabelPlayer1.Location = New System.Drawing.Point(12, 43)
        Me.LabelPlayer1.Name = "LabelPlayer1"
        Me.LabelPlayer1.TabIndex = 3
        Me.LabelPlayer1.Text = "Player 1"
        '
        'TextPoints1
        '
        Me.TextPoints1.ReadOnly = True
        Me.TextPoints1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextPoints1.Location = New System.Drawing.Point(100, 40)
        Me.TextPoints1.Name = "TextPoints1"
        Me.TextPoints1.Size = New System.Drawing.Size(40, 20)
        Me.TextPoints1.TabIndex = 4
        Me.TextPoints1.Text = "0"
        '
        'ButPoints1Plus
        '
        Me.ButPoints1Plus.Location = New System.Drawing.Point(142, 40)
        Me.ButPoints1Plus.Name = "ButPoints1Plus"
        Me.ButPoints1Plus.Size = New System.Drawing.Size(24, 22)
        Me.ButPoints1Plus.TabIndex = 5
        Me.ButPoints1Plus.Text = "+"
        Me.ButPoints1Plus.UseVisualStyleBackColor = True
        '
        'ButPoints1Minus
        '
        Me.ButPoints1Minus.Location = New System.Drawing.Point(168, 40)
        Me.ButPoints1Minus.Name = "ButPoints1Minus"
        Me.ButPoints1Minus.Size = New System.Drawing.Size(24, 22)
        Me.ButPoints1Minus.TabIndex = 6
        Me.ButPoints1Minus.Text = "-"
        Me.ButPoints1Minus.UseVisualStyleBackColor = True
        '
        'TextGames1
        '
        Me.TextGames1.ReadOnly = True
        Me.TextGames1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextGames1.Location = New System.Drawing.Point(200, 40)
        Me.TextGames1.Name = "TextGames1"
        Me.TextGames1.Size = New System.Drawing.Size(40, 20)
        Me.TextGames1.TabIndex = 7
        Me.TextGames1.Text = "0"
        '
        'ButGames1Plus
        '
        Me.ButGames1Plus.Location = New System.Drawing.Point(242, 40)
        Me.ButGames1Plus.Name = "ButGames1Plus"
        Me.ButGames1Plus.Size = New System.Drawing.Size(24, 22)
        Me.ButGames1Plus.TabIndex = 8
        Me.ButGames1Plus.Text = "+"
        Me.ButGames1Plus.UseVisualStyleBackColor = True
        '
        'ButGames1Minus
        '
        Me.ButGames1Minus.Location = New System.Drawing.Point(268, 40)
        Me.ButGames1Minus.Name = "ButGames1Minus"
        Me.ButGames1Minus.Size = New System.Drawing.Size(24, 22)
        Me.ButGames1Minus.TabIndex = 9
        Me.ButGames1Minus.Text = "-"
        Me.ButGames1Minus.UseVisualStyleBackColor = True
        '
        'TextSets1
        '
        Me.TextSets1.ReadOnly = True
        Me.TextSets1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextSets1.Location = New System.Drawing.Point(300, 40)
        Me.TextSets1.Name = "TextSets1"
        Me.TextSets1.Size = New System.Drawing.Size(40, 20)
        Me.TextSets1.TabIndex = 10
        Me.TextSets1.Text = "0"
        '
        'ButSets1Plus
        '
        Me.ButSets1Plus.Location = New System.Drawing.Point(342, 40)
        Me.ButSets1Plus.Name = "ButSets1Plus"
        Me.ButSets1Plus.Size = New System.Drawing.Size(24, 22)
        Me.ButSets1Plus.TabIndex = 11
        Me.ButSets1Plus.Text = "+"
        Me.ButSets1Plus.UseVisualStyleBackColor = True
        '
        'ButSets1Minus
        '
        Me.ButSets1Minus.Location = New System.Drawing.Point(368, 40)
        Me.ButSets1Minus.Name = "ButSets1Minus"
        Me.ButSets1Minus.Size = New System.Drawing.Size(24, 22)
        Me.ButSets1Minus.TabIndex = 12
        Me.ButSets1Minus.Text = "-"
        Me.ButSets1Minus.UseVisualStyleBackColor = True
        '
        'LabelPlayer2
        '
        Me.LabelPlayer2.AutoSize = True
        Me.LabelPlayer2.Location = New System.Drawing.Point(12, 83)
        Me.LabelPlayer2.Name = "LabelPlayer2"
        Me.LabelPlayer2.TabIndex = 13
        Me.LabelPlayer2.Text = "Player 2"
        '
        'TextPoints2
        '
        Me.TextPoints2.ReadOnly = True
        Me.TextPoints2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextPoints2.Location = New System.Drawing.Point(100, 80)
        Me.TextPoints2.Name = "TextPoints2"
        Me.TextPoints2.Size = New System.Drawing.Size(40, 20)
        Me.TextPoints2.TabIndex = 14
        Me.TextPoints2.Text = "0"
        '
        'ButPoints2Plus
        '
        Me.ButPoints2Plus.Location = New System.Drawing.Point(142, 80)
        Me.ButPoints2Plus.Name = "ButPoints2Plus"
        Me.ButPoints2Plus.Size = New System.Drawing.Size(24, 22)
        Me.ButPoints2Plus.TabIndex = 15
        Me.ButPoints2Plus.Text = "+"
        Me.ButPoints2Plus.UseVisualStyleBackColor = True
        '
        'ButPoints2Minus
        '
        Me.ButPoints2Minus.Location = New System.Drawing.Point(168, 80)
        Me.ButPoints2Minus.Name = "ButPoints2Minus"
        Me.ButPoints2Minus.Size = New System.Drawing.Size(24, 22)
        Me.ButPoints2Minus.TabIndex = 16
        Me.ButPoints2Minus.Text = "-"
        Me.ButPoints2Minus.UseVisualStyleBackColor = True
        '
        'TextGames2
        '
        Me.TextGames2.ReadOnly = True
        Me.TextGames2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextGames2.Location = New System.Drawing.Point(200, 80)
        Me.TextGames2.Name = "TextGames2"
        Me.TextGames2.Size = New System.Drawing.Size(40, 20)
        Me.TextGames2.TabIndex = 17
        Me.TextGames2.Text = "0"
        '
        'ButGames2Plus
        '
        Me.ButGames2Plus.Location = New System.Drawing.Point(242, 80)
        Me.ButGames2Plus.Name = "ButGames2Plus"
        Me.ButGames2Plus.Size = New System.Drawing.Size(24, 22)
        Me.ButGames2Plus.TabIndex = 18
        Me.ButGames2Plus.Text = "+"
        Me.ButGames2Plus.UseVisualStyleBackColor = True
        '
        'ButGames2Minus
        '
        Me.ButGames2Minus.Location = New System.Drawing.Point(268, 80)
        Me.ButGames2Minus.Name = "ButGames2Minus"
        Me.ButGames2Minus.Size = New System.Drawing.Size(24, 22)
        Me.ButGames2Minus.TabIndex = 19
        Me.ButGames2Minus.Text = "-"
        Me.ButGames2Minus.UseVisualStyleBackColor = True
        '
        'TextSets2
        '
        Me.TextSets2.ReadOnly = True
        Me.TextSets2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextSets2.Location = New System.Drawing.Point(300, 80)
        Me.TextSets2.Name = "TextSets2"
        Me.TextSets2.Size = New System.Drawing.Size(40, 20)
        Me.TextSets2.TabIndex = 20
        Me.TextSets2.Text = "0"
        '
        'ButSets2Plus
        '
        Me.ButSets2Plus.Location = New System.Drawing.Point(342, 80)
        Me.ButSets2Plus.Name = "ButSets2Plus"
        Me.ButSets2Plus.Size = New System.Drawing.Size(24, 22)
        Me.ButSets2Plus.TabIndex = 21
        Me.ButSets2Plus.Text = "+"
        Me.ButSets2Plus.UseVisualStyleBackColor = True
        '
        'ButSets2Minus
        '
        Me.ButSets2Minus.Location = New System.Drawing.Point(368, 80)
        Me.ButSets2Minus.Name = "ButSets2Minus"
        Me.ButSets2Minus.Size = New System.Drawing.Size(24, 22)
        Me.ButSets2Minus.TabIndex = 22
        Me.ButSets2Minus.Text = "-"
        Me.ButSets2Minus.UseVisualStyleBackColor = True
        '
        'FrmTennis
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(400, 120)
        Me.Controls.Add(Me.ButSets2Minus)
        Me.Controls.Add(Me.ButSets2Plus)
        Me.Controls.Add(Me.TextSets2)
        Me.Controls.Add(Me.ButGames2Minus)
        Me.Controls.Add(Me.ButGames2Plus)
        Me.Controls.Add(Me.TextGames2)
        Me.Controls.Add(Me.ButPoints2Minus)
        Me.Controls.Add(Me.ButPoints2Plus)
        Me.Controls.Add(Me.TextPoints2)
        Me.Controls.Add(Me.LabelPlayer2)
        Me.Controls.Add(Me.ButSets1Minus)
        Me.Controls.Add(Me.ButSets1Plus)
        Me.Controls.Add(Me.TextSets1)
        Me.Controls.Add(Me.ButGames1Minus)
        Me.Controls.Add(Me.ButGames1Plus)
        Me.Controls.Add(Me.TextGames1)
        Me.Controls.Add(Me.ButPoints1Minus)
        Me.Controls.Add(Me.ButPoints1Plus)
        Me.Controls.Add(Me.TextPoints1)
        Me.Controls.Add(Me.LabelPlayer1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Name = "FrmTennis"
        Me.Text = "Tennis ScoreBoard"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents LabelPlayer1 As System.Windows.Forms.Label
    Friend WithEvents TextPoints1 As System.Windows.Forms.TextBox
    Friend WithEvents ButPoints1Plus As System.Windows.Forms.Button
    Friend WithEvents ButPoints1Minus As System.Windows.Forms.Button
    Friend WithEvents TextGames1 As System.Windows.Forms.TextBox
    Friend WithEvents ButGames1Plus As System.Windows.Forms.Button
    Friend WithEvents ButGames1Minus As System.Windows.Forms.Button
    Friend WithEvents TextSets1 As System.Windows.Forms.TextBox
    Friend WithEvents ButSets1Plus As System.Windows.Forms.Button
    Friend WithEvents ButSets1Minus As System.Windows.Forms.Button
    Friend WithEvents LabelPlayer2 As System.Windows.Forms.Label
    Friend WithEvents TextPoints2 As System.Windows.Forms.TextBox
    Friend WithEvents ButPoints2Plus As System.Windows.Forms.Button
    Friend WithEvents ButPoints2Minus As System.Windows.Forms.Button
    Friend WithEvents TextGames2 As System.Windows.Forms.TextBox
    Friend WithEvents ButGames2Plus As System.Windows.Forms.Button
    Friend WithEvents ButGames2Minus As System.Windows.Forms.Button
    Friend WithEvents TextSets2 As System.Windows.Forms.TextBox
    Friend WithEvents ButSets2Plus As System.Windows.Forms.Button
    Friend WithEvents ButSets2Minus As System.Windows.Forms.Button
End Class
