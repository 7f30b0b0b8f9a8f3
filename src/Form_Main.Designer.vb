<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_Main
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.RawName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Misc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Cs137 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Cs134 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.K40 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.USer = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ThSer = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Ref1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Ref2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Ref3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.MenuTools = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuTools_Colors = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReferencesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuHelp = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Help_SignalConditioning = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton_SpecSim = New System.Windows.Forms.ToolStripButton()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.txt_UserText = New Tr_TextBox()
        Me.tk_MaxY = New System.Windows.Forms.TrackBar()
        Me.Panel_Dummy = New System.Windows.Forms.Panel()
        Me.Label_Dummy = New System.Windows.Forms.Label()
        Me.txt_MinEnergy = New CustomControlsLib.MyTextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txt_MinY = New CustomControlsLib.MyTextBox()
        Me.txt_MaxEnergy = New CustomControlsLib.MyTextBox()
        Me.txt_snote = New System.Windows.Forms.RichTextBox()
        Me.txt_Snote2 = New CustomControlsLib.MyTextBox()
        Me.txt_Snote_xx = New System.Windows.Forms.TextBox()
        Me.btn_Cal = New CustomControlsLib.MyButton()
        Me.btn_Spectrum = New CustomControlsLib.MyButton()
        Me.btn_Refs = New CustomControlsLib.MyButton()
        Me.btn_Adv = New CustomControlsLib.MyButton()
        Me.btn_SaveAsBkg = New CustomControlsLib.MyButton()
        Me.lbl_AutoSave = New System.Windows.Forms.Label()
        Me.txt_AutoSave = New CustomControlsLib.MyTextBox()
        Me.btn_IIR_Filter = New CustomControlsLib.MyButton()
        Me.txt_IIR_Filter = New CustomControlsLib.MyTextBox()
        Me.btn_UseBkg = New CustomControlsLib.MyButton()
        Me.chk_ResCompEnable = New System.Windows.Forms.CheckBox()
        Me.txt_ResCompSize = New CustomControlsLib.MyTextBox()
        Me.txt_ResCompCenter = New CustomControlsLib.MyTextBox()
        Me.txt_ResCompLeft = New CustomControlsLib.MyTextBox()
        Me.txt_ResCompRight = New CustomControlsLib.MyTextBox()
        Me.grp_PeakInfo = New System.Windows.Forms.GroupBox()
        Me.btn_PI_Energy = New CustomControlsLib.MyButton()
        Me.txt_PI_Energy = New CustomControlsLib.MyTextBox()
        Me.btn_PI_Auto = New CustomControlsLib.MyButton()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txt_PI_FWHM = New CustomControlsLib.MyTextBox()
        Me.btn_PI_Float = New CustomControlsLib.MyButton()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txt_PI_Height = New CustomControlsLib.MyTextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txt_PI_Base = New CustomControlsLib.MyTextBox()
        Me.btn_PI_Value = New CustomControlsLib.MyButton()
        Me.txt_PI_Value = New CustomControlsLib.MyTextBox()
        Me.lbl_PI_Weight = New System.Windows.Forms.Label()
        Me.txt_PI_Weight = New CustomControlsLib.MyTextBox()
        Me.lbl_PI_g = New System.Windows.Forms.Label()
        Me.dg_IsoParam = New System.Windows.Forms.DataGridView()
        Me.btn_dg_OK = New CustomControlsLib.MyButton()
        Me.GrpBox_MCA = New System.Windows.Forms.GroupBox()
        Me.lbl_MCA_Gain = New System.Windows.Forms.Label()
        Me.txt_MCA_Gain = New CustomControlsLib.MyTextBox()
        Me.lbl_MCA_Att = New System.Windows.Forms.Label()
        Me.txt_MCA_Att = New CustomControlsLib.MyTextBox()
        Me.lbl_MCA_Thld = New System.Windows.Forms.Label()
        Me.txt_MCA_Thld = New CustomControlsLib.MyTextBox()
        Me.lbl_MCA_P12 = New System.Windows.Forms.Label()
        Me.txt_MCA_P12 = New CustomControlsLib.MyTextBox()
        Me.lbl_MCA_P13 = New System.Windows.Forms.Label()
        Me.txt_MCA_P13 = New CustomControlsLib.MyTextBox()
        Me.lbl_MCA_P14 = New System.Windows.Forms.Label()
        Me.txt_MCA_P14 = New CustomControlsLib.MyTextBox()
        Me.lbl_MCA_P15 = New System.Windows.Forms.Label()
        Me.txt_MCA_P15 = New CustomControlsLib.MyTextBox()
        Me.lbl_MCA_P16 = New System.Windows.Forms.Label()
        Me.txt_MCA_P16 = New CustomControlsLib.MyTextBox()
        Me.lbl_MCA_HV = New System.Windows.Forms.Label()
        Me.txt_MCA_HV = New CustomControlsLib.MyTextBox()
        Me.lbl_MCA_ADC = New System.Windows.Forms.Label()
        Me.txt_MCA_ADC = New CustomControlsLib.MyTextBox()
        Me.lbl_MCA_DT = New System.Windows.Forms.Label()
        Me.txt_MCA_DT = New CustomControlsLib.MyTextBox()
        Me.lbl_MCA_DT1 = New System.Windows.Forms.Label()
        Me.txt_MCA_DT1 = New CustomControlsLib.MyTextBox()
        Me.lbl_MCA_DT2 = New System.Windows.Forms.Label()
        Me.txt_MCA_DT2 = New CustomControlsLib.MyTextBox()
        Me.lbl_MCA_Hold = New System.Windows.Forms.Label()
        Me.txt_MCA_Hold = New CustomControlsLib.MyTextBox()
        Me.lbl_MCA_Samp = New System.Windows.Forms.Label()
        Me.txt_MCA_Samp = New CustomControlsLib.MyTextBox()
        Me.lbl_MCA_Pre = New System.Windows.Forms.Label()
        Me.txt_MCA_Pre = New CustomControlsLib.MyTextBox()
        Me.lbl_MCA_LL = New System.Windows.Forms.Label()
        Me.txt_MCA_LL = New CustomControlsLib.MyTextBox()
        Me.lbl_MCA_UL = New System.Windows.Forms.Label()
        Me.txt_MCA_UL = New CustomControlsLib.MyTextBox()
        Me.Cmb_MCA_COM = New CustomControlsLib.MyComboBox()
        Me.btn_InputSelection = New CustomControlsLib.MyButton()
        Me.btn_HV = New CustomControlsLib.MyButton()
        Me.btn_MCA_DT = New CustomControlsLib.MyButton()
        Me.Panel2.SuspendLayout()
        Me.Panel_Dummy.SuspendLayout()
        Me.grp_PeakInfo.SuspendLayout()
        Me.GrpBox_MCA.SuspendLayout()
        CType(Me.tk_MaxY, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dg_IsoParam, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.txt_UserText)
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Location = New System.Drawing.Point(10, 55)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(720, 430)
        '
        'txt_UserText
        '
        Me.txt_UserText.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_UserText.Location = New System.Drawing.Point(60, 6)
        Me.txt_UserText.Name = "txt_UserText"
        Me.txt_UserText.Size = New System.Drawing.Size(300, 20)
        Me.txt_UserText.Text = ""
        '
        'tk_MaxY
        '
        Me.tk_MaxY.AccessibleName = "300"
        Me.tk_MaxY.AutoSize = False
        Me.tk_MaxY.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.tk_MaxY.Minimum = 0
        Me.tk_MaxY.Maximum = 700
        Me.tk_MaxY.Value = 300
        Me.tk_MaxY.TickFrequency = 100
        Me.tk_MaxY.LargeChange = 10
        Me.tk_MaxY.Location = New System.Drawing.Point(735, 55)
        Me.tk_MaxY.Name = "tk_MaxY"
        Me.tk_MaxY.Size = New System.Drawing.Size(35, 430)
        '
        'Panel_Dummy
        '
        Me.Panel_Dummy.Controls.Add(Me.Label_Dummy)
        Me.Panel_Dummy.Location = New System.Drawing.Point(0, 690)
        Me.Panel_Dummy.Name = "Panel_Dummy"
        Me.Panel_Dummy.Size = New System.Drawing.Size(1, 1)
        '
        'Label_Dummy
        '
        Me.Label_Dummy.AutoSize = True
        Me.Label_Dummy.Location = New System.Drawing.Point(0, 0)
        Me.Label_Dummy.Name = "Label_Dummy"
        Me.Label_Dummy.Text = ""
        '
        'txt_MinEnergy
        '
        Me.txt_MinEnergy.AccessibleName = "0"
        Me.txt_MinEnergy.Decimals = 1
        Me.txt_MinEnergy.MinValue = 0R
        Me.txt_MinEnergy.MaxValue = 100000R
        Me.txt_MinEnergy.NumericValue = 0R
        Me.txt_MinEnergy.ArrowsIncrement = 0.1R
        Me.txt_MinEnergy.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txt_MinEnergy.Location = New System.Drawing.Point(10, 490)
        Me.txt_MinEnergy.Name = "txt_MinEnergy"
        Me.txt_MinEnergy.Size = New System.Drawing.Size(60, 20)
        Me.txt_MinEnergy.Text = "0"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(300, 493)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "Y min"
        '
        'txt_MinY
        '
        Me.txt_MinY.AccessibleName = "0"
        Me.txt_MinY.Decimals = 0
        Me.txt_MinY.MinValue = -1000000R
        Me.txt_MinY.MaxValue = 100000000R
        Me.txt_MinY.NumericValue = 0R
        Me.txt_MinY.ArrowsIncrement = 1.0R
        Me.txt_MinY.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txt_MinY.Location = New System.Drawing.Point(345, 490)
        Me.txt_MinY.Name = "txt_MinY"
        Me.txt_MinY.Size = New System.Drawing.Size(60, 20)
        Me.txt_MinY.Text = "0"
        '
        'txt_MaxEnergy
        '
        Me.txt_MaxEnergy.AccessibleName = "3000"
        Me.txt_MaxEnergy.Decimals = 1
        Me.txt_MaxEnergy.MinValue = 1R
        Me.txt_MaxEnergy.MaxValue = 100000R
        Me.txt_MaxEnergy.NumericValue = 3000R
        Me.txt_MaxEnergy.ArrowsIncrement = 0.1R
        Me.txt_MaxEnergy.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txt_MaxEnergy.Location = New System.Drawing.Point(670, 490)
        Me.txt_MaxEnergy.Name = "txt_MaxEnergy"
        Me.txt_MaxEnergy.Size = New System.Drawing.Size(60, 20)
        Me.txt_MaxEnergy.Text = "3000"
        '
        'txt_snote
        '
        Me.txt_snote.Location = New System.Drawing.Point(10, 518)
        Me.txt_snote.Name = "txt_snote"
        Me.txt_snote.Size = New System.Drawing.Size(350, 50)
        Me.txt_snote.Text = ""
        '
        'txt_Snote2
        '
        Me.txt_Snote2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txt_Snote2.Location = New System.Drawing.Point(370, 518)
        Me.txt_Snote2.Name = "txt_Snote2"
        Me.txt_Snote2.Size = New System.Drawing.Size(180, 20)
        Me.txt_Snote2.Text = ""
        '
        'txt_Snote_xx
        '
        Me.txt_Snote_xx.Location = New System.Drawing.Point(370, 546)
        Me.txt_Snote_xx.Name = "txt_Snote_xx"
        Me.txt_Snote_xx.Size = New System.Drawing.Size(180, 20)
        Me.txt_Snote_xx.Text = ""
        '
        'btn_Cal
        '
        Me.btn_Cal.BorderColor = System.Drawing.Color.Gray
        Me.btn_Cal.AccessibleName = "1"
        Me.btn_Cal.Location = New System.Drawing.Point(780, 55)
        Me.btn_Cal.Name = "btn_Cal"
        Me.btn_Cal.Size = New System.Drawing.Size(95, 20)
        Me.btn_Cal.Text = "Calibration"
        '
        'btn_Spectrum
        '
        Me.btn_Spectrum.BorderColor = System.Drawing.Color.Gray
        Me.btn_Spectrum.AccessibleName = "1"
        Me.btn_Spectrum.Location = New System.Drawing.Point(885, 55)
        Me.btn_Spectrum.Name = "btn_Spectrum"
        Me.btn_Spectrum.Size = New System.Drawing.Size(95, 20)
        Me.btn_Spectrum.Text = "Spectrum"
        '
        'btn_Refs
        '
        Me.btn_Refs.BorderColor = System.Drawing.Color.Gray
        Me.btn_Refs.AccessibleName = "1"
        Me.btn_Refs.Location = New System.Drawing.Point(780, 80)
        Me.btn_Refs.Name = "btn_Refs"
        Me.btn_Refs.Size = New System.Drawing.Size(95, 20)
        Me.btn_Refs.Text = "References"
        '
        'btn_Adv
        '
        Me.btn_Adv.BorderColor = System.Drawing.Color.Gray
        Me.btn_Adv.AccessibleName = "1"
        Me.btn_Adv.Location = New System.Drawing.Point(885, 80)
        Me.btn_Adv.Name = "btn_Adv"
        Me.btn_Adv.Size = New System.Drawing.Size(95, 20)
        Me.btn_Adv.Text = "Advanced"
        '
        'btn_SaveAsBkg
        '
        Me.btn_SaveAsBkg.BorderColor = System.Drawing.Color.Gray
        Me.btn_SaveAsBkg.AccessibleName = "1"
        Me.btn_SaveAsBkg.Location = New System.Drawing.Point(780, 105)
        Me.btn_SaveAsBkg.Name = "btn_SaveAsBkg"
        Me.btn_SaveAsBkg.Size = New System.Drawing.Size(95, 20)
        Me.btn_SaveAsBkg.Text = "Save as BKG"
        '
        'lbl_AutoSave
        '
        Me.lbl_AutoSave.AutoSize = True
        Me.lbl_AutoSave.Location = New System.Drawing.Point(882, 108)
        Me.lbl_AutoSave.Name = "lbl_AutoSave"
        Me.lbl_AutoSave.Text = "Autosave min"
        '
        'txt_AutoSave
        '
        Me.txt_AutoSave.AccessibleName = "0"
        Me.txt_AutoSave.Decimals = 0
        Me.txt_AutoSave.MinValue = 0R
        Me.txt_AutoSave.MaxValue = 1440R
        Me.txt_AutoSave.NumericValue = 0R
        Me.txt_AutoSave.ArrowsIncrement = 1.0R
        Me.txt_AutoSave.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txt_AutoSave.Location = New System.Drawing.Point(955, 105)
        Me.txt_AutoSave.Name = "txt_AutoSave"
        Me.txt_AutoSave.Size = New System.Drawing.Size(35, 20)
        Me.txt_AutoSave.Text = "0"
        '
        'btn_IIR_Filter
        '
        Me.btn_IIR_Filter.BorderColor = System.Drawing.Color.Gray
        Me.btn_IIR_Filter.AccessibleName = "1"
        Me.btn_IIR_Filter.Location = New System.Drawing.Point(780, 135)
        Me.btn_IIR_Filter.Name = "btn_IIR_Filter"
        Me.btn_IIR_Filter.Size = New System.Drawing.Size(95, 20)
        Me.btn_IIR_Filter.Text = "Filter"
        '
        'txt_IIR_Filter
        '
        Me.txt_IIR_Filter.AccessibleName = "4"
        Me.txt_IIR_Filter.Decimals = 0
        Me.txt_IIR_Filter.MinValue = 1R
        Me.txt_IIR_Filter.MaxValue = 1000R
        Me.txt_IIR_Filter.NumericValue = 4R
        Me.txt_IIR_Filter.ArrowsIncrement = 1.0R
        Me.txt_IIR_Filter.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txt_IIR_Filter.Location = New System.Drawing.Point(885, 135)
        Me.txt_IIR_Filter.Name = "txt_IIR_Filter"
        Me.txt_IIR_Filter.Size = New System.Drawing.Size(40, 20)
        Me.txt_IIR_Filter.Text = "4"
        '
        'btn_UseBkg
        '
        Me.btn_UseBkg.BorderColor = System.Drawing.Color.Gray
        Me.btn_UseBkg.AccessibleName = "1"
        Me.btn_UseBkg.Location = New System.Drawing.Point(780, 160)
        Me.btn_UseBkg.Name = "btn_UseBkg"
        Me.btn_UseBkg.Size = New System.Drawing.Size(95, 20)
        Me.btn_UseBkg.Text = "BKG sub"
        '
        'chk_ResCompEnable
        '
        Me.chk_ResCompEnable.AutoSize = True
        Me.chk_ResCompEnable.Location = New System.Drawing.Point(780, 187)
        Me.chk_ResCompEnable.Name = "chk_ResCompEnable"
        Me.chk_ResCompEnable.Text = "Resolution compensation"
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
        Me.txt_ResCompSize.Location = New System.Drawing.Point(780, 208)
        Me.txt_ResCompSize.Name = "txt_ResCompSize"
        Me.txt_ResCompSize.Size = New System.Drawing.Size(45, 20)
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
        Me.txt_ResCompCenter.Location = New System.Drawing.Point(830, 208)
        Me.txt_ResCompCenter.Name = "txt_ResCompCenter"
        Me.txt_ResCompCenter.Size = New System.Drawing.Size(45, 20)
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
        Me.txt_ResCompLeft.Location = New System.Drawing.Point(880, 208)
        Me.txt_ResCompLeft.Name = "txt_ResCompLeft"
        Me.txt_ResCompLeft.Size = New System.Drawing.Size(45, 20)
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
        Me.txt_ResCompRight.Location = New System.Drawing.Point(930, 208)
        Me.txt_ResCompRight.Name = "txt_ResCompRight"
        Me.txt_ResCompRight.Size = New System.Drawing.Size(45, 20)
        Me.txt_ResCompRight.Text = "30"
        '
        'grp_PeakInfo
        '
        Me.grp_PeakInfo.Controls.Add(Me.btn_PI_Energy)
        Me.grp_PeakInfo.Controls.Add(Me.txt_PI_Energy)
        Me.grp_PeakInfo.Controls.Add(Me.btn_PI_Auto)
        Me.grp_PeakInfo.Controls.Add(Me.Label2)
        Me.grp_PeakInfo.Controls.Add(Me.txt_PI_FWHM)
        Me.grp_PeakInfo.Controls.Add(Me.btn_PI_Float)
        Me.grp_PeakInfo.Controls.Add(Me.Label3)
        Me.grp_PeakInfo.Controls.Add(Me.txt_PI_Height)
        Me.grp_PeakInfo.Controls.Add(Me.Label4)
        Me.grp_PeakInfo.Controls.Add(Me.txt_PI_Base)
        Me.grp_PeakInfo.Controls.Add(Me.btn_PI_Value)
        Me.grp_PeakInfo.Controls.Add(Me.txt_PI_Value)
        Me.grp_PeakInfo.Controls.Add(Me.lbl_PI_Weight)
        Me.grp_PeakInfo.Controls.Add(Me.txt_PI_Weight)
        Me.grp_PeakInfo.Controls.Add(Me.lbl_PI_g)
        Me.grp_PeakInfo.Location = New System.Drawing.Point(780, 240)
        Me.grp_PeakInfo.Name = "grp_PeakInfo"
        Me.grp_PeakInfo.Size = New System.Drawing.Size(210, 170)
        Me.grp_PeakInfo.Text = "Peak"
        '
        'btn_PI_Energy
        '
        Me.btn_PI_Energy.BorderColor = System.Drawing.Color.Gray
        Me.btn_PI_Energy.AccessibleName = "1"
        Me.btn_PI_Energy.Location = New System.Drawing.Point(8, 18)
        Me.btn_PI_Energy.Name = "btn_PI_Energy"
        Me.btn_PI_Energy.Size = New System.Drawing.Size(60, 20)
        Me.btn_PI_Energy.Text = "Energy"
        '
        'txt_PI_Energy
        '
        Me.txt_PI_Energy.AccessibleName = "662"
        Me.txt_PI_Energy.Decimals = 1
        Me.txt_PI_Energy.MinValue = 0R
        Me.txt_PI_Energy.MaxValue = 100000R
        Me.txt_PI_Energy.NumericValue = 662R
        Me.txt_PI_Energy.ArrowsIncrement = 0.1R
        Me.txt_PI_Energy.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txt_PI_Energy.Location = New System.Drawing.Point(75, 18)
        Me.txt_PI_Energy.Name = "txt_PI_Energy"
        Me.txt_PI_Energy.Size = New System.Drawing.Size(60, 20)
        Me.txt_PI_Energy.Text = "662"
        '
        'btn_PI_Auto
        '
        Me.btn_PI_Auto.BorderColor = System.Drawing.Color.Gray
        Me.btn_PI_Auto.AccessibleName = "1"
        Me.btn_PI_Auto.Location = New System.Drawing.Point(140, 18)
        Me.btn_PI_Auto.Name = "btn_PI_Auto"
        Me.btn_PI_Auto.Size = New System.Drawing.Size(60, 20)
        Me.btn_PI_Auto.Text = "Auto"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(8, 45)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "FWHM"
        '
        'txt_PI_FWHM
        '
        Me.txt_PI_FWHM.AccessibleName = "50"
        Me.txt_PI_FWHM.Decimals = 1
        Me.txt_PI_FWHM.MinValue = 0R
        Me.txt_PI_FWHM.MaxValue = 10000R
        Me.txt_PI_FWHM.NumericValue = 50R
        Me.txt_PI_FWHM.ArrowsIncrement = 0.1R
        Me.txt_PI_FWHM.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txt_PI_FWHM.Location = New System.Drawing.Point(75, 42)
        Me.txt_PI_FWHM.Name = "txt_PI_FWHM"
        Me.txt_PI_FWHM.Size = New System.Drawing.Size(60, 20)
        Me.txt_PI_FWHM.Text = "50"
        '
        'btn_PI_Float
        '
        Me.btn_PI_Float.BorderColor = System.Drawing.Color.Gray
        Me.btn_PI_Float.AccessibleName = "1"
        Me.btn_PI_Float.Location = New System.Drawing.Point(140, 42)
        Me.btn_PI_Float.Name = "btn_PI_Float"
        Me.btn_PI_Float.Size = New System.Drawing.Size(60, 20)
        Me.btn_PI_Float.Text = "Float"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(8, 69)
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "Height"
        '
        'txt_PI_Height
        '
        Me.txt_PI_Height.AccessibleName = "0"
        Me.txt_PI_Height.Decimals = 1
        Me.txt_PI_Height.MinValue = -100000000R
        Me.txt_PI_Height.MaxValue = 100000000R
        Me.txt_PI_Height.NumericValue = 0R
        Me.txt_PI_Height.ArrowsIncrement = 0.1R
        Me.txt_PI_Height.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txt_PI_Height.Location = New System.Drawing.Point(75, 66)
        Me.txt_PI_Height.Name = "txt_PI_Height"
        Me.txt_PI_Height.Size = New System.Drawing.Size(60, 20)
        Me.txt_PI_Height.Text = "0"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(8, 93)
        Me.Label4.Name = "Label4"
        Me.Label4.Text = "Base"
        '
        'txt_PI_Base
        '
        Me.txt_PI_Base.AccessibleName = "0"
        Me.txt_PI_Base.Decimals = 1
        Me.txt_PI_Base.MinValue = -100000000R
        Me.txt_PI_Base.MaxValue = 100000000R
        Me.txt_PI_Base.NumericValue = 0R
        Me.txt_PI_Base.ArrowsIncrement = 0.1R
        Me.txt_PI_Base.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txt_PI_Base.Location = New System.Drawing.Point(75, 90)
        Me.txt_PI_Base.Name = "txt_PI_Base"
        Me.txt_PI_Base.Size = New System.Drawing.Size(60, 20)
        Me.txt_PI_Base.Text = "0"
        '
        'btn_PI_Value
        '
        Me.btn_PI_Value.BorderColor = System.Drawing.Color.Gray
        Me.btn_PI_Value.CheckButton = True
        Me.btn_PI_Value.AccessibleName = "1"
        Me.btn_PI_Value.Location = New System.Drawing.Point(8, 116)
        Me.btn_PI_Value.Name = "btn_PI_Value"
        Me.btn_PI_Value.Size = New System.Drawing.Size(60, 20)
        Me.btn_PI_Value.Text = "cps"
        '
        'txt_PI_Value
        '
        Me.txt_PI_Value.AccessibleName = "0"
        Me.txt_PI_Value.Decimals = 3
        Me.txt_PI_Value.MinValue = -1e+300R
        Me.txt_PI_Value.MaxValue = 1e+300R
        Me.txt_PI_Value.NumericValue = 0R
        Me.txt_PI_Value.ArrowsIncrement = 0.001R
        Me.txt_PI_Value.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txt_PI_Value.Location = New System.Drawing.Point(75, 114)
        Me.txt_PI_Value.Name = "txt_PI_Value"
        Me.txt_PI_Value.Size = New System.Drawing.Size(110, 20)
        Me.txt_PI_Value.Text = "0"
        '
        'lbl_PI_Weight
        '
        Me.lbl_PI_Weight.AutoSize = True
        Me.lbl_PI_Weight.Location = New System.Drawing.Point(8, 141)
        Me.lbl_PI_Weight.Name = "lbl_PI_Weight"
        Me.lbl_PI_Weight.Text = "Weight"
        '
        'txt_PI_Weight
        '
        Me.txt_PI_Weight.AccessibleName = "1000"
        Me.txt_PI_Weight.Decimals = 1
        Me.txt_PI_Weight.MinValue = 0.1R
        Me.txt_PI_Weight.MaxValue = 1000000R
        Me.txt_PI_Weight.NumericValue = 1000R
        Me.txt_PI_Weight.ArrowsIncrement = 0.1R
        Me.txt_PI_Weight.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txt_PI_Weight.Location = New System.Drawing.Point(75, 138)
        Me.txt_PI_Weight.Name = "txt_PI_Weight"
        Me.txt_PI_Weight.Size = New System.Drawing.Size(60, 20)
        Me.txt_PI_Weight.Text = "1000"
        '
        'lbl_PI_g
        '
        Me.lbl_PI_g.AutoSize = True
        Me.lbl_PI_g.Location = New System.Drawing.Point(140, 141)
        Me.lbl_PI_g.Name = "lbl_PI_g"
        Me.lbl_PI_g.Text = "g"
        '
        'dg_IsoParam
        '
        Me.dg_IsoParam.Visible = False
        Me.dg_IsoParam.AllowUserToAddRows = False
        Me.dg_IsoParam.AllowUserToDeleteRows = False
        Me.dg_IsoParam.Location = New System.Drawing.Point(10, 55)
        Me.dg_IsoParam.Name = "dg_IsoParam"
        Me.dg_IsoParam.Size = New System.Drawing.Size(720, 120)
        '
        'btn_dg_OK
        '
        Me.btn_dg_OK.BorderColor = System.Drawing.Color.Gray
        Me.btn_dg_OK.AccessibleName = "1"
        Me.btn_dg_OK.Visible = False
        Me.btn_dg_OK.Location = New System.Drawing.Point(655, 180)
        Me.btn_dg_OK.Name = "btn_dg_OK"
        Me.btn_dg_OK.Size = New System.Drawing.Size(75, 20)
        Me.btn_dg_OK.Text = "OK"
        '
        'GrpBox_MCA
        '
        Me.GrpBox_MCA.Controls.Add(Me.lbl_MCA_Gain)
        Me.GrpBox_MCA.Controls.Add(Me.txt_MCA_Gain)
        Me.GrpBox_MCA.Controls.Add(Me.lbl_MCA_Att)
        Me.GrpBox_MCA.Controls.Add(Me.txt_MCA_Att)
        Me.GrpBox_MCA.Controls.Add(Me.lbl_MCA_Thld)
        Me.GrpBox_MCA.Controls.Add(Me.txt_MCA_Thld)
        Me.GrpBox_MCA.Controls.Add(Me.lbl_MCA_P12)
        Me.GrpBox_MCA.Controls.Add(Me.txt_MCA_P12)
        Me.GrpBox_MCA.Controls.Add(Me.lbl_MCA_P13)
        Me.GrpBox_MCA.Controls.Add(Me.txt_MCA_P13)
        Me.GrpBox_MCA.Controls.Add(Me.lbl_MCA_P14)
        Me.GrpBox_MCA.Controls.Add(Me.txt_MCA_P14)
        Me.GrpBox_MCA.Controls.Add(Me.lbl_MCA_P15)
        Me.GrpBox_MCA.Controls.Add(Me.txt_MCA_P15)
        Me.GrpBox_MCA.Controls.Add(Me.lbl_MCA_P16)
        Me.GrpBox_MCA.Controls.Add(Me.txt_MCA_P16)
        Me.GrpBox_MCA.Controls.Add(Me.lbl_MCA_HV)
        Me.GrpBox_MCA.Controls.Add(Me.txt_MCA_HV)
        Me.GrpBox_MCA.Controls.Add(Me.lbl_MCA_ADC)
        Me.GrpBox_MCA.Controls.Add(Me.txt_MCA_ADC)
        Me.GrpBox_MCA.Controls.Add(Me.lbl_MCA_DT)
        Me.GrpBox_MCA.Controls.Add(Me.txt_MCA_DT)
        Me.GrpBox_MCA.Controls.Add(Me.lbl_MCA_DT1)
        Me.GrpBox_MCA.Controls.Add(Me.txt_MCA_DT1)
        Me.GrpBox_MCA.Controls.Add(Me.lbl_MCA_DT2)
        Me.GrpBox_MCA.Controls.Add(Me.txt_MCA_DT2)
        Me.GrpBox_MCA.Controls.Add(Me.lbl_MCA_Hold)
        Me.GrpBox_MCA.Controls.Add(Me.txt_MCA_Hold)
        Me.GrpBox_MCA.Controls.Add(Me.lbl_MCA_Samp)
        Me.GrpBox_MCA.Controls.Add(Me.txt_MCA_Samp)
        Me.GrpBox_MCA.Controls.Add(Me.lbl_MCA_Pre)
        Me.GrpBox_MCA.Controls.Add(Me.txt_MCA_Pre)
        Me.GrpBox_MCA.Controls.Add(Me.lbl_MCA_LL)
        Me.GrpBox_MCA.Controls.Add(Me.txt_MCA_LL)
        Me.GrpBox_MCA.Controls.Add(Me.lbl_MCA_UL)
        Me.GrpBox_MCA.Controls.Add(Me.txt_MCA_UL)
        Me.GrpBox_MCA.Controls.Add(Me.Cmb_MCA_COM)
        Me.GrpBox_MCA.Controls.Add(Me.btn_InputSelection)
        Me.GrpBox_MCA.Controls.Add(Me.btn_HV)
        Me.GrpBox_MCA.Controls.Add(Me.btn_MCA_DT)
        Me.GrpBox_MCA.Location = New System.Drawing.Point(10, 575)
        Me.GrpBox_MCA.Name = "GrpBox_MCA"
        Me.GrpBox_MCA.Size = New System.Drawing.Size(980, 115)
        Me.GrpBox_MCA.Text = "MCA"
        '
        'lbl_MCA_Gain
        '
        Me.lbl_MCA_Gain.AutoSize = True
        Me.lbl_MCA_Gain.Location = New System.Drawing.Point(10, 21)
        Me.lbl_MCA_Gain.Name = "lbl_MCA_Gain"
        Me.lbl_MCA_Gain.Text = "Gain"
        '
        'txt_MCA_Gain
        '
        Me.txt_MCA_Gain.AccessibleName = "0"
        Me.txt_MCA_Gain.Decimals = 0
        Me.txt_MCA_Gain.MinValue = -1000000R
        Me.txt_MCA_Gain.MaxValue = 1000000R
        Me.txt_MCA_Gain.NumericValue = 0R
        Me.txt_MCA_Gain.ArrowsIncrement = 1.0R
        Me.txt_MCA_Gain.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txt_MCA_Gain.Location = New System.Drawing.Point(55, 18)
        Me.txt_MCA_Gain.Name = "txt_MCA_Gain"
        Me.txt_MCA_Gain.Size = New System.Drawing.Size(55, 20)
        Me.txt_MCA_Gain.Text = "0"
        '
        'lbl_MCA_Att
        '
        Me.lbl_MCA_Att.AutoSize = True
        Me.lbl_MCA_Att.Location = New System.Drawing.Point(120, 21)
        Me.lbl_MCA_Att.Name = "lbl_MCA_Att"
        Me.lbl_MCA_Att.Text = "Att"
        '
        'txt_MCA_Att
        '
        Me.txt_MCA_Att.AccessibleName = "0"
        Me.txt_MCA_Att.Decimals = 0
        Me.txt_MCA_Att.MinValue = -1000000R
        Me.txt_MCA_Att.MaxValue = 1000000R
        Me.txt_MCA_Att.NumericValue = 0R
        Me.txt_MCA_Att.ArrowsIncrement = 1.0R
        Me.txt_MCA_Att.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txt_MCA_Att.Location = New System.Drawing.Point(165, 18)
        Me.txt_MCA_Att.Name = "txt_MCA_Att"
        Me.txt_MCA_Att.Size = New System.Drawing.Size(55, 20)
        Me.txt_MCA_Att.Text = "0"
        '
        'lbl_MCA_Thld
        '
        Me.lbl_MCA_Thld.AutoSize = True
        Me.lbl_MCA_Thld.Location = New System.Drawing.Point(230, 21)
        Me.lbl_MCA_Thld.Name = "lbl_MCA_Thld"
        Me.lbl_MCA_Thld.Text = "Thld"
        '
        'txt_MCA_Thld
        '
        Me.txt_MCA_Thld.AccessibleName = "0"
        Me.txt_MCA_Thld.Decimals = 0
        Me.txt_MCA_Thld.MinValue = -1000000R
        Me.txt_MCA_Thld.MaxValue = 1000000R
        Me.txt_MCA_Thld.NumericValue = 0R
        Me.txt_MCA_Thld.ArrowsIncrement = 1.0R
        Me.txt_MCA_Thld.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txt_MCA_Thld.Location = New System.Drawing.Point(275, 18)
        Me.txt_MCA_Thld.Name = "txt_MCA_Thld"
        Me.txt_MCA_Thld.Size = New System.Drawing.Size(55, 20)
        Me.txt_MCA_Thld.Text = "0"
        '
        'lbl_MCA_P12
        '
        Me.lbl_MCA_P12.AutoSize = True
        Me.lbl_MCA_P12.Location = New System.Drawing.Point(340, 21)
        Me.lbl_MCA_P12.Name = "lbl_MCA_P12"
        Me.lbl_MCA_P12.Text = "P12"
        '
        'txt_MCA_P12
        '
        Me.txt_MCA_P12.AccessibleName = "0"
        Me.txt_MCA_P12.Decimals = 0
        Me.txt_MCA_P12.MinValue = -1000000R
        Me.txt_MCA_P12.MaxValue = 1000000R
        Me.txt_MCA_P12.NumericValue = 0R
        Me.txt_MCA_P12.ArrowsIncrement = 1.0R
        Me.txt_MCA_P12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txt_MCA_P12.Location = New System.Drawing.Point(385, 18)
        Me.txt_MCA_P12.Name = "txt_MCA_P12"
        Me.txt_MCA_P12.Size = New System.Drawing.Size(55, 20)
        Me.txt_MCA_P12.Text = "0"
        '
        'lbl_MCA_P13
        '
        Me.lbl_MCA_P13.AutoSize = True
        Me.lbl_MCA_P13.Location = New System.Drawing.Point(450, 21)
        Me.lbl_MCA_P13.Name = "lbl_MCA_P13"
        Me.lbl_MCA_P13.Text = "P13"
        '
        'txt_MCA_P13
        '
        Me.txt_MCA_P13.AccessibleName = "0"
        Me.txt_MCA_P13.Decimals = 0
        Me.txt_MCA_P13.MinValue = -1000000R
        Me.txt_MCA_P13.MaxValue = 1000000R
        Me.txt_MCA_P13.NumericValue = 0R
        Me.txt_MCA_P13.ArrowsIncrement = 1.0R
        Me.txt_MCA_P13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txt_MCA_P13.Location = New System.Drawing.Point(495, 18)
        Me.txt_MCA_P13.Name = "txt_MCA_P13"
        Me.txt_MCA_P13.Size = New System.Drawing.Size(55, 20)
        Me.txt_MCA_P13.Text = "0"
        '
        'lbl_MCA_P14
        '
        Me.lbl_MCA_P14.AutoSize = True
        Me.lbl_MCA_P14.Location = New System.Drawing.Point(560, 21)
        Me.lbl_MCA_P14.Name = "lbl_MCA_P14"
        Me.lbl_MCA_P14.Text = "P14"
        '
        'txt_MCA_P14
        '
        Me.txt_MCA_P14.AccessibleName = "0"
        Me.txt_MCA_P14.Decimals = 0
        Me.txt_MCA_P14.MinValue = -1000000R
        Me.txt_MCA_P14.MaxValue = 1000000R
        Me.txt_MCA_P14.NumericValue = 0R
        Me.txt_MCA_P14.ArrowsIncrement = 1.0R
        Me.txt_MCA_P14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txt_MCA_P14.Location = New System.Drawing.Point(605, 18)
        Me.txt_MCA_P14.Name = "txt_MCA_P14"
        Me.txt_MCA_P14.Size = New System.Drawing.Size(55, 20)
        Me.txt_MCA_P14.Text = "0"
        '
        'lbl_MCA_P15
        '
        Me.lbl_MCA_P15.AutoSize = True
        Me.lbl_MCA_P15.Location = New System.Drawing.Point(10, 48)
        Me.lbl_MCA_P15.Name = "lbl_MCA_P15"
        Me.lbl_MCA_P15.Text = "P15"
        '
        'txt_MCA_P15
        '
        Me.txt_MCA_P15.AccessibleName = "0"
        Me.txt_MCA_P15.Decimals = 0
        Me.txt_MCA_P15.MinValue = -1000000R
        Me.txt_MCA_P15.MaxValue = 1000000R
        Me.txt_MCA_P15.NumericValue = 0R
        Me.txt_MCA_P15.ArrowsIncrement = 1.0R
        Me.txt_MCA_P15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txt_MCA_P15.Location = New System.Drawing.Point(55, 45)
        Me.txt_MCA_P15.Name = "txt_MCA_P15"
        Me.txt_MCA_P15.Size = New System.Drawing.Size(55, 20)
        Me.txt_MCA_P15.Text = "0"
        '
        'lbl_MCA_P16
        '
        Me.lbl_MCA_P16.AutoSize = True
        Me.lbl_MCA_P16.Location = New System.Drawing.Point(120, 48)
        Me.lbl_MCA_P16.Name = "lbl_MCA_P16"
        Me.lbl_MCA_P16.Text = "P16"
        '
        'txt_MCA_P16
        '
        Me.txt_MCA_P16.AccessibleName = "0"
        Me.txt_MCA_P16.Decimals = 0
        Me.txt_MCA_P16.MinValue = -1000000R
        Me.txt_MCA_P16.MaxValue = 1000000R
        Me.txt_MCA_P16.NumericValue = 0R
        Me.txt_MCA_P16.ArrowsIncrement = 1.0R
        Me.txt_MCA_P16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txt_MCA_P16.Location = New System.Drawing.Point(165, 45)
        Me.txt_MCA_P16.Name = "txt_MCA_P16"
        Me.txt_MCA_P16.Size = New System.Drawing.Size(55, 20)
        Me.txt_MCA_P16.Text = "0"
        '
        'lbl_MCA_HV
        '
        Me.lbl_MCA_HV.AutoSize = True
        Me.lbl_MCA_HV.Location = New System.Drawing.Point(230, 48)
        Me.lbl_MCA_HV.Name = "lbl_MCA_HV"
        Me.lbl_MCA_HV.Text = "HV"
        '
        'txt_MCA_HV
        '
        Me.txt_MCA_HV.AccessibleName = "0"
        Me.txt_MCA_HV.Decimals = 0
        Me.txt_MCA_HV.MinValue = -1000000R
        Me.txt_MCA_HV.MaxValue = 1000000R
        Me.txt_MCA_HV.NumericValue = 0R
        Me.txt_MCA_HV.ArrowsIncrement = 1.0R
        Me.txt_MCA_HV.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txt_MCA_HV.Location = New System.Drawing.Point(275, 45)
        Me.txt_MCA_HV.Name = "txt_MCA_HV"
        Me.txt_MCA_HV.Size = New System.Drawing.Size(55, 20)
        Me.txt_MCA_HV.Text = "0"
        '
        'lbl_MCA_ADC
        '
        Me.lbl_MCA_ADC.AutoSize = True
        Me.lbl_MCA_ADC.Location = New System.Drawing.Point(340, 48)
        Me.lbl_MCA_ADC.Name = "lbl_MCA_ADC"
        Me.lbl_MCA_ADC.Text = "ADC"
        '
        'txt_MCA_ADC
        '
        Me.txt_MCA_ADC.AccessibleName = "0"
        Me.txt_MCA_ADC.Decimals = 0
        Me.txt_MCA_ADC.MinValue = -1000000R
        Me.txt_MCA_ADC.MaxValue = 1000000R
        Me.txt_MCA_ADC.NumericValue = 0R
        Me.txt_MCA_ADC.ArrowsIncrement = 1.0R
        Me.txt_MCA_ADC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txt_MCA_ADC.Location = New System.Drawing.Point(385, 45)
        Me.txt_MCA_ADC.Name = "txt_MCA_ADC"
        Me.txt_MCA_ADC.Size = New System.Drawing.Size(55, 20)
        Me.txt_MCA_ADC.Text = "0"
        '
        'lbl_MCA_DT
        '
        Me.lbl_MCA_DT.AutoSize = True
        Me.lbl_MCA_DT.Location = New System.Drawing.Point(450, 48)
        Me.lbl_MCA_DT.Name = "lbl_MCA_DT"
        Me.lbl_MCA_DT.Text = "DT"
        '
        'txt_MCA_DT
        '
        Me.txt_MCA_DT.AccessibleName = "0"
        Me.txt_MCA_DT.Decimals = 0
        Me.txt_MCA_DT.MinValue = -1000000R
        Me.txt_MCA_DT.MaxValue = 1000000R
        Me.txt_MCA_DT.NumericValue = 0R
        Me.txt_MCA_DT.ArrowsIncrement = 1.0R
        Me.txt_MCA_DT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txt_MCA_DT.Location = New System.Drawing.Point(495, 45)
        Me.txt_MCA_DT.Name = "txt_MCA_DT"
        Me.txt_MCA_DT.Size = New System.Drawing.Size(55, 20)
        Me.txt_MCA_DT.Text = "0"
        '
        'lbl_MCA_DT1
        '
        Me.lbl_MCA_DT1.AutoSize = True
        Me.lbl_MCA_DT1.Location = New System.Drawing.Point(560, 48)
        Me.lbl_MCA_DT1.Name = "lbl_MCA_DT1"
        Me.lbl_MCA_DT1.Text = "DT1"
        '
        'txt_MCA_DT1
        '
        Me.txt_MCA_DT1.AccessibleName = "0"
        Me.txt_MCA_DT1.Decimals = 0
        Me.txt_MCA_DT1.MinValue = -1000000R
        Me.txt_MCA_DT1.MaxValue = 1000000R
        Me.txt_MCA_DT1.NumericValue = 0R
        Me.txt_MCA_DT1.ArrowsIncrement = 1.0R
        Me.txt_MCA_DT1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txt_MCA_DT1.Location = New System.Drawing.Point(605, 45)
        Me.txt_MCA_DT1.Name = "txt_MCA_DT1"
        Me.txt_MCA_DT1.Size = New System.Drawing.Size(55, 20)
        Me.txt_MCA_DT1.Text = "0"
        '
        'lbl_MCA_DT2
        '
        Me.lbl_MCA_DT2.AutoSize = True
        Me.lbl_MCA_DT2.Location = New System.Drawing.Point(10, 75)
        Me.lbl_MCA_DT2.Name = "lbl_MCA_DT2"
        Me.lbl_MCA_DT2.Text = "DT2"
        '
        'txt_MCA_DT2
        '
        Me.txt_MCA_DT2.AccessibleName = "0"
        Me.txt_MCA_DT2.Decimals = 0
        Me.txt_MCA_DT2.MinValue = -1000000R
        Me.txt_MCA_DT2.MaxValue = 1000000R
        Me.txt_MCA_DT2.NumericValue = 0R
        Me.txt_MCA_DT2.ArrowsIncrement = 1.0R
        Me.txt_MCA_DT2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txt_MCA_DT2.Location = New System.Drawing.Point(55, 72)
        Me.txt_MCA_DT2.Name = "txt_MCA_DT2"
        Me.txt_MCA_DT2.Size = New System.Drawing.Size(55, 20)
        Me.txt_MCA_DT2.Text = "0"
        '
        'lbl_MCA_Hold
        '
        Me.lbl_MCA_Hold.AutoSize = True
        Me.lbl_MCA_Hold.Location = New System.Drawing.Point(120, 75)
        Me.lbl_MCA_Hold.Name = "lbl_MCA_Hold"
        Me.lbl_MCA_Hold.Text = "Hold"
        '
        'txt_MCA_Hold
        '
        Me.txt_MCA_Hold.AccessibleName = "0"
        Me.txt_MCA_Hold.Decimals = 0
        Me.txt_MCA_Hold.MinValue = -1000000R
        Me.txt_MCA_Hold.MaxValue = 1000000R
        Me.txt_MCA_Hold.NumericValue = 0R
        Me.txt_MCA_Hold.ArrowsIncrement = 1.0R
        Me.txt_MCA_Hold.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txt_MCA_Hold.Location = New System.Drawing.Point(165, 72)
        Me.txt_MCA_Hold.Name = "txt_MCA_Hold"
        Me.txt_MCA_Hold.Size = New System.Drawing.Size(55, 20)
        Me.txt_MCA_Hold.Text = "0"
        '
        'lbl_MCA_Samp
        '
        Me.lbl_MCA_Samp.AutoSize = True
        Me.lbl_MCA_Samp.Location = New System.Drawing.Point(230, 75)
        Me.lbl_MCA_Samp.Name = "lbl_MCA_Samp"
        Me.lbl_MCA_Samp.Text = "Samp"
        '
        'txt_MCA_Samp
        '
        Me.txt_MCA_Samp.AccessibleName = "0"
        Me.txt_MCA_Samp.Decimals = 0
        Me.txt_MCA_Samp.MinValue = -1000000R
        Me.txt_MCA_Samp.MaxValue = 1000000R
        Me.txt_MCA_Samp.NumericValue = 0R
        Me.txt_MCA_Samp.ArrowsIncrement = 1.0R
        Me.txt_MCA_Samp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txt_MCA_Samp.Location = New System.Drawing.Point(275, 72)
        Me.txt_MCA_Samp.Name = "txt_MCA_Samp"
        Me.txt_MCA_Samp.Size = New System.Drawing.Size(55, 20)
        Me.txt_MCA_Samp.Text = "0"
        '
        'lbl_MCA_Pre
        '
        Me.lbl_MCA_Pre.AutoSize = True
        Me.lbl_MCA_Pre.Location = New System.Drawing.Point(340, 75)
        Me.lbl_MCA_Pre.Name = "lbl_MCA_Pre"
        Me.lbl_MCA_Pre.Text = "Pre"
        '
        'txt_MCA_Pre
        '
        Me.txt_MCA_Pre.AccessibleName = "0"
        Me.txt_MCA_Pre.Decimals = 0
        Me.txt_MCA_Pre.MinValue = -1000000R
        Me.txt_MCA_Pre.MaxValue = 1000000R
        Me.txt_MCA_Pre.NumericValue = 0R
        Me.txt_MCA_Pre.ArrowsIncrement = 1.0R
        Me.txt_MCA_Pre.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txt_MCA_Pre.Location = New System.Drawing.Point(385, 72)
        Me.txt_MCA_Pre.Name = "txt_MCA_Pre"
        Me.txt_MCA_Pre.Size = New System.Drawing.Size(55, 20)
        Me.txt_MCA_Pre.Text = "0"
        '
        'lbl_MCA_LL
        '
        Me.lbl_MCA_LL.AutoSize = True
        Me.lbl_MCA_LL.Location = New System.Drawing.Point(450, 75)
        Me.lbl_MCA_LL.Name = "lbl_MCA_LL"
        Me.lbl_MCA_LL.Text = "LL"
        '
        'txt_MCA_LL
        '
        Me.txt_MCA_LL.AccessibleName = "0"
        Me.txt_MCA_LL.Decimals = 0
        Me.txt_MCA_LL.MinValue = -1000000R
        Me.txt_MCA_LL.MaxValue = 1000000R
        Me.txt_MCA_LL.NumericValue = 0R
        Me.txt_MCA_LL.ArrowsIncrement = 1.0R
        Me.txt_MCA_LL.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txt_MCA_LL.Location = New System.Drawing.Point(495, 72)
        Me.txt_MCA_LL.Name = "txt_MCA_LL"
        Me.txt_MCA_LL.Size = New System.Drawing.Size(55, 20)
        Me.txt_MCA_LL.Text = "0"
        '
        'lbl_MCA_UL
        '
        Me.lbl_MCA_UL.AutoSize = True
        Me.lbl_MCA_UL.Location = New System.Drawing.Point(560, 75)
        Me.lbl_MCA_UL.Name = "lbl_MCA_UL"
        Me.lbl_MCA_UL.Text = "UL"
        '
        'txt_MCA_UL
        '
        Me.txt_MCA_UL.AccessibleName = "0"
        Me.txt_MCA_UL.Decimals = 0
        Me.txt_MCA_UL.MinValue = -1000000R
        Me.txt_MCA_UL.MaxValue = 1000000R
        Me.txt_MCA_UL.NumericValue = 0R
        Me.txt_MCA_UL.ArrowsIncrement = 1.0R
        Me.txt_MCA_UL.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txt_MCA_UL.Location = New System.Drawing.Point(605, 72)
        Me.txt_MCA_UL.Name = "txt_MCA_UL"
        Me.txt_MCA_UL.Size = New System.Drawing.Size(55, 20)
        Me.txt_MCA_UL.Text = "0"
        '
        'Cmb_MCA_COM
        '
        Me.Cmb_MCA_COM.Location = New System.Drawing.Point(680, 18)
        Me.Cmb_MCA_COM.Name = "Cmb_MCA_COM"
        Me.Cmb_MCA_COM.Size = New System.Drawing.Size(120, 21)
        '
        'btn_InputSelection
        '
        Me.btn_InputSelection.BorderColor = System.Drawing.Color.Gray
        Me.btn_InputSelection.AccessibleName = "1"
        Me.btn_InputSelection.Location = New System.Drawing.Point(810, 18)
        Me.btn_InputSelection.Name = "btn_InputSelection"
        Me.btn_InputSelection.Size = New System.Drawing.Size(75, 20)
        Me.btn_InputSelection.Text = "Input"
        '
        'btn_HV
        '
        Me.btn_HV.BorderColor = System.Drawing.Color.Gray
        Me.btn_HV.AccessibleName = "1"
        Me.btn_HV.Location = New System.Drawing.Point(680, 45)
        Me.btn_HV.Name = "btn_HV"
        Me.btn_HV.Size = New System.Drawing.Size(75, 20)
        Me.btn_HV.Text = "HV"
        '
        'btn_MCA_DT
        '
        Me.btn_MCA_DT.BorderColor = System.Drawing.Color.Gray
        Me.btn_MCA_DT.AccessibleName = "1"
        Me.btn_MCA_DT.Location = New System.Drawing.Point(760, 45)
        Me.btn_MCA_DT.Name = "btn_MCA_DT"
        Me.btn_MCA_DT.Size = New System.Drawing.Size(75, 20)
        Me.btn_MCA_DT.Text = "DT"
        '
        'dg_IsoParam columns
        '
        Me.dg_IsoParam.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.RawName, Me.Misc, Me.Cs137, Me.Cs134, Me.K40, Me.USer, Me.ThSer, Me.Ref1, Me.Ref2, Me.Ref3})
        Me.RawName.HeaderText = ""
        Me.RawName.Name = "RawName"
        Me.RawName.Width = 68
        Me.Misc.HeaderText = "Misc"
        Me.Misc.Name = "Misc"
        Me.Misc.Width = 68
        Me.Cs137.HeaderText = "Cs137"
        Me.Cs137.Name = "Cs137"
        Me.Cs137.Width = 68
        Me.Cs134.HeaderText = "Cs134"
        Me.Cs134.Name = "Cs134"
        Me.Cs134.Width = 68
        Me.K40.HeaderText = "K40"
        Me.K40.Name = "K40"
        Me.K40.Width = 68
        Me.USer.HeaderText = "U Ser"
        Me.USer.Name = "USer"
        Me.USer.Width = 68
        Me.ThSer.HeaderText = "Th Ser"
        Me.ThSer.Name = "ThSer"
        Me.ThSer.Width = 68
        Me.Ref1.HeaderText = "Ref1"
        Me.Ref1.Name = "Ref1"
        Me.Ref1.Width = 68
        Me.Ref2.HeaderText = "Ref2"
        Me.Ref2.Name = "Ref2"
        Me.Ref2.Width = 68
        Me.Ref3.HeaderText = "Ref3"
        Me.Ref3.Name = "Ref3"
        Me.Ref3.Width = 68
        Me.RawName.ReadOnly = True
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuTools, Me.MenuHelp})
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuTools.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuTools_Colors, Me.ReferencesToolStripMenuItem})
        Me.MenuTools.Name = "MenuTools"
        Me.MenuTools.Text = "Tools"
        Me.MenuTools_Colors.Name = "MenuTools_Colors"
        Me.MenuTools_Colors.Text = "Colours"
        Me.ReferencesToolStripMenuItem.Name = "ReferencesToolStripMenuItem"
        Me.ReferencesToolStripMenuItem.Text = "References"
        Me.MenuHelp.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Menu_Help_SignalConditioning})
        Me.MenuHelp.Name = "MenuHelp"
        Me.MenuHelp.Text = "Help"
        Me.Menu_Help_SignalConditioning.Name = "Menu_Help_SignalConditioning"
        Me.Menu_Help_SignalConditioning.Text = "Signal conditioning"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton_SpecSim})
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStripButton_SpecSim.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton_SpecSim.Name = "ToolStripButton_SpecSim"
        Me.ToolStripButton_SpecSim.Text = "Spectrum Simulator"
        '
        'Form_Main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1000, 700)
        Me.Text = "SolriVan"
        Me.Controls.Add(Me.GrpBox_MCA)
        Me.Controls.Add(Me.btn_dg_OK)
        Me.Controls.Add(Me.dg_IsoParam)
        Me.Controls.Add(Me.grp_PeakInfo)
        Me.Controls.Add(Me.txt_ResCompRight)
        Me.Controls.Add(Me.txt_ResCompLeft)
        Me.Controls.Add(Me.txt_ResCompCenter)
        Me.Controls.Add(Me.txt_ResCompSize)
        Me.Controls.Add(Me.chk_ResCompEnable)
        Me.Controls.Add(Me.btn_UseBkg)
        Me.Controls.Add(Me.txt_IIR_Filter)
        Me.Controls.Add(Me.btn_IIR_Filter)
        Me.Controls.Add(Me.txt_AutoSave)
        Me.Controls.Add(Me.lbl_AutoSave)
        Me.Controls.Add(Me.btn_SaveAsBkg)
        Me.Controls.Add(Me.btn_Adv)
        Me.Controls.Add(Me.btn_Refs)
        Me.Controls.Add(Me.btn_Spectrum)
        Me.Controls.Add(Me.btn_Cal)
        Me.Controls.Add(Me.txt_Snote_xx)
        Me.Controls.Add(Me.txt_Snote2)
        Me.Controls.Add(Me.txt_snote)
        Me.Controls.Add(Me.txt_MaxEnergy)
        Me.Controls.Add(Me.txt_MinY)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txt_MinEnergy)
        Me.Controls.Add(Me.Panel_Dummy)
        Me.Controls.Add(Me.tk_MaxY)
        Me.Controls.Add(Me.Panel2)
        Me.Name = "Form_Main"
        Me.GrpBox_MCA.ResumeLayout(False)
        Me.GrpBox_MCA.PerformLayout()
        Me.grp_PeakInfo.ResumeLayout(False)
        Me.grp_PeakInfo.PerformLayout()
        Me.Panel_Dummy.ResumeLayout(False)
        Me.Panel_Dummy.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.tk_MaxY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dg_IsoParam, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents btn_InputSelection As CustomControlsLib.MyButton
    Friend WithEvents txt_AutoSave As CustomControlsLib.MyTextBox
    Friend WithEvents Menu_Help_SignalConditioning As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel_Dummy As System.Windows.Forms.Panel
    Friend WithEvents Label_Dummy As System.Windows.Forms.Label
    Private WithEvents tk_MaxY As System.Windows.Forms.TrackBar

    Friend WithEvents GrpBox_MCA As System.Windows.Forms.GroupBox
    Friend WithEvents btn_HV As CustomControlsLib.MyButton
    Friend WithEvents txt_MCA_P15 As CustomControlsLib.MyTextBox
    Friend WithEvents txt_MCA_P14 As CustomControlsLib.MyTextBox
    Friend WithEvents txt_MCA_P13 As CustomControlsLib.MyTextBox
    Friend WithEvents txt_MCA_P12 As CustomControlsLib.MyTextBox
    Friend WithEvents txt_MCA_Thld As CustomControlsLib.MyTextBox
    Friend WithEvents txt_MCA_Att As CustomControlsLib.MyTextBox
    Friend WithEvents txt_MCA_Gain As CustomControlsLib.MyTextBox
    Friend WithEvents txt_MCA_P16 As CustomControlsLib.MyTextBox
    Friend WithEvents txt_MCA_HV As CustomControlsLib.MyTextBox
    Friend WithEvents txt_MCA_ADC As CustomControlsLib.MyTextBox
    Friend WithEvents txt_MCA_DT2 As CustomControlsLib.MyTextBox
    Friend WithEvents txt_MCA_DT1 As CustomControlsLib.MyTextBox
    Friend WithEvents txt_MCA_DT As CustomControlsLib.MyTextBox
    Friend WithEvents txt_MCA_Hold As CustomControlsLib.MyTextBox
    Friend WithEvents txt_MCA_Samp As CustomControlsLib.MyTextBox
    Friend WithEvents txt_MCA_Pre As CustomControlsLib.MyTextBox
    Friend WithEvents lbl_MCA_Pre As System.Windows.Forms.Label
    Friend WithEvents lbl_MCA_ADC As System.Windows.Forms.Label
    Friend WithEvents lbl_MCA_DT2 As System.Windows.Forms.Label
    Friend WithEvents lbl_MCA_DT1 As System.Windows.Forms.Label
    Friend WithEvents lbl_MCA_DT As System.Windows.Forms.Label
    Friend WithEvents lbl_MCA_Hold As System.Windows.Forms.Label
    Friend WithEvents lbl_MCA_Samp As System.Windows.Forms.Label
    Friend WithEvents lbl_MCA_P16 As System.Windows.Forms.Label
    Friend WithEvents lbl_MCA_P15 As System.Windows.Forms.Label
    Friend WithEvents lbl_MCA_P14 As System.Windows.Forms.Label
    Friend WithEvents lbl_MCA_P13 As System.Windows.Forms.Label
    Friend WithEvents lbl_MCA_P12 As System.Windows.Forms.Label
    Friend WithEvents lbl_MCA_Thld As System.Windows.Forms.Label
    Friend WithEvents lbl_MCA_Att As System.Windows.Forms.Label
    Friend WithEvents lbl_MCA_Gain As System.Windows.Forms.Label
    Friend WithEvents btn_MCA_DT As CustomControlsLib.MyButton
    Friend WithEvents lbl_MCA_UL As System.Windows.Forms.Label
    Friend WithEvents lbl_MCA_LL As System.Windows.Forms.Label
    Friend WithEvents txt_MCA_LL As CustomControlsLib.MyTextBox
    Friend WithEvents txt_MCA_UL As CustomControlsLib.MyTextBox
    Friend WithEvents Cmb_MCA_COM As CustomControlsLib.MyComboBox
    Friend WithEvents txt_UserText As Tr_TextBox
    Friend WithEvents txt_MinEnergy As CustomControlsLib.MyTextBox
    Friend WithEvents lbl_AutoSave As System.Windows.Forms.Label
    Friend WithEvents btn_IIR_Filter As CustomControlsLib.MyButton
    Friend WithEvents txt_IIR_Filter As CustomControlsLib.MyTextBox
    Friend WithEvents btn_UseBkg As CustomControlsLib.MyButton
    Friend WithEvents chk_ResCompEnable As System.Windows.Forms.CheckBox
    Friend WithEvents txt_ResCompSize As CustomControlsLib.MyTextBox
    Friend WithEvents txt_ResCompCenter As CustomControlsLib.MyTextBox
    Friend WithEvents txt_ResCompLeft As CustomControlsLib.MyTextBox
    Friend WithEvents txt_ResCompRight As CustomControlsLib.MyTextBox
    Friend WithEvents lbl_MCA_HV As System.Windows.Forms.Label
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents MenuTools As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuHelp As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
End Class
