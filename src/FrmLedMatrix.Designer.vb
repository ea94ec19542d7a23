<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmLedMatrix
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
        Me.TextLine = New System.Windows.Forms.TextBox()
        Me.ButSend = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'TextLine
        '
        Me.TextLine.Location = New System.Drawing.Point(12, 14)
        Me.TextLine.Name = "TextLine"
        Me.TextLine.Size = New System.Drawing.Size(190, 20)
        Me.TextLine.TabIndex = 0
        '
        'ButSend
        '
        Me.ButSend.Location = New System.Drawing.Point(213, 12)
        Me.ButSend.Name = "ButSend"
        Me.ButSend.Size = New System.Drawing.Size(75, 24)
        Me.ButSend.TabIndex = 1
        Me.ButSend.Text = "Send"
        Me.ButSend.UseVisualStyleBackColor = True
        '
        'FrmLedMatrix
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(300, 50)
        Me.Controls.Add(Me.ButSend)
        Me.Controls.Add(Me.TextLine)
        Me.Name = "FrmLedMatrix"
        Me.Text = "LED Matrix"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextLine As System.Windows.Forms.TextBox
    Friend WithEvents ButSend As System.Windows.Forms.Button
End Class
