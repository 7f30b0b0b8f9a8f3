Partial Class Form_buffer
    Inherits System.Windows.Forms.Form

    Friend WithEvents Group_Adv As System.Windows.Forms.GroupBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents GB_BS_X As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txt_A As CustomControlsLib.MyTextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lbl_BS_Offset As System.Windows.Forms.Label
    Friend WithEvents txt_C As CustomControlsLib.MyTextBox
    Friend WithEvents tk_B As System.Windows.Forms.TrackBar
    Friend WithEvents lbl_BS_X_Multiply As System.Windows.Forms.Label
    Friend WithEvents txt_B As CustomControlsLib.MyTextBox
    Friend WithEvents btn_SaveAs As CustomControlsLib.MyButton
    Friend WithEvents btn_load As CustomControlsLib.MyButton
    Friend WithEvents cmb_Refs As System.Windows.Forms.ComboBox
    Friend WithEvents btn_GraphType As CustomControlsLib.MyButton
    Friend WithEvents txt_Width As CustomControlsLib.MyTextBox
    Friend WithEvents btn_Copy_Selected As CustomControlsLib.MyButton
    Friend WithEvents cmb_CopyFrom As System.Windows.Forms.ComboBox
    Friend WithEvents txt_AdjY As CustomControlsLib.MyTextBox
    Friend WithEvents btn_Color As CustomControlsLib.MyButton
    Friend WithEvents btn_Filter As CustomControlsLib.MyButton
    Friend WithEvents btn_Buf_Show As CustomControlsLib.MyButton
    Friend WithEvents tk_C As System.Windows.Forms.TrackBar
    Friend WithEvents tk_A As System.Windows.Forms.TrackBar
    Friend WithEvents btn_UseBKG As CustomControlsLib.MyButton
    Friend WithEvents btn_CalibOverride As CustomControlsLib.MyButton
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txt_Max As CustomControlsLib.MyTextBox
    Friend WithEvents txt_Min As CustomControlsLib.MyTextBox
    Friend WithEvents cmb_BG As System.Windows.Forms.ComboBox
    Friend WithEvents txt_Filter As CustomControlsLib.MyTextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents btn_Settle As CustomControlsLib.MyButton
    Friend WithEvents btn_Browse As CustomControlsLib.MyButton
    Friend WithEvents Label6 As System.Windows.Forms.Label

    ' Back colour of the track bars at their factory value
    Dim bcol As Color = Color.FromArgb(255, 245, 210)

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Group_Adv = New System.Windows.Forms.GroupBox()
        Me.cmb_Refs = New System.Windows.Forms.ComboBox()
        Me.cmb_File = New System.Windows.Forms.ComboBox()
        Me.lbl_O = New System.Windows.Forms.Label()
        Me.btn_Buf_Show = New CustomControlsLib.MyButton()
        Me.btn_Color = New CustomControlsLib.MyButton()
        Me.btn_GraphType = New CustomControlsLib.MyButton()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txt_Width = New CustomControlsLib.MyTextBox()
        Me.btn_Filter = New CustomControlsLib.MyButton()
        Me.txt_Filter = New CustomControlsLib.MyTextBox()
        Me.btn_ResComp = New CustomControlsLib.MyButton()
        Me.txt_ResCompSize = New CustomControlsLib.MyTextBox()
        Me.txt_ResCompCenter = New CustomControlsLib.MyTextBox()
        Me.txt_ResCompLeft = New CustomControlsLib.MyTextBox()
        Me.txt_ResCompRight = New CustomControlsLib.MyTextBox()
        Me.btn_UseBKG = New CustomControlsLib.MyButton()
        Me.cmb_BG = New System.Windows.Forms.ComboBox()
        Me.btn_BGFilter = New CustomControlsLib.MyButton()
        Me.btn_BGShow = New CustomControlsLib.MyButton()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txt_AdjY = New CustomControlsLib.MyTextBox()
        Me.btn_AutoAdjXY = New CustomControlsLib.MyButton()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txt_X = New CustomControlsLib.MyTextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txt_Y = New CustomControlsLib.MyTextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txt_Min = New CustomControlsLib.MyTextBox()
        Me.txt_Max = New CustomControlsLib.MyTextBox()
        Me.btn_UseEne = New CustomControlsLib.MyButton()
        Me.GB_BS_X = New System.Windows.Forms.GroupBox()
        Me.lbl_BS_Offset = New System.Windows.Forms.Label()
        Me.txt_C = New CustomControlsLib.MyTextBox()
        Me.tk_C = New System.Windows.Forms.TrackBar()
        Me.lbl_BS_X_Multiply = New System.Windows.Forms.Label()
        Me.txt_B = New CustomControlsLib.MyTextBox()
        Me.tk_B = New System.Windows.Forms.TrackBar()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txt_A = New CustomControlsLib.MyTextBox()
        Me.tk_A = New System.Windows.Forms.TrackBar()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.btn_CalibOverride = New CustomControlsLib.MyButton()
        Me.btn_CalibOntop = New CustomControlsLib.MyButton()
        Me.cmb_CopyFrom = New System.Windows.Forms.ComboBox()
        Me.btn_Copy_Selected = New CustomControlsLib.MyButton()
        Me.btn_Copy_Current = New CustomControlsLib.MyButton()
        Me.btn_BackToCurrent = New CustomControlsLib.MyButton()
        Me.btn_load = New CustomControlsLib.MyButton()
        Me.btn_Save = New CustomControlsLib.MyButton()
        Me.btn_SaveAs = New CustomControlsLib.MyButton()
        Me.btn_Browse = New CustomControlsLib.MyButton()
        Me.btn_Settle = New CustomControlsLib.MyButton()
        Me.btn_GenSpecSim = New CustomControlsLib.MyButton()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txt_UserText = New System.Windows.Forms.TextBox()
        Me.Group_Adv.SuspendLayout()
        Me.GB_BS_X.SuspendLayout()
        CType(Me.tk_C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tk_B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tk_A, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Group_Adv
        '
        Me.Group_Adv.Controls.Add(Me.cmb_Refs)
        Me.Group_Adv.Controls.Add(Me.cmb_File)
        Me.Group_Adv.Controls.Add(Me.lbl_O)
        Me.Group_Adv.Controls.Add(Me.btn_Buf_Show)
        Me.Group_Adv.Controls.Add(Me.btn_Color)
        Me.Group_Adv.Controls.Add(Me.btn_GraphType)
        Me.Group_Adv.Controls.Add(Me.Label6)
        Me.Group_Adv.Controls.Add(Me.txt_Width)
        Me.Group_Adv.Controls.Add(Me.btn_Filter)
        Me.Group_Adv.Controls.Add(Me.txt_Filter)
        Me.Group_Adv.Controls.Add(Me.btn_ResComp)
        Me.Group_Adv.Controls.Add(Me.txt_ResCompSize)
        Me.Group_Adv.Controls.Add(Me.txt_ResCompCenter)
        Me.Group_Adv.Controls.Add(Me.txt_ResCompLeft)
        Me.Group_Adv.Controls.Add(Me.txt_ResCompRight)
        Me.Group_Adv.Controls.Add(Me.btn_UseBKG)
        Me.Group_Adv.Controls.Add(Me.cmb_BG)
        Me.Group_Adv.Controls.Add(Me.btn_BGFilter)
        Me.Group_Adv.Controls.Add(Me.btn_BGShow)
        Me.Group_Adv.Controls.Add(Me.Label7)
        Me.Group_Adv.Controls.Add(Me.txt_AdjY)
        Me.Group_Adv.Controls.Add(Me.btn_AutoAdjXY)
        Me.Group_Adv.Controls.Add(Me.Label2)
        Me.Group_Adv.Controls.Add(Me.txt_X)
        Me.Group_Adv.Controls.Add(Me.Label5)
        Me.Group_Adv.Controls.Add(Me.txt_Y)
        Me.Group_Adv.Controls.Add(Me.Label8)
        Me.Group_Adv.Controls.Add(Me.txt_Min)
        Me.Group_Adv.Controls.Add(Me.txt_Max)
        Me.Group_Adv.Controls.Add(Me.btn_UseEne)
        Me.Group_Adv.Controls.Add(Me.GB_BS_X)
        Me.Group_Adv.Controls.Add(Me.cmb_CopyFrom)
        Me.Group_Adv.Controls.Add(Me.btn_Copy_Selected)
        Me.Group_Adv.Controls.Add(Me.btn_Copy_Current)
        Me.Group_Adv.Controls.Add(Me.btn_BackToCurrent)
        Me.Group_Adv.Controls.Add(Me.btn_load)
        Me.Group_Adv.Controls.Add(Me.btn_Save)
        Me.Group_Adv.Controls.Add(Me.btn_SaveAs)
        Me.Group_Adv.Controls.Add(Me.btn_Browse)
        Me.Group_Adv.Controls.Add(Me.btn_Settle)
        Me.Group_Adv.Controls.Add(Me.btn_GenSpecSim)
        Me.Group_Adv.Controls.Add(Me.Label10)
        Me.Group_Adv.Controls.Add(Me.txt_UserText)
        Me.Group_Adv.BackColor = System.Drawing.Color.FromArgb(255, 245, 210)
        Me.Group_Adv.ForeColor = System.Drawing.Color.Navy
        Me.Group_Adv.Location = New System.Drawing.Point(3, -3)
        Me.Group_Adv.Name = "Group_Adv"
        Me.Group_Adv.Size = New System.Drawing.Size(470, 385)
        '
        'cmb_Refs
        '
        Me.cmb_Refs.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_Refs.Location = New System.Drawing.Point(10, 15)
        Me.cmb_Refs.Name = "cmb_Refs"
        Me.cmb_Refs.Size = New System.Drawing.Size(120, 21)
        '
        'cmb_File
        '
        Me.cmb_File.Location = New System.Drawing.Point(140, 15)
        Me.cmb_File.Name = "cmb_File"
        Me.cmb_File.Size = New System.Drawing.Size(150, 21)
        '
        'lbl_O
        '
        Me.lbl_O.AutoSize = True
        Me.lbl_O.Location = New System.Drawing.Point(300, 18)
        Me.lbl_O.Name = "lbl_O"
        Me.lbl_O.Text = ""
        '
        'btn_Buf_Show
        '
        Me.btn_Buf_Show.BorderColor = System.Drawing.Color.Gray
        Me.btn_Buf_Show.AccessibleName = "1"
        Me.btn_Buf_Show.Location = New System.Drawing.Point(10, 42)
        Me.btn_Buf_Show.Name = "btn_Buf_Show"
        Me.btn_Buf_Show.Size = New System.Drawing.Size(65, 20)
        Me.btn_Buf_Show.Text = "Show"
        '
        'btn_Color
        '
        Me.btn_Color.BorderColor = System.Drawing.Color.Gray
        Me.btn_Color.AccessibleName = "2"
        Me.btn_Color.Location = New System.Drawing.Point(80, 42)
        Me.btn_Color.Name = "btn_Color"
        Me.btn_Color.Size = New System.Drawing.Size(65, 20)
        Me.btn_Color.Text = "Color"
        '
        'btn_GraphType
        '
        Me.btn_GraphType.BorderColor = System.Drawing.Color.Gray
        Me.btn_GraphType.AccessibleName = "3"
        Me.btn_GraphType.Location = New System.Drawing.Point(150, 42)
        Me.btn_GraphType.Name = "btn_GraphType"
        Me.btn_GraphType.Size = New System.Drawing.Size(65, 20)
        Me.btn_GraphType.Text = "Graph"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(222, 45)
        Me.Label6.Name = "Label6"
        Me.Label6.Text = "Width"
        '
        'txt_Width
        '
        Me.txt_Width.AccessibleName = "1"
        Me.txt_Width.Decimals = 0
        Me.txt_Width.MinValue = 1R
        Me.txt_Width.MaxValue = 20R
        Me.txt_Width.NumericValue = 1R
        Me.txt_Width.ArrowsIncrement = 1.0R
        Me.txt_Width.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txt_Width.Location = New System.Drawing.Point(262, 42)
        Me.txt_Width.Name = "txt_Width"
        Me.txt_Width.Size = New System.Drawing.Size(35, 20)
        Me.txt_Width.Text = "1"
        '
        'btn_Filter
        '
        Me.btn_Filter.BorderColor = System.Drawing.Color.Gray
        Me.btn_Filter.AccessibleName = "4"
        Me.btn_Filter.Location = New System.Drawing.Point(10, 68)
        Me.btn_Filter.Name = "btn_Filter"
        Me.btn_Filter.Size = New System.Drawing.Size(65, 20)
        Me.btn_Filter.Text = "Filter"
        '
        'txt_Filter
        '
        Me.txt_Filter.AccessibleName = "4"
        Me.txt_Filter.Decimals = 0
        Me.txt_Filter.MinValue = 1R
        Me.txt_Filter.MaxValue = 1000R
        Me.txt_Filter.NumericValue = 4R
        Me.txt_Filter.ArrowsIncrement = 1.0R
        Me.txt_Filter.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txt_Filter.Location = New System.Drawing.Point(80, 68)
        Me.txt_Filter.Name = "txt_Filter"
        Me.txt_Filter.Size = New System.Drawing.Size(40, 20)
        Me.txt_Filter.Text = "4"
        '
        'btn_ResComp
        '
        Me.btn_ResComp.BorderColor = System.Drawing.Color.Gray
        Me.btn_ResComp.AccessibleName = "5"
        Me.btn_ResComp.Location = New System.Drawing.Point(130, 68)
        Me.btn_ResComp.Name = "btn_ResComp"
        Me.btn_ResComp.Size = New System.Drawing.Size(65, 20)
        Me.btn_ResComp.Text = "Res.Comp"
        '
        'txt_ResCompSize
        '
        Me.txt_ResCompSize.AccessibleName = "50"
        Me.txt_ResCompSize.Decimals = 0
        Me.txt_ResCompSize.MinValue = 0R
        Me.txt_ResCompSize.MaxValue = 1000R
        Me.txt_ResCompSize.NumericValue = 50R
        Me.txt_ResCompSize.ArrowsIncrement = 1.0R
        Me.txt_ResCompSize.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txt_ResCompSize.Location = New System.Drawing.Point(200, 68)
        Me.txt_ResCompSize.Name = "txt_ResCompSize"
        Me.txt_ResCompSize.Size = New System.Drawing.Size(40, 20)
        Me.txt_ResCompSize.Text = "50"
        '
        'txt_ResCompCenter
        '
        Me.txt_ResCompCenter.AccessibleName = "100"
        Me.txt_ResCompCenter.Decimals = 0
        Me.txt_ResCompCenter.MinValue = 0R
        Me.txt_ResCompCenter.MaxValue = 1000R
        Me.txt_ResCompCenter.NumericValue = 100R
        Me.txt_ResCompCenter.ArrowsIncrement = 1.0R
        Me.txt_ResCompCenter.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txt_ResCompCenter.Location = New System.Drawing.Point(243, 68)
        Me.txt_ResCompCenter.Name = "txt_ResCompCenter"
        Me.txt_ResCompCenter.Size = New System.Drawing.Size(40, 20)
        Me.txt_ResCompCenter.Text = "100"
        '
        'txt_ResCompLeft
        '
        Me.txt_ResCompLeft.AccessibleName = "30"
        Me.txt_ResCompLeft.Decimals = 0
        Me.txt_ResCompLeft.MinValue = 0R
        Me.txt_ResCompLeft.MaxValue = 1000R
        Me.txt_ResCompLeft.NumericValue = 30R
        Me.txt_ResCompLeft.ArrowsIncrement = 1.0R
        Me.txt_ResCompLeft.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txt_ResCompLeft.Location = New System.Drawing.Point(286, 68)
        Me.txt_ResCompLeft.Name = "txt_ResCompLeft"
        Me.txt_ResCompLeft.Size = New System.Drawing.Size(40, 20)
        Me.txt_ResCompLeft.Text = "30"
        '
        'txt_ResCompRight
        '
        Me.txt_ResCompRight.AccessibleName = "30"
        Me.txt_ResCompRight.Decimals = 0
        Me.txt_ResCompRight.MinValue = 0R
        Me.txt_ResCompRight.MaxValue = 1000R
        Me.txt_ResCompRight.NumericValue = 30R
        Me.txt_ResCompRight.ArrowsIncrement = 1.0R
        Me.txt_ResCompRight.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txt_ResCompRight.Location = New System.Drawing.Point(329, 68)
        Me.txt_ResCompRight.Name = "txt_ResCompRight"
        Me.txt_ResCompRight.Size = New System.Drawing.Size(40, 20)
        Me.txt_ResCompRight.Text = "30"
        '
        'btn_UseBKG
        '
        Me.btn_UseBKG.BorderColor = System.Drawing.Color.Gray
        Me.btn_UseBKG.AccessibleName = "6"
        Me.btn_UseBKG.Location = New System.Drawing.Point(10, 94)
        Me.btn_UseBKG.Name = "btn_UseBKG"
        Me.btn_UseBKG.Size = New System.Drawing.Size(65, 20)
        Me.btn_UseBKG.Text = "BKG sub"
        '
        'cmb_BG
        '
        Me.cmb_BG.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_BG.Location = New System.Drawing.Point(80, 94)
        Me.cmb_BG.Name = "cmb_BG"
        Me.cmb_BG.Size = New System.Drawing.Size(140, 21)
        '
        'btn_BGFilter
        '
        Me.btn_BGFilter.BorderColor = System.Drawing.Color.Gray
        Me.btn_BGFilter.AccessibleName = "7"
        Me.btn_BGFilter.Location = New System.Drawing.Point(230, 94)
        Me.btn_BGFilter.Name = "btn_BGFilter"
        Me.btn_BGFilter.Size = New System.Drawing.Size(65, 20)
        Me.btn_BGFilter.Text = "BKG filter"
        '
        'btn_BGShow
        '
        Me.btn_BGShow.BorderColor = System.Drawing.Color.Gray
        Me.btn_BGShow.AccessibleName = "8"
        Me.btn_BGShow.Location = New System.Drawing.Point(300, 94)
        Me.btn_BGShow.Name = "btn_BGShow"
        Me.btn_BGShow.Size = New System.Drawing.Size(65, 20)
        Me.btn_BGShow.Text = "BKG show"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(10, 123)
        Me.Label7.Name = "Label7"
        Me.Label7.Text = "Adj Y"
        '
        'txt_AdjY
        '
        Me.txt_AdjY.AccessibleName = "1"
        Me.txt_AdjY.Decimals = 3
        Me.txt_AdjY.MinValue = 0R
        Me.txt_AdjY.MaxValue = 1000R
        Me.txt_AdjY.NumericValue = 1R
        Me.txt_AdjY.ArrowsIncrement = 0.001R
        Me.txt_AdjY.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txt_AdjY.Location = New System.Drawing.Point(48, 120)
        Me.txt_AdjY.Name = "txt_AdjY"
        Me.txt_AdjY.Size = New System.Drawing.Size(50, 20)
        Me.txt_AdjY.Text = "1"
        '
        'btn_AutoAdjXY
        '
        Me.btn_AutoAdjXY.BorderColor = System.Drawing.Color.Gray
        Me.btn_AutoAdjXY.AccessibleName = "12"
        Me.btn_AutoAdjXY.Location = New System.Drawing.Point(105, 120)
        Me.btn_AutoAdjXY.Name = "btn_AutoAdjXY"
        Me.btn_AutoAdjXY.Size = New System.Drawing.Size(65, 20)
        Me.btn_AutoAdjXY.Text = "Auto X&Y"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(180, 123)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "X"
        '
        'txt_X
        '
        Me.txt_X.AccessibleName = "0"
        Me.txt_X.Decimals = 0
        Me.txt_X.MinValue = -10000R
        Me.txt_X.MaxValue = 10000R
        Me.txt_X.NumericValue = 0R
        Me.txt_X.ArrowsIncrement = 1.0R
        Me.txt_X.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txt_X.Location = New System.Drawing.Point(195, 120)
        Me.txt_X.Name = "txt_X"
        Me.txt_X.Size = New System.Drawing.Size(45, 20)
        Me.txt_X.Text = "0"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(248, 123)
        Me.Label5.Name = "Label5"
        Me.Label5.Text = "Y"
        '
        'txt_Y
        '
        Me.txt_Y.AccessibleName = "0"
        Me.txt_Y.Decimals = 0
        Me.txt_Y.MinValue = -1000000R
        Me.txt_Y.MaxValue = 1000000R
        Me.txt_Y.NumericValue = 0R
        Me.txt_Y.ArrowsIncrement = 1.0R
        Me.txt_Y.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txt_Y.Location = New System.Drawing.Point(263, 120)
        Me.txt_Y.Name = "txt_Y"
        Me.txt_Y.Size = New System.Drawing.Size(45, 20)
        Me.txt_Y.Text = "0"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(10, 149)
        Me.Label8.Name = "Label8"
        Me.Label8.Text = "Energy"
        '
        'txt_Min
        '
        Me.txt_Min.AccessibleName = "0"
        Me.txt_Min.Decimals = 1
        Me.txt_Min.MinValue = 0R
        Me.txt_Min.MaxValue = 100000R
        Me.txt_Min.NumericValue = 0R
        Me.txt_Min.ArrowsIncrement = 0.1R
        Me.txt_Min.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txt_Min.Location = New System.Drawing.Point(58, 146)
        Me.txt_Min.Name = "txt_Min"
        Me.txt_Min.Size = New System.Drawing.Size(55, 20)
        Me.txt_Min.Text = "0"
        '
        'txt_Max
        '
        Me.txt_Max.AccessibleName = "3000"
        Me.txt_Max.Decimals = 1
        Me.txt_Max.MinValue = 0R
        Me.txt_Max.MaxValue = 100000R
        Me.txt_Max.NumericValue = 3000R
        Me.txt_Max.ArrowsIncrement = 0.1R
        Me.txt_Max.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txt_Max.Location = New System.Drawing.Point(118, 146)
        Me.txt_Max.Name = "txt_Max"
        Me.txt_Max.Size = New System.Drawing.Size(55, 20)
        Me.txt_Max.Text = "3000"
        '
        'btn_UseEne
        '
        Me.btn_UseEne.BorderColor = System.Drawing.Color.Gray
        Me.btn_UseEne.AccessibleName = "11"
        Me.btn_UseEne.Location = New System.Drawing.Point(180, 146)
        Me.btn_UseEne.Name = "btn_UseEne"
        Me.btn_UseEne.Size = New System.Drawing.Size(65, 20)
        Me.btn_UseEne.Text = "Use Ene"
        '
        'GB_BS_X
        '
        Me.GB_BS_X.Controls.Add(Me.lbl_BS_Offset)
        Me.GB_BS_X.Controls.Add(Me.txt_C)
        Me.GB_BS_X.Controls.Add(Me.tk_C)
        Me.GB_BS_X.Controls.Add(Me.lbl_BS_X_Multiply)
        Me.GB_BS_X.Controls.Add(Me.txt_B)
        Me.GB_BS_X.Controls.Add(Me.tk_B)
        Me.GB_BS_X.Controls.Add(Me.Label3)
        Me.GB_BS_X.Controls.Add(Me.txt_A)
        Me.GB_BS_X.Controls.Add(Me.tk_A)
        Me.GB_BS_X.Controls.Add(Me.Label4)
        Me.GB_BS_X.Controls.Add(Me.btn_CalibOverride)
        Me.GB_BS_X.Controls.Add(Me.btn_CalibOntop)
        Me.GB_BS_X.Location = New System.Drawing.Point(10, 172)
        Me.GB_BS_X.Name = "GB_BS_X"
        Me.GB_BS_X.Size = New System.Drawing.Size(450, 118)
        Me.GB_BS_X.Text = "Calibration"
        '
        'lbl_BS_Offset
        '
        Me.lbl_BS_Offset.AutoSize = True
        Me.lbl_BS_Offset.Location = New System.Drawing.Point(10, 16)
        Me.lbl_BS_Offset.Name = "lbl_BS_Offset"
        Me.lbl_BS_Offset.Text = "C: offset"
        '
        'txt_C
        '
        Me.txt_C.AccessibleName = "0"
        Me.txt_C.Decimals = 1
        Me.txt_C.MinValue = -500R
        Me.txt_C.MaxValue = 500R
        Me.txt_C.NumericValue = 0R
        Me.txt_C.ArrowsIncrement = 0.1R
        Me.txt_C.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txt_C.Location = New System.Drawing.Point(10, 32)
        Me.txt_C.Name = "txt_C"
        Me.txt_C.Size = New System.Drawing.Size(60, 20)
        Me.txt_C.Text = "0"
        '
        'tk_C
        '
        Me.tk_C.AutoSize = False
        Me.tk_C.Minimum = -1000
        Me.tk_C.Maximum = 1000
        Me.tk_C.TickStyle = System.Windows.Forms.TickStyle.None
        Me.tk_C.Location = New System.Drawing.Point(10, 56)
        Me.tk_C.Name = "tk_C"
        Me.tk_C.Size = New System.Drawing.Size(60, 30)
        '
        'lbl_BS_X_Multiply
        '
        Me.lbl_BS_X_Multiply.AutoSize = True
        Me.lbl_BS_X_Multiply.Location = New System.Drawing.Point(80, 16)
        Me.lbl_BS_X_Multiply.Name = "lbl_BS_X_Multiply"
        Me.lbl_BS_X_Multiply.Text = "B: slope"
        '
        'txt_B
        '
        Me.txt_B.AccessibleName = "1"
        Me.txt_B.Decimals = 3
        Me.txt_B.MinValue = 0.02R
        Me.txt_B.MaxValue = 50R
        Me.txt_B.NumericValue = 1R
        Me.txt_B.ArrowsIncrement = 0.001R
        Me.txt_B.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txt_B.Location = New System.Drawing.Point(80, 32)
        Me.txt_B.Name = "txt_B"
        Me.txt_B.Size = New System.Drawing.Size(60, 20)
        Me.txt_B.Text = "1"
        '
        'tk_B
        '
        Me.tk_B.AutoSize = False
        Me.tk_B.Minimum = -1000
        Me.tk_B.Maximum = 1000
        Me.tk_B.TickStyle = System.Windows.Forms.TickStyle.None
        Me.tk_B.Location = New System.Drawing.Point(80, 56)
        Me.tk_B.Name = "tk_B"
        Me.tk_B.Size = New System.Drawing.Size(60, 30)
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(150, 16)
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "A: x 1E-7"
        '
        'txt_A
        '
        Me.txt_A.AccessibleName = "0"
        Me.txt_A.Decimals = 0
        Me.txt_A.MinValue = -1000R
        Me.txt_A.MaxValue = 1000R
        Me.txt_A.NumericValue = 0R
        Me.txt_A.ArrowsIncrement = 1.0R
        Me.txt_A.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txt_A.Location = New System.Drawing.Point(150, 32)
        Me.txt_A.Name = "txt_A"
        Me.txt_A.Size = New System.Drawing.Size(60, 20)
        Me.txt_A.Text = "0"
        '
        'tk_A
        '
        Me.tk_A.AutoSize = False
        Me.tk_A.Minimum = -1000
        Me.tk_A.Maximum = 1000
        Me.tk_A.TickStyle = System.Windows.Forms.TickStyle.None
        Me.tk_A.Location = New System.Drawing.Point(150, 56)
        Me.tk_A.Name = "tk_A"
        Me.tk_A.Size = New System.Drawing.Size(60, 30)
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(10, 94)
        Me.Label4.Name = "Label4"
        Me.Label4.Text = "E (keV) = C + B·x + A·x²"
        '
        'btn_CalibOverride
        '
        Me.btn_CalibOverride.BorderColor = System.Drawing.Color.Gray
        Me.btn_CalibOverride.AccessibleName = "9"
        Me.btn_CalibOverride.Location = New System.Drawing.Point(230, 32)
        Me.btn_CalibOverride.Name = "btn_CalibOverride"
        Me.btn_CalibOverride.Size = New System.Drawing.Size(75, 20)
        Me.btn_CalibOverride.Text = "Override"
        '
        'btn_CalibOntop
        '
        Me.btn_CalibOntop.BorderColor = System.Drawing.Color.Gray
        Me.btn_CalibOntop.AccessibleName = "10"
        Me.btn_CalibOntop.Location = New System.Drawing.Point(230, 58)
        Me.btn_CalibOntop.Name = "btn_CalibOntop"
        Me.btn_CalibOntop.Size = New System.Drawing.Size(75, 20)
        Me.btn_CalibOntop.Text = "On top"
        '
        'cmb_CopyFrom
        '
        Me.cmb_CopyFrom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_CopyFrom.Location = New System.Drawing.Point(10, 300)
        Me.cmb_CopyFrom.Name = "cmb_CopyFrom"
        Me.cmb_CopyFrom.Size = New System.Drawing.Size(140, 21)
        '
        'btn_Copy_Selected
        '
        Me.btn_Copy_Selected.BorderColor = System.Drawing.Color.Gray
        Me.btn_Copy_Selected.AccessibleName = "14"
        Me.btn_Copy_Selected.Location = New System.Drawing.Point(155, 300)
        Me.btn_Copy_Selected.Name = "btn_Copy_Selected"
        Me.btn_Copy_Selected.Size = New System.Drawing.Size(65, 20)
        Me.btn_Copy_Selected.Text = "Copy from"
        '
        'btn_Copy_Current
        '
        Me.btn_Copy_Current.BorderColor = System.Drawing.Color.Gray
        Me.btn_Copy_Current.AccessibleName = "13"
        Me.btn_Copy_Current.Location = New System.Drawing.Point(225, 300)
        Me.btn_Copy_Current.Name = "btn_Copy_Current"
        Me.btn_Copy_Current.Size = New System.Drawing.Size(75, 20)
        Me.btn_Copy_Current.Text = "Copy current"
        '
        'btn_BackToCurrent
        '
        Me.btn_BackToCurrent.BorderColor = System.Drawing.Color.Gray
        Me.btn_BackToCurrent.AccessibleName = "21"
        Me.btn_BackToCurrent.Location = New System.Drawing.Point(305, 300)
        Me.btn_BackToCurrent.Name = "btn_BackToCurrent"
        Me.btn_BackToCurrent.Size = New System.Drawing.Size(75, 20)
        Me.btn_BackToCurrent.Text = "To current"
        '
        'btn_load
        '
        Me.btn_load.BorderColor = System.Drawing.Color.Gray
        Me.btn_load.AccessibleName = "15"
        Me.btn_load.Location = New System.Drawing.Point(10, 326)
        Me.btn_load.Name = "btn_load"
        Me.btn_load.Size = New System.Drawing.Size(65, 20)
        Me.btn_load.Text = "Load"
        '
        'btn_Save
        '
        Me.btn_Save.BorderColor = System.Drawing.Color.Gray
        Me.btn_Save.AccessibleName = "16"
        Me.btn_Save.Location = New System.Drawing.Point(80, 326)
        Me.btn_Save.Name = "btn_Save"
        Me.btn_Save.Size = New System.Drawing.Size(65, 20)
        Me.btn_Save.Text = "Save"
        '
        'btn_SaveAs
        '
        Me.btn_SaveAs.BorderColor = System.Drawing.Color.Gray
        Me.btn_SaveAs.AccessibleName = "17"
        Me.btn_SaveAs.Location = New System.Drawing.Point(150, 326)
        Me.btn_SaveAs.Name = "btn_SaveAs"
        Me.btn_SaveAs.Size = New System.Drawing.Size(65, 20)
        Me.btn_SaveAs.Text = "Save as"
        '
        'btn_Browse
        '
        Me.btn_Browse.BorderColor = System.Drawing.Color.Gray
        Me.btn_Browse.AccessibleName = "18"
        Me.btn_Browse.Location = New System.Drawing.Point(220, 326)
        Me.btn_Browse.Name = "btn_Browse"
        Me.btn_Browse.Size = New System.Drawing.Size(65, 20)
        Me.btn_Browse.Text = "Browse"
        '
        'btn_Settle
        '
        Me.btn_Settle.BorderColor = System.Drawing.Color.Gray
        Me.btn_Settle.AccessibleName = "19"
        Me.btn_Settle.Location = New System.Drawing.Point(290, 326)
        Me.btn_Settle.Name = "btn_Settle"
        Me.btn_Settle.Size = New System.Drawing.Size(65, 20)
        Me.btn_Settle.Text = "Settle"
        '
        'btn_GenSpecSim
        '
        Me.btn_GenSpecSim.BorderColor = System.Drawing.Color.Gray
        Me.btn_GenSpecSim.AccessibleName = "20"
        Me.btn_GenSpecSim.Location = New System.Drawing.Point(360, 326)
        Me.btn_GenSpecSim.Name = "btn_GenSpecSim"
        Me.btn_GenSpecSim.Size = New System.Drawing.Size(75, 20)
        Me.btn_GenSpecSim.Text = "Interpolate"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(10, 355)
        Me.Label10.Name = "Label10"
        Me.Label10.Text = "Note"
        '
        'txt_UserText
        '
        Me.txt_UserText.Location = New System.Drawing.Point(50, 352)
        Me.txt_UserText.Name = "txt_UserText"
        Me.txt_UserText.Size = New System.Drawing.Size(410, 20)
        Me.txt_UserText.Text = ""
        '
        'Form_buffer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(476, 385)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.KeyPreview = False
        Me.ShowInTaskbar = False
        Me.Text = "Buffer"
        Me.Controls.Add(Me.Group_Adv)
        Me.Name = "Form_buffer"
        Me.GB_BS_X.ResumeLayout(False)
        Me.GB_BS_X.PerformLayout()
        Me.Group_Adv.ResumeLayout(False)
        Me.Group_Adv.PerformLayout()
        CType(Me.tk_C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tk_B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tk_A, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
