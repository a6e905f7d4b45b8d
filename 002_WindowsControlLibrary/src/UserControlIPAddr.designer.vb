<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UserControlIPAddr
    Inherits System.Windows.Forms.UserControl

    'UserControl 重写 Dispose，以清理组件列表。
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

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.MaskedTextBoxFourth = New System.Windows.Forms.MaskedTextBox()
        Me.MaskedTextBoxThird = New System.Windows.Forms.MaskedTextBox()
        Me.MaskedTextBoxSecond = New System.Windows.Forms.MaskedTextBox()
        Me.MaskedTextBoxFirst = New System.Windows.Forms.MaskedTextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'MaskedTextBoxFourth
        '
        Me.MaskedTextBoxFourth.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MaskedTextBoxFourth.Location = New System.Drawing.Point(144, 4)
        Me.MaskedTextBoxFourth.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.MaskedTextBoxFourth.Mask = "000"
        Me.MaskedTextBoxFourth.Name = "MaskedTextBoxFourth"
        Me.MaskedTextBoxFourth.Size = New System.Drawing.Size(27, 18)
        Me.MaskedTextBoxFourth.TabIndex = 10
        Me.MaskedTextBoxFourth.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MaskedTextBoxThird
        '
        Me.MaskedTextBoxThird.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MaskedTextBoxThird.Location = New System.Drawing.Point(97, 4)
        Me.MaskedTextBoxThird.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.MaskedTextBoxThird.Mask = "000"
        Me.MaskedTextBoxThird.Name = "MaskedTextBoxThird"
        Me.MaskedTextBoxThird.Size = New System.Drawing.Size(27, 18)
        Me.MaskedTextBoxThird.TabIndex = 9
        Me.MaskedTextBoxThird.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MaskedTextBoxSecond
        '
        Me.MaskedTextBoxSecond.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MaskedTextBoxSecond.Location = New System.Drawing.Point(51, 4)
        Me.MaskedTextBoxSecond.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.MaskedTextBoxSecond.Mask = "000"
        Me.MaskedTextBoxSecond.Name = "MaskedTextBoxSecond"
        Me.MaskedTextBoxSecond.Size = New System.Drawing.Size(27, 18)
        Me.MaskedTextBoxSecond.TabIndex = 8
        Me.MaskedTextBoxSecond.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MaskedTextBoxFirst
        '
        Me.MaskedTextBoxFirst.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MaskedTextBoxFirst.Location = New System.Drawing.Point(4, 4)
        Me.MaskedTextBoxFirst.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.MaskedTextBoxFirst.Mask = "000"
        Me.MaskedTextBoxFirst.Name = "MaskedTextBoxFirst"
        Me.MaskedTextBoxFirst.Size = New System.Drawing.Size(27, 18)
        Me.MaskedTextBoxFirst.TabIndex = 7
        Me.MaskedTextBoxFirst.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(131, 6)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(15, 15)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "."
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(84, 6)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(15, 15)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "."
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(37, 6)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(15, 15)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "."
        '
        'UserControlIPAddr
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Controls.Add(Me.MaskedTextBoxFourth)
        Me.Controls.Add(Me.MaskedTextBoxThird)
        Me.Controls.Add(Me.MaskedTextBoxSecond)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.MaskedTextBoxFirst)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label3)
        Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Name = "UserControlIPAddr"
        Me.Size = New System.Drawing.Size(173, 23)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents MaskedTextBoxFourth As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MaskedTextBoxThird As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MaskedTextBoxSecond As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MaskedTextBoxFirst As System.Windows.Forms.MaskedTextBox

End Class
