<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_Refs
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Group_Refs = New System.Windows.Forms.GroupBox()
        Me.btn_S0 = New CustomControlsLib.MyButton()
        Me.btn_L0 = New CustomControlsLib.MyButton()
        Me.btn_C0 = New CustomControlsLib.MyButton()
        Me.btn_F0 = New CustomControlsLib.MyButton()
        Me.btn_S1 = New CustomControlsLib.MyButton()
        Me.btn_L1 = New CustomControlsLib.MyButton()
        Me.btn_C1 = New CustomControlsLib.MyButton()
        Me.btn_F1 = New CustomControlsLib.MyButton()
        Me.btn_S2 = New CustomControlsLib.MyButton()
        Me.btn_L2 = New CustomControlsLib.MyButton()
        Me.btn_C2 = New CustomControlsLib.MyButton()
        Me.btn_F2 = New CustomControlsLib.MyButton()
        Me.btn_S3 = New CustomControlsLib.MyButton()
        Me.btn_L3 = New CustomControlsLib.MyButton()
        Me.btn_C3 = New CustomControlsLib.MyButton()
        Me.btn_F3 = New CustomControlsLib.MyButton()
        Me.btn_S4 = New CustomControlsLib.MyButton()
        Me.btn_L4 = New CustomControlsLib.MyButton()
        Me.btn_C4 = New CustomControlsLib.MyButton()
        Me.btn_F4 = New CustomControlsLib.MyButton()
        Me.btn_S5 = New CustomControlsLib.MyButton()
        Me.btn_L5 = New CustomControlsLib.MyButton()
        Me.btn_C5 = New CustomControlsLib.MyButton()
        Me.btn_F5 = New CustomControlsLib.MyButton()
        Me.btn_S6 = New CustomControlsLib.MyButton()
        Me.btn_L6 = New CustomControlsLib.MyButton()
        Me.btn_C6 = New CustomControlsLib.MyButton()
        Me.btn_F6 = New CustomControlsLib.MyButton()
        Me.btn_S7 = New CustomControlsLib.MyButton()
        Me.btn_L7 = New CustomControlsLib.MyButton()
        Me.btn_C7 = New CustomControlsLib.MyButton()
        Me.btn_F7 = New CustomControlsLib.MyButton()
        Me.btn_S8 = New CustomControlsLib.MyButton()
        Me.btn_L8 = New CustomControlsLib.MyButton()
        Me.btn_C8 = New CustomControlsLib.MyButton()
        Me.btn_F8 = New CustomControlsLib.MyButton()
        Me.btn_S9 = New CustomControlsLib.MyButton()
        Me.btn_L9 = New CustomControlsLib.MyButton()
        Me.btn_C9 = New CustomControlsLib.MyButton()
        Me.btn_F9 = New CustomControlsLib.MyButton()
        Me.btn_S10 = New CustomControlsLib.MyButton()
        Me.btn_L10 = New CustomControlsLib.MyButton()
        Me.btn_C10 = New CustomControlsLib.MyButton()
        Me.btn_F10 = New CustomControlsLib.MyButton()
        Me.btn_S11 = New CustomControlsLib.MyButton()
        Me.btn_L11 = New CustomControlsLib.MyButton()
        Me.btn_C11 = New CustomControlsLib.MyButton()
        Me.btn_F11 = New CustomControlsLib.MyButton()
        Me.Group_Refs.SuspendLayout()
        Me.SuspendLayout()
        '
        'Group_Refs
        '
        Me.Group_Refs.Controls.Add(Me.btn_S0)
        Me.Group_Refs.Controls.Add(Me.btn_L0)
        Me.Group_Refs.Controls.Add(Me.btn_C0)
        Me.Group_Refs.Controls.Add(Me.btn_F0)
        Me.Group_Refs.Controls.Add(Me.btn_S1)
        Me.Group_Refs.Controls.Add(Me.btn_L1)
        Me.Group_Refs.Controls.Add(Me.btn_C1)
        Me.Group_Refs.Controls.Add(Me.btn_F1)
        Me.Group_Refs.Controls.Add(Me.btn_S2)
        Me.Group_Refs.Controls.Add(Me.btn_L2)
        Me.Group_Refs.Controls.Add(Me.btn_C2)
        Me.Group_Refs.Controls.Add(Me.btn_F2)
        Me.Group_Refs.Controls.Add(Me.btn_S3)
        Me.Group_Refs.Controls.Add(Me.btn_L3)
        Me.Group_Refs.Controls.Add(Me.btn_C3)
        Me.Group_Refs.Controls.Add(Me.btn_F3)
        Me.Group_Refs.Controls.Add(Me.btn_S4)
        Me.Group_Refs.Controls.Add(Me.btn_L4)
        Me.Group_Refs.Controls.Add(Me.btn_C4)
        Me.Group_Refs.Controls.Add(Me.btn_F4)
        Me.Group_Refs.Controls.Add(Me.btn_S5)
        Me.Group_Refs.Controls.Add(Me.btn_L5)
        Me.Group_Refs.Controls.Add(Me.btn_C5)
        Me.Group_Refs.Controls.Add(Me.btn_F5)
        Me.Group_Refs.Controls.Add(Me.btn_S6)
        Me.Group_Refs.Controls.Add(Me.btn_L6)
        Me.Group_Refs.Controls.Add(Me.btn_C6)
        Me.Group_Refs.Controls.Add(Me.btn_F6)
        Me.Group_Refs.Controls.Add(Me.btn_S7)
        Me.Group_Refs.Controls.Add(Me.btn_L7)
        Me.Group_Refs.Controls.Add(Me.btn_C7)
        Me.Group_Refs.Controls.Add(Me.btn_F7)
        Me.Group_Refs.Controls.Add(Me.btn_S8)
        Me.Group_Refs.Controls.Add(Me.btn_L8)
        Me.Group_Refs.Controls.Add(Me.btn_C8)
        Me.Group_Refs.Controls.Add(Me.btn_F8)
        Me.Group_Refs.Controls.Add(Me.btn_S9)
        Me.Group_Refs.Controls.Add(Me.btn_L9)
        Me.Group_Refs.Controls.Add(Me.btn_C9)
        Me.Group_Refs.Controls.Add(Me.btn_F9)
        Me.Group_Refs.Controls.Add(Me.btn_S10)
        Me.Group_Refs.Controls.Add(Me.btn_L10)
        Me.Group_Refs.Controls.Add(Me.btn_C10)
        Me.Group_Refs.Controls.Add(Me.btn_F10)
        Me.Group_Refs.Controls.Add(Me.btn_S11)
        Me.Group_Refs.Controls.Add(Me.btn_L11)
        Me.Group_Refs.Controls.Add(Me.btn_C11)
        Me.Group_Refs.Controls.Add(Me.btn_F11)
        Me.Group_Refs.BackColor = System.Drawing.Color.FromArgb(255, 245, 210)
        Me.Group_Refs.ForeColor = System.Drawing.Color.Navy
        Me.Group_Refs.Location = New System.Drawing.Point(3, -3)
        Me.Group_Refs.Name = "Group_Refs"
        Me.Group_Refs.Size = New System.Drawing.Size(330, 345)
        '
        'btn_S0
        '
        Me.btn_S0.BorderColor = System.Drawing.Color.Gray
        Me.btn_S0.CheckButton = True
        Me.btn_S0.AccessibleName = "0"
        Me.btn_S0.Location = New System.Drawing.Point(10, 15)
        Me.btn_S0.Name = "btn_S0"
        Me.btn_S0.Size = New System.Drawing.Size(60, 20)
        Me.btn_S0.Text = "Show"
        '
        'btn_L0
        '
        Me.btn_L0.BorderColor = System.Drawing.Color.Gray
        Me.btn_L0.AccessibleName = "0"
        Me.btn_L0.Location = New System.Drawing.Point(75, 15)
        Me.btn_L0.Name = "btn_L0"
        Me.btn_L0.Size = New System.Drawing.Size(110, 20)
        Me.btn_L0.Text = "BG"
        '
        'btn_C0
        '
        Me.btn_C0.BorderColor = System.Drawing.Color.Gray
        Me.btn_C0.AccessibleName = "0"
        Me.btn_C0.Location = New System.Drawing.Point(190, 15)
        Me.btn_C0.Name = "btn_C0"
        Me.btn_C0.Size = New System.Drawing.Size(60, 20)
        Me.btn_C0.Text = "Color"
        '
        'btn_F0
        '
        Me.btn_F0.BorderColor = System.Drawing.Color.Gray
        Me.btn_F0.AccessibleName = "0"
        Me.btn_F0.Location = New System.Drawing.Point(255, 15)
        Me.btn_F0.Name = "btn_F0"
        Me.btn_F0.Size = New System.Drawing.Size(60, 20)
        Me.btn_F0.Text = "Filter"
        '
        'btn_S1
        '
        Me.btn_S1.BorderColor = System.Drawing.Color.Gray
        Me.btn_S1.CheckButton = True
        Me.btn_S1.AccessibleName = "1"
        Me.btn_S1.Location = New System.Drawing.Point(10, 42)
        Me.btn_S1.Name = "btn_S1"
        Me.btn_S1.Size = New System.Drawing.Size(60, 20)
        Me.btn_S1.Text = "Show"
        '
        'btn_L1
        '
        Me.btn_L1.BorderColor = System.Drawing.Color.Gray
        Me.btn_L1.AccessibleName = "1"
        Me.btn_L1.Location = New System.Drawing.Point(75, 42)
        Me.btn_L1.Name = "btn_L1"
        Me.btn_L1.Size = New System.Drawing.Size(110, 20)
        Me.btn_L1.Text = "Ref1"
        '
        'btn_C1
        '
        Me.btn_C1.BorderColor = System.Drawing.Color.Gray
        Me.btn_C1.AccessibleName = "1"
        Me.btn_C1.Location = New System.Drawing.Point(190, 42)
        Me.btn_C1.Name = "btn_C1"
        Me.btn_C1.Size = New System.Drawing.Size(60, 20)
        Me.btn_C1.Text = "Color"
        '
        'btn_F1
        '
        Me.btn_F1.BorderColor = System.Drawing.Color.Gray
        Me.btn_F1.AccessibleName = "1"
        Me.btn_F1.Location = New System.Drawing.Point(255, 42)
        Me.btn_F1.Name = "btn_F1"
        Me.btn_F1.Size = New System.Drawing.Size(60, 20)
        Me.btn_F1.Text = "Filter"
        '
        'btn_S2
        '
        Me.btn_S2.BorderColor = System.Drawing.Color.Gray
        Me.btn_S2.CheckButton = True
        Me.btn_S2.AccessibleName = "2"
        Me.btn_S2.Location = New System.Drawing.Point(10, 69)
        Me.btn_S2.Name = "btn_S2"
        Me.btn_S2.Size = New System.Drawing.Size(60, 20)
        Me.btn_S2.Text = "Show"
        '
        'btn_L2
        '
        Me.btn_L2.BorderColor = System.Drawing.Color.Gray
        Me.btn_L2.AccessibleName = "2"
        Me.btn_L2.Location = New System.Drawing.Point(75, 69)
        Me.btn_L2.Name = "btn_L2"
        Me.btn_L2.Size = New System.Drawing.Size(110, 20)
        Me.btn_L2.Text = "Ref2"
        '
        'btn_C2
        '
        Me.btn_C2.BorderColor = System.Drawing.Color.Gray
        Me.btn_C2.AccessibleName = "2"
        Me.btn_C2.Location = New System.Drawing.Point(190, 69)
        Me.btn_C2.Name = "btn_C2"
        Me.btn_C2.Size = New System.Drawing.Size(60, 20)
        Me.btn_C2.Text = "Color"
        '
        'btn_F2
        '
        Me.btn_F2.BorderColor = System.Drawing.Color.Gray
        Me.btn_F2.AccessibleName = "2"
        Me.btn_F2.Location = New System.Drawing.Point(255, 69)
        Me.btn_F2.Name = "btn_F2"
        Me.btn_F2.Size = New System.Drawing.Size(60, 20)
        Me.btn_F2.Text = "Filter"
        '
        'btn_S3
        '
        Me.btn_S3.BorderColor = System.Drawing.Color.Gray
        Me.btn_S3.CheckButton = True
        Me.btn_S3.AccessibleName = "3"
        Me.btn_S3.Location = New System.Drawing.Point(10, 96)
        Me.btn_S3.Name = "btn_S3"
        Me.btn_S3.Size = New System.Drawing.Size(60, 20)
        Me.btn_S3.Text = "Show"
        '
        'btn_L3
        '
        Me.btn_L3.BorderColor = System.Drawing.Color.Gray
        Me.btn_L3.AccessibleName = "3"
        Me.btn_L3.Location = New System.Drawing.Point(75, 96)
        Me.btn_L3.Name = "btn_L3"
        Me.btn_L3.Size = New System.Drawing.Size(110, 20)
        Me.btn_L3.Text = "Ref3"
        '
        'btn_C3
        '
        Me.btn_C3.BorderColor = System.Drawing.Color.Gray
        Me.btn_C3.AccessibleName = "3"
        Me.btn_C3.Location = New System.Drawing.Point(190, 96)
        Me.btn_C3.Name = "btn_C3"
        Me.btn_C3.Size = New System.Drawing.Size(60, 20)
        Me.btn_C3.Text = "Color"
        '
        'btn_F3
        '
        Me.btn_F3.BorderColor = System.Drawing.Color.Gray
        Me.btn_F3.AccessibleName = "3"
        Me.btn_F3.Location = New System.Drawing.Point(255, 96)
        Me.btn_F3.Name = "btn_F3"
        Me.btn_F3.Size = New System.Drawing.Size(60, 20)
        Me.btn_F3.Text = "Filter"
        '
        'btn_S4
        '
        Me.btn_S4.BorderColor = System.Drawing.Color.Gray
        Me.btn_S4.CheckButton = True
        Me.btn_S4.AccessibleName = "4"
        Me.btn_S4.Location = New System.Drawing.Point(10, 123)
        Me.btn_S4.Name = "btn_S4"
        Me.btn_S4.Size = New System.Drawing.Size(60, 20)
        Me.btn_S4.Text = "Show"
        '
        'btn_L4
        '
        Me.btn_L4.BorderColor = System.Drawing.Color.Gray
        Me.btn_L4.AccessibleName = "4"
        Me.btn_L4.Location = New System.Drawing.Point(75, 123)
        Me.btn_L4.Name = "btn_L4"
        Me.btn_L4.Size = New System.Drawing.Size(110, 20)
        Me.btn_L4.Text = "Ref4"
        '
        'btn_C4
        '
        Me.btn_C4.BorderColor = System.Drawing.Color.Gray
        Me.btn_C4.AccessibleName = "4"
        Me.btn_C4.Location = New System.Drawing.Point(190, 123)
        Me.btn_C4.Name = "btn_C4"
        Me.btn_C4.Size = New System.Drawing.Size(60, 20)
        Me.btn_C4.Text = "Color"
        '
        'btn_F4
        '
        Me.btn_F4.BorderColor = System.Drawing.Color.Gray
        Me.btn_F4.AccessibleName = "4"
        Me.btn_F4.Location = New System.Drawing.Point(255, 123)
        Me.btn_F4.Name = "btn_F4"
        Me.btn_F4.Size = New System.Drawing.Size(60, 20)
        Me.btn_F4.Text = "Filter"
        '
        'btn_S5
        '
        Me.btn_S5.BorderColor = System.Drawing.Color.Gray
        Me.btn_S5.CheckButton = True
        Me.btn_S5.AccessibleName = "5"
        Me.btn_S5.Location = New System.Drawing.Point(10, 150)
        Me.btn_S5.Name = "btn_S5"
        Me.btn_S5.Size = New System.Drawing.Size(60, 20)
        Me.btn_S5.Text = "Show"
        '
        'btn_L5
        '
        Me.btn_L5.BorderColor = System.Drawing.Color.Gray
        Me.btn_L5.AccessibleName = "5"
        Me.btn_L5.Location = New System.Drawing.Point(75, 150)
        Me.btn_L5.Name = "btn_L5"
        Me.btn_L5.Size = New System.Drawing.Size(110, 20)
        Me.btn_L5.Text = "Ref5"
        '
        'btn_C5
        '
        Me.btn_C5.BorderColor = System.Drawing.Color.Gray
        Me.btn_C5.AccessibleName = "5"
        Me.btn_C5.Location = New System.Drawing.Point(190, 150)
        Me.btn_C5.Name = "btn_C5"
        Me.btn_C5.Size = New System.Drawing.Size(60, 20)
        Me.btn_C5.Text = "Color"
        '
        'btn_F5
        '
        Me.btn_F5.BorderColor = System.Drawing.Color.Gray
        Me.btn_F5.AccessibleName = "5"
        Me.btn_F5.Location = New System.Drawing.Point(255, 150)
        Me.btn_F5.Name = "btn_F5"
        Me.btn_F5.Size = New System.Drawing.Size(60, 20)
        Me.btn_F5.Text = "Filter"
        '
        'btn_S6
        '
        Me.btn_S6.BorderColor = System.Drawing.Color.Gray
        Me.btn_S6.CheckButton = True
        Me.btn_S6.AccessibleName = "6"
        Me.btn_S6.Location = New System.Drawing.Point(10, 177)
        Me.btn_S6.Name = "btn_S6"
        Me.btn_S6.Size = New System.Drawing.Size(60, 20)
        Me.btn_S6.Text = "Show"
        '
        'btn_L6
        '
        Me.btn_L6.BorderColor = System.Drawing.Color.Gray
        Me.btn_L6.AccessibleName = "6"
        Me.btn_L6.Location = New System.Drawing.Point(75, 177)
        Me.btn_L6.Name = "btn_L6"
        Me.btn_L6.Size = New System.Drawing.Size(110, 20)
        Me.btn_L6.Text = "Ref6"
        '
        'btn_C6
        '
        Me.btn_C6.BorderColor = System.Drawing.Color.Gray
        Me.btn_C6.AccessibleName = "6"
        Me.btn_C6.Location = New System.Drawing.Point(190, 177)
        Me.btn_C6.Name = "btn_C6"
        Me.btn_C6.Size = New System.Drawing.Size(60, 20)
        Me.btn_C6.Text = "Color"
        '
        'btn_F6
        '
        Me.btn_F6.BorderColor = System.Drawing.Color.Gray
        Me.btn_F6.AccessibleName = "6"
        Me.btn_F6.Location = New System.Drawing.Point(255, 177)
        Me.btn_F6.Name = "btn_F6"
        Me.btn_F6.Size = New System.Drawing.Size(60, 20)
        Me.btn_F6.Text = "Filter"
        '
        'btn_S7
        '
        Me.btn_S7.BorderColor = System.Drawing.Color.Gray
        Me.btn_S7.CheckButton = True
        Me.btn_S7.AccessibleName = "7"
        Me.btn_S7.Location = New System.Drawing.Point(10, 204)
        Me.btn_S7.Name = "btn_S7"
        Me.btn_S7.Size = New System.Drawing.Size(60, 20)
        Me.btn_S7.Text = "Show"
        '
        'btn_L7
        '
        Me.btn_L7.BorderColor = System.Drawing.Color.Gray
        Me.btn_L7.AccessibleName = "7"
        Me.btn_L7.Location = New System.Drawing.Point(75, 204)
        Me.btn_L7.Name = "btn_L7"
        Me.btn_L7.Size = New System.Drawing.Size(110, 20)
        Me.btn_L7.Text = "Ref7"
        '
        'btn_C7
        '
        Me.btn_C7.BorderColor = System.Drawing.Color.Gray
        Me.btn_C7.AccessibleName = "7"
        Me.btn_C7.Location = New System.Drawing.Point(190, 204)
        Me.btn_C7.Name = "btn_C7"
        Me.btn_C7.Size = New System.Drawing.Size(60, 20)
        Me.btn_C7.Text = "Color"
        '
        'btn_F7
        '
        Me.btn_F7.BorderColor = System.Drawing.Color.Gray
        Me.btn_F7.AccessibleName = "7"
        Me.btn_F7.Location = New System.Drawing.Point(255, 204)
        Me.btn_F7.Name = "btn_F7"
        Me.btn_F7.Size = New System.Drawing.Size(60, 20)
        Me.btn_F7.Text = "Filter"
        '
        'btn_S8
        '
        Me.btn_S8.BorderColor = System.Drawing.Color.Gray
        Me.btn_S8.CheckButton = True
        Me.btn_S8.AccessibleName = "8"
        Me.btn_S8.Location = New System.Drawing.Point(10, 231)
        Me.btn_S8.Name = "btn_S8"
        Me.btn_S8.Size = New System.Drawing.Size(60, 20)
        Me.btn_S8.Text = "Show"
        '
        'btn_L8
        '
        Me.btn_L8.BorderColor = System.Drawing.Color.Gray
        Me.btn_L8.AccessibleName = "8"
        Me.btn_L8.Location = New System.Drawing.Point(75, 231)
        Me.btn_L8.Name = "btn_L8"
        Me.btn_L8.Size = New System.Drawing.Size(110, 20)
        Me.btn_L8.Text = "Ref8"
        '
        'btn_C8
        '
        Me.btn_C8.BorderColor = System.Drawing.Color.Gray
        Me.btn_C8.AccessibleName = "8"
        Me.btn_C8.Location = New System.Drawing.Point(190, 231)
        Me.btn_C8.Name = "btn_C8"
        Me.btn_C8.Size = New System.Drawing.Size(60, 20)
        Me.btn_C8.Text = "Color"
        '
        'btn_F8
        '
        Me.btn_F8.BorderColor = System.Drawing.Color.Gray
        Me.btn_F8.AccessibleName = "8"
        Me.btn_F8.Location = New System.Drawing.Point(255, 231)
        Me.btn_F8.Name = "btn_F8"
        Me.btn_F8.Size = New System.Drawing.Size(60, 20)
        Me.btn_F8.Text = "Filter"
        '
        'btn_S9
        '
        Me.btn_S9.BorderColor = System.Drawing.Color.Gray
        Me.btn_S9.CheckButton = True
        Me.btn_S9.AccessibleName = "9"
        Me.btn_S9.Location = New System.Drawing.Point(10, 258)
        Me.btn_S9.Name = "btn_S9"
        Me.btn_S9.Size = New System.Drawing.Size(60, 20)
        Me.btn_S9.Text = "Show"
        '
        'btn_L9
        '
        Me.btn_L9.BorderColor = System.Drawing.Color.Gray
        Me.btn_L9.AccessibleName = "9"
        Me.btn_L9.Location = New System.Drawing.Point(75, 258)
        Me.btn_L9.Name = "btn_L9"
        Me.btn_L9.Size = New System.Drawing.Size(110, 20)
        Me.btn_L9.Text = "Ref9"
        '
        'btn_C9
        '
        Me.btn_C9.BorderColor = System.Drawing.Color.Gray
        Me.btn_C9.AccessibleName = "9"
        Me.btn_C9.Location = New System.Drawing.Point(190, 258)
        Me.btn_C9.Name = "btn_C9"
        Me.btn_C9.Size = New System.Drawing.Size(60, 20)
        Me.btn_C9.Text = "Color"
        '
        'btn_F9
        '
        Me.btn_F9.BorderColor = System.Drawing.Color.Gray
        Me.btn_F9.AccessibleName = "9"
        Me.btn_F9.Location = New System.Drawing.Point(255, 258)
        Me.btn_F9.Name = "btn_F9"
        Me.btn_F9.Size = New System.Drawing.Size(60, 20)
        Me.btn_F9.Text = "Filter"
        '
        'btn_S10
        '
        Me.btn_S10.BorderColor = System.Drawing.Color.Gray
        Me.btn_S10.CheckButton = True
        Me.btn_S10.AccessibleName = "10"
        Me.btn_S10.Location = New System.Drawing.Point(10, 285)
        Me.btn_S10.Name = "btn_S10"
        Me.btn_S10.Size = New System.Drawing.Size(60, 20)
        Me.btn_S10.Text = "Show"
        '
        'btn_L10
        '
        Me.btn_L10.BorderColor = System.Drawing.Color.Gray
        Me.btn_L10.AccessibleName = "10"
        Me.btn_L10.Location = New System.Drawing.Point(75, 285)
        Me.btn_L10.Name = "btn_L10"
        Me.btn_L10.Size = New System.Drawing.Size(110, 20)
        Me.btn_L10.Text = "Ref10"
        '
        'btn_C10
        '
        Me.btn_C10.BorderColor = System.Drawing.Color.Gray
        Me.btn_C10.AccessibleName = "10"
        Me.btn_C10.Location = New System.Drawing.Point(190, 285)
        Me.btn_C10.Name = "btn_C10"
        Me.btn_C10.Size = New System.Drawing.Size(60, 20)
        Me.btn_C10.Text = "Color"
        '
        'btn_F10
        '
        Me.btn_F10.BorderColor = System.Drawing.Color.Gray
        Me.btn_F10.AccessibleName = "10"
        Me.btn_F10.Location = New System.Drawing.Point(255, 285)
        Me.btn_F10.Name = "btn_F10"
        Me.btn_F10.Size = New System.Drawing.Size(60, 20)
        Me.btn_F10.Text = "Filter"
        '
        'btn_S11
        '
        Me.btn_S11.BorderColor = System.Drawing.Color.Gray
        Me.btn_S11.CheckButton = True
        Me.btn_S11.AccessibleName = "11"
        Me.btn_S11.Location = New System.Drawing.Point(10, 312)
        Me.btn_S11.Name = "btn_S11"
        Me.btn_S11.Size = New System.Drawing.Size(60, 20)
        Me.btn_S11.Text = "Show"
        '
        'btn_L11
        '
        Me.btn_L11.BorderColor = System.Drawing.Color.Gray
        Me.btn_L11.AccessibleName = "11"
        Me.btn_L11.Location = New System.Drawing.Point(75, 312)
        Me.btn_L11.Name = "btn_L11"
        Me.btn_L11.Size = New System.Drawing.Size(110, 20)
        Me.btn_L11.Text = "Current"
        '
        'btn_C11
        '
        Me.btn_C11.BorderColor = System.Drawing.Color.Gray
        Me.btn_C11.AccessibleName = "11"
        Me.btn_C11.Location = New System.Drawing.Point(190, 312)
        Me.btn_C11.Name = "btn_C11"
        Me.btn_C11.Size = New System.Drawing.Size(60, 20)
        Me.btn_C11.Text = "Color"
        '
        'btn_F11
        '
        Me.btn_F11.BorderColor = System.Drawing.Color.Gray
        Me.btn_F11.AccessibleName = "11"
        Me.btn_F11.Location = New System.Drawing.Point(255, 312)
        Me.btn_F11.Name = "btn_F11"
        Me.btn_F11.Size = New System.Drawing.Size(60, 20)
        Me.btn_F11.Text = "Filter"
        '
        'Form_Refs
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(336, 345)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.ShowInTaskbar = False
        Me.Text = "References"
        Me.Controls.Add(Me.Group_Refs)
        Me.Name = "Form_Refs"
        Me.Group_Refs.ResumeLayout(False)
        Me.Group_Refs.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Group_Refs As System.Windows.Forms.GroupBox
    Friend WithEvents btn_S0 As CustomControlsLib.MyButton
    Friend WithEvents btn_L0 As CustomControlsLib.MyButton
    Friend WithEvents btn_C0 As CustomControlsLib.MyButton
    Friend WithEvents btn_F0 As CustomControlsLib.MyButton
    Friend WithEvents btn_S1 As CustomControlsLib.MyButton
    Friend WithEvents btn_L1 As CustomControlsLib.MyButton
    Friend WithEvents btn_C1 As CustomControlsLib.MyButton
    Friend WithEvents btn_F1 As CustomControlsLib.MyButton
    Friend WithEvents btn_S2 As CustomControlsLib.MyButton
    Friend WithEvents btn_L2 As CustomControlsLib.MyButton
    Friend WithEvents btn_C2 As CustomControlsLib.MyButton
    Friend WithEvents btn_F2 As CustomControlsLib.MyButton
    Friend WithEvents btn_S3 As CustomControlsLib.MyButton
    Friend WithEvents btn_L3 As CustomControlsLib.MyButton
    Friend WithEvents btn_C3 As CustomControlsLib.MyButton
    Friend WithEvents btn_F3 As CustomControlsLib.MyButton
    Friend WithEvents btn_S4 As CustomControlsLib.MyButton
    Friend WithEvents btn_L4 As CustomControlsLib.MyButton
    Friend WithEvents btn_C4 As CustomControlsLib.MyButton
    Friend WithEvents btn_F4 As CustomControlsLib.MyButton
    Friend WithEvents btn_S5 As CustomControlsLib.MyButton
    Friend WithEvents btn_L5 As CustomControlsLib.MyButton
    Friend WithEvents btn_C5 As CustomControlsLib.MyButton
    Friend WithEvents btn_F5 As CustomControlsLib.MyButton
    Friend WithEvents btn_S6 As CustomControlsLib.MyButton
    Friend WithEvents btn_L6 As CustomControlsLib.MyButton
    Friend WithEvents btn_C6 As CustomControlsLib.MyButton
    Friend WithEvents btn_F6 As CustomControlsLib.MyButton
    Friend WithEvents btn_S7 As CustomControlsLib.MyButton
    Friend WithEvents btn_L7 As CustomControlsLib.MyButton
    Friend WithEvents btn_C7 As CustomControlsLib.MyButton
    Friend WithEvents btn_F7 As CustomControlsLib.MyButton
    Friend WithEvents btn_S8 As CustomControlsLib.MyButton
    Friend WithEvents btn_L8 As CustomControlsLib.MyButton
    Friend WithEvents btn_C8 As CustomControlsLib.MyButton
    Friend WithEvents btn_F8 As CustomControlsLib.MyButton
    Friend WithEvents btn_S9 As CustomControlsLib.MyButton
    Friend WithEvents btn_L9 As CustomControlsLib.MyButton
    Friend WithEvents btn_C9 As CustomControlsLib.MyButton
    Friend WithEvents btn_F9 As CustomControlsLib.MyButton
    Friend WithEvents btn_S10 As CustomControlsLib.MyButton
    Friend WithEvents btn_L10 As CustomControlsLib.MyButton
    Friend WithEvents btn_C10 As CustomControlsLib.MyButton
    Friend WithEvents btn_F10 As CustomControlsLib.MyButton
    Friend WithEvents btn_S11 As CustomControlsLib.MyButton
    Friend WithEvents btn_L11 As CustomControlsLib.MyButton
    Friend WithEvents btn_C11 As CustomControlsLib.MyButton
    Friend WithEvents btn_F11 As CustomControlsLib.MyButton
End Class
