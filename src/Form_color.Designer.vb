<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_color
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.Group_Color = New System.Windows.Forms.GroupBox()
        Me.btn_1 = New CustomControlsLib.MyButton()
        Me.btn_11 = New CustomControlsLib.MyButton()
        Me.btn_202 = New CustomControlsLib.MyButton()
        Me.btn_203 = New CustomControlsLib.MyButton()
        Me.btn_204 = New CustomControlsLib.MyButton()
        Me.btn_205 = New CustomControlsLib.MyButton()
        Me.btn_206 = New CustomControlsLib.MyButton()
        Me.btn_207 = New CustomControlsLib.MyButton()
        Me.btn_108 = New CustomControlsLib.MyButton()
        Me.btn_109 = New CustomControlsLib.MyButton()
        Me.btn_110 = New CustomControlsLib.MyButton()
        Me.btn_111 = New CustomControlsLib.MyButton()
        Me.btn_112 = New CustomControlsLib.MyButton()
        Me.btn_113 = New CustomControlsLib.MyButton()
        Me.btn_114 = New CustomControlsLib.MyButton()
        Me.btn_115 = New CustomControlsLib.MyButton()
        Me.btn_116 = New CustomControlsLib.MyButton()
        Me.btn_117 = New CustomControlsLib.MyButton()
        Me.Group_Color.SuspendLayout()
        Me.SuspendLayout()
        '
        'Group_Color
        '
        Me.Group_Color.Controls.Add(Me.btn_1)
        Me.Group_Color.Controls.Add(Me.btn_11)
        Me.Group_Color.Controls.Add(Me.btn_202)
        Me.Group_Color.Controls.Add(Me.btn_203)
        Me.Group_Color.Controls.Add(Me.btn_204)
        Me.Group_Color.Controls.Add(Me.btn_205)
        Me.Group_Color.Controls.Add(Me.btn_206)
        Me.Group_Color.Controls.Add(Me.btn_207)
        Me.Group_Color.Controls.Add(Me.btn_108)
        Me.Group_Color.Controls.Add(Me.btn_109)
        Me.Group_Color.Controls.Add(Me.btn_110)
        Me.Group_Color.Controls.Add(Me.btn_111)
        Me.Group_Color.Controls.Add(Me.btn_112)
        Me.Group_Color.Controls.Add(Me.btn_113)
        Me.Group_Color.Controls.Add(Me.btn_114)
        Me.Group_Color.Controls.Add(Me.btn_115)
        Me.Group_Color.Controls.Add(Me.btn_116)
        Me.Group_Color.Controls.Add(Me.btn_117)
        Me.Group_Color.BackColor = System.Drawing.Color.FromArgb(255, 245, 210)
        Me.Group_Color.ForeColor = System.Drawing.Color.Navy
        Me.Group_Color.Location = New System.Drawing.Point(3, -3)
        Me.Group_Color.Name = "Group_Color"
        Me.Group_Color.Size = New System.Drawing.Size(250, 265)
        '
        'btn_1
        '
        Me.btn_1.BorderColor = System.Drawing.Color.Gray
        Me.btn_1.AccessibleName = "1"
        Me.btn_1.Location = New System.Drawing.Point(10, 15)
        Me.btn_1.Name = "btn_1"
        Me.btn_1.Size = New System.Drawing.Size(110, 20)
        Me.btn_1.Text = "Current"
        '
        'btn_11
        '
        Me.btn_11.BorderColor = System.Drawing.Color.Gray
        Me.btn_11.AccessibleName = "11"
        Me.btn_11.Location = New System.Drawing.Point(10, 42)
        Me.btn_11.Name = "btn_11"
        Me.btn_11.Size = New System.Drawing.Size(110, 20)
        Me.btn_11.Text = "BG"
        '
        'btn_202
        '
        Me.btn_202.BorderColor = System.Drawing.Color.Gray
        Me.btn_202.AccessibleName = "202"
        Me.btn_202.Location = New System.Drawing.Point(10, 69)
        Me.btn_202.Name = "btn_202"
        Me.btn_202.Size = New System.Drawing.Size(110, 20)
        Me.btn_202.Text = "Misc"
        '
        'btn_203
        '
        Me.btn_203.BorderColor = System.Drawing.Color.Gray
        Me.btn_203.AccessibleName = "203"
        Me.btn_203.Location = New System.Drawing.Point(10, 96)
        Me.btn_203.Name = "btn_203"
        Me.btn_203.Size = New System.Drawing.Size(110, 20)
        Me.btn_203.Text = "Cs137"
        '
        'btn_204
        '
        Me.btn_204.BorderColor = System.Drawing.Color.Gray
        Me.btn_204.AccessibleName = "204"
        Me.btn_204.Location = New System.Drawing.Point(10, 123)
        Me.btn_204.Name = "btn_204"
        Me.btn_204.Size = New System.Drawing.Size(110, 20)
        Me.btn_204.Text = "Cs134"
        '
        'btn_205
        '
        Me.btn_205.BorderColor = System.Drawing.Color.Gray
        Me.btn_205.AccessibleName = "205"
        Me.btn_205.Location = New System.Drawing.Point(10, 150)
        Me.btn_205.Name = "btn_205"
        Me.btn_205.Size = New System.Drawing.Size(110, 20)
        Me.btn_205.Text = "K40"
        '
        'btn_206
        '
        Me.btn_206.BorderColor = System.Drawing.Color.Gray
        Me.btn_206.AccessibleName = "206"
        Me.btn_206.Location = New System.Drawing.Point(10, 177)
        Me.btn_206.Name = "btn_206"
        Me.btn_206.Size = New System.Drawing.Size(110, 20)
        Me.btn_206.Text = "U Ser"
        '
        'btn_207
        '
        Me.btn_207.BorderColor = System.Drawing.Color.Gray
        Me.btn_207.AccessibleName = "207"
        Me.btn_207.Location = New System.Drawing.Point(10, 204)
        Me.btn_207.Name = "btn_207"
        Me.btn_207.Size = New System.Drawing.Size(110, 20)
        Me.btn_207.Text = "Th Ser"
        '
        'btn_108
        '
        Me.btn_108.BorderColor = System.Drawing.Color.Gray
        Me.btn_108.AccessibleName = "108"
        Me.btn_108.Location = New System.Drawing.Point(10, 231)
        Me.btn_108.Name = "btn_108"
        Me.btn_108.Size = New System.Drawing.Size(110, 20)
        Me.btn_108.Text = "Ref1"
        '
        'btn_109
        '
        Me.btn_109.BorderColor = System.Drawing.Color.Gray
        Me.btn_109.AccessibleName = "109"
        Me.btn_109.Location = New System.Drawing.Point(130, 15)
        Me.btn_109.Name = "btn_109"
        Me.btn_109.Size = New System.Drawing.Size(110, 20)
        Me.btn_109.Text = "Ref2"
        '
        'btn_110
        '
        Me.btn_110.BorderColor = System.Drawing.Color.Gray
        Me.btn_110.AccessibleName = "110"
        Me.btn_110.Location = New System.Drawing.Point(130, 42)
        Me.btn_110.Name = "btn_110"
        Me.btn_110.Size = New System.Drawing.Size(110, 20)
        Me.btn_110.Text = "Ref3"
        '
        'btn_111
        '
        Me.btn_111.BorderColor = System.Drawing.Color.Gray
        Me.btn_111.AccessibleName = "111"
        Me.btn_111.Location = New System.Drawing.Point(130, 69)
        Me.btn_111.Name = "btn_111"
        Me.btn_111.Size = New System.Drawing.Size(110, 20)
        Me.btn_111.Text = "Ref4"
        '
        'btn_112
        '
        Me.btn_112.BorderColor = System.Drawing.Color.Gray
        Me.btn_112.AccessibleName = "112"
        Me.btn_112.Location = New System.Drawing.Point(130, 96)
        Me.btn_112.Name = "btn_112"
        Me.btn_112.Size = New System.Drawing.Size(110, 20)
        Me.btn_112.Text = "Ref5"
        '
        'btn_113
        '
        Me.btn_113.BorderColor = System.Drawing.Color.Gray
        Me.btn_113.AccessibleName = "113"
        Me.btn_113.Location = New System.Drawing.Point(130, 123)
        Me.btn_113.Name = "btn_113"
        Me.btn_113.Size = New System.Drawing.Size(110, 20)
        Me.btn_113.Text = "Ref6"
        '
        'btn_114
        '
        Me.btn_114.BorderColor = System.Drawing.Color.Gray
        Me.btn_114.AccessibleName = "114"
        Me.btn_114.Location = New System.Drawing.Point(130, 150)
        Me.btn_114.Name = "btn_114"
        Me.btn_114.Size = New System.Drawing.Size(110, 20)
        Me.btn_114.Text = "Ref7"
        '
        'btn_115
        '
        Me.btn_115.BorderColor = System.Drawing.Color.Gray
        Me.btn_115.AccessibleName = "115"
        Me.btn_115.Location = New System.Drawing.Point(130, 177)
        Me.btn_115.Name = "btn_115"
        Me.btn_115.Size = New System.Drawing.Size(110, 20)
        Me.btn_115.Text = "Ref8"
        '
        'btn_116
        '
        Me.btn_116.BorderColor = System.Drawing.Color.Gray
        Me.btn_116.AccessibleName = "116"
        Me.btn_116.Location = New System.Drawing.Point(130, 204)
        Me.btn_116.Name = "btn_116"
        Me.btn_116.Size = New System.Drawing.Size(110, 20)
        Me.btn_116.Text = "Ref9"
        '
        'btn_117
        '
        Me.btn_117.BorderColor = System.Drawing.Color.Gray
        Me.btn_117.AccessibleName = "117"
        Me.btn_117.Location = New System.Drawing.Point(130, 231)
        Me.btn_117.Name = "btn_117"
        Me.btn_117.Size = New System.Drawing.Size(110, 20)
        Me.btn_117.Text = "Ref10"
        '
        'Form_color
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(256, 265)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.ShowInTaskbar = False
        Me.Text = "Colours"
        Me.Controls.Add(Me.Group_Color)
        Me.Name = "Form_color"
        Me.Group_Color.ResumeLayout(False)
        Me.Group_Color.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Group_Color As System.Windows.Forms.GroupBox
    Friend WithEvents btn_1 As CustomControlsLib.MyButton
    Friend WithEvents btn_11 As CustomControlsLib.MyButton
    Friend WithEvents btn_202 As CustomControlsLib.MyButton
    Friend WithEvents btn_203 As CustomControlsLib.MyButton
    Friend WithEvents btn_204 As CustomControlsLib.MyButton
    Friend WithEvents btn_205 As CustomControlsLib.MyButton
    Friend WithEvents btn_206 As CustomControlsLib.MyButton
    Friend WithEvents btn_207 As CustomControlsLib.MyButton
    Friend WithEvents btn_108 As CustomControlsLib.MyButton
    Friend WithEvents btn_109 As CustomControlsLib.MyButton
    Friend WithEvents btn_110 As CustomControlsLib.MyButton
    Friend WithEvents btn_111 As CustomControlsLib.MyButton
    Friend WithEvents btn_112 As CustomControlsLib.MyButton
    Friend WithEvents btn_113 As CustomControlsLib.MyButton
    Friend WithEvents btn_114 As CustomControlsLib.MyButton
    Friend WithEvents btn_115 As CustomControlsLib.MyButton
    Friend WithEvents btn_116 As CustomControlsLib.MyButton
    Friend WithEvents btn_117 As CustomControlsLib.MyButton
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
End Class
