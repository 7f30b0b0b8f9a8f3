<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_Adv
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.Group_Adv = New System.Windows.Forms.GroupBox()
        Me.btn_Adv_DataFolder = New System.Windows.Forms.Button()
        Me.btn_Adv_DocsFolder = New System.Windows.Forms.Button()
        Me.btn_Adv_ExtraFolder = New System.Windows.Forms.Button()
        Me.btn_TEST = New System.Windows.Forms.Button()
        Me.btn_Adv_Debug = New CustomControlsLib.MyButton()
        Me.btn_Adv_Raw_Import = New CustomControlsLib.MyButton()
        Me.btn_Adv_UsemSpectrum = New CustomControlsLib.MyButton()
        Me.btn_Backup = New CustomControlsLib.MyButton()
        Me.btn_Transparent = New CustomControlsLib.MyButton()
        Me.btn_Browsemode = New CustomControlsLib.MyButton()
        Me.btn_MarkIsotopeEne = New CustomControlsLib.MyButton()
        Me.btn_ApplyFilterBKG = New CustomControlsLib.MyButton()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txt_Energy = New CustomControlsLib.MyTextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txt_FWHM_keV = New CustomControlsLib.MyTextBox()
        Me.btn_Adv_FWHMSetBase = New CustomControlsLib.MyButton()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.lbl_Adv_FineDivision = New System.Windows.Forms.Label()
        Me.txt_Adv_FineDivision = New CustomControlsLib.MyTextBox()
        Me.lbl_Adv_BGWidth = New System.Windows.Forms.Label()
        Me.txt_Adv_BGWidth = New CustomControlsLib.MyTextBox()
        Me.lbl__Adv_BGColor = New System.Windows.Forms.Label()
        Me.txt_Adv_BG_Color = New CustomControlsLib.MyTextBox()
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
        Me.Label7 = New System.Windows.Forms.Label()
        Me.btn_CalibOverride = New CustomControlsLib.MyButton()
        Me.btn_CalibOntop = New CustomControlsLib.MyButton()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.MyTextBox5 = New CustomControlsLib.MyTextBox()
        Me.MyTextBox6 = New CustomControlsLib.MyTextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.MyTextBox7 = New CustomControlsLib.MyTextBox()
        Me.MyTextBox8 = New CustomControlsLib.MyTextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txt_Adv_INI = New CustomControlsLib.MyTextBox()
        Me.Group_Adv.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GB_BS_X.SuspendLayout()
        CType(Me.tk_C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tk_B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tk_A, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Group_Adv
        '
        Me.Group_Adv.Controls.Add(Me.btn_Adv_DataFolder)
        Me.Group_Adv.Controls.Add(Me.btn_Adv_DocsFolder)
        Me.Group_Adv.Controls.Add(Me.btn_Adv_ExtraFolder)
        Me.Group_Adv.Controls.Add(Me.btn_TEST)
        Me.Group_Adv.Controls.Add(Me.btn_Adv_Debug)
        Me.Group_Adv.Controls.Add(Me.btn_Adv_Raw_Import)
        Me.Group_Adv.Controls.Add(Me.btn_Adv_UsemSpectrum)
        Me.Group_Adv.Controls.Add(Me.btn_Backup)
        Me.Group_Adv.Controls.Add(Me.btn_Transparent)
        Me.Group_Adv.Controls.Add(Me.btn_Browsemode)
        Me.Group_Adv.Controls.Add(Me.btn_MarkIsotopeEne)
        Me.Group_Adv.Controls.Add(Me.btn_ApplyFilterBKG)
        Me.Group_Adv.Controls.Add(Me.Label6)
        Me.Group_Adv.Controls.Add(Me.txt_Energy)
        Me.Group_Adv.Controls.Add(Me.Label5)
        Me.Group_Adv.Controls.Add(Me.txt_FWHM_keV)
        Me.Group_Adv.Controls.Add(Me.btn_Adv_FWHMSetBase)
        Me.Group_Adv.Controls.Add(Me.GroupBox2)
        Me.Group_Adv.Controls.Add(Me.GB_BS_X)
        Me.Group_Adv.Controls.Add(Me.Label11)
        Me.Group_Adv.Controls.Add(Me.MyTextBox5)
        Me.Group_Adv.Controls.Add(Me.MyTextBox6)
        Me.Group_Adv.Controls.Add(Me.Label12)
        Me.Group_Adv.Controls.Add(Me.MyTextBox7)
        Me.Group_Adv.Controls.Add(Me.MyTextBox8)
        Me.Group_Adv.Controls.Add(Me.Label1)
        Me.Group_Adv.Controls.Add(Me.txt_Adv_INI)
        Me.Group_Adv.BackColor = System.Drawing.Color.FromArgb(255, 245, 210)
        Me.Group_Adv.ForeColor = System.Drawing.Color.Navy
        Me.Group_Adv.Location = New System.Drawing.Point(3, -3)
        Me.Group_Adv.Name = "Group_Adv"
        Me.Group_Adv.Size = New System.Drawing.Size(420, 455)
        '
        'btn_Adv_DataFolder
        '
        Me.btn_Adv_DataFolder.Location = New System.Drawing.Point(10, 15)
        Me.btn_Adv_DataFolder.Name = "btn_Adv_DataFolder"
        Me.btn_Adv_DataFolder.Size = New System.Drawing.Size(95, 22)
        Me.btn_Adv_DataFolder.Text = "Data folder"
        '
        'btn_Adv_DocsFolder
        '
        Me.btn_Adv_DocsFolder.Location = New System.Drawing.Point(110, 15)
        Me.btn_Adv_DocsFolder.Name = "btn_Adv_DocsFolder"
        Me.btn_Adv_DocsFolder.Size = New System.Drawing.Size(95, 22)
        Me.btn_Adv_DocsFolder.Text = "Docs folder"
        '
        'btn_Adv_ExtraFolder
        '
        Me.btn_Adv_ExtraFolder.Location = New System.Drawing.Point(210, 15)
        Me.btn_Adv_ExtraFolder.Name = "btn_Adv_ExtraFolder"
        Me.btn_Adv_ExtraFolder.Size = New System.Drawing.Size(95, 22)
        Me.btn_Adv_ExtraFolder.Text = "Extra folder"
        '
        'btn_TEST
        '
        Me.btn_TEST.Location = New System.Drawing.Point(310, 15)
        Me.btn_TEST.Name = "btn_TEST"
        Me.btn_TEST.Size = New System.Drawing.Size(95, 22)
        Me.btn_TEST.Text = "Test"
        '
        'btn_Adv_Debug
        '
        Me.btn_Adv_Debug.BorderColor = System.Drawing.Color.Gray
        Me.btn_Adv_Debug.CheckButton = True
        Me.btn_Adv_Debug.AccessibleName = "1"
        Me.btn_Adv_Debug.Location = New System.Drawing.Point(10, 45)
        Me.btn_Adv_Debug.Name = "btn_Adv_Debug"
        Me.btn_Adv_Debug.Size = New System.Drawing.Size(95, 20)
        Me.btn_Adv_Debug.Text = "Debug"
        '
        'btn_Adv_Raw_Import
        '
        Me.btn_Adv_Raw_Import.BorderColor = System.Drawing.Color.Gray
        Me.btn_Adv_Raw_Import.AccessibleName = "1"
        Me.btn_Adv_Raw_Import.Location = New System.Drawing.Point(110, 45)
        Me.btn_Adv_Raw_Import.Name = "btn_Adv_Raw_Import"
        Me.btn_Adv_Raw_Import.Size = New System.Drawing.Size(95, 20)
        Me.btn_Adv_Raw_Import.Text = "Raw import"
        '
        'btn_Adv_UsemSpectrum
        '
        Me.btn_Adv_UsemSpectrum.BorderColor = System.Drawing.Color.Gray
        Me.btn_Adv_UsemSpectrum.CheckButton = True
        Me.btn_Adv_UsemSpectrum.AccessibleName = "1"
        Me.btn_Adv_UsemSpectrum.Location = New System.Drawing.Point(210, 45)
        Me.btn_Adv_UsemSpectrum.Name = "btn_Adv_UsemSpectrum"
        Me.btn_Adv_UsemSpectrum.Size = New System.Drawing.Size(95, 20)
        Me.btn_Adv_UsemSpectrum.Text = "Use mSpectrum"
        '
        'btn_Backup
        '
        Me.btn_Backup.BorderColor = System.Drawing.Color.Gray
        Me.btn_Backup.AccessibleName = "1"
        Me.btn_Backup.Location = New System.Drawing.Point(310, 45)
        Me.btn_Backup.Name = "btn_Backup"
        Me.btn_Backup.Size = New System.Drawing.Size(95, 20)
        Me.btn_Backup.Text = "Backup"
        '
        'btn_Transparent
        '
        Me.btn_Transparent.BorderColor = System.Drawing.Color.Gray
        Me.btn_Transparent.CheckButton = True
        Me.btn_Transparent.AccessibleName = "1"
        Me.btn_Transparent.Location = New System.Drawing.Point(10, 70)
        Me.btn_Transparent.Name = "btn_Transparent"
        Me.btn_Transparent.Size = New System.Drawing.Size(95, 20)
        Me.btn_Transparent.Text = "Transparent"
        '
        'btn_Browsemode
        '
        Me.btn_Browsemode.BorderColor = System.Drawing.Color.Gray
        Me.btn_Browsemode.CheckButton = True
        Me.btn_Browsemode.AccessibleName = "1"
        Me.btn_Browsemode.Location = New System.Drawing.Point(110, 70)
        Me.btn_Browsemode.Name = "btn_Browsemode"
        Me.btn_Browsemode.Size = New System.Drawing.Size(95, 20)
        Me.btn_Browsemode.Text = "Browse mode"
        '
        'btn_MarkIsotopeEne
        '
        Me.btn_MarkIsotopeEne.BorderColor = System.Drawing.Color.Gray
        Me.btn_MarkIsotopeEne.CheckButton = True
        Me.btn_MarkIsotopeEne.AccessibleName = "1"
        Me.btn_MarkIsotopeEne.Location = New System.Drawing.Point(210, 70)
        Me.btn_MarkIsotopeEne.Name = "btn_MarkIsotopeEne"
        Me.btn_MarkIsotopeEne.Size = New System.Drawing.Size(95, 20)
        Me.btn_MarkIsotopeEne.Text = "Mark isotopes"
        '
        'btn_ApplyFilterBKG
        '
        Me.btn_ApplyFilterBKG.BorderColor = System.Drawing.Color.Gray
        Me.btn_ApplyFilterBKG.CheckButton = True
        Me.btn_ApplyFilterBKG.AccessibleName = "1"
        Me.btn_ApplyFilterBKG.Location = New System.Drawing.Point(310, 70)
        Me.btn_ApplyFilterBKG.Name = "btn_ApplyFilterBKG"
        Me.btn_ApplyFilterBKG.Size = New System.Drawing.Size(95, 20)
        Me.btn_ApplyFilterBKG.Text = "Filter BKG too"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(10, 103)
        Me.Label6.Name = "Label6"
        Me.Label6.Text = "Energy"
        '
        'txt_Energy
        '
        Me.txt_Energy.AccessibleName = "662"
        Me.txt_Energy.Decimals = 1
        Me.txt_Energy.MinValue = 1R
        Me.txt_Energy.MaxValue = 100000R
        Me.txt_Energy.NumericValue = 662R
        Me.txt_Energy.ArrowsIncrement = 0.1R
        Me.txt_Energy.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txt_Energy.Location = New System.Drawing.Point(60, 100)
        Me.txt_Energy.Name = "txt_Energy"
        Me.txt_Energy.Size = New System.Drawing.Size(55, 20)
        Me.txt_Energy.Text = "662"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(125, 103)
        Me.Label5.Name = "Label5"
        Me.Label5.Text = "FWHM keV"
        '
        'txt_FWHM_keV
        '
        Me.txt_FWHM_keV.AccessibleName = "50"
        Me.txt_FWHM_keV.Decimals = 1
        Me.txt_FWHM_keV.MinValue = 0.1R
        Me.txt_FWHM_keV.MaxValue = 10000R
        Me.txt_FWHM_keV.NumericValue = 50R
        Me.txt_FWHM_keV.ArrowsIncrement = 0.1R
        Me.txt_FWHM_keV.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txt_FWHM_keV.Location = New System.Drawing.Point(190, 100)
        Me.txt_FWHM_keV.Name = "txt_FWHM_keV"
        Me.txt_FWHM_keV.Size = New System.Drawing.Size(55, 20)
        Me.txt_FWHM_keV.Text = "50"
        '
        'btn_Adv_FWHMSetBase
        '
        Me.btn_Adv_FWHMSetBase.BorderColor = System.Drawing.Color.Gray
        Me.btn_Adv_FWHMSetBase.AccessibleName = "1"
        Me.btn_Adv_FWHMSetBase.Location = New System.Drawing.Point(255, 100)
        Me.btn_Adv_FWHMSetBase.Name = "btn_Adv_FWHMSetBase"
        Me.btn_Adv_FWHMSetBase.Size = New System.Drawing.Size(95, 20)
        Me.btn_Adv_FWHMSetBase.Text = "Set FWHM base"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.lbl_Adv_FineDivision)
        Me.GroupBox2.Controls.Add(Me.txt_Adv_FineDivision)
        Me.GroupBox2.Controls.Add(Me.lbl_Adv_BGWidth)
        Me.GroupBox2.Controls.Add(Me.txt_Adv_BGWidth)
        Me.GroupBox2.Controls.Add(Me.lbl__Adv_BGColor)
        Me.GroupBox2.Controls.Add(Me.txt_Adv_BG_Color)
        Me.GroupBox2.Location = New System.Drawing.Point(10, 128)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(400, 75)
        Me.GroupBox2.Text = "Graph"
        '
        'lbl_Adv_FineDivision
        '
        Me.lbl_Adv_FineDivision.AutoSize = True
        Me.lbl_Adv_FineDivision.Location = New System.Drawing.Point(10, 20)
        Me.lbl_Adv_FineDivision.Name = "lbl_Adv_FineDivision"
        Me.lbl_Adv_FineDivision.Text = "Fine division"
        '
        'txt_Adv_FineDivision
        '
        Me.txt_Adv_FineDivision.AccessibleName = "10"
        Me.txt_Adv_FineDivision.Decimals = 0
        Me.txt_Adv_FineDivision.MinValue = 1R
        Me.txt_Adv_FineDivision.MaxValue = 100R
        Me.txt_Adv_FineDivision.NumericValue = 10R
        Me.txt_Adv_FineDivision.ArrowsIncrement = 1.0R
        Me.txt_Adv_FineDivision.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txt_Adv_FineDivision.Location = New System.Drawing.Point(95, 17)
        Me.txt_Adv_FineDivision.Name = "txt_Adv_FineDivision"
        Me.txt_Adv_FineDivision.Size = New System.Drawing.Size(45, 20)
        Me.txt_Adv_FineDivision.Text = "10"
        '
        'lbl_Adv_BGWidth
        '
        Me.lbl_Adv_BGWidth.AutoSize = True
        Me.lbl_Adv_BGWidth.Location = New System.Drawing.Point(150, 20)
        Me.lbl_Adv_BGWidth.Name = "lbl_Adv_BGWidth"
        Me.lbl_Adv_BGWidth.Text = "BG width"
        '
        'txt_Adv_BGWidth
        '
        Me.txt_Adv_BGWidth.AccessibleName = "1"
        Me.txt_Adv_BGWidth.Decimals = 0
        Me.txt_Adv_BGWidth.MinValue = 1R
        Me.txt_Adv_BGWidth.MaxValue = 20R
        Me.txt_Adv_BGWidth.NumericValue = 1R
        Me.txt_Adv_BGWidth.ArrowsIncrement = 1.0R
        Me.txt_Adv_BGWidth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txt_Adv_BGWidth.Location = New System.Drawing.Point(210, 17)
        Me.txt_Adv_BGWidth.Name = "txt_Adv_BGWidth"
        Me.txt_Adv_BGWidth.Size = New System.Drawing.Size(40, 20)
        Me.txt_Adv_BGWidth.Text = "1"
        '
        'lbl__Adv_BGColor
        '
        Me.lbl__Adv_BGColor.AutoSize = True
        Me.lbl__Adv_BGColor.Location = New System.Drawing.Point(10, 48)
        Me.lbl__Adv_BGColor.Name = "lbl__Adv_BGColor"
        Me.lbl__Adv_BGColor.Text = "BG colour"
        '
        'txt_Adv_BG_Color
        '
        Me.txt_Adv_BG_Color.AccessibleName = "Gray"
        Me.txt_Adv_BG_Color.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txt_Adv_BG_Color.Location = New System.Drawing.Point(95, 45)
        Me.txt_Adv_BG_Color.Name = "txt_Adv_BG_Color"
        Me.txt_Adv_BG_Color.Size = New System.Drawing.Size(155, 20)
        Me.txt_Adv_BG_Color.Text = "Gray"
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
        Me.GB_BS_X.Controls.Add(Me.Label7)
        Me.GB_BS_X.Controls.Add(Me.btn_CalibOverride)
        Me.GB_BS_X.Controls.Add(Me.btn_CalibOntop)
        Me.GB_BS_X.Location = New System.Drawing.Point(10, 208)
        Me.GB_BS_X.Name = "GB_BS_X"
        Me.GB_BS_X.Size = New System.Drawing.Size(400, 95)
        Me.GB_BS_X.Text = "Calibration"
        '
        'lbl_BS_Offset
        '
        Me.lbl_BS_Offset.AutoSize = True
        Me.lbl_BS_Offset.Location = New System.Drawing.Point(10, 18)
        Me.lbl_BS_Offset.Name = "lbl_BS_Offset"
        Me.lbl_BS_Offset.Text = "C"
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
        Me.txt_C.Location = New System.Drawing.Point(25, 15)
        Me.txt_C.Name = "txt_C"
        Me.txt_C.Size = New System.Drawing.Size(55, 20)
        Me.txt_C.Text = "0"
        '
        'tk_C
        '
        Me.tk_C.AutoSize = False
        Me.tk_C.Minimum = -1000
        Me.tk_C.Maximum = 1000
        Me.tk_C.TickStyle = System.Windows.Forms.TickStyle.None
        Me.tk_C.Location = New System.Drawing.Point(10, 40)
        Me.tk_C.Name = "tk_C"
        Me.tk_C.Size = New System.Drawing.Size(70, 30)
        '
        'lbl_BS_X_Multiply
        '
        Me.lbl_BS_X_Multiply.AutoSize = True
        Me.lbl_BS_X_Multiply.Location = New System.Drawing.Point(90, 18)
        Me.lbl_BS_X_Multiply.Name = "lbl_BS_X_Multiply"
        Me.lbl_BS_X_Multiply.Text = "B"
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
        Me.txt_B.Location = New System.Drawing.Point(105, 15)
        Me.txt_B.Name = "txt_B"
        Me.txt_B.Size = New System.Drawing.Size(55, 20)
        Me.txt_B.Text = "1"
        '
        'tk_B
        '
        Me.tk_B.AutoSize = False
        Me.tk_B.Minimum = -1000
        Me.tk_B.Maximum = 1000
        Me.tk_B.TickStyle = System.Windows.Forms.TickStyle.None
        Me.tk_B.Location = New System.Drawing.Point(90, 40)
        Me.tk_B.Name = "tk_B"
        Me.tk_B.Size = New System.Drawing.Size(70, 30)
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(170, 18)
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "A"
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
        Me.txt_A.Location = New System.Drawing.Point(185, 15)
        Me.txt_A.Name = "txt_A"
        Me.txt_A.Size = New System.Drawing.Size(55, 20)
        Me.txt_A.Text = "0"
        '
        'tk_A
        '
        Me.tk_A.AutoSize = False
        Me.tk_A.Minimum = -1000
        Me.tk_A.Maximum = 1000
        Me.tk_A.TickStyle = System.Windows.Forms.TickStyle.None
        Me.tk_A.Location = New System.Drawing.Point(170, 40)
        Me.tk_A.Name = "tk_A"
        Me.tk_A.Size = New System.Drawing.Size(70, 30)
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(10, 75)
        Me.Label4.Name = "Label4"
        Me.Label4.Text = "E = C + B·x + A·x²"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(170, 75)
        Me.Label7.Name = "Label7"
        Me.Label7.Text = "A x 1E-7"
        '
        'btn_CalibOverride
        '
        Me.btn_CalibOverride.BorderColor = System.Drawing.Color.Gray
        Me.btn_CalibOverride.CheckButton = True
        Me.btn_CalibOverride.AccessibleName = "1"
        Me.btn_CalibOverride.Location = New System.Drawing.Point(250, 15)
        Me.btn_CalibOverride.Name = "btn_CalibOverride"
        Me.btn_CalibOverride.Size = New System.Drawing.Size(75, 20)
        Me.btn_CalibOverride.Text = "Override"
        '
        'btn_CalibOntop
        '
        Me.btn_CalibOntop.BorderColor = System.Drawing.Color.Gray
        Me.btn_CalibOntop.CheckButton = True
        Me.btn_CalibOntop.AccessibleName = "1"
        Me.btn_CalibOntop.Location = New System.Drawing.Point(250, 40)
        Me.btn_CalibOntop.Name = "btn_CalibOntop"
        Me.btn_CalibOntop.Size = New System.Drawing.Size(75, 20)
        Me.btn_CalibOntop.Text = "On top"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(10, 313)
        Me.Label11.Name = "Label11"
        Me.Label11.Text = "X"
        '
        'MyTextBox5
        '
        Me.MyTextBox5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MyTextBox5.Location = New System.Drawing.Point(40, 310)
        Me.MyTextBox5.Name = "MyTextBox5"
        Me.MyTextBox5.Size = New System.Drawing.Size(55, 20)
        Me.MyTextBox5.Text = ""
        '
        'MyTextBox6
        '
        Me.MyTextBox6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MyTextBox6.Location = New System.Drawing.Point(100, 310)
        Me.MyTextBox6.Name = "MyTextBox6"
        Me.MyTextBox6.Size = New System.Drawing.Size(55, 20)
        Me.MyTextBox6.Text = ""
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(165, 313)
        Me.Label12.Name = "Label12"
        Me.Label12.Text = "Y"
        '
        'MyTextBox7
        '
        Me.MyTextBox7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MyTextBox7.Location = New System.Drawing.Point(185, 310)
        Me.MyTextBox7.Name = "MyTextBox7"
        Me.MyTextBox7.Size = New System.Drawing.Size(55, 20)
        Me.MyTextBox7.Text = ""
        '
        'MyTextBox8
        '
        Me.MyTextBox8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MyTextBox8.Location = New System.Drawing.Point(245, 310)
        Me.MyTextBox8.Name = "MyTextBox8"
        Me.MyTextBox8.Size = New System.Drawing.Size(55, 20)
        Me.MyTextBox8.Text = ""
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(10, 338)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "Settings file"
        '
        'txt_Adv_INI
        '
        Me.txt_Adv_INI.Multiline = True
        Me.txt_Adv_INI.ReadOnly = True
        Me.txt_Adv_INI.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txt_Adv_INI.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txt_Adv_INI.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txt_Adv_INI.Location = New System.Drawing.Point(10, 355)
        Me.txt_Adv_INI.Name = "txt_Adv_INI"
        Me.txt_Adv_INI.Size = New System.Drawing.Size(400, 90)
        Me.txt_Adv_INI.Text = ""
        '
        'Form_Adv
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(426, 455)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.ShowInTaskbar = False
        Me.Text = "Advanced"
        Me.Controls.Add(Me.Group_Adv)
        Me.Name = "Form_Adv"
        Me.GB_BS_X.ResumeLayout(False)
        Me.GB_BS_X.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.Group_Adv.ResumeLayout(False)
        Me.Group_Adv.PerformLayout()
        CType(Me.tk_C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tk_B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tk_A, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Group_Adv As System.Windows.Forms.GroupBox
    Friend WithEvents btn_Adv_FWHMSetBase As CustomControlsLib.MyButton
    Friend WithEvents btn_Adv_Debug As CustomControlsLib.MyButton
    Friend WithEvents btn_Adv_UsemSpectrum As CustomControlsLib.MyButton
    Friend WithEvents btn_Adv_Raw_Import As CustomControlsLib.MyButton
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents txt_Adv_FineDivision As CustomControlsLib.MyTextBox
    Friend WithEvents lbl_Adv_FineDivision As System.Windows.Forms.Label
    Friend WithEvents lbl_Adv_BGWidth As System.Windows.Forms.Label
    Friend WithEvents txt_Adv_BGWidth As CustomControlsLib.MyTextBox
    Friend WithEvents lbl__Adv_BGColor As System.Windows.Forms.Label
    Friend WithEvents txt_Adv_BG_Color As CustomControlsLib.MyTextBox
    Friend WithEvents txt_Adv_INI As CustomControlsLib.MyTextBox
    Friend WithEvents btn_Adv_DocsFolder As System.Windows.Forms.Button
    Friend WithEvents btn_Adv_ExtraFolder As System.Windows.Forms.Button
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents btn_Adv_DataFolder As System.Windows.Forms.Button
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents MyTextBox5 As CustomControlsLib.MyTextBox
    Friend WithEvents MyTextBox6 As CustomControlsLib.MyTextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents MyTextBox7 As CustomControlsLib.MyTextBox
    Friend WithEvents MyTextBox8 As CustomControlsLib.MyTextBox
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents btn_MarkIsotopeEne As CustomControlsLib.MyButton
    Friend WithEvents btn_TEST As System.Windows.Forms.Button
    Friend WithEvents btn_Transparent As CustomControlsLib.MyButton
    Friend WithEvents btn_Backup As CustomControlsLib.MyButton
    Friend WithEvents btn_Browsemode As CustomControlsLib.MyButton
    Friend WithEvents GB_BS_X As System.Windows.Forms.GroupBox
    Friend WithEvents btn_CalibOntop As CustomControlsLib.MyButton
    Friend WithEvents btn_CalibOverride As CustomControlsLib.MyButton
    Friend WithEvents tk_C As System.Windows.Forms.TrackBar
    Friend WithEvents tk_A As System.Windows.Forms.TrackBar
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txt_A As CustomControlsLib.MyTextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lbl_BS_Offset As System.Windows.Forms.Label
    Friend WithEvents txt_C As CustomControlsLib.MyTextBox
    Friend WithEvents tk_B As System.Windows.Forms.TrackBar
    Friend WithEvents lbl_BS_X_Multiply As System.Windows.Forms.Label
    Friend WithEvents txt_B As CustomControlsLib.MyTextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txt_Energy As CustomControlsLib.MyTextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txt_FWHM_keV As CustomControlsLib.MyTextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btn_ApplyFilterBKG As CustomControlsLib.MyButton
End Class
