<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmGasPrices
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
        Me.TextPrice1 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextPrice2 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TextPrice3 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TextPrice4 = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Price 1"
        '
        'TextPrice1
        '
        Me.TextPrice1.Location = New System.Drawing.Point(80, 12)
        Me.TextPrice1.Name = "TextPrice1"
        Me.TextPrice1.Size = New System.Drawing.Size(80, 20)
        Me.TextPrice1.TabIndex = 1
        Me.TextPrice1.Text = "0.000"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 45)
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Price 2"
        '
        'TextPrice2
        '
        Me.TextPrice2.Location = New System.Drawing.Point(80, 42)
        Me.TextPrice2.Name = "TextPrice2"
        Me.TextPrice2.Size = New System.Drawing.Size(80, 20)
        Me.TextPrice2.TabIndex = 3
        Me.TextPrice2.Text = "0.000"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 75)
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Price 3"
        '
        'TextPrice3
        '
        Me.TextPrice3.Location = New System.Drawing.Point(80, 72)
        Me.TextPrice3.Name = "TextPrice3"
        Me.TextPrice3.Size = New System.Drawing.Size(80, 20)
        Me.TextPrice3.TabIndex = 5
        Me.TextPrice3.Text = "0.000"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 105)
        Me.Label4.Name = "Label4"
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Price 4"
        '
        'TextPrice4
        '
        Me.TextPrice4.Location = New System.Drawing.Point(80, 102)
        Me.TextPrice4.Name = "TextPrice4"
        Me.TextPrice4.Size = New System.Drawing.Size(80, 20)
        Me.TextPrice4.TabIndex = 7
        Me.TextPrice4.Text = "0.000"
        '
        'FrmGasPrices
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(180, 135)
        Me.Controls.Add(Me.TextPrice4)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TextPrice3)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TextPrice2)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TextPrice1)
        Me.Controls.Add(Me.Label1)
        Me.Name = "FrmGasPrices"
        Me.Text = "Gas Prices"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextPrice1 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextPrice2 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextPrice3 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TextPrice4 As System.Windows.Forms.TextBox
End Class
