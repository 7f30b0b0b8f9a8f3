<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_BSpectrum
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.lbl_Dir = New System.Windows.Forms.Label()
        Me.lst_Files = New System.Windows.Forms.ListBox()
        Me.btn_BS_Load = New CustomControlsLib.MyButton()
        Me.SuspendLayout()
        '
        'lbl_Dir
        '
        Me.lbl_Dir.AutoSize = True
        Me.lbl_Dir.Location = New System.Drawing.Point(8, 8)
        Me.lbl_Dir.Name = "lbl_Dir"
        Me.lbl_Dir.Text = ""
        '
        'lst_Files
        '
        Me.lst_Files.Location = New System.Drawing.Point(8, 28)
        Me.lst_Files.Name = "lst_Files"
        Me.lst_Files.Size = New System.Drawing.Size(300, 260)
        '
        'btn_BS_Load
        '
        Me.btn_BS_Load.BorderColor = System.Drawing.Color.Gray
        Me.btn_BS_Load.AccessibleName = "1"
        Me.btn_BS_Load.Location = New System.Drawing.Point(233, 295)
        Me.btn_BS_Load.Name = "btn_BS_Load"
        Me.btn_BS_Load.Size = New System.Drawing.Size(75, 20)
        Me.btn_BS_Load.Text = "Load"
        '
        'Form_BSpectrum
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(316, 322)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.ShowInTaskbar = False
        Me.Text = "Spectrum browser"
        Me.Controls.Add(Me.btn_BS_Load)
        Me.Controls.Add(Me.lst_Files)
        Me.Controls.Add(Me.lbl_Dir)
        Me.Name = "Form_BSpectrum"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lbl_Dir As System.Windows.Forms.Label
    Friend WithEvents lst_Files As System.Windows.Forms.ListBox
    Friend WithEvents btn_BS_Load As CustomControlsLib.MyButton
End Class
