Option Explicit On
Partial Public Class Form_Sim

    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_Sim))
        Dim ColorBlend1 As CustomControlsLib.cBlendItems = New CustomControlsLib.cBlendItems
        Dim ColorBlend2 As CustomControlsLib.cBlendItems = New CustomControlsLib.cBlendItems
        Dim DesignerRectTracker1 As CustomControlsLib.DesignerRectTracker = New CustomControlsLib.DesignerRectTracker
        Dim DesignerRectTracker2 As CustomControlsLib.DesignerRectTracker = New CustomControlsLib.DesignerRectTracker
        Dim ColorBlend3 As CustomControlsLib.cBlendItems = New CustomControlsLib.cBlendItems
        Dim ColorBlend4 As CustomControlsLib.cBlendItems = New CustomControlsLib.cBlendItems
        Dim DesignerRectTracker3 As CustomControlsLib.DesignerRectTracker = New CustomControlsLib.DesignerRectTracker
        Dim DesignerRectTracker4 As CustomControlsLib.DesignerRectTracker = New CustomControlsLib.DesignerRectTracker
        Dim ColorBlend5 As CustomControlsLib.cBlendItems = New CustomControlsLib.cBlendItems
        Dim ColorBlend6 As CustomControlsLib.cBlendItems = New CustomControlsLib.cBlendItems
        Dim DesignerRectTracker5 As CustomControlsLib.DesignerRectTracker = New CustomControlsLib.DesignerRectTracker
        Dim DesignerRectTracker6 As CustomControlsLib.DesignerRectTracker = New CustomControlsLib.DesignerRectTracker
        Dim ColorBlend7 As CustomControlsLib.cBlendItems = New CustomControlsLib.cBlendItems
        Dim ColorBlend8 As CustomControlsLib.cBlendItems = New CustomControlsLib.cBlendItems
        Dim DesignerRectTracker7 As CustomControlsLib.DesignerRectTracker = New CustomControlsLib.DesignerRectTracker
        Dim DesignerRectTracker8 As CustomControlsLib.DesignerRectTracker = New CustomControlsLib.DesignerRectTracker
        Dim ColorBlend9 As CustomControlsLib.cBlendItems = New CustomControlsLib.cBlendItems
        Dim ColorBlend10 As CustomControlsLib.cBlendItems = New CustomControlsLib.cBlendItems
        Dim DesignerRectTracker9 As CustomControlsLib.DesignerRectTracker = New CustomControlsLib.DesignerRectTracker
        Dim DesignerRectTracker10 As CustomControlsLib.DesignerRectTracker = New CustomControlsLib.DesignerRectTracker
        Dim ColorBlend11 As CustomControlsLib.cBlendItems = New CustomControlsLib.cBlendItems
        Dim ColorBlend12 As CustomControlsLib.cBlendItems = New CustomControlsLib.cBlendItems
        Dim DesignerRectTracker11 As CustomControlsLib.DesignerRectTracker = New CustomControlsLib.DesignerRectTracker
        Dim DesignerRectTracker12 As CustomControlsLib.DesignerRectTracker = New CustomControlsLib.DesignerRectTracker
        Dim ColorBlend13 As CustomControlsLib.cBlendItems = New CustomControlsLib.cBlendItems
        Dim ColorBlend14 As CustomControlsLib.cBlendItems = New CustomControlsLib.cBlendItems
        Dim DesignerRectTracker13 As CustomControlsLib.DesignerRectTracker = New CustomControlsLib.DesignerRectTracker
        Dim DesignerRectTracker14 As CustomControlsLib.DesignerRectTracker = New CustomControlsLib.DesignerRectTracker
        Dim ColorBlend15 As CustomControlsLib.cBlendItems = New CustomControlsLib.cBlendItems
        Dim ColorBlend16 As CustomControlsLib.cBlendItems = New CustomControlsLib.cBlendItems
        Dim DesignerRectTracker15 As CustomControlsLib.DesignerRectTracker = New CustomControlsLib.DesignerRectTracker
        Dim DesignerRectTracker16 As CustomControlsLib.DesignerRectTracker = New CustomControlsLib.DesignerRectTracker
        Dim ColorBlend17 As CustomControlsLib.cBlendItems = New CustomControlsLib.cBlendItems
        Dim ColorBlend18 As CustomControlsLib.cBlendItems = New CustomControlsLib.cBlendItems
        Dim DesignerRectTracker17 As CustomControlsLib.DesignerRectTracker = New CustomControlsLib.DesignerRectTracker
        Dim DesignerRectTracker18 As CustomControlsLib.DesignerRectTracker = New CustomControlsLib.DesignerRectTracker
        Dim ColorBlend19 As CustomControlsLib.cBlendItems = New CustomControlsLib.cBlendItems
        Dim ColorBlend20 As CustomControlsLib.cBlendItems = New CustomControlsLib.cBlendItems
        Dim DesignerRectTracker19 As CustomControlsLib.DesignerRectTracker = New CustomControlsLib.DesignerRectTracker
        Dim DesignerRectTracker20 As CustomControlsLib.DesignerRectTracker = New CustomControlsLib.DesignerRectTracker
        Dim ColorBlend21 As CustomControlsLib.cBlendItems = New CustomControlsLib.cBlendItems
        Dim ColorBlend22 As CustomControlsLib.cBlendItems = New CustomControlsLib.cBlendItems
        Dim DesignerRectTracker21 As CustomControlsLib.DesignerRectTracker = New CustomControlsLib.DesignerRectTracker
        Dim DesignerRectTracker22 As CustomControlsLib.DesignerRectTracker = New CustomControlsLib.DesignerRectTracker
        Dim ColorBlend23 As CustomControlsLib.cBlendItems = New CustomControlsLib.cBlendItems
        Dim ColorBlend24 As CustomControlsLib.cBlendItems = New CustomControlsLib.cBlendItems
        Dim DesignerRectTracker23 As CustomControlsLib.DesignerRectTracker = New CustomControlsLib.DesignerRectTracker
        Dim DesignerRectTracker24 As CustomControlsLib.DesignerRectTracker = New CustomControlsLib.DesignerRectTracker
        Dim ColorBlend25 As CustomControlsLib.cBlendItems = New CustomControlsLib.cBlendItems
        Dim ColorBlend26 As CustomControlsLib.cBlendItems = New CustomControlsLib.cBlendItems
        Dim DesignerRectTracker25 As CustomControlsLib.DesignerRectTracker = New CustomControlsLib.DesignerRectTracker
        Dim DesignerRectTracker26 As CustomControlsLib.DesignerRectTracker = New CustomControlsLib.DesignerRectTracker
        Dim ColorBlend27 As CustomControlsLib.cBlendItems = New CustomControlsLib.cBlendItems
        Dim ColorBlend28 As CustomControlsLib.cBlendItems = New CustomControlsLib.cBlendItems
        Dim DesignerRectTracker27 As CustomControlsLib.DesignerRectTracker = New CustomControlsLib.DesignerRectTracker
        Dim DesignerRectTracker28 As CustomControlsLib.DesignerRectTracker = New CustomControlsLib.DesignerRectTracker
        Dim ColorBlend29 As CustomControlsLib.cBlendItems = New CustomControlsLib.cBlendItems
        Dim ColorBlend30 As CustomControlsLib.cBlendItems = New CustomControlsLib.cBlendItems
        Dim DesignerRectTracker29 As CustomControlsLib.DesignerRectTracker = New CustomControlsLib.DesignerRectTracker
        Dim DesignerRectTracker30 As CustomControlsLib.DesignerRectTracker = New CustomControlsLib.DesignerRectTracker
        Dim ColorBlend31 As CustomControlsLib.cBlendItems = New CustomControlsLib.cBlendItems
        Dim ColorBlend32 As CustomControlsLib.cBlendItems = New CustomControlsLib.cBlendItems
        Dim DesignerRectTracker31 As CustomControlsLib.DesignerRectTracker = New CustomControlsLib.DesignerRectTracker
        Dim DesignerRectTracker32 As CustomControlsLib.DesignerRectTracker = New CustomControlsLib.DesignerRectTracker
        Dim ColorBlend33 As CustomControlsLib.cBlendItems = New CustomControlsLib.cBlendItems
        Dim ColorBlend34 As CustomControlsLib.cBlendItems = New CustomControlsLib.cBlendItems
        Dim DesignerRectTracker33 As CustomControlsLib.DesignerRectTracker = New CustomControlsLib.DesignerRectTracker
        Dim DesignerRectTracker34 As CustomControlsLib.DesignerRectTracker = New CustomControlsLib.DesignerRectTracker
        Dim ColorBlend35 As CustomControlsLib.cBlendItems = New CustomControlsLib.cBlendItems
        Dim ColorBlend36 As CustomControlsLib.cBlendItems = New CustomControlsLib.cBlendItems
        Dim DesignerRectTracker35 As CustomControlsLib.DesignerRectTracker = New CustomControlsLib.DesignerRectTracker
        Dim DesignerRectTracker36 As CustomControlsLib.DesignerRectTracker = New CustomControlsLib.DesignerRectTracker
        Dim ColorBlend37 As CustomControlsLib.cBlendItems = New CustomControlsLib.cBlendItems
        Dim ColorBlend38 As CustomControlsLib.cBlendItems = New CustomControlsLib.cBlendItems
        Dim DesignerRectTracker37 As CustomControlsLib.DesignerRectTracker = New CustomControlsLib.DesignerRectTracker
        Dim DesignerRectTracker38 As CustomControlsLib.DesignerRectTracker = New CustomControlsLib.DesignerRectTracker
        Dim ColorBlend39 As CustomControlsLib.cBlendItems = New CustomControlsLib.cBlendItems
        Dim ColorBlend40 As CustomControlsLib.cBlendItems = New CustomControlsLib.cBlendItems
        Dim DesignerRectTracker39 As CustomControlsLib.DesignerRectTracker = New CustomControlsLib.DesignerRectTracker
        Dim DesignerRectTracker40 As CustomControlsLib.DesignerRectTracker = New CustomControlsLib.DesignerRectTracker
        Dim ColorBlend41 As CustomControlsLib.cBlendItems = New CustomControlsLib.cBlendItems
        Dim ColorBlend42 As CustomControlsLib.cBlendItems = New CustomControlsLib.cBlendItems
        Dim DesignerRectTracker41 As CustomControlsLib.DesignerRectTracker = New CustomControlsLib.DesignerRectTracker
        Dim DesignerRectTracker42 As CustomControlsLib.DesignerRectTracker = New CustomControlsLib.DesignerRectTracker
        Dim ColorBlend43 As CustomControlsLib.cBlendItems = New CustomControlsLib.cBlendItems
        Dim ColorBlend44 As CustomControlsLib.cBlendItems = New CustomControlsLib.cBlendItems
        Dim DesignerRectTracker43 As CustomControlsLib.DesignerRectTracker = New CustomControlsLib.DesignerRectTracker
        Dim DesignerRectTracker44 As CustomControlsLib.DesignerRectTracker = New CustomControlsLib.DesignerRectTracker
        Dim ColorBlend45 As CustomControlsLib.cBlendItems = New CustomControlsLib.cBlendItems
        Dim ColorBlend46 As CustomControlsLib.cBlendItems = New CustomControlsLib.cBlendItems
        Dim DesignerRectTracker45 As CustomControlsLib.DesignerRectTracker = New CustomControlsLib.DesignerRectTracker
        Dim DesignerRectTracker46 As CustomControlsLib.DesignerRectTracker = New CustomControlsLib.DesignerRectTracker
        Dim ColorBlend47 As CustomControlsLib.cBlendItems = New CustomControlsLib.cBlendItems
        Dim ColorBlend48 As CustomControlsLib.cBlendItems = New CustomControlsLib.cBlendItems
        Dim DesignerRectTracker47 As CustomControlsLib.DesignerRectTracker = New CustomControlsLib.DesignerRectTracker
        Dim DesignerRectTracker48 As CustomControlsLib.DesignerRectTracker = New CustomControlsLib.DesignerRectTracker
        Dim ColorBlend49 As CustomControlsLib.cBlendItems = New CustomControlsLib.cBlendItems
        Dim ColorBlend50 As CustomControlsLib.cBlendItems = New CustomControlsLib.cBlendItems
        Dim DesignerRectTracker49 As CustomControlsLib.DesignerRectTracker = New CustomControlsLib.DesignerRectTracker
        Dim DesignerRectTracker50 As CustomControlsLib.DesignerRectTracker = New CustomControlsLib.DesignerRectTracker
        Me.Group_Sim = New System.Windows.Forms.GroupBox
        Me.btn_Sim_Value = New CustomControlsLib.MyButton
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.txt_Weight = New CustomControlsLib.MyTextBox
        Me.txt_CsRatio = New CustomControlsLib.MyTextBox
        Me.btn_LockCs = New CustomControlsLib.MyButton
        Me.btn_SaveLib = New CustomControlsLib.MyButton
        Me.btn_LoadLib = New CustomControlsLib.MyButton
        Me.btn_C7 = New CustomControlsLib.MyButton
        Me.btn_S7 = New CustomControlsLib.MyButton
        Me.txt_F7 = New CustomControlsLib.MyTextBox
        Me.lbl_S7 = New System.Windows.Forms.Label
        Me.txt_S7 = New CustomControlsLib.MyTextBox
        Me.tk_S7 = New System.Windows.Forms.TrackBar
        Me.btn_Active = New CustomControlsLib.MyButton
        Me.Label2 = New System.Windows.Forms.Label
        Me.btn_BG = New CustomControlsLib.MyButton
        Me.txt_Sim_Width = New CustomControlsLib.MyTextBox
        Me.btn_C1 = New CustomControlsLib.MyButton
        Me.btn_C10 = New CustomControlsLib.MyButton
        Me.btn_C9 = New CustomControlsLib.MyButton
        Me.btn_C8 = New CustomControlsLib.MyButton
        Me.btn_C6 = New CustomControlsLib.MyButton
        Me.btn_C5 = New CustomControlsLib.MyButton
        Me.btn_C4 = New CustomControlsLib.MyButton
        Me.btn_C3 = New CustomControlsLib.MyButton
        Me.btn_C2 = New CustomControlsLib.MyButton
        Me.txt_BG = New CustomControlsLib.MyTextBox
        Me.tk_BG = New System.Windows.Forms.TrackBar
        Me.btn_Refx3 = New CustomControlsLib.MyButton
        Me.txt_F_Refx3 = New CustomControlsLib.MyTextBox
        Me.lbl_Refx3 = New System.Windows.Forms.Label
        Me.txt_Refx3 = New CustomControlsLib.MyTextBox
        Me.tk_Refx3 = New System.Windows.Forms.TrackBar
        Me.btn_Refx2 = New CustomControlsLib.MyButton
        Me.txt_F_Refx2 = New CustomControlsLib.MyTextBox
        Me.lbl_Refx2 = New System.Windows.Forms.Label
        Me.txt_Refx2 = New CustomControlsLib.MyTextBox
        Me.tk_Refx2 = New System.Windows.Forms.TrackBar
        Me.btn_Refx1 = New CustomControlsLib.MyButton
        Me.txt_F_Refx1 = New CustomControlsLib.MyTextBox
        Me.lbl_Refx1 = New System.Windows.Forms.Label
        Me.txt_Refx1 = New CustomControlsLib.MyTextBox
        Me.tk_Refx1 = New System.Windows.Forms.TrackBar
        Me.GB_BS_X = New System.Windows.Forms.GroupBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.txt_A = New CustomControlsLib.MyTextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.lbl_BS_Offset = New System.Windows.Forms.Label
        Me.txt_C = New CustomControlsLib.MyTextBox
        Me.tk_B = New System.Windows.Forms.TrackBar
        Me.lbl_BS_X_Multiply = New System.Windows.Forms.Label
        Me.txt_B = New CustomControlsLib.MyTextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.txt_Other = New CustomControlsLib.MyTextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.txt_GeoF = New CustomControlsLib.MyTextBox
        Me.btn_S6 = New CustomControlsLib.MyButton
        Me.btn_S5 = New CustomControlsLib.MyButton
        Me.btn_S4 = New CustomControlsLib.MyButton
        Me.btn_S3 = New CustomControlsLib.MyButton
        Me.btn_S2 = New CustomControlsLib.MyButton
        Me.txt_F6 = New CustomControlsLib.MyTextBox
        Me.lbl_S6 = New System.Windows.Forms.Label
        Me.txt_S6 = New CustomControlsLib.MyTextBox
        Me.tk_S6 = New System.Windows.Forms.TrackBar
        Me.txt_F5 = New CustomControlsLib.MyTextBox
        Me.lbl_S5 = New System.Windows.Forms.Label
        Me.txt_S5 = New CustomControlsLib.MyTextBox
        Me.tk_S5 = New System.Windows.Forms.TrackBar
        Me.txt_F4 = New CustomControlsLib.MyTextBox
        Me.lbl_S4 = New System.Windows.Forms.Label
        Me.txt_S4 = New CustomControlsLib.MyTextBox
        Me.tk_S4 = New System.Windows.Forms.TrackBar
        Me.txt_F3 = New CustomControlsLib.MyTextBox
        Me.lbl_S3 = New System.Windows.Forms.Label
        Me.txt_S3 = New CustomControlsLib.MyTextBox
        Me.tk_S3 = New System.Windows.Forms.TrackBar
        Me.lbl_f0 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.txt_F2 = New CustomControlsLib.MyTextBox
        Me.lbl_S2 = New System.Windows.Forms.Label
        Me.txt_S2 = New CustomControlsLib.MyTextBox
        Me.tk_S2 = New System.Windows.Forms.TrackBar
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog
        Me.Group_Sim.SuspendLayout()
        CType(Me.tk_S7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tk_BG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tk_Refx3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tk_Refx2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tk_Refx1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GB_BS_X.SuspendLayout()
        CType(Me.tk_B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tk_S6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tk_S5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tk_S4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tk_S3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tk_S2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Group_Sim
        '
        Me.Group_Sim.AccessibleName = "10"
        Me.Group_Sim.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.Group_Sim.Controls.Add(Me.btn_Sim_Value)
        Me.Group_Sim.Controls.Add(Me.Label12)
        Me.Group_Sim.Controls.Add(Me.Label1)
        Me.Group_Sim.Controls.Add(Me.txt_Weight)
        Me.Group_Sim.Controls.Add(Me.txt_CsRatio)
        Me.Group_Sim.Controls.Add(Me.btn_LockCs)
        Me.Group_Sim.Controls.Add(Me.btn_SaveLib)
        Me.Group_Sim.Controls.Add(Me.btn_LoadLib)
        Me.Group_Sim.Controls.Add(Me.btn_C7)
        Me.Group_Sim.Controls.Add(Me.btn_S7)
        Me.Group_Sim.Controls.Add(Me.txt_F7)
        Me.Group_Sim.Controls.Add(Me.lbl_S7)
        Me.Group_Sim.Controls.Add(Me.txt_S7)
        Me.Group_Sim.Controls.Add(Me.tk_S7)
        Me.Group_Sim.Controls.Add(Me.btn_Active)
        Me.Group_Sim.Controls.Add(Me.Label2)
        Me.Group_Sim.Controls.Add(Me.btn_BG)
        Me.Group_Sim.Controls.Add(Me.txt_Sim_Width)
        Me.Group_Sim.Controls.Add(Me.btn_C1)
        Me.Group_Sim.Controls.Add(Me.btn_C10)
        Me.Group_Sim.Controls.Add(Me.btn_C9)
        Me.Group_Sim.Controls.Add(Me.btn_C8)
        Me.Group_Sim.Controls.Add(Me.btn_C6)
        Me.Group_Sim.Controls.Add(Me.btn_C5)
        Me.Group_Sim.Controls.Add(Me.btn_C4)
        Me.Group_Sim.Controls.Add(Me.btn_C3)
        Me.Group_Sim.Controls.Add(Me.btn_C2)
        Me.Group_Sim.Controls.Add(Me.txt_BG)
        Me.Group_Sim.Controls.Add(Me.tk_BG)
        Me.Group_Sim.Controls.Add(Me.btn_Refx3)
        Me.Group_Sim.Controls.Add(Me.txt_F_Refx3)
        Me.Group_Sim.Controls.Add(Me.lbl_Refx3)
        Me.Group_Sim.Controls.Add(Me.txt_Refx3)
        Me.Group_Sim.Controls.Add(Me.tk_Refx3)
        Me.Group_Sim.Controls.Add(Me.btn_Refx2)
        Me.Group_Sim.Controls.Add(Me.txt_F_Refx2)
        Me.Group_Sim.Controls.Add(Me.lbl_Refx2)
        Me.Group_Sim.Controls.Add(Me.txt_Refx2)
        Me.Group_Sim.Controls.Add(Me.tk_Refx2)
        Me.Group_Sim.Controls.Add(Me.btn_Refx1)
        Me.Group_Sim.Controls.Add(Me.txt_F_Refx1)
        Me.Group_Sim.Controls.Add(Me.lbl_Refx1)
        Me.Group_Sim.Controls.Add(Me.txt_Refx1)
        Me.Group_Sim.Controls.Add(Me.tk_Refx1)
        Me.Group_Sim.Controls.Add(Me.GB_BS_X)
        Me.Group_Sim.Controls.Add(Me.Label10)
        Me.Group_Sim.Controls.Add(Me.txt_Other)
        Me.Group_Sim.Controls.Add(Me.Label9)
        Me.Group_Sim.Controls.Add(Me.txt_GeoF)
        Me.Group_Sim.Controls.Add(Me.btn_S6)
        Me.Group_Sim.Controls.Add(Me.btn_S5)
        Me.Group_Sim.Controls.Add(Me.btn_S4)
        Me.Group_Sim.Controls.Add(Me.btn_S3)
        Me.Group_Sim.Controls.Add(Me.btn_S2)
        Me.Group_Sim.Controls.Add(Me.txt_F6)
        Me.Group_Sim.Controls.Add(Me.lbl_S6)
        Me.Group_Sim.Controls.Add(Me.txt_S6)
        Me.Group_Sim.Controls.Add(Me.tk_S6)
        Me.Group_Sim.Controls.Add(Me.txt_F5)
        Me.Group_Sim.Controls.Add(Me.lbl_S5)
        Me.Group_Sim.Controls.Add(Me.txt_S5)
        Me.Group_Sim.Controls.Add(Me.tk_S5)
        Me.Group_Sim.Controls.Add(Me.txt_F4)
        Me.Group_Sim.Controls.Add(Me.lbl_S4)
        Me.Group_Sim.Controls.Add(Me.txt_S4)
        Me.Group_Sim.Controls.Add(Me.tk_S4)
        Me.Group_Sim.Controls.Add(Me.txt_F3)
        Me.Group_Sim.Controls.Add(Me.lbl_S3)
        Me.Group_Sim.Controls.Add(Me.txt_S3)
        Me.Group_Sim.Controls.Add(Me.tk_S3)
        Me.Group_Sim.Controls.Add(Me.lbl_f0)
        Me.Group_Sim.Controls.Add(Me.Label6)
        Me.Group_Sim.Controls.Add(Me.Label5)
        Me.Group_Sim.Controls.Add(Me.txt_F2)
        Me.Group_Sim.Controls.Add(Me.lbl_S2)
        Me.Group_Sim.Controls.Add(Me.txt_S2)
        Me.Group_Sim.Controls.Add(Me.tk_S2)
        Me.Group_Sim.ForeColor = System.Drawing.Color.Navy
        Me.Group_Sim.Location = New System.Drawing.Point(5, 3)
        Me.Group_Sim.Name = "Group_Sim"
        Me.Group_Sim.Size = New System.Drawing.Size(614, 312)
        Me.Group_Sim.TabIndex = 76
        Me.Group_Sim.TabStop = False
        '
        'btn_Sim_Value
        '
        Me.btn_Sim_Value.AccessibleName = ""
        Me.btn_Sim_Value.BorderColor = System.Drawing.Color.Gray
        DesignerRectTracker1.IsActive = False
        DesignerRectTracker1.TrackerRectangle = CType(resources.GetObject("DesignerRectTracker1.TrackerRectangle"), System.Drawing.RectangleF)
        Me.btn_Sim_Value.CenterPtTracker = DesignerRectTracker1
        ColorBlend1.iColor = New System.Drawing.Color() {System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(192, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(140, Byte), Integer))}
        ColorBlend1.iPoint = New Single() {0.0!, 0.5017921!, 1.0!}
        Me.btn_Sim_Value.ColorFillBlend = ColorBlend1
        ColorBlend2.iColor = New System.Drawing.Color() {System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))}
        ColorBlend2.iPoint = New Single() {0.0!, 0.3309608!, 1.0!}
        Me.btn_Sim_Value.ColorFillBlendChecked = ColorBlend2
        Me.btn_Sim_Value.ColorFillSolid = System.Drawing.SystemColors.Control
        Me.btn_Sim_Value.ColorFillSolidChecked = System.Drawing.SystemColors.Control
        Me.btn_Sim_Value.Corners.All = CType(6, Short)
        Me.btn_Sim_Value.Corners.LowerLeft = CType(6, Short)
        Me.btn_Sim_Value.Corners.LowerRight = CType(6, Short)
        Me.btn_Sim_Value.Corners.UpperLeft = CType(6, Short)
        Me.btn_Sim_Value.Corners.UpperRight = CType(6, Short)
        Me.btn_Sim_Value.DimFactorGray = -10
        Me.btn_Sim_Value.DimFactorOver = 30
        Me.btn_Sim_Value.FillType = CustomControlsLib.MyButton.eFillType.LinearVertical
        Me.btn_Sim_Value.FillTypeChecked = CustomControlsLib.MyButton.eFillType.LinearVertical
        Me.btn_Sim_Value.FocalPoints.CenterPtX = 0.0!
        Me.btn_Sim_Value.FocalPoints.CenterPtY = 0.4074074!
        Me.btn_Sim_Value.FocalPoints.FocusPtX = 0.0!
        Me.btn_Sim_Value.FocalPoints.FocusPtY = 0.0!
        Me.btn_Sim_Value.FocalPointsChecked.CenterPtX = 0.0!
        Me.btn_Sim_Value.FocalPointsChecked.CenterPtY = 1.0!
        Me.btn_Sim_Value.FocalPointsChecked.FocusPtX = 0.0!
        Me.btn_Sim_Value.FocalPointsChecked.FocusPtY = 0.0!
        DesignerRectTracker2.IsActive = False
        DesignerRectTracker2.TrackerRectangle = CType(resources.GetObject("DesignerRectTracker2.TrackerRectangle"), System.Drawing.RectangleF)
        Me.btn_Sim_Value.FocusPtTracker = DesignerRectTracker2
        Me.btn_Sim_Value.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Sim_Value.ForeColorChecked = System.Drawing.Color.Black
        Me.btn_Sim_Value.Image = Nothing
        Me.btn_Sim_Value.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_Sim_Value.ImageIndex = 0
        Me.btn_Sim_Value.ImageSize = New System.Drawing.Size(16, 16)
        Me.btn_Sim_Value.Interval = 1
        Me.btn_Sim_Value.Location = New System.Drawing.Point(0, 183)
        Me.btn_Sim_Value.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btn_Sim_Value.Name = "btn_Sim_Value"
        Me.btn_Sim_Value.Shape = CustomControlsLib.MyButton.eShape.Rectangle
        Me.btn_Sim_Value.SideImage = Nothing
        Me.btn_Sim_Value.SideImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_Sim_Value.SideImageSize = New System.Drawing.Size(32, 32)
        Me.btn_Sim_Value.Size = New System.Drawing.Size(52, 18)
        Me.btn_Sim_Value.TabIndex = 372
        Me.btn_Sim_Value.Text = "Value/kg"
        Me.btn_Sim_Value.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_Sim_Value.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btn_Sim_Value.TextMargin = New System.Windows.Forms.Padding(0)
        Me.btn_Sim_Value.TextShadow = System.Drawing.Color.Transparent
        Me.btn_Sim_Value.TextShadowChecked = System.Drawing.Color.Empty
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(436, 25)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(13, 13)
        Me.Label12.TabIndex = 371
        Me.Label12.Text = "g"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(331, 25)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(41, 13)
        Me.Label1.TabIndex = 370
        Me.Label1.Text = "Weight"
        '
        'txt_Weight
        '
        Me.txt_Weight.AccessibleDescription = "1000"
        Me.txt_Weight.AccessibleName = "1000"
        Me.txt_Weight.ArrowsIncrement = 1
        Me.txt_Weight.BackColor_Over = System.Drawing.SystemColors.Window
        Me.txt_Weight.Increment = 1
        Me.txt_Weight.Location = New System.Drawing.Point(374, 22)
        Me.txt_Weight.MaxValue = 10000
        Me.txt_Weight.MinValue = 0.01
        Me.txt_Weight.Name = "txt_Weight"
        Me.txt_Weight.NumericValue = 1000
        Me.txt_Weight.NumericValueInteger = 1000
        Me.txt_Weight.RectangleColor = System.Drawing.Color.Transparent
        Me.txt_Weight.RectangleStyle = System.Windows.Forms.ButtonBorderStyle.None
        Me.txt_Weight.RoundingStep = 0.01
        Me.txt_Weight.ShadowColor = System.Drawing.Color.Transparent
        Me.txt_Weight.Size = New System.Drawing.Size(58, 20)
        Me.txt_Weight.TabIndex = 369
        Me.txt_Weight.Tag = ""
        Me.txt_Weight.Text = "1000"
        '
        'txt_CsRatio
        '
        Me.txt_CsRatio.AccessibleDescription = "1"
        Me.txt_CsRatio.AccessibleName = "1"
        Me.txt_CsRatio.ArrowsIncrement = 0.001
        Me.txt_CsRatio.BackColor_Over = System.Drawing.SystemColors.Window
        Me.txt_CsRatio.Decimals = 4
        Me.txt_CsRatio.Increment = 0.01
        Me.txt_CsRatio.Location = New System.Drawing.Point(565, 22)
        Me.txt_CsRatio.MaxValue = 10000
        Me.txt_CsRatio.MinValue = 0.0001
        Me.txt_CsRatio.Name = "txt_CsRatio"
        Me.txt_CsRatio.NumericValue = 1
        Me.txt_CsRatio.NumericValueInteger = 1
        Me.txt_CsRatio.RectangleColor = System.Drawing.Color.Transparent
        Me.txt_CsRatio.RectangleStyle = System.Windows.Forms.ButtonBorderStyle.None
        Me.txt_CsRatio.RoundingStep = 0
        Me.txt_CsRatio.ShadowColor = System.Drawing.Color.Transparent
        Me.txt_CsRatio.Size = New System.Drawing.Size(43, 20)
        Me.txt_CsRatio.TabIndex = 368
        Me.txt_CsRatio.Text = "1"
        '
        'btn_LockCs
        '
        Me.btn_LockCs.AccessibleName = "3"
        Me.btn_LockCs.BorderColor = System.Drawing.Color.Gray
        DesignerRectTracker3.IsActive = False
        DesignerRectTracker3.TrackerRectangle = CType(resources.GetObject("DesignerRectTracker3.TrackerRectangle"), System.Drawing.RectangleF)
        Me.btn_LockCs.CenterPtTracker = DesignerRectTracker3
        Me.btn_LockCs.CheckButton = True
        ColorBlend3.iColor = New System.Drawing.Color() {System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(192, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(140, Byte), Integer))}
        ColorBlend3.iPoint = New Single() {0.0!, 0.5017921!, 1.0!}
        Me.btn_LockCs.ColorFillBlend = ColorBlend3
        ColorBlend4.iColor = New System.Drawing.Color() {System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))}
        ColorBlend4.iPoint = New Single() {0.0!, 0.3309608!, 1.0!}
        Me.btn_LockCs.ColorFillBlendChecked = ColorBlend4
        Me.btn_LockCs.ColorFillSolid = System.Drawing.SystemColors.Control
        Me.btn_LockCs.ColorFillSolidChecked = System.Drawing.SystemColors.Control
        Me.btn_LockCs.Corners.All = CType(6, Short)
        Me.btn_LockCs.Corners.LowerLeft = CType(6, Short)
        Me.btn_LockCs.Corners.LowerRight = CType(6, Short)
        Me.btn_LockCs.Corners.UpperLeft = CType(6, Short)
        Me.btn_LockCs.Corners.UpperRight = CType(6, Short)
        Me.btn_LockCs.DimFactorGray = -10
        Me.btn_LockCs.DimFactorOver = 30
        Me.btn_LockCs.FillType = CustomControlsLib.MyButton.eFillType.LinearVertical
        Me.btn_LockCs.FillTypeChecked = CustomControlsLib.MyButton.eFillType.LinearVertical
        Me.btn_LockCs.FocalPoints.CenterPtX = 0.0!
        Me.btn_LockCs.FocalPoints.CenterPtY = 0.4074074!
        Me.btn_LockCs.FocalPoints.FocusPtX = 0.0!
        Me.btn_LockCs.FocalPoints.FocusPtY = 0.0!
        Me.btn_LockCs.FocalPointsChecked.CenterPtX = 0.0!
        Me.btn_LockCs.FocalPointsChecked.CenterPtY = 1.0!
        Me.btn_LockCs.FocalPointsChecked.FocusPtX = 0.0!
        Me.btn_LockCs.FocalPointsChecked.FocusPtY = 0.0!
        DesignerRectTracker4.IsActive = False
        DesignerRectTracker4.TrackerRectangle = CType(resources.GetObject("DesignerRectTracker4.TrackerRectangle"), System.Drawing.RectangleF)
        Me.btn_LockCs.FocusPtTracker = DesignerRectTracker4
        Me.btn_LockCs.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_LockCs.ForeColorChecked = System.Drawing.Color.Black
        Me.btn_LockCs.Image = Nothing
        Me.btn_LockCs.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_LockCs.ImageIndex = 0
        Me.btn_LockCs.ImageSize = New System.Drawing.Size(16, 16)
        Me.btn_LockCs.Interval = 3
        Me.btn_LockCs.Location = New System.Drawing.Point(466, 22)
        Me.btn_LockCs.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btn_LockCs.Name = "btn_LockCs"
        Me.btn_LockCs.Shape = CustomControlsLib.MyButton.eShape.Rectangle
        Me.btn_LockCs.SideImage = Nothing
        Me.btn_LockCs.SideImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_LockCs.SideImageSize = New System.Drawing.Size(32, 32)
        Me.btn_LockCs.Size = New System.Drawing.Size(93, 18)
        Me.btn_LockCs.TabIndex = 367
        Me.btn_LockCs.Text = "Lock Cs137,134"
        Me.btn_LockCs.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_LockCs.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btn_LockCs.TextMargin = New System.Windows.Forms.Padding(0)
        Me.btn_LockCs.TextShadow = System.Drawing.Color.Transparent
        Me.btn_LockCs.TextShadowChecked = System.Drawing.Color.Empty
        '
        'btn_SaveLib
        '
        Me.btn_SaveLib.AccessibleName = "SpecSim.lib"
        Me.btn_SaveLib.BorderColor = System.Drawing.Color.Gray
        DesignerRectTracker5.IsActive = False
        DesignerRectTracker5.TrackerRectangle = CType(resources.GetObject("DesignerRectTracker5.TrackerRectangle"), System.Drawing.RectangleF)
        Me.btn_SaveLib.CenterPtTracker = DesignerRectTracker5
        ColorBlend5.iColor = New System.Drawing.Color() {System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(192, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(140, Byte), Integer))}
        ColorBlend5.iPoint = New Single() {0.0!, 0.5017921!, 1.0!}
        Me.btn_SaveLib.ColorFillBlend = ColorBlend5
        ColorBlend6.iColor = New System.Drawing.Color() {System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))}
        ColorBlend6.iPoint = New Single() {0.0!, 0.3309608!, 1.0!}
        Me.btn_SaveLib.ColorFillBlendChecked = ColorBlend6
        Me.btn_SaveLib.ColorFillSolid = System.Drawing.SystemColors.Control
        Me.btn_SaveLib.ColorFillSolidChecked = System.Drawing.SystemColors.Control
        Me.btn_SaveLib.Corners.All = CType(6, Short)
        Me.btn_SaveLib.Corners.LowerLeft = CType(6, Short)
        Me.btn_SaveLib.Corners.LowerRight = CType(6, Short)
        Me.btn_SaveLib.Corners.UpperLeft = CType(6, Short)
        Me.btn_SaveLib.Corners.UpperRight = CType(6, Short)
        Me.btn_SaveLib.DimFactorGray = -10
        Me.btn_SaveLib.DimFactorOver = 30
        Me.btn_SaveLib.FillType = CustomControlsLib.MyButton.eFillType.LinearVertical
        Me.btn_SaveLib.FillTypeChecked = CustomControlsLib.MyButton.eFillType.LinearVertical
        Me.btn_SaveLib.FocalPoints.CenterPtX = 0.0!
        Me.btn_SaveLib.FocalPoints.CenterPtY = 0.4074074!
        Me.btn_SaveLib.FocalPoints.FocusPtX = 0.0!
        Me.btn_SaveLib.FocalPoints.FocusPtY = 0.0!
        Me.btn_SaveLib.FocalPointsChecked.CenterPtX = 0.0!
        Me.btn_SaveLib.FocalPointsChecked.CenterPtY = 1.0!
        Me.btn_SaveLib.FocalPointsChecked.FocusPtX = 0.0!
        Me.btn_SaveLib.FocalPointsChecked.FocusPtY = 0.0!
        DesignerRectTracker6.IsActive = False
        DesignerRectTracker6.TrackerRectangle = CType(resources.GetObject("DesignerRectTracker6.TrackerRectangle"), System.Drawing.RectangleF)
        Me.btn_SaveLib.FocusPtTracker = DesignerRectTracker6
        Me.btn_SaveLib.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_SaveLib.ForeColorChecked = System.Drawing.Color.Black
        Me.btn_SaveLib.Image = Nothing
        Me.btn_SaveLib.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_SaveLib.ImageIndex = 0
        Me.btn_SaveLib.ImageSize = New System.Drawing.Size(16, 16)
        Me.btn_SaveLib.Interval = 1
        Me.btn_SaveLib.Location = New System.Drawing.Point(509, 282)
        Me.btn_SaveLib.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btn_SaveLib.Name = "btn_SaveLib"
        Me.btn_SaveLib.Shape = CustomControlsLib.MyButton.eShape.Rectangle
        Me.btn_SaveLib.SideImage = Nothing
        Me.btn_SaveLib.SideImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_SaveLib.SideImageSize = New System.Drawing.Size(32, 32)
        Me.btn_SaveLib.Size = New System.Drawing.Size(98, 18)
        Me.btn_SaveLib.TabIndex = 364
        Me.btn_SaveLib.Text = "Save Library"
        Me.btn_SaveLib.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_SaveLib.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btn_SaveLib.TextMargin = New System.Windows.Forms.Padding(0)
        Me.btn_SaveLib.TextShadow = System.Drawing.Color.Transparent
        Me.btn_SaveLib.TextShadowChecked = System.Drawing.Color.Empty
        '
        'btn_LoadLib
        '
        Me.btn_LoadLib.AccessibleName = "SpecSim.lib"
        Me.btn_LoadLib.BorderColor = System.Drawing.Color.Gray
        DesignerRectTracker7.IsActive = False
        DesignerRectTracker7.TrackerRectangle = CType(resources.GetObject("DesignerRectTracker7.TrackerRectangle"), System.Drawing.RectangleF)
        Me.btn_LoadLib.CenterPtTracker = DesignerRectTracker7
        ColorBlend7.iColor = New System.Drawing.Color() {System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(192, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(140, Byte), Integer))}
        ColorBlend7.iPoint = New Single() {0.0!, 0.5017921!, 1.0!}
        Me.btn_LoadLib.ColorFillBlend = ColorBlend7
        ColorBlend8.iColor = New System.Drawing.Color() {System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))}
        ColorBlend8.iPoint = New Single() {0.0!, 0.3309608!, 1.0!}
        Me.btn_LoadLib.ColorFillBlendChecked = ColorBlend8
        Me.btn_LoadLib.ColorFillSolid = System.Drawing.SystemColors.Control
        Me.btn_LoadLib.ColorFillSolidChecked = System.Drawing.SystemColors.Control
        Me.btn_LoadLib.Corners.All = CType(6, Short)
        Me.btn_LoadLib.Corners.LowerLeft = CType(6, Short)
        Me.btn_LoadLib.Corners.LowerRight = CType(6, Short)
        Me.btn_LoadLib.Corners.UpperLeft = CType(6, Short)
        Me.btn_LoadLib.Corners.UpperRight = CType(6, Short)
        Me.btn_LoadLib.DimFactorGray = -10
        Me.btn_LoadLib.DimFactorOver = 30
        Me.btn_LoadLib.FillType = CustomControlsLib.MyButton.eFillType.LinearVertical
        Me.btn_LoadLib.FillTypeChecked = CustomControlsLib.MyButton.eFillType.LinearVertical
        Me.btn_LoadLib.FocalPoints.CenterPtX = 0.0!
        Me.btn_LoadLib.FocalPoints.CenterPtY = 0.4074074!
        Me.btn_LoadLib.FocalPoints.FocusPtX = 0.0!
        Me.btn_LoadLib.FocalPoints.FocusPtY = 0.0!
        Me.btn_LoadLib.FocalPointsChecked.CenterPtX = 0.0!
        Me.btn_LoadLib.FocalPointsChecked.CenterPtY = 1.0!
        Me.btn_LoadLib.FocalPointsChecked.FocusPtX = 0.0!
        Me.btn_LoadLib.FocalPointsChecked.FocusPtY = 0.0!
        DesignerRectTracker8.IsActive = False
        DesignerRectTracker8.TrackerRectangle = CType(resources.GetObject("DesignerRectTracker8.TrackerRectangle"), System.Drawing.RectangleF)
        Me.btn_LoadLib.FocusPtTracker = DesignerRectTracker8
        Me.btn_LoadLib.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_LoadLib.ForeColorChecked = System.Drawing.Color.Black
        Me.btn_LoadLib.Image = Nothing
        Me.btn_LoadLib.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_LoadLib.ImageIndex = 0
        Me.btn_LoadLib.ImageSize = New System.Drawing.Size(16, 16)
        Me.btn_LoadLib.Interval = 1
        Me.btn_LoadLib.Location = New System.Drawing.Point(509, 256)
        Me.btn_LoadLib.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btn_LoadLib.Name = "btn_LoadLib"
        Me.btn_LoadLib.Shape = CustomControlsLib.MyButton.eShape.Rectangle
        Me.btn_LoadLib.SideImage = Nothing
        Me.btn_LoadLib.SideImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_LoadLib.SideImageSize = New System.Drawing.Size(32, 32)
        Me.btn_LoadLib.Size = New System.Drawing.Size(98, 18)
        Me.btn_LoadLib.TabIndex = 363
        Me.btn_LoadLib.Text = "Load Library"
        Me.btn_LoadLib.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_LoadLib.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btn_LoadLib.TextMargin = New System.Windows.Forms.Padding(0)
        Me.btn_LoadLib.TextShadow = System.Drawing.Color.Transparent
        Me.btn_LoadLib.TextShadowChecked = System.Drawing.Color.Empty
        '
        'btn_C7
        '
        Me.btn_C7.AccessibleName = "7"
        Me.btn_C7.BorderColor = System.Drawing.Color.Gray
        DesignerRectTracker9.IsActive = False
        DesignerRectTracker9.TrackerRectangle = CType(resources.GetObject("DesignerRectTracker9.TrackerRectangle"), System.Drawing.RectangleF)
        Me.btn_C7.CenterPtTracker = DesignerRectTracker9
        ColorBlend9.iColor = New System.Drawing.Color() {System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(192, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(140, Byte), Integer))}
        ColorBlend9.iPoint = New Single() {0.0!, 0.5017921!, 1.0!}
        Me.btn_C7.ColorFillBlend = ColorBlend9
        ColorBlend10.iColor = New System.Drawing.Color() {System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))}
        ColorBlend10.iPoint = New Single() {0.0!, 0.3309608!, 1.0!}
        Me.btn_C7.ColorFillBlendChecked = ColorBlend10
        Me.btn_C7.ColorFillSolid = System.Drawing.SystemColors.Control
        Me.btn_C7.ColorFillSolidChecked = System.Drawing.SystemColors.Control
        Me.btn_C7.Corners.All = CType(6, Short)
        Me.btn_C7.Corners.LowerLeft = CType(6, Short)
        Me.btn_C7.Corners.LowerRight = CType(6, Short)
        Me.btn_C7.Corners.UpperLeft = CType(6, Short)
        Me.btn_C7.Corners.UpperRight = CType(6, Short)
        Me.btn_C7.DimFactorGray = -10
        Me.btn_C7.DimFactorOver = 30
        Me.btn_C7.FillType = CustomControlsLib.MyButton.eFillType.LinearVertical
        Me.btn_C7.FillTypeChecked = CustomControlsLib.MyButton.eFillType.LinearVertical
        Me.btn_C7.FocalPoints.CenterPtX = 0.0!
        Me.btn_C7.FocalPoints.CenterPtY = 0.4074074!
        Me.btn_C7.FocalPoints.FocusPtX = 0.0!
        Me.btn_C7.FocalPoints.FocusPtY = 0.0!
        Me.btn_C7.FocalPointsChecked.CenterPtX = 0.0!
        Me.btn_C7.FocalPointsChecked.CenterPtY = 1.0!
        Me.btn_C7.FocalPointsChecked.FocusPtX = 0.0!
        Me.btn_C7.FocalPointsChecked.FocusPtY = 0.0!
        DesignerRectTracker10.IsActive = False
        DesignerRectTracker10.TrackerRectangle = CType(resources.GetObject("DesignerRectTracker10.TrackerRectangle"), System.Drawing.RectangleF)
        Me.btn_C7.FocusPtTracker = DesignerRectTracker10
        Me.btn_C7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_C7.ForeColorChecked = System.Drawing.Color.Black
        Me.btn_C7.Image = Nothing
        Me.btn_C7.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_C7.ImageIndex = 0
        Me.btn_C7.ImageSize = New System.Drawing.Size(16, 16)
        Me.btn_C7.Interval = 7
        Me.btn_C7.Location = New System.Drawing.Point(333, 229)
        Me.btn_C7.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btn_C7.Name = "btn_C7"
        Me.btn_C7.Shape = CustomControlsLib.MyButton.eShape.Ellipse
        Me.btn_C7.SideImage = Nothing
        Me.btn_C7.SideImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_C7.SideImageSize = New System.Drawing.Size(32, 32)
        Me.btn_C7.Size = New System.Drawing.Size(50, 18)
        Me.btn_C7.TabIndex = 355
        Me.btn_C7.Text = "Color"
        Me.btn_C7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_C7.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btn_C7.TextMargin = New System.Windows.Forms.Padding(0)
        Me.btn_C7.TextShadow = System.Drawing.Color.Transparent
        Me.btn_C7.TextShadowChecked = System.Drawing.Color.Empty
        '
        'btn_S7
        '
        Me.btn_S7.AccessibleName = "7"
        Me.btn_S7.BorderColor = System.Drawing.Color.Gray
        DesignerRectTracker11.IsActive = False
        DesignerRectTracker11.TrackerRectangle = CType(resources.GetObject("DesignerRectTracker11.TrackerRectangle"), System.Drawing.RectangleF)
        Me.btn_S7.CenterPtTracker = DesignerRectTracker11
        Me.btn_S7.CheckButton = True
        ColorBlend11.iColor = New System.Drawing.Color() {System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(192, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(140, Byte), Integer))}
        ColorBlend11.iPoint = New Single() {0.0!, 0.5017921!, 1.0!}
        Me.btn_S7.ColorFillBlend = ColorBlend11
        ColorBlend12.iColor = New System.Drawing.Color() {System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))}
        ColorBlend12.iPoint = New Single() {0.0!, 0.3309608!, 1.0!}
        Me.btn_S7.ColorFillBlendChecked = ColorBlend12
        Me.btn_S7.ColorFillSolid = System.Drawing.SystemColors.Control
        Me.btn_S7.ColorFillSolidChecked = System.Drawing.SystemColors.Control
        Me.btn_S7.Corners.All = CType(6, Short)
        Me.btn_S7.Corners.LowerLeft = CType(6, Short)
        Me.btn_S7.Corners.LowerRight = CType(6, Short)
        Me.btn_S7.Corners.UpperLeft = CType(6, Short)
        Me.btn_S7.Corners.UpperRight = CType(6, Short)
        Me.btn_S7.DimFactorGray = -10
        Me.btn_S7.DimFactorOver = 30
        Me.btn_S7.FillType = CustomControlsLib.MyButton.eFillType.LinearVertical
        Me.btn_S7.FillTypeChecked = CustomControlsLib.MyButton.eFillType.LinearVertical
        Me.btn_S7.FocalPoints.CenterPtX = 0.0!
        Me.btn_S7.FocalPoints.CenterPtY = 0.4074074!
        Me.btn_S7.FocalPoints.FocusPtX = 0.0!
        Me.btn_S7.FocalPoints.FocusPtY = 0.0!
        Me.btn_S7.FocalPointsChecked.CenterPtX = 0.0!
        Me.btn_S7.FocalPointsChecked.CenterPtY = 1.0!
        Me.btn_S7.FocalPointsChecked.FocusPtX = 0.0!
        Me.btn_S7.FocalPointsChecked.FocusPtY = 0.0!
        DesignerRectTracker12.IsActive = False
        DesignerRectTracker12.TrackerRectangle = CType(resources.GetObject("DesignerRectTracker12.TrackerRectangle"), System.Drawing.RectangleF)
        Me.btn_S7.FocusPtTracker = DesignerRectTracker12
        Me.btn_S7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_S7.ForeColorChecked = System.Drawing.Color.Black
        Me.btn_S7.Image = Nothing
        Me.btn_S7.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_S7.ImageIndex = 0
        Me.btn_S7.ImageSize = New System.Drawing.Size(16, 16)
        Me.btn_S7.Interval = 7
        Me.btn_S7.Location = New System.Drawing.Point(333, 48)
        Me.btn_S7.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btn_S7.Name = "btn_S7"
        Me.btn_S7.Shape = CustomControlsLib.MyButton.eShape.Rectangle
        Me.btn_S7.SideImage = Nothing
        Me.btn_S7.SideImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_S7.SideImageSize = New System.Drawing.Size(32, 32)
        Me.btn_S7.Size = New System.Drawing.Size(50, 18)
        Me.btn_S7.TabIndex = 353
        Me.btn_S7.Text = "Th Ser"
        Me.btn_S7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_S7.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btn_S7.TextMargin = New System.Windows.Forms.Padding(0)
        Me.btn_S7.TextShadow = System.Drawing.Color.Transparent
        Me.btn_S7.TextShadowChecked = System.Drawing.Color.Empty
        '
        'txt_F7
        '
        Me.txt_F7.AccessibleDescription = "100"
        Me.txt_F7.AccessibleName = "7"
        Me.txt_F7.ArrowsIncrement = 0.1
        Me.txt_F7.BackColor_Over = System.Drawing.SystemColors.Window
        Me.txt_F7.Decimals = 1
        Me.txt_F7.Increment = 0.1
        Me.txt_F7.Location = New System.Drawing.Point(338, 182)
        Me.txt_F7.MaxValue = 99999
        Me.txt_F7.MinValue = 0.1
        Me.txt_F7.Name = "txt_F7"
        Me.txt_F7.NumericValue = 1
        Me.txt_F7.NumericValueInteger = 1
        Me.txt_F7.RectangleColor = System.Drawing.Color.Transparent
        Me.txt_F7.RectangleStyle = System.Windows.Forms.ButtonBorderStyle.None
        Me.txt_F7.RoundingStep = 0
        Me.txt_F7.ShadowColor = System.Drawing.Color.Transparent
        Me.txt_F7.Size = New System.Drawing.Size(45, 20)
        Me.txt_F7.TabIndex = 352
        Me.txt_F7.Text = "1"
        '
        'lbl_S7
        '
        Me.lbl_S7.AccessibleName = "7"
        Me.lbl_S7.AutoSize = True
        Me.lbl_S7.Location = New System.Drawing.Point(338, 208)
        Me.lbl_S7.Name = "lbl_S7"
        Me.lbl_S7.Size = New System.Drawing.Size(13, 13)
        Me.lbl_S7.TabIndex = 351
        Me.lbl_S7.Text = "1"
        '
        'txt_S7
        '
        Me.txt_S7.AccessibleDescription = "1"
        Me.txt_S7.AccessibleName = "7"
        Me.txt_S7.ArrowsIncrement = 0.01
        Me.txt_S7.BackColor_Over = System.Drawing.SystemColors.Window
        Me.txt_S7.Decimals = 3
        Me.txt_S7.Increment = 0.01
        Me.txt_S7.Location = New System.Drawing.Point(338, 73)
        Me.txt_S7.MaxValue = 10000
        Me.txt_S7.MinValue = -10000
        Me.txt_S7.Name = "txt_S7"
        Me.txt_S7.NumericValue = 1
        Me.txt_S7.NumericValueInteger = 1
        Me.txt_S7.RectangleColor = System.Drawing.Color.Transparent
        Me.txt_S7.RectangleStyle = System.Windows.Forms.ButtonBorderStyle.None
        Me.txt_S7.RoundingStep = 0
        Me.txt_S7.ShadowColor = System.Drawing.Color.Transparent
        Me.txt_S7.Size = New System.Drawing.Size(43, 20)
        Me.txt_S7.TabIndex = 349
        Me.txt_S7.Text = "1"
        '
        'tk_S7
        '
        Me.tk_S7.AccessibleDescription = "0"
        Me.tk_S7.AccessibleName = "7"
        Me.tk_S7.AutoSize = False
        Me.tk_S7.LargeChange = 1
        Me.tk_S7.Location = New System.Drawing.Point(340, 91)
        Me.tk_S7.Margin = New System.Windows.Forms.Padding(2)
        Me.tk_S7.Maximum = 1000
        Me.tk_S7.Minimum = -1000
        Me.tk_S7.Name = "tk_S7"
        Me.tk_S7.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.tk_S7.Size = New System.Drawing.Size(31, 89)
        Me.tk_S7.TabIndex = 350
        Me.tk_S7.TickFrequency = 200
        Me.tk_S7.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        '
        'btn_Active
        '
        Me.btn_Active.AccessibleName = "10"
        Me.btn_Active.BorderColor = System.Drawing.Color.Gray
        DesignerRectTracker13.IsActive = False
        DesignerRectTracker13.TrackerRectangle = CType(resources.GetObject("DesignerRectTracker13.TrackerRectangle"), System.Drawing.RectangleF)
        Me.btn_Active.CenterPtTracker = DesignerRectTracker13
        Me.btn_Active.CheckButton = True
        ColorBlend13.iColor = New System.Drawing.Color() {System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(192, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(140, Byte), Integer))}
        ColorBlend13.iPoint = New Single() {0.0!, 0.5017921!, 1.0!}
        Me.btn_Active.ColorFillBlend = ColorBlend13
        ColorBlend14.iColor = New System.Drawing.Color() {System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))}
        ColorBlend14.iPoint = New Single() {0.0!, 0.3309608!, 1.0!}
        Me.btn_Active.ColorFillBlendChecked = ColorBlend14
        Me.btn_Active.ColorFillSolid = System.Drawing.SystemColors.Control
        Me.btn_Active.ColorFillSolidChecked = System.Drawing.SystemColors.Control
        Me.btn_Active.Corners.All = CType(6, Short)
        Me.btn_Active.Corners.LowerLeft = CType(6, Short)
        Me.btn_Active.Corners.LowerRight = CType(6, Short)
        Me.btn_Active.Corners.UpperLeft = CType(6, Short)
        Me.btn_Active.Corners.UpperRight = CType(6, Short)
        Me.btn_Active.DimFactorGray = -10
        Me.btn_Active.DimFactorOver = 30
        Me.btn_Active.FillType = CustomControlsLib.MyButton.eFillType.LinearVertical
        Me.btn_Active.FillTypeChecked = CustomControlsLib.MyButton.eFillType.LinearVertical
        Me.btn_Active.FocalPoints.CenterPtX = 0.0!
        Me.btn_Active.FocalPoints.CenterPtY = 0.4074074!
        Me.btn_Active.FocalPoints.FocusPtX = 0.0!
        Me.btn_Active.FocalPoints.FocusPtY = 0.0!
        Me.btn_Active.FocalPointsChecked.CenterPtX = 0.0!
        Me.btn_Active.FocalPointsChecked.CenterPtY = 1.0!
        Me.btn_Active.FocalPointsChecked.FocusPtX = 0.0!
        Me.btn_Active.FocalPointsChecked.FocusPtY = 0.0!
        DesignerRectTracker14.IsActive = False
        DesignerRectTracker14.TrackerRectangle = CType(resources.GetObject("DesignerRectTracker14.TrackerRectangle"), System.Drawing.RectangleF)
        Me.btn_Active.FocusPtTracker = DesignerRectTracker14
        Me.btn_Active.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Active.ForeColorChecked = System.Drawing.Color.Black
        Me.btn_Active.Image = Nothing
        Me.btn_Active.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_Active.ImageIndex = 0
        Me.btn_Active.ImageSize = New System.Drawing.Size(16, 16)
        Me.btn_Active.Interval = 3
        Me.btn_Active.Location = New System.Drawing.Point(13, 0)
        Me.btn_Active.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btn_Active.Name = "btn_Active"
        Me.btn_Active.Shape = CustomControlsLib.MyButton.eShape.Rectangle
        Me.btn_Active.SideImage = Nothing
        Me.btn_Active.SideImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_Active.SideImageSize = New System.Drawing.Size(32, 32)
        Me.btn_Active.Size = New System.Drawing.Size(67, 18)
        Me.btn_Active.TabIndex = 286
        Me.btn_Active.Text = "Active"
        Me.btn_Active.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_Active.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btn_Active.TextMargin = New System.Windows.Forms.Padding(0)
        Me.btn_Active.TextShadow = System.Drawing.Color.Transparent
        Me.btn_Active.TextShadowChecked = System.Drawing.Color.Empty
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(8, 100)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(35, 13)
        Me.Label2.TabIndex = 285
        Me.Label2.Text = "Width"
        '
        'btn_BG
        '
        Me.btn_BG.AccessibleName = "1"
        Me.btn_BG.BorderColor = System.Drawing.Color.Gray
        DesignerRectTracker15.IsActive = False
        DesignerRectTracker15.TrackerRectangle = CType(resources.GetObject("DesignerRectTracker15.TrackerRectangle"), System.Drawing.RectangleF)
        Me.btn_BG.CenterPtTracker = DesignerRectTracker15
        Me.btn_BG.CheckButton = True
        ColorBlend15.iColor = New System.Drawing.Color() {System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(192, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(140, Byte), Integer))}
        ColorBlend15.iPoint = New Single() {0.0!, 0.5017921!, 1.0!}
        Me.btn_BG.ColorFillBlend = ColorBlend15
        ColorBlend16.iColor = New System.Drawing.Color() {System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))}
        ColorBlend16.iPoint = New Single() {0.0!, 0.3309608!, 1.0!}
        Me.btn_BG.ColorFillBlendChecked = ColorBlend16
        Me.btn_BG.ColorFillSolid = System.Drawing.SystemColors.Control
        Me.btn_BG.ColorFillSolidChecked = System.Drawing.SystemColors.Control
        Me.btn_BG.Corners.All = CType(6, Short)
        Me.btn_BG.Corners.LowerLeft = CType(6, Short)
        Me.btn_BG.Corners.LowerRight = CType(6, Short)
        Me.btn_BG.Corners.UpperLeft = CType(6, Short)
        Me.btn_BG.Corners.UpperRight = CType(6, Short)
        Me.btn_BG.DimFactorGray = -10
        Me.btn_BG.DimFactorOver = 30
        Me.btn_BG.FillType = CustomControlsLib.MyButton.eFillType.LinearVertical
        Me.btn_BG.FillTypeChecked = CustomControlsLib.MyButton.eFillType.LinearVertical
        Me.btn_BG.FocalPoints.CenterPtX = 0.0!
        Me.btn_BG.FocalPoints.CenterPtY = 0.4074074!
        Me.btn_BG.FocalPoints.FocusPtX = 0.0!
        Me.btn_BG.FocalPoints.FocusPtY = 0.0!
        Me.btn_BG.FocalPointsChecked.CenterPtX = 0.0!
        Me.btn_BG.FocalPointsChecked.CenterPtY = 1.0!
        Me.btn_BG.FocalPointsChecked.FocusPtX = 0.0!
        Me.btn_BG.FocalPointsChecked.FocusPtY = 0.0!
        DesignerRectTracker16.IsActive = False
        DesignerRectTracker16.TrackerRectangle = CType(resources.GetObject("DesignerRectTracker16.TrackerRectangle"), System.Drawing.RectangleF)
        Me.btn_BG.FocusPtTracker = DesignerRectTracker16
        Me.btn_BG.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_BG.ForeColorChecked = System.Drawing.Color.Black
        Me.btn_BG.Image = Nothing
        Me.btn_BG.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_BG.ImageIndex = 0
        Me.btn_BG.ImageSize = New System.Drawing.Size(16, 16)
        Me.btn_BG.Interval = 1
        Me.btn_BG.Location = New System.Drawing.Point(557, 48)
        Me.btn_BG.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btn_BG.Name = "btn_BG"
        Me.btn_BG.Shape = CustomControlsLib.MyButton.eShape.Rectangle
        Me.btn_BG.SideImage = Nothing
        Me.btn_BG.SideImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_BG.SideImageSize = New System.Drawing.Size(32, 32)
        Me.btn_BG.Size = New System.Drawing.Size(50, 18)
        Me.btn_BG.TabIndex = 284
        Me.btn_BG.Text = "BKG"
        Me.btn_BG.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_BG.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btn_BG.TextMargin = New System.Windows.Forms.Padding(0)
        Me.btn_BG.TextShadow = System.Drawing.Color.Transparent
        Me.btn_BG.TextShadowChecked = System.Drawing.Color.Empty
        '
        'txt_Sim_Width
        '
        Me.txt_Sim_Width.AccessibleDescription = "1"
        Me.txt_Sim_Width.ArrowsIncrement = 1
        Me.txt_Sim_Width.BackColor_Over = System.Drawing.SystemColors.Window
        Me.txt_Sim_Width.Increment = 1
        Me.txt_Sim_Width.Location = New System.Drawing.Point(13, 114)
        Me.txt_Sim_Width.MaxValue = 6
        Me.txt_Sim_Width.MinValue = 1
        Me.txt_Sim_Width.Name = "txt_Sim_Width"
        Me.txt_Sim_Width.NumericValue = 1
        Me.txt_Sim_Width.NumericValueInteger = 1
        Me.txt_Sim_Width.RectangleColor = System.Drawing.Color.Transparent
        Me.txt_Sim_Width.RectangleStyle = System.Windows.Forms.ButtonBorderStyle.None
        Me.txt_Sim_Width.RoundingStep = 1
        Me.txt_Sim_Width.ShadowColor = System.Drawing.Color.Transparent
        Me.txt_Sim_Width.Size = New System.Drawing.Size(25, 20)
        Me.txt_Sim_Width.TabIndex = 41
        Me.txt_Sim_Width.Text = "1"
        Me.txt_Sim_Width.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btn_C1
        '
        Me.btn_C1.AccessibleName = "1"
        Me.btn_C1.BorderColor = System.Drawing.Color.Gray
        DesignerRectTracker17.IsActive = False
        DesignerRectTracker17.TrackerRectangle = CType(resources.GetObject("DesignerRectTracker17.TrackerRectangle"), System.Drawing.RectangleF)
        Me.btn_C1.CenterPtTracker = DesignerRectTracker17
        ColorBlend17.iColor = New System.Drawing.Color() {System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(192, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(140, Byte), Integer))}
        ColorBlend17.iPoint = New Single() {0.0!, 0.5017921!, 1.0!}
        Me.btn_C1.ColorFillBlend = ColorBlend17
        ColorBlend18.iColor = New System.Drawing.Color() {System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))}
        ColorBlend18.iPoint = New Single() {0.0!, 0.3309608!, 1.0!}
        Me.btn_C1.ColorFillBlendChecked = ColorBlend18
        Me.btn_C1.ColorFillSolid = System.Drawing.SystemColors.Control
        Me.btn_C1.ColorFillSolidChecked = System.Drawing.SystemColors.Control
        Me.btn_C1.Corners.All = CType(6, Short)
        Me.btn_C1.Corners.LowerLeft = CType(6, Short)
        Me.btn_C1.Corners.LowerRight = CType(6, Short)
        Me.btn_C1.Corners.UpperLeft = CType(6, Short)
        Me.btn_C1.Corners.UpperRight = CType(6, Short)
        Me.btn_C1.DimFactorGray = -10
        Me.btn_C1.DimFactorOver = 30
        Me.btn_C1.FillType = CustomControlsLib.MyButton.eFillType.LinearVertical
        Me.btn_C1.FillTypeChecked = CustomControlsLib.MyButton.eFillType.LinearVertical
        Me.btn_C1.FocalPoints.CenterPtX = 0.0!
        Me.btn_C1.FocalPoints.CenterPtY = 0.4074074!
        Me.btn_C1.FocalPoints.FocusPtX = 0.0!
        Me.btn_C1.FocalPoints.FocusPtY = 0.0!
        Me.btn_C1.FocalPointsChecked.CenterPtX = 0.0!
        Me.btn_C1.FocalPointsChecked.CenterPtY = 1.0!
        Me.btn_C1.FocalPointsChecked.FocusPtX = 0.0!
        Me.btn_C1.FocalPointsChecked.FocusPtY = 0.0!
        DesignerRectTracker18.IsActive = False
        DesignerRectTracker18.TrackerRectangle = CType(resources.GetObject("DesignerRectTracker18.TrackerRectangle"), System.Drawing.RectangleF)
        Me.btn_C1.FocusPtTracker = DesignerRectTracker18
        Me.btn_C1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_C1.ForeColorChecked = System.Drawing.Color.Black
        Me.btn_C1.Image = Nothing
        Me.btn_C1.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_C1.ImageIndex = 0
        Me.btn_C1.ImageSize = New System.Drawing.Size(16, 16)
        Me.btn_C1.Interval = 1
        Me.btn_C1.Location = New System.Drawing.Point(557, 229)
        Me.btn_C1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btn_C1.Name = "btn_C1"
        Me.btn_C1.Shape = CustomControlsLib.MyButton.eShape.Ellipse
        Me.btn_C1.SideImage = Nothing
        Me.btn_C1.SideImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_C1.SideImageSize = New System.Drawing.Size(32, 32)
        Me.btn_C1.Size = New System.Drawing.Size(50, 18)
        Me.btn_C1.TabIndex = 283
        Me.btn_C1.Text = "Color"
        Me.btn_C1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_C1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btn_C1.TextMargin = New System.Windows.Forms.Padding(0)
        Me.btn_C1.TextShadow = System.Drawing.Color.Transparent
        Me.btn_C1.TextShadowChecked = System.Drawing.Color.Empty
        '
        'btn_C10
        '
        Me.btn_C10.AccessibleName = "10"
        Me.btn_C10.BorderColor = System.Drawing.Color.Gray
        DesignerRectTracker19.IsActive = False
        DesignerRectTracker19.TrackerRectangle = CType(resources.GetObject("DesignerRectTracker19.TrackerRectangle"), System.Drawing.RectangleF)
        Me.btn_C10.CenterPtTracker = DesignerRectTracker19
        ColorBlend19.iColor = New System.Drawing.Color() {System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(192, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(140, Byte), Integer))}
        ColorBlend19.iPoint = New Single() {0.0!, 0.5017921!, 1.0!}
        Me.btn_C10.ColorFillBlend = ColorBlend19
        ColorBlend20.iColor = New System.Drawing.Color() {System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))}
        ColorBlend20.iPoint = New Single() {0.0!, 0.3309608!, 1.0!}
        Me.btn_C10.ColorFillBlendChecked = ColorBlend20
        Me.btn_C10.ColorFillSolid = System.Drawing.SystemColors.Control
        Me.btn_C10.ColorFillSolidChecked = System.Drawing.SystemColors.Control
        Me.btn_C10.Corners.All = CType(6, Short)
        Me.btn_C10.Corners.LowerLeft = CType(6, Short)
        Me.btn_C10.Corners.LowerRight = CType(6, Short)
        Me.btn_C10.Corners.UpperLeft = CType(6, Short)
        Me.btn_C10.Corners.UpperRight = CType(6, Short)
        Me.btn_C10.DimFactorGray = -10
        Me.btn_C10.DimFactorOver = 30
        Me.btn_C10.FillType = CustomControlsLib.MyButton.eFillType.LinearVertical
        Me.btn_C10.FillTypeChecked = CustomControlsLib.MyButton.eFillType.LinearVertical
        Me.btn_C10.FocalPoints.CenterPtX = 0.0!
        Me.btn_C10.FocalPoints.CenterPtY = 0.4074074!
        Me.btn_C10.FocalPoints.FocusPtX = 0.0!
        Me.btn_C10.FocalPoints.FocusPtY = 0.0!
        Me.btn_C10.FocalPointsChecked.CenterPtX = 0.0!
        Me.btn_C10.FocalPointsChecked.CenterPtY = 1.0!
        Me.btn_C10.FocalPointsChecked.FocusPtX = 0.0!
        Me.btn_C10.FocalPointsChecked.FocusPtY = 0.0!
        DesignerRectTracker20.IsActive = False
        DesignerRectTracker20.TrackerRectangle = CType(resources.GetObject("DesignerRectTracker20.TrackerRectangle"), System.Drawing.RectangleF)
        Me.btn_C10.FocusPtTracker = DesignerRectTracker20
        Me.btn_C10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_C10.ForeColorChecked = System.Drawing.Color.Black
        Me.btn_C10.Image = Nothing
        Me.btn_C10.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_C10.ImageIndex = 0
        Me.btn_C10.ImageSize = New System.Drawing.Size(16, 16)
        Me.btn_C10.Interval = 10
        Me.btn_C10.Location = New System.Drawing.Point(501, 229)
        Me.btn_C10.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btn_C10.Name = "btn_C10"
        Me.btn_C10.Shape = CustomControlsLib.MyButton.eShape.Ellipse
        Me.btn_C10.SideImage = Nothing
        Me.btn_C10.SideImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_C10.SideImageSize = New System.Drawing.Size(32, 32)
        Me.btn_C10.Size = New System.Drawing.Size(50, 18)
        Me.btn_C10.TabIndex = 282
        Me.btn_C10.Text = "Color"
        Me.btn_C10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_C10.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btn_C10.TextMargin = New System.Windows.Forms.Padding(0)
        Me.btn_C10.TextShadow = System.Drawing.Color.Transparent
        Me.btn_C10.TextShadowChecked = System.Drawing.Color.Empty
        '
        'btn_C9
        '
        Me.btn_C9.AccessibleName = "9"
        Me.btn_C9.BorderColor = System.Drawing.Color.Gray
        DesignerRectTracker21.IsActive = False
        DesignerRectTracker21.TrackerRectangle = CType(resources.GetObject("DesignerRectTracker21.TrackerRectangle"), System.Drawing.RectangleF)
        Me.btn_C9.CenterPtTracker = DesignerRectTracker21
        ColorBlend21.iColor = New System.Drawing.Color() {System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(192, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(140, Byte), Integer))}
        ColorBlend21.iPoint = New Single() {0.0!, 0.5017921!, 1.0!}
        Me.btn_C9.ColorFillBlend = ColorBlend21
        ColorBlend22.iColor = New System.Drawing.Color() {System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))}
        ColorBlend22.iPoint = New Single() {0.0!, 0.3309608!, 1.0!}
        Me.btn_C9.ColorFillBlendChecked = ColorBlend22
        Me.btn_C9.ColorFillSolid = System.Drawing.SystemColors.Control
        Me.btn_C9.ColorFillSolidChecked = System.Drawing.SystemColors.Control
        Me.btn_C9.Corners.All = CType(6, Short)
        Me.btn_C9.Corners.LowerLeft = CType(6, Short)
        Me.btn_C9.Corners.LowerRight = CType(6, Short)
        Me.btn_C9.Corners.UpperLeft = CType(6, Short)
        Me.btn_C9.Corners.UpperRight = CType(6, Short)
        Me.btn_C9.DimFactorGray = -10
        Me.btn_C9.DimFactorOver = 30
        Me.btn_C9.FillType = CustomControlsLib.MyButton.eFillType.LinearVertical
        Me.btn_C9.FillTypeChecked = CustomControlsLib.MyButton.eFillType.LinearVertical
        Me.btn_C9.FocalPoints.CenterPtX = 0.0!
        Me.btn_C9.FocalPoints.CenterPtY = 0.4074074!
        Me.btn_C9.FocalPoints.FocusPtX = 0.0!
        Me.btn_C9.FocalPoints.FocusPtY = 0.0!
        Me.btn_C9.FocalPointsChecked.CenterPtX = 0.0!
        Me.btn_C9.FocalPointsChecked.CenterPtY = 1.0!
        Me.btn_C9.FocalPointsChecked.FocusPtX = 0.0!
        Me.btn_C9.FocalPointsChecked.FocusPtY = 0.0!
        DesignerRectTracker22.IsActive = False
        DesignerRectTracker22.TrackerRectangle = CType(resources.GetObject("DesignerRectTracker22.TrackerRectangle"), System.Drawing.RectangleF)
        Me.btn_C9.FocusPtTracker = DesignerRectTracker22
        Me.btn_C9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_C9.ForeColorChecked = System.Drawing.Color.Black
        Me.btn_C9.Image = Nothing
        Me.btn_C9.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_C9.ImageIndex = 0
        Me.btn_C9.ImageSize = New System.Drawing.Size(16, 16)
        Me.btn_C9.Interval = 9
        Me.btn_C9.Location = New System.Drawing.Point(445, 229)
        Me.btn_C9.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btn_C9.Name = "btn_C9"
        Me.btn_C9.Shape = CustomControlsLib.MyButton.eShape.Ellipse
        Me.btn_C9.SideImage = Nothing
        Me.btn_C9.SideImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_C9.SideImageSize = New System.Drawing.Size(32, 32)
        Me.btn_C9.Size = New System.Drawing.Size(50, 18)
        Me.btn_C9.TabIndex = 281
        Me.btn_C9.Text = "Color"
        Me.btn_C9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_C9.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btn_C9.TextMargin = New System.Windows.Forms.Padding(0)
        Me.btn_C9.TextShadow = System.Drawing.Color.Transparent
        Me.btn_C9.TextShadowChecked = System.Drawing.Color.Empty
        '
        'btn_C8
        '
        Me.btn_C8.AccessibleName = "8"
        Me.btn_C8.BorderColor = System.Drawing.Color.Gray
        DesignerRectTracker23.IsActive = False
        DesignerRectTracker23.TrackerRectangle = CType(resources.GetObject("DesignerRectTracker23.TrackerRectangle"), System.Drawing.RectangleF)
        Me.btn_C8.CenterPtTracker = DesignerRectTracker23
        ColorBlend23.iColor = New System.Drawing.Color() {System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(192, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(140, Byte), Integer))}
        ColorBlend23.iPoint = New Single() {0.0!, 0.5017921!, 1.0!}
        Me.btn_C8.ColorFillBlend = ColorBlend23
        ColorBlend24.iColor = New System.Drawing.Color() {System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))}
        ColorBlend24.iPoint = New Single() {0.0!, 0.3309608!, 1.0!}
        Me.btn_C8.ColorFillBlendChecked = ColorBlend24
        Me.btn_C8.ColorFillSolid = System.Drawing.SystemColors.Control
        Me.btn_C8.ColorFillSolidChecked = System.Drawing.SystemColors.Control
        Me.btn_C8.Corners.All = CType(6, Short)
        Me.btn_C8.Corners.LowerLeft = CType(6, Short)
        Me.btn_C8.Corners.LowerRight = CType(6, Short)
        Me.btn_C8.Corners.UpperLeft = CType(6, Short)
        Me.btn_C8.Corners.UpperRight = CType(6, Short)
        Me.btn_C8.DimFactorGray = -10
        Me.btn_C8.DimFactorOver = 30
        Me.btn_C8.FillType = CustomControlsLib.MyButton.eFillType.LinearVertical
        Me.btn_C8.FillTypeChecked = CustomControlsLib.MyButton.eFillType.LinearVertical
        Me.btn_C8.FocalPoints.CenterPtX = 0.0!
        Me.btn_C8.FocalPoints.CenterPtY = 0.4074074!
        Me.btn_C8.FocalPoints.FocusPtX = 0.0!
        Me.btn_C8.FocalPoints.FocusPtY = 0.0!
        Me.btn_C8.FocalPointsChecked.CenterPtX = 0.0!
        Me.btn_C8.FocalPointsChecked.CenterPtY = 1.0!
        Me.btn_C8.FocalPointsChecked.FocusPtX = 0.0!
        Me.btn_C8.FocalPointsChecked.FocusPtY = 0.0!
        DesignerRectTracker24.IsActive = False
        DesignerRectTracker24.TrackerRectangle = CType(resources.GetObject("DesignerRectTracker24.TrackerRectangle"), System.Drawing.RectangleF)
        Me.btn_C8.FocusPtTracker = DesignerRectTracker24
        Me.btn_C8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_C8.ForeColorChecked = System.Drawing.Color.Black
        Me.btn_C8.Image = Nothing
        Me.btn_C8.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_C8.ImageIndex = 0
        Me.btn_C8.ImageSize = New System.Drawing.Size(16, 16)
        Me.btn_C8.Interval = 8
        Me.btn_C8.Location = New System.Drawing.Point(389, 229)
        Me.btn_C8.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btn_C8.Name = "btn_C8"
        Me.btn_C8.Shape = CustomControlsLib.MyButton.eShape.Ellipse
        Me.btn_C8.SideImage = Nothing
        Me.btn_C8.SideImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_C8.SideImageSize = New System.Drawing.Size(32, 32)
        Me.btn_C8.Size = New System.Drawing.Size(50, 18)
        Me.btn_C8.TabIndex = 280
        Me.btn_C8.Text = "Color"
        Me.btn_C8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_C8.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btn_C8.TextMargin = New System.Windows.Forms.Padding(0)
        Me.btn_C8.TextShadow = System.Drawing.Color.Transparent
        Me.btn_C8.TextShadowChecked = System.Drawing.Color.Empty
        '
        'btn_C6
        '
        Me.btn_C6.AccessibleName = "6"
        Me.btn_C6.BorderColor = System.Drawing.Color.Gray
        DesignerRectTracker25.IsActive = False
        DesignerRectTracker25.TrackerRectangle = CType(resources.GetObject("DesignerRectTracker25.TrackerRectangle"), System.Drawing.RectangleF)
        Me.btn_C6.CenterPtTracker = DesignerRectTracker25
        ColorBlend25.iColor = New System.Drawing.Color() {System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(192, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(140, Byte), Integer))}
        ColorBlend25.iPoint = New Single() {0.0!, 0.5017921!, 1.0!}
        Me.btn_C6.ColorFillBlend = ColorBlend25
        ColorBlend26.iColor = New System.Drawing.Color() {System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))}
        ColorBlend26.iPoint = New Single() {0.0!, 0.3309608!, 1.0!}
        Me.btn_C6.ColorFillBlendChecked = ColorBlend26
        Me.btn_C6.ColorFillSolid = System.Drawing.SystemColors.Control
        Me.btn_C6.ColorFillSolidChecked = System.Drawing.SystemColors.Control
        Me.btn_C6.Corners.All = CType(6, Short)
        Me.btn_C6.Corners.LowerLeft = CType(6, Short)
        Me.btn_C6.Corners.LowerRight = CType(6, Short)
        Me.btn_C6.Corners.UpperLeft = CType(6, Short)
        Me.btn_C6.Corners.UpperRight = CType(6, Short)
        Me.btn_C6.DimFactorGray = -10
        Me.btn_C6.DimFactorOver = 30
        Me.btn_C6.FillType = CustomControlsLib.MyButton.eFillType.LinearVertical
        Me.btn_C6.FillTypeChecked = CustomControlsLib.MyButton.eFillType.LinearVertical
        Me.btn_C6.FocalPoints.CenterPtX = 0.0!
        Me.btn_C6.FocalPoints.CenterPtY = 0.4074074!
        Me.btn_C6.FocalPoints.FocusPtX = 0.0!
        Me.btn_C6.FocalPoints.FocusPtY = 0.0!
        Me.btn_C6.FocalPointsChecked.CenterPtX = 0.0!
        Me.btn_C6.FocalPointsChecked.CenterPtY = 1.0!
        Me.btn_C6.FocalPointsChecked.FocusPtX = 0.0!
        Me.btn_C6.FocalPointsChecked.FocusPtY = 0.0!
        DesignerRectTracker26.IsActive = False
        DesignerRectTracker26.TrackerRectangle = CType(resources.GetObject("DesignerRectTracker26.TrackerRectangle"), System.Drawing.RectangleF)
        Me.btn_C6.FocusPtTracker = DesignerRectTracker26
        Me.btn_C6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_C6.ForeColorChecked = System.Drawing.Color.Black
        Me.btn_C6.Image = Nothing
        Me.btn_C6.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_C6.ImageIndex = 0
        Me.btn_C6.ImageSize = New System.Drawing.Size(16, 16)
        Me.btn_C6.Interval = 6
        Me.btn_C6.Location = New System.Drawing.Point(277, 229)
        Me.btn_C6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btn_C6.Name = "btn_C6"
        Me.btn_C6.Shape = CustomControlsLib.MyButton.eShape.Ellipse
        Me.btn_C6.SideImage = Nothing
        Me.btn_C6.SideImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_C6.SideImageSize = New System.Drawing.Size(32, 32)
        Me.btn_C6.Size = New System.Drawing.Size(50, 18)
        Me.btn_C6.TabIndex = 279
        Me.btn_C6.Text = "Color"
        Me.btn_C6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_C6.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btn_C6.TextMargin = New System.Windows.Forms.Padding(0)
        Me.btn_C6.TextShadow = System.Drawing.Color.Transparent
        Me.btn_C6.TextShadowChecked = System.Drawing.Color.Empty
        '
        'btn_C5
        '
        Me.btn_C5.AccessibleName = "5"
        Me.btn_C5.BorderColor = System.Drawing.Color.Gray
        DesignerRectTracker27.IsActive = False
        DesignerRectTracker27.TrackerRectangle = CType(resources.GetObject("DesignerRectTracker27.TrackerRectangle"), System.Drawing.RectangleF)
        Me.btn_C5.CenterPtTracker = DesignerRectTracker27
        ColorBlend27.iColor = New System.Drawing.Color() {System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(192, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(140, Byte), Integer))}
        ColorBlend27.iPoint = New Single() {0.0!, 0.5017921!, 1.0!}
        Me.btn_C5.ColorFillBlend = ColorBlend27
        ColorBlend28.iColor = New System.Drawing.Color() {System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))}
        ColorBlend28.iPoint = New Single() {0.0!, 0.3309608!, 1.0!}
        Me.btn_C5.ColorFillBlendChecked = ColorBlend28
        Me.btn_C5.ColorFillSolid = System.Drawing.SystemColors.Control
        Me.btn_C5.ColorFillSolidChecked = System.Drawing.SystemColors.Control
        Me.btn_C5.Corners.All = CType(6, Short)
        Me.btn_C5.Corners.LowerLeft = CType(6, Short)
        Me.btn_C5.Corners.LowerRight = CType(6, Short)
        Me.btn_C5.Corners.UpperLeft = CType(6, Short)
        Me.btn_C5.Corners.UpperRight = CType(6, Short)
        Me.btn_C5.DimFactorGray = -10
        Me.btn_C5.DimFactorOver = 30
        Me.btn_C5.FillType = CustomControlsLib.MyButton.eFillType.LinearVertical
        Me.btn_C5.FillTypeChecked = CustomControlsLib.MyButton.eFillType.LinearVertical
        Me.btn_C5.FocalPoints.CenterPtX = 0.0!
        Me.btn_C5.FocalPoints.CenterPtY = 0.4074074!
        Me.btn_C5.FocalPoints.FocusPtX = 0.0!
        Me.btn_C5.FocalPoints.FocusPtY = 0.0!
        Me.btn_C5.FocalPointsChecked.CenterPtX = 0.0!
        Me.btn_C5.FocalPointsChecked.CenterPtY = 1.0!
        Me.btn_C5.FocalPointsChecked.FocusPtX = 0.0!
        Me.btn_C5.FocalPointsChecked.FocusPtY = 0.0!
        DesignerRectTracker28.IsActive = True
        DesignerRectTracker28.TrackerRectangle = CType(resources.GetObject("DesignerRectTracker28.TrackerRectangle"), System.Drawing.RectangleF)
        Me.btn_C5.FocusPtTracker = DesignerRectTracker28
        Me.btn_C5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_C5.ForeColorChecked = System.Drawing.Color.Black
        Me.btn_C5.Image = Nothing
        Me.btn_C5.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_C5.ImageIndex = 0
        Me.btn_C5.ImageSize = New System.Drawing.Size(16, 16)
        Me.btn_C5.Interval = 5
        Me.btn_C5.Location = New System.Drawing.Point(221, 229)
        Me.btn_C5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btn_C5.Name = "btn_C5"
        Me.btn_C5.Shape = CustomControlsLib.MyButton.eShape.Ellipse
        Me.btn_C5.SideImage = Nothing
        Me.btn_C5.SideImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_C5.SideImageSize = New System.Drawing.Size(32, 32)
        Me.btn_C5.Size = New System.Drawing.Size(50, 18)
        Me.btn_C5.TabIndex = 278
        Me.btn_C5.Text = "Color"
        Me.btn_C5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_C5.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btn_C5.TextMargin = New System.Windows.Forms.Padding(0)
        Me.btn_C5.TextShadow = System.Drawing.Color.Transparent
        Me.btn_C5.TextShadowChecked = System.Drawing.Color.Empty
        '
        'btn_C4
        '
        Me.btn_C4.AccessibleName = "4"
        Me.btn_C4.BorderColor = System.Drawing.Color.Gray
        DesignerRectTracker29.IsActive = False
        DesignerRectTracker29.TrackerRectangle = CType(resources.GetObject("DesignerRectTracker29.TrackerRectangle"), System.Drawing.RectangleF)
        Me.btn_C4.CenterPtTracker = DesignerRectTracker29
        ColorBlend29.iColor = New System.Drawing.Color() {System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(192, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(140, Byte), Integer))}
        ColorBlend29.iPoint = New Single() {0.0!, 0.5017921!, 1.0!}
        Me.btn_C4.ColorFillBlend = ColorBlend29
        ColorBlend30.iColor = New System.Drawing.Color() {System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))}
        ColorBlend30.iPoint = New Single() {0.0!, 0.3309608!, 1.0!}
        Me.btn_C4.ColorFillBlendChecked = ColorBlend30
        Me.btn_C4.ColorFillSolid = System.Drawing.SystemColors.Control
        Me.btn_C4.ColorFillSolidChecked = System.Drawing.SystemColors.Control
        Me.btn_C4.Corners.All = CType(6, Short)
        Me.btn_C4.Corners.LowerLeft = CType(6, Short)
        Me.btn_C4.Corners.LowerRight = CType(6, Short)
        Me.btn_C4.Corners.UpperLeft = CType(6, Short)
        Me.btn_C4.Corners.UpperRight = CType(6, Short)
        Me.btn_C4.DimFactorGray = -10
        Me.btn_C4.DimFactorOver = 30
        Me.btn_C4.FillType = CustomControlsLib.MyButton.eFillType.LinearVertical
        Me.btn_C4.FillTypeChecked = CustomControlsLib.MyButton.eFillType.LinearVertical
        Me.btn_C4.FocalPoints.CenterPtX = 0.0!
        Me.btn_C4.FocalPoints.CenterPtY = 0.4074074!
        Me.btn_C4.FocalPoints.FocusPtX = 0.0!
        Me.btn_C4.FocalPoints.FocusPtY = 0.0!
        Me.btn_C4.FocalPointsChecked.CenterPtX = 0.0!
        Me.btn_C4.FocalPointsChecked.CenterPtY = 1.0!
        Me.btn_C4.FocalPointsChecked.FocusPtX = 0.0!
        Me.btn_C4.FocalPointsChecked.FocusPtY = 0.0!
        DesignerRectTracker30.IsActive = False
        DesignerRectTracker30.TrackerRectangle = CType(resources.GetObject("DesignerRectTracker30.TrackerRectangle"), System.Drawing.RectangleF)
        Me.btn_C4.FocusPtTracker = DesignerRectTracker30
        Me.btn_C4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_C4.ForeColorChecked = System.Drawing.Color.Black
        Me.btn_C4.Image = Nothing
        Me.btn_C4.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_C4.ImageIndex = 0
        Me.btn_C4.ImageSize = New System.Drawing.Size(16, 16)
        Me.btn_C4.Interval = 4
        Me.btn_C4.Location = New System.Drawing.Point(165, 229)
        Me.btn_C4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btn_C4.Name = "btn_C4"
        Me.btn_C4.Shape = CustomControlsLib.MyButton.eShape.Ellipse
        Me.btn_C4.SideImage = Nothing
        Me.btn_C4.SideImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_C4.SideImageSize = New System.Drawing.Size(32, 32)
        Me.btn_C4.Size = New System.Drawing.Size(50, 18)
        Me.btn_C4.TabIndex = 277
        Me.btn_C4.Text = "Color"
        Me.btn_C4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_C4.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btn_C4.TextMargin = New System.Windows.Forms.Padding(0)
        Me.btn_C4.TextShadow = System.Drawing.Color.Transparent
        Me.btn_C4.TextShadowChecked = System.Drawing.Color.Empty
        '
        'btn_C3
        '
        Me.btn_C3.AccessibleName = "3"
        Me.btn_C3.BorderColor = System.Drawing.Color.Gray
        DesignerRectTracker31.IsActive = False
        DesignerRectTracker31.TrackerRectangle = CType(resources.GetObject("DesignerRectTracker31.TrackerRectangle"), System.Drawing.RectangleF)
        Me.btn_C3.CenterPtTracker = DesignerRectTracker31
        ColorBlend31.iColor = New System.Drawing.Color() {System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(192, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(140, Byte), Integer))}
        ColorBlend31.iPoint = New Single() {0.0!, 0.5017921!, 1.0!}
        Me.btn_C3.ColorFillBlend = ColorBlend31
        ColorBlend32.iColor = New System.Drawing.Color() {System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))}
        ColorBlend32.iPoint = New Single() {0.0!, 0.3309608!, 1.0!}
        Me.btn_C3.ColorFillBlendChecked = ColorBlend32
        Me.btn_C3.ColorFillSolid = System.Drawing.SystemColors.Control
        Me.btn_C3.ColorFillSolidChecked = System.Drawing.SystemColors.Control
        Me.btn_C3.Corners.All = CType(6, Short)
        Me.btn_C3.Corners.LowerLeft = CType(6, Short)
        Me.btn_C3.Corners.LowerRight = CType(6, Short)
        Me.btn_C3.Corners.UpperLeft = CType(6, Short)
        Me.btn_C3.Corners.UpperRight = CType(6, Short)
        Me.btn_C3.DimFactorGray = -10
        Me.btn_C3.DimFactorOver = 30
        Me.btn_C3.FillType = CustomControlsLib.MyButton.eFillType.LinearVertical
        Me.btn_C3.FillTypeChecked = CustomControlsLib.MyButton.eFillType.LinearVertical
        Me.btn_C3.FocalPoints.CenterPtX = 0.0!
        Me.btn_C3.FocalPoints.CenterPtY = 0.4074074!
        Me.btn_C3.FocalPoints.FocusPtX = 0.0!
        Me.btn_C3.FocalPoints.FocusPtY = 0.0!
        Me.btn_C3.FocalPointsChecked.CenterPtX = 0.0!
        Me.btn_C3.FocalPointsChecked.CenterPtY = 1.0!
        Me.btn_C3.FocalPointsChecked.FocusPtX = 0.0!
        Me.btn_C3.FocalPointsChecked.FocusPtY = 0.0!
        DesignerRectTracker32.IsActive = False
        DesignerRectTracker32.TrackerRectangle = CType(resources.GetObject("DesignerRectTracker32.TrackerRectangle"), System.Drawing.RectangleF)
        Me.btn_C3.FocusPtTracker = DesignerRectTracker32
        Me.btn_C3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_C3.ForeColorChecked = System.Drawing.Color.Black
        Me.btn_C3.Image = Nothing
        Me.btn_C3.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_C3.ImageIndex = 0
        Me.btn_C3.ImageSize = New System.Drawing.Size(16, 16)
        Me.btn_C3.Interval = 3
        Me.btn_C3.Location = New System.Drawing.Point(109, 229)
        Me.btn_C3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btn_C3.Name = "btn_C3"
        Me.btn_C3.Shape = CustomControlsLib.MyButton.eShape.Ellipse
        Me.btn_C3.SideImage = Nothing
        Me.btn_C3.SideImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_C3.SideImageSize = New System.Drawing.Size(32, 32)
        Me.btn_C3.Size = New System.Drawing.Size(50, 18)
        Me.btn_C3.TabIndex = 276
        Me.btn_C3.Text = "Color"
        Me.btn_C3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_C3.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btn_C3.TextMargin = New System.Windows.Forms.Padding(0)
        Me.btn_C3.TextShadow = System.Drawing.Color.Transparent
        Me.btn_C3.TextShadowChecked = System.Drawing.Color.Empty
        '
        'btn_C2
        '
        Me.btn_C2.AccessibleName = "2"
        Me.btn_C2.BorderColor = System.Drawing.Color.Gray
        DesignerRectTracker33.IsActive = False
        DesignerRectTracker33.TrackerRectangle = CType(resources.GetObject("DesignerRectTracker33.TrackerRectangle"), System.Drawing.RectangleF)
        Me.btn_C2.CenterPtTracker = DesignerRectTracker33
        ColorBlend33.iColor = New System.Drawing.Color() {System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(192, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(140, Byte), Integer))}
        ColorBlend33.iPoint = New Single() {0.0!, 0.5017921!, 1.0!}
        Me.btn_C2.ColorFillBlend = ColorBlend33
        ColorBlend34.iColor = New System.Drawing.Color() {System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))}
        ColorBlend34.iPoint = New Single() {0.0!, 0.3309608!, 1.0!}
        Me.btn_C2.ColorFillBlendChecked = ColorBlend34
        Me.btn_C2.ColorFillSolid = System.Drawing.SystemColors.Control
        Me.btn_C2.ColorFillSolidChecked = System.Drawing.SystemColors.Control
        Me.btn_C2.Corners.All = CType(6, Short)
        Me.btn_C2.Corners.LowerLeft = CType(6, Short)
        Me.btn_C2.Corners.LowerRight = CType(6, Short)
        Me.btn_C2.Corners.UpperLeft = CType(6, Short)
        Me.btn_C2.Corners.UpperRight = CType(6, Short)
        Me.btn_C2.DimFactorGray = -10
        Me.btn_C2.DimFactorOver = 30
        Me.btn_C2.FillType = CustomControlsLib.MyButton.eFillType.LinearVertical
        Me.btn_C2.FillTypeChecked = CustomControlsLib.MyButton.eFillType.LinearVertical
        Me.btn_C2.FocalPoints.CenterPtX = 0.0!
        Me.btn_C2.FocalPoints.CenterPtY = 0.4074074!
        Me.btn_C2.FocalPoints.FocusPtX = 0.0!
        Me.btn_C2.FocalPoints.FocusPtY = 0.0!
        Me.btn_C2.FocalPointsChecked.CenterPtX = 0.0!
        Me.btn_C2.FocalPointsChecked.CenterPtY = 1.0!
        Me.btn_C2.FocalPointsChecked.FocusPtX = 0.0!
        Me.btn_C2.FocalPointsChecked.FocusPtY = 0.0!
        DesignerRectTracker34.IsActive = False
        DesignerRectTracker34.TrackerRectangle = CType(resources.GetObject("DesignerRectTracker34.TrackerRectangle"), System.Drawing.RectangleF)
        Me.btn_C2.FocusPtTracker = DesignerRectTracker34
        Me.btn_C2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_C2.ForeColorChecked = System.Drawing.Color.Black
        Me.btn_C2.Image = Nothing
        Me.btn_C2.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_C2.ImageIndex = 0
        Me.btn_C2.ImageSize = New System.Drawing.Size(16, 16)
        Me.btn_C2.Interval = 2
        Me.btn_C2.Location = New System.Drawing.Point(53, 229)
        Me.btn_C2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btn_C2.Name = "btn_C2"
        Me.btn_C2.Shape = CustomControlsLib.MyButton.eShape.Ellipse
        Me.btn_C2.SideImage = Nothing
        Me.btn_C2.SideImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_C2.SideImageSize = New System.Drawing.Size(32, 32)
        Me.btn_C2.Size = New System.Drawing.Size(50, 18)
        Me.btn_C2.TabIndex = 275
        Me.btn_C2.Text = "Color"
        Me.btn_C2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_C2.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btn_C2.TextMargin = New System.Windows.Forms.Padding(0)
        Me.btn_C2.TextShadow = System.Drawing.Color.Transparent
        Me.btn_C2.TextShadowChecked = System.Drawing.Color.Empty
        '
        'txt_BG
        '
        Me.txt_BG.AccessibleDescription = "1"
        Me.txt_BG.AccessibleName = "1"
        Me.txt_BG.ArrowsIncrement = 0.01
        Me.txt_BG.BackColor_Over = System.Drawing.SystemColors.Window
        Me.txt_BG.Decimals = 3
        Me.txt_BG.Increment = 0.01
        Me.txt_BG.Location = New System.Drawing.Point(562, 73)
        Me.txt_BG.MaxValue = 10000
        Me.txt_BG.MinValue = -10000
        Me.txt_BG.Name = "txt_BG"
        Me.txt_BG.NumericValue = 1
        Me.txt_BG.NumericValueInteger = 1
        Me.txt_BG.RectangleColor = System.Drawing.Color.Transparent
        Me.txt_BG.RectangleStyle = System.Windows.Forms.ButtonBorderStyle.None
        Me.txt_BG.RoundingStep = 0
        Me.txt_BG.ShadowColor = System.Drawing.Color.Transparent
        Me.txt_BG.Size = New System.Drawing.Size(43, 20)
        Me.txt_BG.TabIndex = 271
        Me.txt_BG.Text = "1"
        '
        'tk_BG
        '
        Me.tk_BG.AccessibleDescription = "0"
        Me.tk_BG.AccessibleName = "1"
        Me.tk_BG.AutoSize = False
        Me.tk_BG.LargeChange = 1
        Me.tk_BG.Location = New System.Drawing.Point(564, 91)
        Me.tk_BG.Margin = New System.Windows.Forms.Padding(2)
        Me.tk_BG.Maximum = 1000
        Me.tk_BG.Minimum = -1000
        Me.tk_BG.Name = "tk_BG"
        Me.tk_BG.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.tk_BG.Size = New System.Drawing.Size(31, 89)
        Me.tk_BG.TabIndex = 272
        Me.tk_BG.TickFrequency = 200
        Me.tk_BG.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        '
        'btn_Refx3
        '
        Me.btn_Refx3.AccessibleName = "10"
        Me.btn_Refx3.BorderColor = System.Drawing.Color.Gray
        DesignerRectTracker35.IsActive = False
        DesignerRectTracker35.TrackerRectangle = CType(resources.GetObject("DesignerRectTracker35.TrackerRectangle"), System.Drawing.RectangleF)
        Me.btn_Refx3.CenterPtTracker = DesignerRectTracker35
        Me.btn_Refx3.CheckButton = True
        ColorBlend35.iColor = New System.Drawing.Color() {System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(192, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(140, Byte), Integer))}
        ColorBlend35.iPoint = New Single() {0.0!, 0.5017921!, 1.0!}
        Me.btn_Refx3.ColorFillBlend = ColorBlend35
        ColorBlend36.iColor = New System.Drawing.Color() {System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))}
        ColorBlend36.iPoint = New Single() {0.0!, 0.3309608!, 1.0!}
        Me.btn_Refx3.ColorFillBlendChecked = ColorBlend36
        Me.btn_Refx3.ColorFillSolid = System.Drawing.SystemColors.Control
        Me.btn_Refx3.ColorFillSolidChecked = System.Drawing.SystemColors.Control
        Me.btn_Refx3.Corners.All = CType(6, Short)
        Me.btn_Refx3.Corners.LowerLeft = CType(6, Short)
        Me.btn_Refx3.Corners.LowerRight = CType(6, Short)
        Me.btn_Refx3.Corners.UpperLeft = CType(6, Short)
        Me.btn_Refx3.Corners.UpperRight = CType(6, Short)
        Me.btn_Refx3.DimFactorGray = -10
        Me.btn_Refx3.DimFactorOver = 30
        Me.btn_Refx3.FillType = CustomControlsLib.MyButton.eFillType.LinearVertical
        Me.btn_Refx3.FillTypeChecked = CustomControlsLib.MyButton.eFillType.LinearVertical
        Me.btn_Refx3.FocalPoints.CenterPtX = 0.0!
        Me.btn_Refx3.FocalPoints.CenterPtY = 0.4074074!
        Me.btn_Refx3.FocalPoints.FocusPtX = 0.0!
        Me.btn_Refx3.FocalPoints.FocusPtY = 0.0!
        Me.btn_Refx3.FocalPointsChecked.CenterPtX = 0.0!
        Me.btn_Refx3.FocalPointsChecked.CenterPtY = 1.0!
        Me.btn_Refx3.FocalPointsChecked.FocusPtX = 0.0!
        Me.btn_Refx3.FocalPointsChecked.FocusPtY = 0.0!
        DesignerRectTracker36.IsActive = False
        DesignerRectTracker36.TrackerRectangle = CType(resources.GetObject("DesignerRectTracker36.TrackerRectangle"), System.Drawing.RectangleF)
        Me.btn_Refx3.FocusPtTracker = DesignerRectTracker36
        Me.btn_Refx3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Refx3.ForeColorChecked = System.Drawing.Color.Black
        Me.btn_Refx3.Image = Nothing
        Me.btn_Refx3.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_Refx3.ImageIndex = 0
        Me.btn_Refx3.ImageSize = New System.Drawing.Size(16, 16)
        Me.btn_Refx3.Interval = 10
        Me.btn_Refx3.Location = New System.Drawing.Point(501, 48)
        Me.btn_Refx3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btn_Refx3.Name = "btn_Refx3"
        Me.btn_Refx3.Shape = CustomControlsLib.MyButton.eShape.Rectangle
        Me.btn_Refx3.SideImage = Nothing
        Me.btn_Refx3.SideImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_Refx3.SideImageSize = New System.Drawing.Size(32, 32)
        Me.btn_Refx3.Size = New System.Drawing.Size(50, 18)
        Me.btn_Refx3.TabIndex = 261
        Me.btn_Refx3.Text = "Ref3"
        Me.btn_Refx3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_Refx3.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btn_Refx3.TextMargin = New System.Windows.Forms.Padding(0)
        Me.btn_Refx3.TextShadow = System.Drawing.Color.Transparent
        Me.btn_Refx3.TextShadowChecked = System.Drawing.Color.Empty
        '
        'txt_F_Refx3
        '
        Me.txt_F_Refx3.AccessibleDescription = "100"
        Me.txt_F_Refx3.AccessibleName = "10"
        Me.txt_F_Refx3.ArrowsIncrement = 0.1
        Me.txt_F_Refx3.BackColor_Over = System.Drawing.SystemColors.Window
        Me.txt_F_Refx3.Decimals = 1
        Me.txt_F_Refx3.Increment = 0.1
        Me.txt_F_Refx3.Location = New System.Drawing.Point(506, 182)
        Me.txt_F_Refx3.MaxValue = 99999
        Me.txt_F_Refx3.MinValue = 0.1
        Me.txt_F_Refx3.Name = "txt_F_Refx3"
        Me.txt_F_Refx3.NumericValue = 1
        Me.txt_F_Refx3.NumericValueInteger = 1
        Me.txt_F_Refx3.RectangleColor = System.Drawing.Color.Transparent
        Me.txt_F_Refx3.RectangleStyle = System.Windows.Forms.ButtonBorderStyle.None
        Me.txt_F_Refx3.RoundingStep = 0
        Me.txt_F_Refx3.ShadowColor = System.Drawing.Color.Transparent
        Me.txt_F_Refx3.Size = New System.Drawing.Size(45, 20)
        Me.txt_F_Refx3.TabIndex = 260
        Me.txt_F_Refx3.Text = "1"
        '
        'lbl_Refx3
        '
        Me.lbl_Refx3.AutoSize = True
        Me.lbl_Refx3.Location = New System.Drawing.Point(506, 208)
        Me.lbl_Refx3.Name = "lbl_Refx3"
        Me.lbl_Refx3.Size = New System.Drawing.Size(13, 13)
        Me.lbl_Refx3.TabIndex = 259
        Me.lbl_Refx3.Text = "1"
        '
        'txt_Refx3
        '
        Me.txt_Refx3.AccessibleDescription = "1"
        Me.txt_Refx3.AccessibleName = "10"
        Me.txt_Refx3.ArrowsIncrement = 0.01
        Me.txt_Refx3.BackColor_Over = System.Drawing.SystemColors.Window
        Me.txt_Refx3.Decimals = 3
        Me.txt_Refx3.Increment = 0.01
        Me.txt_Refx3.Location = New System.Drawing.Point(506, 73)
        Me.txt_Refx3.MaxValue = 10000
        Me.txt_Refx3.MinValue = -10000
        Me.txt_Refx3.Name = "txt_Refx3"
        Me.txt_Refx3.NumericValue = 1
        Me.txt_Refx3.NumericValueInteger = 1
        Me.txt_Refx3.RectangleColor = System.Drawing.Color.Transparent
        Me.txt_Refx3.RectangleStyle = System.Windows.Forms.ButtonBorderStyle.None
        Me.txt_Refx3.RoundingStep = 0
        Me.txt_Refx3.ShadowColor = System.Drawing.Color.Transparent
        Me.txt_Refx3.Size = New System.Drawing.Size(43, 20)
        Me.txt_Refx3.TabIndex = 257
        Me.txt_Refx3.Text = "1"
        '
        'tk_Refx3
        '
        Me.tk_Refx3.AccessibleDescription = "0"
        Me.tk_Refx3.AccessibleName = "10"
        Me.tk_Refx3.AutoSize = False
        Me.tk_Refx3.LargeChange = 1
        Me.tk_Refx3.Location = New System.Drawing.Point(508, 91)
        Me.tk_Refx3.Margin = New System.Windows.Forms.Padding(2)
        Me.tk_Refx3.Maximum = 1000
        Me.tk_Refx3.Minimum = -1000
        Me.tk_Refx3.Name = "tk_Refx3"
        Me.tk_Refx3.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.tk_Refx3.Size = New System.Drawing.Size(31, 89)
        Me.tk_Refx3.TabIndex = 258
        Me.tk_Refx3.TickFrequency = 200
        Me.tk_Refx3.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        '
        'btn_Refx2
        '
        Me.btn_Refx2.AccessibleName = "9"
        Me.btn_Refx2.BorderColor = System.Drawing.Color.Gray
        DesignerRectTracker37.IsActive = False
        DesignerRectTracker37.TrackerRectangle = CType(resources.GetObject("DesignerRectTracker37.TrackerRectangle"), System.Drawing.RectangleF)
        Me.btn_Refx2.CenterPtTracker = DesignerRectTracker37
        Me.btn_Refx2.CheckButton = True
        ColorBlend37.iColor = New System.Drawing.Color() {System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(192, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(140, Byte), Integer))}
        ColorBlend37.iPoint = New Single() {0.0!, 0.5017921!, 1.0!}
        Me.btn_Refx2.ColorFillBlend = ColorBlend37
        ColorBlend38.iColor = New System.Drawing.Color() {System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))}
        ColorBlend38.iPoint = New Single() {0.0!, 0.3309608!, 1.0!}
        Me.btn_Refx2.ColorFillBlendChecked = ColorBlend38
        Me.btn_Refx2.ColorFillSolid = System.Drawing.SystemColors.Control
        Me.btn_Refx2.ColorFillSolidChecked = System.Drawing.SystemColors.Control
        Me.btn_Refx2.Corners.All = CType(6, Short)
        Me.btn_Refx2.Corners.LowerLeft = CType(6, Short)
        Me.btn_Refx2.Corners.LowerRight = CType(6, Short)
        Me.btn_Refx2.Corners.UpperLeft = CType(6, Short)
        Me.btn_Refx2.Corners.UpperRight = CType(6, Short)
        Me.btn_Refx2.DimFactorGray = -10
        Me.btn_Refx2.DimFactorOver = 30
        Me.btn_Refx2.FillType = CustomControlsLib.MyButton.eFillType.LinearVertical
        Me.btn_Refx2.FillTypeChecked = CustomControlsLib.MyButton.eFillType.LinearVertical
        Me.btn_Refx2.FocalPoints.CenterPtX = 0.0!
        Me.btn_Refx2.FocalPoints.CenterPtY = 0.4074074!
        Me.btn_Refx2.FocalPoints.FocusPtX = 0.0!
        Me.btn_Refx2.FocalPoints.FocusPtY = 0.0!
        Me.btn_Refx2.FocalPointsChecked.CenterPtX = 0.0!
        Me.btn_Refx2.FocalPointsChecked.CenterPtY = 1.0!
        Me.btn_Refx2.FocalPointsChecked.FocusPtX = 0.0!
        Me.btn_Refx2.FocalPointsChecked.FocusPtY = 0.0!
        DesignerRectTracker38.IsActive = False
        DesignerRectTracker38.TrackerRectangle = CType(resources.GetObject("DesignerRectTracker38.TrackerRectangle"), System.Drawing.RectangleF)
        Me.btn_Refx2.FocusPtTracker = DesignerRectTracker38
        Me.btn_Refx2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Refx2.ForeColorChecked = System.Drawing.Color.Black
        Me.btn_Refx2.Image = Nothing
        Me.btn_Refx2.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_Refx2.ImageIndex = 0
        Me.btn_Refx2.ImageSize = New System.Drawing.Size(16, 16)
        Me.btn_Refx2.Interval = 9
        Me.btn_Refx2.Location = New System.Drawing.Point(445, 48)
        Me.btn_Refx2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btn_Refx2.Name = "btn_Refx2"
        Me.btn_Refx2.Shape = CustomControlsLib.MyButton.eShape.Rectangle
        Me.btn_Refx2.SideImage = Nothing
        Me.btn_Refx2.SideImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_Refx2.SideImageSize = New System.Drawing.Size(32, 32)
        Me.btn_Refx2.Size = New System.Drawing.Size(50, 18)
        Me.btn_Refx2.TabIndex = 256
        Me.btn_Refx2.Text = "Ref2"
        Me.btn_Refx2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_Refx2.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btn_Refx2.TextMargin = New System.Windows.Forms.Padding(0)
        Me.btn_Refx2.TextShadow = System.Drawing.Color.Transparent
        Me.btn_Refx2.TextShadowChecked = System.Drawing.Color.Empty
        '
        'txt_F_Refx2
        '
        Me.txt_F_Refx2.AccessibleDescription = "100"
        Me.txt_F_Refx2.AccessibleName = "9"
        Me.txt_F_Refx2.ArrowsIncrement = 0.1
        Me.txt_F_Refx2.BackColor_Over = System.Drawing.SystemColors.Window
        Me.txt_F_Refx2.Decimals = 1
        Me.txt_F_Refx2.Increment = 0.1
        Me.txt_F_Refx2.Location = New System.Drawing.Point(450, 182)
        Me.txt_F_Refx2.MaxValue = 99999
        Me.txt_F_Refx2.MinValue = 0.1
        Me.txt_F_Refx2.Name = "txt_F_Refx2"
        Me.txt_F_Refx2.NumericValue = 1
        Me.txt_F_Refx2.NumericValueInteger = 1
        Me.txt_F_Refx2.RectangleColor = System.Drawing.Color.Transparent
        Me.txt_F_Refx2.RectangleStyle = System.Windows.Forms.ButtonBorderStyle.None
        Me.txt_F_Refx2.RoundingStep = 0
        Me.txt_F_Refx2.ShadowColor = System.Drawing.Color.Transparent
        Me.txt_F_Refx2.Size = New System.Drawing.Size(45, 20)
        Me.txt_F_Refx2.TabIndex = 255
        Me.txt_F_Refx2.Text = "1"
        '
        'lbl_Refx2
        '
        Me.lbl_Refx2.AccessibleName = "9"
        Me.lbl_Refx2.AutoSize = True
        Me.lbl_Refx2.Location = New System.Drawing.Point(450, 208)
        Me.lbl_Refx2.Name = "lbl_Refx2"
        Me.lbl_Refx2.Size = New System.Drawing.Size(13, 13)
        Me.lbl_Refx2.TabIndex = 254
        Me.lbl_Refx2.Text = "1"
        '
        'txt_Refx2
        '
        Me.txt_Refx2.AccessibleDescription = "1"
        Me.txt_Refx2.AccessibleName = "9"
        Me.txt_Refx2.ArrowsIncrement = 0.01
        Me.txt_Refx2.BackColor_Over = System.Drawing.SystemColors.Window
        Me.txt_Refx2.Decimals = 3
        Me.txt_Refx2.Increment = 0.01
        Me.txt_Refx2.Location = New System.Drawing.Point(450, 73)
        Me.txt_Refx2.MaxValue = 10000
        Me.txt_Refx2.MinValue = -10000
        Me.txt_Refx2.Name = "txt_Refx2"
        Me.txt_Refx2.NumericValue = 1
        Me.txt_Refx2.NumericValueInteger = 1
        Me.txt_Refx2.RectangleColor = System.Drawing.Color.Transparent
        Me.txt_Refx2.RectangleStyle = System.Windows.Forms.ButtonBorderStyle.None
        Me.txt_Refx2.RoundingStep = 0
        Me.txt_Refx2.ShadowColor = System.Drawing.Color.Transparent
        Me.txt_Refx2.Size = New System.Drawing.Size(43, 20)
        Me.txt_Refx2.TabIndex = 252
        Me.txt_Refx2.Text = "1"
        '
        'tk_Refx2
        '
        Me.tk_Refx2.AccessibleDescription = "0"
        Me.tk_Refx2.AccessibleName = "9"
        Me.tk_Refx2.AutoSize = False
        Me.tk_Refx2.LargeChange = 1
        Me.tk_Refx2.Location = New System.Drawing.Point(452, 91)
        Me.tk_Refx2.Margin = New System.Windows.Forms.Padding(2)
        Me.tk_Refx2.Maximum = 1000
        Me.tk_Refx2.Minimum = -1000
        Me.tk_Refx2.Name = "tk_Refx2"
        Me.tk_Refx2.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.tk_Refx2.Size = New System.Drawing.Size(31, 89)
        Me.tk_Refx2.TabIndex = 253
        Me.tk_Refx2.TickFrequency = 200
        Me.tk_Refx2.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        '
        'btn_Refx1
        '
        Me.btn_Refx1.AccessibleName = "8"
        Me.btn_Refx1.BorderColor = System.Drawing.Color.Gray
        DesignerRectTracker39.IsActive = False
        DesignerRectTracker39.TrackerRectangle = CType(resources.GetObject("DesignerRectTracker39.TrackerRectangle"), System.Drawing.RectangleF)
        Me.btn_Refx1.CenterPtTracker = DesignerRectTracker39
        Me.btn_Refx1.CheckButton = True
        ColorBlend39.iColor = New System.Drawing.Color() {System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(192, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(140, Byte), Integer))}
        ColorBlend39.iPoint = New Single() {0.0!, 0.5017921!, 1.0!}
        Me.btn_Refx1.ColorFillBlend = ColorBlend39
        ColorBlend40.iColor = New System.Drawing.Color() {System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))}
        ColorBlend40.iPoint = New Single() {0.0!, 0.3309608!, 1.0!}
        Me.btn_Refx1.ColorFillBlendChecked = ColorBlend40
        Me.btn_Refx1.ColorFillSolid = System.Drawing.SystemColors.Control
        Me.btn_Refx1.ColorFillSolidChecked = System.Drawing.SystemColors.Control
        Me.btn_Refx1.Corners.All = CType(6, Short)
        Me.btn_Refx1.Corners.LowerLeft = CType(6, Short)
        Me.btn_Refx1.Corners.LowerRight = CType(6, Short)
        Me.btn_Refx1.Corners.UpperLeft = CType(6, Short)
        Me.btn_Refx1.Corners.UpperRight = CType(6, Short)
        Me.btn_Refx1.DimFactorGray = -10
        Me.btn_Refx1.DimFactorOver = 30
        Me.btn_Refx1.FillType = CustomControlsLib.MyButton.eFillType.LinearVertical
        Me.btn_Refx1.FillTypeChecked = CustomControlsLib.MyButton.eFillType.LinearVertical
        Me.btn_Refx1.FocalPoints.CenterPtX = 0.0!
        Me.btn_Refx1.FocalPoints.CenterPtY = 0.4074074!
        Me.btn_Refx1.FocalPoints.FocusPtX = 0.0!
        Me.btn_Refx1.FocalPoints.FocusPtY = 0.0!
        Me.btn_Refx1.FocalPointsChecked.CenterPtX = 0.0!
        Me.btn_Refx1.FocalPointsChecked.CenterPtY = 1.0!
        Me.btn_Refx1.FocalPointsChecked.FocusPtX = 0.0!
        Me.btn_Refx1.FocalPointsChecked.FocusPtY = 0.0!
        DesignerRectTracker40.IsActive = False
        DesignerRectTracker40.TrackerRectangle = CType(resources.GetObject("DesignerRectTracker40.TrackerRectangle"), System.Drawing.RectangleF)
        Me.btn_Refx1.FocusPtTracker = DesignerRectTracker40
        Me.btn_Refx1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Refx1.ForeColorChecked = System.Drawing.Color.Black
        Me.btn_Refx1.Image = Nothing
        Me.btn_Refx1.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_Refx1.ImageIndex = 0
        Me.btn_Refx1.ImageSize = New System.Drawing.Size(16, 16)
        Me.btn_Refx1.Interval = 8
        Me.btn_Refx1.Location = New System.Drawing.Point(389, 48)
        Me.btn_Refx1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btn_Refx1.Name = "btn_Refx1"
        Me.btn_Refx1.Shape = CustomControlsLib.MyButton.eShape.Rectangle
        Me.btn_Refx1.SideImage = Nothing
        Me.btn_Refx1.SideImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_Refx1.SideImageSize = New System.Drawing.Size(32, 32)
        Me.btn_Refx1.Size = New System.Drawing.Size(50, 18)
        Me.btn_Refx1.TabIndex = 251
        Me.btn_Refx1.Text = "Ref1"
        Me.btn_Refx1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_Refx1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btn_Refx1.TextMargin = New System.Windows.Forms.Padding(0)
        Me.btn_Refx1.TextShadow = System.Drawing.Color.Transparent
        Me.btn_Refx1.TextShadowChecked = System.Drawing.Color.Empty
        '
        'txt_F_Refx1
        '
        Me.txt_F_Refx1.AccessibleDescription = "100"
        Me.txt_F_Refx1.AccessibleName = "8"
        Me.txt_F_Refx1.ArrowsIncrement = 0.1
        Me.txt_F_Refx1.BackColor_Over = System.Drawing.SystemColors.Window
        Me.txt_F_Refx1.Decimals = 1
        Me.txt_F_Refx1.Increment = 0.1
        Me.txt_F_Refx1.Location = New System.Drawing.Point(394, 182)
        Me.txt_F_Refx1.MaxValue = 99999
        Me.txt_F_Refx1.MinValue = 0.1
        Me.txt_F_Refx1.Name = "txt_F_Refx1"
        Me.txt_F_Refx1.NumericValue = 1
        Me.txt_F_Refx1.NumericValueInteger = 1
        Me.txt_F_Refx1.RectangleColor = System.Drawing.Color.Transparent
        Me.txt_F_Refx1.RectangleStyle = System.Windows.Forms.ButtonBorderStyle.None
        Me.txt_F_Refx1.RoundingStep = 0
        Me.txt_F_Refx1.ShadowColor = System.Drawing.Color.Transparent
        Me.txt_F_Refx1.Size = New System.Drawing.Size(45, 20)
        Me.txt_F_Refx1.TabIndex = 250
        Me.txt_F_Refx1.Text = "1"
        '
        'lbl_Refx1
        '
        Me.lbl_Refx1.AccessibleName = "8"
        Me.lbl_Refx1.AutoSize = True
        Me.lbl_Refx1.Location = New System.Drawing.Point(394, 208)
        Me.lbl_Refx1.Name = "lbl_Refx1"
        Me.lbl_Refx1.Size = New System.Drawing.Size(13, 13)
        Me.lbl_Refx1.TabIndex = 249
        Me.lbl_Refx1.Text = "1"
        '
        'txt_Refx1
        '
        Me.txt_Refx1.AccessibleDescription = "1"
        Me.txt_Refx1.AccessibleName = "8"
        Me.txt_Refx1.ArrowsIncrement = 0.01
        Me.txt_Refx1.BackColor_Over = System.Drawing.SystemColors.Window
        Me.txt_Refx1.Decimals = 3
        Me.txt_Refx1.Increment = 0.01
        Me.txt_Refx1.Location = New System.Drawing.Point(394, 73)
        Me.txt_Refx1.MaxValue = 10000
        Me.txt_Refx1.MinValue = -10000
        Me.txt_Refx1.Name = "txt_Refx1"
        Me.txt_Refx1.NumericValue = 1
        Me.txt_Refx1.NumericValueInteger = 1
        Me.txt_Refx1.RectangleColor = System.Drawing.Color.Transparent
        Me.txt_Refx1.RectangleStyle = System.Windows.Forms.ButtonBorderStyle.None
        Me.txt_Refx1.RoundingStep = 0
        Me.txt_Refx1.ShadowColor = System.Drawing.Color.Transparent
        Me.txt_Refx1.Size = New System.Drawing.Size(43, 20)
        Me.txt_Refx1.TabIndex = 247
        Me.txt_Refx1.Text = "1"
        '
        'tk_Refx1
        '
        Me.tk_Refx1.AccessibleDescription = "0"
        Me.tk_Refx1.AccessibleName = "8"
        Me.tk_Refx1.AutoSize = False
        Me.tk_Refx1.LargeChange = 1
        Me.tk_Refx1.Location = New System.Drawing.Point(396, 91)
        Me.tk_Refx1.Margin = New System.Windows.Forms.Padding(2)
        Me.tk_Refx1.Maximum = 1000
        Me.tk_Refx1.Minimum = -1000
        Me.tk_Refx1.Name = "tk_Refx1"
        Me.tk_Refx1.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.tk_Refx1.Size = New System.Drawing.Size(31, 89)
        Me.tk_Refx1.TabIndex = 248
        Me.tk_Refx1.TickFrequency = 200
        Me.tk_Refx1.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        '
        'GB_BS_X
        '
        Me.GB_BS_X.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.GB_BS_X.Controls.Add(Me.Label3)
        Me.GB_BS_X.Controls.Add(Me.txt_A)
        Me.GB_BS_X.Controls.Add(Me.Label4)
        Me.GB_BS_X.Controls.Add(Me.lbl_BS_Offset)
        Me.GB_BS_X.Controls.Add(Me.txt_C)
        Me.GB_BS_X.Controls.Add(Me.tk_B)
        Me.GB_BS_X.Controls.Add(Me.lbl_BS_X_Multiply)
        Me.GB_BS_X.Controls.Add(Me.txt_B)
        Me.GB_BS_X.ForeColor = System.Drawing.Color.Navy
        Me.GB_BS_X.Location = New System.Drawing.Point(9, 251)
        Me.GB_BS_X.Name = "GB_BS_X"
        Me.GB_BS_X.Size = New System.Drawing.Size(407, 56)
        Me.GB_BS_X.TabIndex = 245
        Me.GB_BS_X.TabStop = False
        Me.GB_BS_X.Text = "Calibration  for  SpecSim"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(335, 23)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(24, 13)
        Me.Label3.TabIndex = 35
        Me.Label3.Text = "Tail"
        '
        'txt_A
        '
        Me.txt_A.AccessibleDescription = "0"
        Me.txt_A.ArrowsIncrement = 1
        Me.txt_A.BackColor_Over = System.Drawing.SystemColors.Window
        Me.txt_A.Increment = 1
        Me.txt_A.Location = New System.Drawing.Point(365, 20)
        Me.txt_A.MaxValue = 1000
        Me.txt_A.MinValue = -1000
        Me.txt_A.Name = "txt_A"
        Me.txt_A.NumericValue = 0
        Me.txt_A.RectangleColor = System.Drawing.Color.Transparent
        Me.txt_A.RectangleStyle = System.Windows.Forms.ButtonBorderStyle.None
        Me.txt_A.RoundingStep = 1
        Me.txt_A.ShadowColor = System.Drawing.Color.Transparent
        Me.txt_A.Size = New System.Drawing.Size(34, 20)
        Me.txt_A.TabIndex = 34
        Me.txt_A.Text = "0"
        Me.txt_A.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(78, 23)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(27, 13)
        Me.Label4.TabIndex = 33
        Me.Label4.Text = "KeV"
        '
        'lbl_BS_Offset
        '
        Me.lbl_BS_Offset.AutoSize = True
        Me.lbl_BS_Offset.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl_BS_Offset.Location = New System.Drawing.Point(5, 23)
        Me.lbl_BS_Offset.Name = "lbl_BS_Offset"
        Me.lbl_BS_Offset.Size = New System.Drawing.Size(35, 13)
        Me.lbl_BS_Offset.TabIndex = 32
        Me.lbl_BS_Offset.Text = "Offset"
        '
        'txt_C
        '
        Me.txt_C.AccessibleDescription = "0"
        Me.txt_C.ArrowsIncrement = 1
        Me.txt_C.BackColor_Over = System.Drawing.SystemColors.Window
        Me.txt_C.Decimals = 1
        Me.txt_C.Increment = 0.1
        Me.txt_C.Location = New System.Drawing.Point(43, 20)
        Me.txt_C.MaxValue = 500
        Me.txt_C.MinValue = -500
        Me.txt_C.Name = "txt_C"
        Me.txt_C.NumericValue = 0
        Me.txt_C.RectangleColor = System.Drawing.Color.Transparent
        Me.txt_C.RectangleStyle = System.Windows.Forms.ButtonBorderStyle.None
        Me.txt_C.RoundingStep = 0.1
        Me.txt_C.ShadowColor = System.Drawing.Color.Transparent
        Me.txt_C.Size = New System.Drawing.Size(34, 20)
        Me.txt_C.TabIndex = 31
        Me.txt_C.Text = "0"
        Me.txt_C.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tk_B
        '
        Me.tk_B.AutoSize = False
        Me.tk_B.LargeChange = 1
        Me.tk_B.Location = New System.Drawing.Point(196, 20)
        Me.tk_B.Margin = New System.Windows.Forms.Padding(1)
        Me.tk_B.Maximum = 1000
        Me.tk_B.Minimum = -1000
        Me.tk_B.Name = "tk_B"
        Me.tk_B.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tk_B.Size = New System.Drawing.Size(131, 26)
        Me.tk_B.TabIndex = 200
        Me.tk_B.TickFrequency = 100
        Me.tk_B.Value = 1
        '
        'lbl_BS_X_Multiply
        '
        Me.lbl_BS_X_Multiply.AutoSize = True
        Me.lbl_BS_X_Multiply.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl_BS_X_Multiply.Location = New System.Drawing.Point(111, 23)
        Me.lbl_BS_X_Multiply.Name = "lbl_BS_X_Multiply"
        Me.lbl_BS_X_Multiply.Size = New System.Drawing.Size(34, 13)
        Me.lbl_BS_X_Multiply.TabIndex = 21
        Me.lbl_BS_X_Multiply.Text = "Slope"
        '
        'txt_B
        '
        Me.txt_B.AccessibleDescription = "1"
        Me.txt_B.ArrowsIncrement = 0.001
        Me.txt_B.BackColor_Over = System.Drawing.SystemColors.Window
        Me.txt_B.Decimals = 3
        Me.txt_B.Increment = 0.01
        Me.txt_B.Location = New System.Drawing.Point(145, 20)
        Me.txt_B.MaxValue = 100
        Me.txt_B.MinValue = 0.01
        Me.txt_B.Name = "txt_B"
        Me.txt_B.NumericValue = 1
        Me.txt_B.NumericValueInteger = 1
        Me.txt_B.RectangleColor = System.Drawing.Color.Transparent
        Me.txt_B.RectangleStyle = System.Windows.Forms.ButtonBorderStyle.None
        Me.txt_B.RoundingStep = 0.001
        Me.txt_B.ShadowColor = System.Drawing.Color.Transparent
        Me.txt_B.Size = New System.Drawing.Size(47, 20)
        Me.txt_B.TabIndex = 20
        Me.txt_B.Text = "1"
        Me.txt_B.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(184, 25)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(66, 13)
        Me.Label10.TabIndex = 244
        Me.Label10.Text = "Other Factor"
        '
        'txt_Other
        '
        Me.txt_Other.AccessibleDescription = "1"
        Me.txt_Other.AccessibleName = "1"
        Me.txt_Other.ArrowsIncrement = 0.1
        Me.txt_Other.BackColor_Over = System.Drawing.SystemColors.Window
        Me.txt_Other.Decimals = 2
        Me.txt_Other.Increment = 0.1
        Me.txt_Other.Location = New System.Drawing.Point(250, 22)
        Me.txt_Other.MaxValue = 100
        Me.txt_Other.MinValue = 0.01
        Me.txt_Other.Name = "txt_Other"
        Me.txt_Other.NumericValue = 1
        Me.txt_Other.NumericValueInteger = 1
        Me.txt_Other.RectangleColor = System.Drawing.Color.Transparent
        Me.txt_Other.RectangleStyle = System.Windows.Forms.ButtonBorderStyle.None
        Me.txt_Other.RoundingStep = 0.01
        Me.txt_Other.ShadowColor = System.Drawing.Color.Transparent
        Me.txt_Other.Size = New System.Drawing.Size(75, 20)
        Me.txt_Other.TabIndex = 243
        Me.txt_Other.Text = "1.00"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(7, 25)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(96, 13)
        Me.Label9.TabIndex = 235
        Me.Label9.Text = "Geometrical Factor"
        '
        'txt_GeoF
        '
        Me.txt_GeoF.AccessibleDescription = "1"
        Me.txt_GeoF.ArrowsIncrement = 0.1
        Me.txt_GeoF.BackColor_Over = System.Drawing.SystemColors.Window
        Me.txt_GeoF.Decimals = 1
        Me.txt_GeoF.Increment = 0.1
        Me.txt_GeoF.Location = New System.Drawing.Point(103, 22)
        Me.txt_GeoF.MaxValue = 100
        Me.txt_GeoF.MinValue = 0.01
        Me.txt_GeoF.Name = "txt_GeoF"
        Me.txt_GeoF.NumericValue = 1
        Me.txt_GeoF.NumericValueInteger = 1
        Me.txt_GeoF.RectangleColor = System.Drawing.Color.Transparent
        Me.txt_GeoF.RectangleStyle = System.Windows.Forms.ButtonBorderStyle.None
        Me.txt_GeoF.RoundingStep = 0.01
        Me.txt_GeoF.ShadowColor = System.Drawing.Color.Transparent
        Me.txt_GeoF.Size = New System.Drawing.Size(75, 20)
        Me.txt_GeoF.TabIndex = 234
        Me.txt_GeoF.Text = "1.00"
        '
        'btn_S6
        '
        Me.btn_S6.AccessibleName = "6"
        Me.btn_S6.BorderColor = System.Drawing.Color.Gray
        DesignerRectTracker41.IsActive = False
        DesignerRectTracker41.TrackerRectangle = CType(resources.GetObject("DesignerRectTracker41.TrackerRectangle"), System.Drawing.RectangleF)
        Me.btn_S6.CenterPtTracker = DesignerRectTracker41
        Me.btn_S6.CheckButton = True
        ColorBlend41.iColor = New System.Drawing.Color() {System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(192, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(140, Byte), Integer))}
        ColorBlend41.iPoint = New Single() {0.0!, 0.5017921!, 1.0!}
        Me.btn_S6.ColorFillBlend = ColorBlend41
        ColorBlend42.iColor = New System.Drawing.Color() {System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))}
        ColorBlend42.iPoint = New Single() {0.0!, 0.3309608!, 1.0!}
        Me.btn_S6.ColorFillBlendChecked = ColorBlend42
        Me.btn_S6.ColorFillSolid = System.Drawing.SystemColors.Control
        Me.btn_S6.ColorFillSolidChecked = System.Drawing.SystemColors.Control
        Me.btn_S6.Corners.All = CType(6, Short)
        Me.btn_S6.Corners.LowerLeft = CType(6, Short)
        Me.btn_S6.Corners.LowerRight = CType(6, Short)
        Me.btn_S6.Corners.UpperLeft = CType(6, Short)
        Me.btn_S6.Corners.UpperRight = CType(6, Short)
        Me.btn_S6.DimFactorGray = -10
        Me.btn_S6.DimFactorOver = 30
        Me.btn_S6.FillType = CustomControlsLib.MyButton.eFillType.LinearVertical
        Me.btn_S6.FillTypeChecked = CustomControlsLib.MyButton.eFillType.LinearVertical
        Me.btn_S6.FocalPoints.CenterPtX = 0.0!
        Me.btn_S6.FocalPoints.CenterPtY = 0.4074074!
        Me.btn_S6.FocalPoints.FocusPtX = 0.0!
        Me.btn_S6.FocalPoints.FocusPtY = 0.0!
        Me.btn_S6.FocalPointsChecked.CenterPtX = 0.0!
        Me.btn_S6.FocalPointsChecked.CenterPtY = 1.0!
        Me.btn_S6.FocalPointsChecked.FocusPtX = 0.0!
        Me.btn_S6.FocalPointsChecked.FocusPtY = 0.0!
        DesignerRectTracker42.IsActive = False
        DesignerRectTracker42.TrackerRectangle = CType(resources.GetObject("DesignerRectTracker42.TrackerRectangle"), System.Drawing.RectangleF)
        Me.btn_S6.FocusPtTracker = DesignerRectTracker42
        Me.btn_S6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_S6.ForeColorChecked = System.Drawing.Color.Black
        Me.btn_S6.Image = Nothing
        Me.btn_S6.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_S6.ImageIndex = 0
        Me.btn_S6.ImageSize = New System.Drawing.Size(16, 16)
        Me.btn_S6.Interval = 6
        Me.btn_S6.Location = New System.Drawing.Point(277, 48)
        Me.btn_S6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btn_S6.Name = "btn_S6"
        Me.btn_S6.Shape = CustomControlsLib.MyButton.eShape.Rectangle
        Me.btn_S6.SideImage = Nothing
        Me.btn_S6.SideImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_S6.SideImageSize = New System.Drawing.Size(32, 32)
        Me.btn_S6.Size = New System.Drawing.Size(50, 18)
        Me.btn_S6.TabIndex = 233
        Me.btn_S6.Text = "U Ser"
        Me.btn_S6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_S6.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btn_S6.TextMargin = New System.Windows.Forms.Padding(0)
        Me.btn_S6.TextShadow = System.Drawing.Color.Transparent
        Me.btn_S6.TextShadowChecked = System.Drawing.Color.Empty
        '
        'btn_S5
        '
        Me.btn_S5.AccessibleName = "5"
        Me.btn_S5.BorderColor = System.Drawing.Color.Gray
        DesignerRectTracker43.IsActive = False
        DesignerRectTracker43.TrackerRectangle = CType(resources.GetObject("DesignerRectTracker43.TrackerRectangle"), System.Drawing.RectangleF)
        Me.btn_S5.CenterPtTracker = DesignerRectTracker43
        Me.btn_S5.CheckButton = True
        ColorBlend43.iColor = New System.Drawing.Color() {System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(192, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(140, Byte), Integer))}
        ColorBlend43.iPoint = New Single() {0.0!, 0.5017921!, 1.0!}
        Me.btn_S5.ColorFillBlend = ColorBlend43
        ColorBlend44.iColor = New System.Drawing.Color() {System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))}
        ColorBlend44.iPoint = New Single() {0.0!, 0.3309608!, 1.0!}
        Me.btn_S5.ColorFillBlendChecked = ColorBlend44
        Me.btn_S5.ColorFillSolid = System.Drawing.SystemColors.Control
        Me.btn_S5.ColorFillSolidChecked = System.Drawing.SystemColors.Control
        Me.btn_S5.Corners.All = CType(6, Short)
        Me.btn_S5.Corners.LowerLeft = CType(6, Short)
        Me.btn_S5.Corners.LowerRight = CType(6, Short)
        Me.btn_S5.Corners.UpperLeft = CType(6, Short)
        Me.btn_S5.Corners.UpperRight = CType(6, Short)
        Me.btn_S5.DimFactorGray = -10
        Me.btn_S5.DimFactorOver = 30
        Me.btn_S5.FillType = CustomControlsLib.MyButton.eFillType.LinearVertical
        Me.btn_S5.FillTypeChecked = CustomControlsLib.MyButton.eFillType.LinearVertical
        Me.btn_S5.FocalPoints.CenterPtX = 0.0!
        Me.btn_S5.FocalPoints.CenterPtY = 0.4074074!
        Me.btn_S5.FocalPoints.FocusPtX = 0.0!
        Me.btn_S5.FocalPoints.FocusPtY = 0.0!
        Me.btn_S5.FocalPointsChecked.CenterPtX = 0.0!
        Me.btn_S5.FocalPointsChecked.CenterPtY = 1.0!
        Me.btn_S5.FocalPointsChecked.FocusPtX = 0.0!
        Me.btn_S5.FocalPointsChecked.FocusPtY = 0.0!
        DesignerRectTracker44.IsActive = False
        DesignerRectTracker44.TrackerRectangle = CType(resources.GetObject("DesignerRectTracker44.TrackerRectangle"), System.Drawing.RectangleF)
        Me.btn_S5.FocusPtTracker = DesignerRectTracker44
        Me.btn_S5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_S5.ForeColorChecked = System.Drawing.Color.Black
        Me.btn_S5.Image = Nothing
        Me.btn_S5.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_S5.ImageIndex = 0
        Me.btn_S5.ImageSize = New System.Drawing.Size(16, 16)
        Me.btn_S5.Interval = 5
        Me.btn_S5.Location = New System.Drawing.Point(221, 48)
        Me.btn_S5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btn_S5.Name = "btn_S5"
        Me.btn_S5.Shape = CustomControlsLib.MyButton.eShape.Rectangle
        Me.btn_S5.SideImage = Nothing
        Me.btn_S5.SideImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_S5.SideImageSize = New System.Drawing.Size(32, 32)
        Me.btn_S5.Size = New System.Drawing.Size(50, 18)
        Me.btn_S5.TabIndex = 232
        Me.btn_S5.Text = "K40"
        Me.btn_S5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_S5.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btn_S5.TextMargin = New System.Windows.Forms.Padding(0)
        Me.btn_S5.TextShadow = System.Drawing.Color.Transparent
        Me.btn_S5.TextShadowChecked = System.Drawing.Color.Empty
        '
        'btn_S4
        '
        Me.btn_S4.AccessibleName = "4"
        Me.btn_S4.BorderColor = System.Drawing.Color.Gray
        DesignerRectTracker45.IsActive = False
        DesignerRectTracker45.TrackerRectangle = CType(resources.GetObject("DesignerRectTracker45.TrackerRectangle"), System.Drawing.RectangleF)
        Me.btn_S4.CenterPtTracker = DesignerRectTracker45
        Me.btn_S4.CheckButton = True
        ColorBlend45.iColor = New System.Drawing.Color() {System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(192, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(140, Byte), Integer))}
        ColorBlend45.iPoint = New Single() {0.0!, 0.5017921!, 1.0!}
        Me.btn_S4.ColorFillBlend = ColorBlend45
        ColorBlend46.iColor = New System.Drawing.Color() {System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))}
        ColorBlend46.iPoint = New Single() {0.0!, 0.3309608!, 1.0!}
        Me.btn_S4.ColorFillBlendChecked = ColorBlend46
        Me.btn_S4.ColorFillSolid = System.Drawing.SystemColors.Control
        Me.btn_S4.ColorFillSolidChecked = System.Drawing.SystemColors.Control
        Me.btn_S4.Corners.All = CType(6, Short)
        Me.btn_S4.Corners.LowerLeft = CType(6, Short)
        Me.btn_S4.Corners.LowerRight = CType(6, Short)
        Me.btn_S4.Corners.UpperLeft = CType(6, Short)
        Me.btn_S4.Corners.UpperRight = CType(6, Short)
        Me.btn_S4.DimFactorGray = -10
        Me.btn_S4.DimFactorOver = 30
        Me.btn_S4.FillType = CustomControlsLib.MyButton.eFillType.LinearVertical
        Me.btn_S4.FillTypeChecked = CustomControlsLib.MyButton.eFillType.LinearVertical
        Me.btn_S4.FocalPoints.CenterPtX = 0.0!
        Me.btn_S4.FocalPoints.CenterPtY = 0.4074074!
        Me.btn_S4.FocalPoints.FocusPtX = 0.0!
        Me.btn_S4.FocalPoints.FocusPtY = 0.0!
        Me.btn_S4.FocalPointsChecked.CenterPtX = 0.0!
        Me.btn_S4.FocalPointsChecked.CenterPtY = 1.0!
        Me.btn_S4.FocalPointsChecked.FocusPtX = 0.0!
        Me.btn_S4.FocalPointsChecked.FocusPtY = 0.0!
        DesignerRectTracker46.IsActive = False
        DesignerRectTracker46.TrackerRectangle = CType(resources.GetObject("DesignerRectTracker46.TrackerRectangle"), System.Drawing.RectangleF)
        Me.btn_S4.FocusPtTracker = DesignerRectTracker46
        Me.btn_S4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_S4.ForeColorChecked = System.Drawing.Color.Black
        Me.btn_S4.Image = Nothing
        Me.btn_S4.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_S4.ImageIndex = 0
        Me.btn_S4.ImageSize = New System.Drawing.Size(16, 16)
        Me.btn_S4.Interval = 4
        Me.btn_S4.Location = New System.Drawing.Point(165, 48)
        Me.btn_S4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btn_S4.Name = "btn_S4"
        Me.btn_S4.Shape = CustomControlsLib.MyButton.eShape.Rectangle
        Me.btn_S4.SideImage = Nothing
        Me.btn_S4.SideImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_S4.SideImageSize = New System.Drawing.Size(32, 32)
        Me.btn_S4.Size = New System.Drawing.Size(50, 18)
        Me.btn_S4.TabIndex = 231
        Me.btn_S4.Text = "Cs134"
        Me.btn_S4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_S4.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btn_S4.TextMargin = New System.Windows.Forms.Padding(0)
        Me.btn_S4.TextShadow = System.Drawing.Color.Transparent
        Me.btn_S4.TextShadowChecked = System.Drawing.Color.Empty
        '
        'btn_S3
        '
        Me.btn_S3.AccessibleName = "3"
        Me.btn_S3.BorderColor = System.Drawing.Color.Gray
        DesignerRectTracker47.IsActive = False
        DesignerRectTracker47.TrackerRectangle = CType(resources.GetObject("DesignerRectTracker47.TrackerRectangle"), System.Drawing.RectangleF)
        Me.btn_S3.CenterPtTracker = DesignerRectTracker47
        Me.btn_S3.CheckButton = True
        ColorBlend47.iColor = New System.Drawing.Color() {System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(192, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(140, Byte), Integer))}
        ColorBlend47.iPoint = New Single() {0.0!, 0.5017921!, 1.0!}
        Me.btn_S3.ColorFillBlend = ColorBlend47
        ColorBlend48.iColor = New System.Drawing.Color() {System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))}
        ColorBlend48.iPoint = New Single() {0.0!, 0.3309608!, 1.0!}
        Me.btn_S3.ColorFillBlendChecked = ColorBlend48
        Me.btn_S3.ColorFillSolid = System.Drawing.SystemColors.Control
        Me.btn_S3.ColorFillSolidChecked = System.Drawing.SystemColors.Control
        Me.btn_S3.Corners.All = CType(6, Short)
        Me.btn_S3.Corners.LowerLeft = CType(6, Short)
        Me.btn_S3.Corners.LowerRight = CType(6, Short)
        Me.btn_S3.Corners.UpperLeft = CType(6, Short)
        Me.btn_S3.Corners.UpperRight = CType(6, Short)
        Me.btn_S3.DimFactorGray = -10
        Me.btn_S3.DimFactorOver = 30
        Me.btn_S3.FillType = CustomControlsLib.MyButton.eFillType.LinearVertical
        Me.btn_S3.FillTypeChecked = CustomControlsLib.MyButton.eFillType.LinearVertical
        Me.btn_S3.FocalPoints.CenterPtX = 0.0!
        Me.btn_S3.FocalPoints.CenterPtY = 0.4074074!
        Me.btn_S3.FocalPoints.FocusPtX = 0.0!
        Me.btn_S3.FocalPoints.FocusPtY = 0.0!
        Me.btn_S3.FocalPointsChecked.CenterPtX = 0.0!
        Me.btn_S3.FocalPointsChecked.CenterPtY = 1.0!
        Me.btn_S3.FocalPointsChecked.FocusPtX = 0.0!
        Me.btn_S3.FocalPointsChecked.FocusPtY = 0.0!
        DesignerRectTracker48.IsActive = False
        DesignerRectTracker48.TrackerRectangle = CType(resources.GetObject("DesignerRectTracker48.TrackerRectangle"), System.Drawing.RectangleF)
        Me.btn_S3.FocusPtTracker = DesignerRectTracker48
        Me.btn_S3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_S3.ForeColorChecked = System.Drawing.Color.Black
        Me.btn_S3.Image = Nothing
        Me.btn_S3.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_S3.ImageIndex = 0
        Me.btn_S3.ImageSize = New System.Drawing.Size(16, 16)
        Me.btn_S3.Interval = 3
        Me.btn_S3.Location = New System.Drawing.Point(109, 48)
        Me.btn_S3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btn_S3.Name = "btn_S3"
        Me.btn_S3.Shape = CustomControlsLib.MyButton.eShape.Rectangle
        Me.btn_S3.SideImage = Nothing
        Me.btn_S3.SideImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_S3.SideImageSize = New System.Drawing.Size(32, 32)
        Me.btn_S3.Size = New System.Drawing.Size(50, 18)
        Me.btn_S3.TabIndex = 230
        Me.btn_S3.Text = "Cs137"
        Me.btn_S3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_S3.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btn_S3.TextMargin = New System.Windows.Forms.Padding(0)
        Me.btn_S3.TextShadow = System.Drawing.Color.Transparent
        Me.btn_S3.TextShadowChecked = System.Drawing.Color.Empty
        '
        'btn_S2
        '
        Me.btn_S2.AccessibleName = "2"
        Me.btn_S2.BorderColor = System.Drawing.Color.Gray
        DesignerRectTracker49.IsActive = False
        DesignerRectTracker49.TrackerRectangle = CType(resources.GetObject("DesignerRectTracker49.TrackerRectangle"), System.Drawing.RectangleF)
        Me.btn_S2.CenterPtTracker = DesignerRectTracker49
        Me.btn_S2.CheckButton = True
        ColorBlend49.iColor = New System.Drawing.Color() {System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(192, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(140, Byte), Integer))}
        ColorBlend49.iPoint = New Single() {0.0!, 0.5017921!, 1.0!}
        Me.btn_S2.ColorFillBlend = ColorBlend49
        ColorBlend50.iColor = New System.Drawing.Color() {System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))}
        ColorBlend50.iPoint = New Single() {0.0!, 0.3309608!, 1.0!}
        Me.btn_S2.ColorFillBlendChecked = ColorBlend50
        Me.btn_S2.ColorFillSolid = System.Drawing.SystemColors.Control
        Me.btn_S2.ColorFillSolidChecked = System.Drawing.SystemColors.Control
        Me.btn_S2.Corners.All = CType(6, Short)
        Me.btn_S2.Corners.LowerLeft = CType(6, Short)
        Me.btn_S2.Corners.LowerRight = CType(6, Short)
        Me.btn_S2.Corners.UpperLeft = CType(6, Short)
        Me.btn_S2.Corners.UpperRight = CType(6, Short)
        Me.btn_S2.DimFactorGray = -10
        Me.btn_S2.DimFactorOver = 30
        Me.btn_S2.FillType = CustomControlsLib.MyButton.eFillType.LinearVertical
        Me.btn_S2.FillTypeChecked = CustomControlsLib.MyButton.eFillType.LinearVertical
        Me.btn_S2.FocalPoints.CenterPtX = 0.0!
        Me.btn_S2.FocalPoints.CenterPtY = 0.4074074!
        Me.btn_S2.FocalPoints.FocusPtX = 0.0!
        Me.btn_S2.FocalPoints.FocusPtY = 0.0!
        Me.btn_S2.FocalPointsChecked.CenterPtX = 0.0!
        Me.btn_S2.FocalPointsChecked.CenterPtY = 1.0!
        Me.btn_S2.FocalPointsChecked.FocusPtX = 0.0!
        Me.btn_S2.FocalPointsChecked.FocusPtY = 0.0!
        DesignerRectTracker50.IsActive = False
        DesignerRectTracker50.TrackerRectangle = CType(resources.GetObject("DesignerRectTracker50.TrackerRectangle"), System.Drawing.RectangleF)
        Me.btn_S2.FocusPtTracker = DesignerRectTracker50
        Me.btn_S2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_S2.ForeColorChecked = System.Drawing.Color.Black
        Me.btn_S2.Image = Nothing
        Me.btn_S2.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_S2.ImageIndex = 0
        Me.btn_S2.ImageSize = New System.Drawing.Size(16, 16)
        Me.btn_S2.Interval = 2
        Me.btn_S2.Location = New System.Drawing.Point(53, 48)
        Me.btn_S2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btn_S2.Name = "btn_S2"
        Me.btn_S2.Shape = CustomControlsLib.MyButton.eShape.Rectangle
        Me.btn_S2.SideImage = Nothing
        Me.btn_S2.SideImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_S2.SideImageSize = New System.Drawing.Size(32, 32)
        Me.btn_S2.Size = New System.Drawing.Size(50, 18)
        Me.btn_S2.TabIndex = 191
        Me.btn_S2.Text = "Misc"
        Me.btn_S2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_S2.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btn_S2.TextMargin = New System.Windows.Forms.Padding(0)
        Me.btn_S2.TextShadow = System.Drawing.Color.Transparent
        Me.btn_S2.TextShadowChecked = System.Drawing.Color.Empty
        '
        'txt_F6
        '
        Me.txt_F6.AccessibleDescription = "100"
        Me.txt_F6.AccessibleName = "6"
        Me.txt_F6.ArrowsIncrement = 0.1
        Me.txt_F6.BackColor_Over = System.Drawing.SystemColors.Window
        Me.txt_F6.Decimals = 1
        Me.txt_F6.Increment = 0.1
        Me.txt_F6.Location = New System.Drawing.Point(282, 182)
        Me.txt_F6.MaxValue = 99999
        Me.txt_F6.MinValue = 0.1
        Me.txt_F6.Name = "txt_F6"
        Me.txt_F6.NumericValue = 1
        Me.txt_F6.NumericValueInteger = 1
        Me.txt_F6.RectangleColor = System.Drawing.Color.Transparent
        Me.txt_F6.RectangleStyle = System.Windows.Forms.ButtonBorderStyle.None
        Me.txt_F6.RoundingStep = 0
        Me.txt_F6.ShadowColor = System.Drawing.Color.Transparent
        Me.txt_F6.Size = New System.Drawing.Size(45, 20)
        Me.txt_F6.TabIndex = 227
        Me.txt_F6.Text = "1"
        '
        'lbl_S6
        '
        Me.lbl_S6.AccessibleName = "6"
        Me.lbl_S6.AutoSize = True
        Me.lbl_S6.Location = New System.Drawing.Point(282, 208)
        Me.lbl_S6.Name = "lbl_S6"
        Me.lbl_S6.Size = New System.Drawing.Size(13, 13)
        Me.lbl_S6.TabIndex = 226
        Me.lbl_S6.Text = "1"
        '
        'txt_S6
        '
        Me.txt_S6.AccessibleDescription = "1"
        Me.txt_S6.AccessibleName = "6"
        Me.txt_S6.ArrowsIncrement = 0.01
        Me.txt_S6.BackColor_Over = System.Drawing.SystemColors.Window
        Me.txt_S6.Decimals = 3
        Me.txt_S6.Increment = 0.01
        Me.txt_S6.Location = New System.Drawing.Point(282, 73)
        Me.txt_S6.MaxValue = 10000
        Me.txt_S6.MinValue = -10000
        Me.txt_S6.Name = "txt_S6"
        Me.txt_S6.NumericValue = 1
        Me.txt_S6.NumericValueInteger = 1
        Me.txt_S6.RectangleColor = System.Drawing.Color.Transparent
        Me.txt_S6.RectangleStyle = System.Windows.Forms.ButtonBorderStyle.None
        Me.txt_S6.RoundingStep = 0
        Me.txt_S6.ShadowColor = System.Drawing.Color.Transparent
        Me.txt_S6.Size = New System.Drawing.Size(43, 20)
        Me.txt_S6.TabIndex = 224
        Me.txt_S6.Text = "1"
        '
        'tk_S6
        '
        Me.tk_S6.AccessibleDescription = "0"
        Me.tk_S6.AccessibleName = "6"
        Me.tk_S6.AutoSize = False
        Me.tk_S6.LargeChange = 1
        Me.tk_S6.Location = New System.Drawing.Point(284, 91)
        Me.tk_S6.Margin = New System.Windows.Forms.Padding(2)
        Me.tk_S6.Maximum = 1000
        Me.tk_S6.Minimum = -1000
        Me.tk_S6.Name = "tk_S6"
        Me.tk_S6.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.tk_S6.Size = New System.Drawing.Size(31, 89)
        Me.tk_S6.TabIndex = 225
        Me.tk_S6.TickFrequency = 200
        Me.tk_S6.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        '
        'txt_F5
        '
        Me.txt_F5.AccessibleDescription = "100"
        Me.txt_F5.AccessibleName = "5"
        Me.txt_F5.ArrowsIncrement = 0.1
        Me.txt_F5.BackColor_Over = System.Drawing.SystemColors.Window
        Me.txt_F5.Decimals = 1
        Me.txt_F5.Increment = 0.1
        Me.txt_F5.Location = New System.Drawing.Point(226, 182)
        Me.txt_F5.MaxValue = 99999
        Me.txt_F5.MinValue = 0.1
        Me.txt_F5.Name = "txt_F5"
        Me.txt_F5.NumericValue = 1
        Me.txt_F5.NumericValueInteger = 1
        Me.txt_F5.RectangleColor = System.Drawing.Color.Transparent
        Me.txt_F5.RectangleStyle = System.Windows.Forms.ButtonBorderStyle.None
        Me.txt_F5.RoundingStep = 0
        Me.txt_F5.ShadowColor = System.Drawing.Color.Transparent
        Me.txt_F5.Size = New System.Drawing.Size(45, 20)
        Me.txt_F5.TabIndex = 222
        Me.txt_F5.Text = "1"
        '
        'lbl_S5
        '
        Me.lbl_S5.AccessibleName = "5"
        Me.lbl_S5.AutoSize = True
        Me.lbl_S5.Location = New System.Drawing.Point(226, 208)
        Me.lbl_S5.Name = "lbl_S5"
        Me.lbl_S5.Size = New System.Drawing.Size(13, 13)
        Me.lbl_S5.TabIndex = 221
        Me.lbl_S5.Text = "1"
        '
        'txt_S5
        '
        Me.txt_S5.AccessibleDescription = "1"
        Me.txt_S5.AccessibleName = "5"
        Me.txt_S5.ArrowsIncrement = 0.01
        Me.txt_S5.BackColor_Over = System.Drawing.SystemColors.Window
        Me.txt_S5.Decimals = 3
        Me.txt_S5.Increment = 0.01
        Me.txt_S5.Location = New System.Drawing.Point(226, 73)
        Me.txt_S5.MaxValue = 10000
        Me.txt_S5.MinValue = -10000
        Me.txt_S5.Name = "txt_S5"
        Me.txt_S5.NumericValue = 1
        Me.txt_S5.NumericValueInteger = 1
        Me.txt_S5.RectangleColor = System.Drawing.Color.Transparent
        Me.txt_S5.RectangleStyle = System.Windows.Forms.ButtonBorderStyle.None
        Me.txt_S5.RoundingStep = 0
        Me.txt_S5.ShadowColor = System.Drawing.Color.Transparent
        Me.txt_S5.Size = New System.Drawing.Size(43, 20)
        Me.txt_S5.TabIndex = 219
        Me.txt_S5.Text = "1"
        '
        'tk_S5
        '
        Me.tk_S5.AccessibleDescription = "0"
        Me.tk_S5.AccessibleName = "5"
        Me.tk_S5.AutoSize = False
        Me.tk_S5.LargeChange = 1
        Me.tk_S5.Location = New System.Drawing.Point(228, 91)
        Me.tk_S5.Margin = New System.Windows.Forms.Padding(2)
        Me.tk_S5.Maximum = 1000
        Me.tk_S5.Minimum = -1000
        Me.tk_S5.Name = "tk_S5"
        Me.tk_S5.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.tk_S5.Size = New System.Drawing.Size(31, 89)
        Me.tk_S5.TabIndex = 220
        Me.tk_S5.TickFrequency = 200
        Me.tk_S5.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        '
        'txt_F4
        '
        Me.txt_F4.AccessibleDescription = "100"
        Me.txt_F4.AccessibleName = "4"
        Me.txt_F4.ArrowsIncrement = 0.1
        Me.txt_F4.BackColor = System.Drawing.SystemColors.Window
        Me.txt_F4.BackColor_Over = System.Drawing.SystemColors.Window
        Me.txt_F4.Decimals = 1
        Me.txt_F4.Increment = 0.1
        Me.txt_F4.Location = New System.Drawing.Point(170, 182)
        Me.txt_F4.MaxValue = 99999
        Me.txt_F4.MinValue = 0.1
        Me.txt_F4.Name = "txt_F4"
        Me.txt_F4.NumericValue = 1
        Me.txt_F4.NumericValueInteger = 1
        Me.txt_F4.RectangleColor = System.Drawing.Color.Transparent
        Me.txt_F4.RectangleStyle = System.Windows.Forms.ButtonBorderStyle.None
        Me.txt_F4.RoundingStep = 0
        Me.txt_F4.ShadowColor = System.Drawing.Color.Transparent
        Me.txt_F4.Size = New System.Drawing.Size(45, 20)
        Me.txt_F4.TabIndex = 217
        Me.txt_F4.Text = "1"
        '
        'lbl_S4
        '
        Me.lbl_S4.AccessibleName = "4"
        Me.lbl_S4.AutoSize = True
        Me.lbl_S4.Location = New System.Drawing.Point(170, 208)
        Me.lbl_S4.Name = "lbl_S4"
        Me.lbl_S4.Size = New System.Drawing.Size(13, 13)
        Me.lbl_S4.TabIndex = 216
        Me.lbl_S4.Text = "1"
        '
        'txt_S4
        '
        Me.txt_S4.AccessibleDescription = "1"
        Me.txt_S4.AccessibleName = "4"
        Me.txt_S4.ArrowsIncrement = 0.01
        Me.txt_S4.BackColor_Over = System.Drawing.SystemColors.Window
        Me.txt_S4.Decimals = 3
        Me.txt_S4.Increment = 0.01
        Me.txt_S4.Location = New System.Drawing.Point(170, 73)
        Me.txt_S4.MaxValue = 10000
        Me.txt_S4.MinValue = -10000
        Me.txt_S4.Name = "txt_S4"
        Me.txt_S4.NumericValue = 1
        Me.txt_S4.NumericValueInteger = 1
        Me.txt_S4.RectangleColor = System.Drawing.Color.Transparent
        Me.txt_S4.RectangleStyle = System.Windows.Forms.ButtonBorderStyle.None
        Me.txt_S4.RoundingStep = 0
        Me.txt_S4.ShadowColor = System.Drawing.Color.Transparent
        Me.txt_S4.Size = New System.Drawing.Size(43, 20)
        Me.txt_S4.TabIndex = 214
        Me.txt_S4.Text = "1"
        '
        'tk_S4
        '
        Me.tk_S4.AccessibleDescription = "0"
        Me.tk_S4.AccessibleName = "4"
        Me.tk_S4.AutoSize = False
        Me.tk_S4.LargeChange = 1
        Me.tk_S4.Location = New System.Drawing.Point(172, 91)
        Me.tk_S4.Margin = New System.Windows.Forms.Padding(2)
        Me.tk_S4.Maximum = 1000
        Me.tk_S4.Minimum = -1000
        Me.tk_S4.Name = "tk_S4"
        Me.tk_S4.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.tk_S4.Size = New System.Drawing.Size(31, 89)
        Me.tk_S4.TabIndex = 215
        Me.tk_S4.TickFrequency = 200
        Me.tk_S4.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        '
        'txt_F3
        '
        Me.txt_F3.AccessibleDescription = "100"
        Me.txt_F3.AccessibleName = "3"
        Me.txt_F3.ArrowsIncrement = 0.1
        Me.txt_F3.BackColor_Over = System.Drawing.SystemColors.Window
        Me.txt_F3.Decimals = 1
        Me.txt_F3.Increment = 0.1
        Me.txt_F3.Location = New System.Drawing.Point(114, 182)
        Me.txt_F3.MaxValue = 99999
        Me.txt_F3.MinValue = 0.1
        Me.txt_F3.Name = "txt_F3"
        Me.txt_F3.NumericValue = 1
        Me.txt_F3.NumericValueInteger = 1
        Me.txt_F3.RectangleColor = System.Drawing.Color.Transparent
        Me.txt_F3.RectangleStyle = System.Windows.Forms.ButtonBorderStyle.None
        Me.txt_F3.RoundingStep = 0
        Me.txt_F3.ShadowColor = System.Drawing.Color.Transparent
        Me.txt_F3.Size = New System.Drawing.Size(45, 20)
        Me.txt_F3.TabIndex = 212
        Me.txt_F3.Text = "1"
        '
        'lbl_S3
        '
        Me.lbl_S3.AccessibleName = "3"
        Me.lbl_S3.AutoSize = True
        Me.lbl_S3.Location = New System.Drawing.Point(114, 208)
        Me.lbl_S3.Name = "lbl_S3"
        Me.lbl_S3.Size = New System.Drawing.Size(13, 13)
        Me.lbl_S3.TabIndex = 211
        Me.lbl_S3.Text = "1"
        '
        'txt_S3
        '
        Me.txt_S3.AccessibleDescription = "1"
        Me.txt_S3.AccessibleName = "3"
        Me.txt_S3.ArrowsIncrement = 0.01
        Me.txt_S3.BackColor_Over = System.Drawing.SystemColors.Window
        Me.txt_S3.Decimals = 3
        Me.txt_S3.Increment = 0.01
        Me.txt_S3.Location = New System.Drawing.Point(114, 73)
        Me.txt_S3.MaxValue = 10000
        Me.txt_S3.MinValue = -10000
        Me.txt_S3.Name = "txt_S3"
        Me.txt_S3.NumericValue = 1
        Me.txt_S3.NumericValueInteger = 1
        Me.txt_S3.RectangleColor = System.Drawing.Color.Transparent
        Me.txt_S3.RectangleStyle = System.Windows.Forms.ButtonBorderStyle.None
        Me.txt_S3.RoundingStep = 0
        Me.txt_S3.ShadowColor = System.Drawing.Color.Transparent
        Me.txt_S3.Size = New System.Drawing.Size(43, 20)
        Me.txt_S3.TabIndex = 209
        Me.txt_S3.Text = "1"
        '
        'tk_S3
        '
        Me.tk_S3.AccessibleDescription = "0"
        Me.tk_S3.AccessibleName = "3"
        Me.tk_S3.AutoSize = False
        Me.tk_S3.LargeChange = 1
        Me.tk_S3.Location = New System.Drawing.Point(116, 91)
        Me.tk_S3.Margin = New System.Windows.Forms.Padding(2)
        Me.tk_S3.Maximum = 1000
        Me.tk_S3.Minimum = -1000
        Me.tk_S3.Name = "tk_S3"
        Me.tk_S3.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.tk_S3.Size = New System.Drawing.Size(31, 89)
        Me.tk_S3.TabIndex = 210
        Me.tk_S3.TickFrequency = 200
        Me.tk_S3.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        '
        'lbl_f0
        '
        Me.lbl_f0.AutoSize = True
        Me.lbl_f0.Location = New System.Drawing.Point(-2, 209)
        Me.lbl_f0.Name = "lbl_f0"
        Me.lbl_f0.Size = New System.Drawing.Size(33, 13)
        Me.lbl_f0.TabIndex = 208
        Me.lbl_f0.Text = "CoEff"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(8, 77)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(38, 13)
        Me.Label6.TabIndex = 206
        Me.Label6.Text = "Height"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(10, 52)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(26, 13)
        Me.Label5.TabIndex = 205
        Me.Label5.Text = "Use"
        '
        'txt_F2
        '
        Me.txt_F2.AccessibleDescription = "100"
        Me.txt_F2.AccessibleName = "2"
        Me.txt_F2.ArrowsIncrement = 0.1
        Me.txt_F2.BackColor_Over = System.Drawing.SystemColors.Window
        Me.txt_F2.Decimals = 1
        Me.txt_F2.Increment = 0.1
        Me.txt_F2.Location = New System.Drawing.Point(58, 182)
        Me.txt_F2.MaxValue = 99999
        Me.txt_F2.MinValue = 0.1
        Me.txt_F2.Name = "txt_F2"
        Me.txt_F2.NumericValue = 1
        Me.txt_F2.NumericValueInteger = 1
        Me.txt_F2.RectangleColor = System.Drawing.Color.Transparent
        Me.txt_F2.RectangleStyle = System.Windows.Forms.ButtonBorderStyle.None
        Me.txt_F2.RoundingStep = 0
        Me.txt_F2.ShadowColor = System.Drawing.Color.Transparent
        Me.txt_F2.Size = New System.Drawing.Size(45, 20)
        Me.txt_F2.TabIndex = 203
        Me.txt_F2.Text = "1"
        '
        'lbl_S2
        '
        Me.lbl_S2.AccessibleName = "2"
        Me.lbl_S2.AutoSize = True
        Me.lbl_S2.Location = New System.Drawing.Point(58, 208)
        Me.lbl_S2.Name = "lbl_S2"
        Me.lbl_S2.Size = New System.Drawing.Size(13, 13)
        Me.lbl_S2.TabIndex = 189
        Me.lbl_S2.Text = "1"
        '
        'txt_S2
        '
        Me.txt_S2.AccessibleDescription = "1"
        Me.txt_S2.AccessibleName = "2"
        Me.txt_S2.ArrowsIncrement = 0.01
        Me.txt_S2.BackColor_Over = System.Drawing.SystemColors.Window
        Me.txt_S2.Decimals = 3
        Me.txt_S2.Increment = 0.01
        Me.txt_S2.Location = New System.Drawing.Point(58, 73)
        Me.txt_S2.MaxValue = 10000
        Me.txt_S2.MinValue = -10000
        Me.txt_S2.Name = "txt_S2"
        Me.txt_S2.NumericValue = 1
        Me.txt_S2.NumericValueInteger = 1
        Me.txt_S2.RectangleColor = System.Drawing.Color.Transparent
        Me.txt_S2.RectangleStyle = System.Windows.Forms.ButtonBorderStyle.None
        Me.txt_S2.RoundingStep = 0
        Me.txt_S2.ShadowColor = System.Drawing.Color.Transparent
        Me.txt_S2.Size = New System.Drawing.Size(43, 20)
        Me.txt_S2.TabIndex = 182
        Me.txt_S2.Text = "1"
        '
        'tk_S2
        '
        Me.tk_S2.AccessibleDescription = "0"
        Me.tk_S2.AccessibleName = "2"
        Me.tk_S2.AutoSize = False
        Me.tk_S2.LargeChange = 1
        Me.tk_S2.Location = New System.Drawing.Point(60, 91)
        Me.tk_S2.Margin = New System.Windows.Forms.Padding(2)
        Me.tk_S2.Maximum = 1000
        Me.tk_S2.Minimum = -1000
        Me.tk_S2.Name = "tk_S2"
        Me.tk_S2.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.tk_S2.Size = New System.Drawing.Size(31, 89)
        Me.tk_S2.TabIndex = 184
        Me.tk_S2.TickFrequency = 200
        Me.tk_S2.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        '
        'Form_Sim
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(624, 317)
        Me.Controls.Add(Me.Group_Sim)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form_Sim"
        Me.ShowInTaskbar = False
        Me.Text = "Spectrum Simulator"
        Me.Group_Sim.ResumeLayout(False)
        Me.Group_Sim.PerformLayout()
        CType(Me.tk_S7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tk_BG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tk_Refx3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tk_Refx2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tk_Refx1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GB_BS_X.ResumeLayout(False)
        Me.GB_BS_X.PerformLayout()
        CType(Me.tk_B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tk_S6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tk_S5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tk_S4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tk_S3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tk_S2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

#End Region

    ' The rows by spectrum: 1 BG, 2..7 the parts, 8..10 Ref1..Ref3.
    Private ShowBtn(10) As CustomControlsLib.MyButton
    ''' <summary>
    ''' Each array is indexed by row 1..10; index 0 is never filled.
    ''' </summary>
    Private CoefTxt(10) As CustomControlsLib.MyTextBox
    Private FacTxt(10) As CustomControlsLib.MyTextBox
    Private CoefTk(10) As TrackBar
    Private ValueLbl(10) As Label
    ''' <summary>
    ''' Guards txt_Calib_TextChanged and tk_B_Scroll against each other. Each one sets the other
    ''' control, which would otherwise bounce updates back and forth.
    ''' </summary>
    Private Busy As Boolean = False

    ''' <summary>
    ''' Fills the row arrays by control name, so it must run after InitializeComponent. Find(...)(0)
    ''' raises if no control has that name, so a renamed designer control breaks construction.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        For n = 1 To 10
            ' For example, n = 1 gives "BG", n = 5 gives "S5" and n = 9 gives "Refx2".
            Dim sfx = If(n = 1, "BG", If(n <= 7, "S" & n, "Refx" & (n - 7)))
            ShowBtn(n) = Controls.Find("btn_" & sfx, True)(0)
            CoefTxt(n) = Controls.Find("txt_" & sfx, True)(0)
            CoefTk(n) = Controls.Find("tk_" & sfx, True)(0)
            ' BG has no factor box or value label, so FacTxt(1) and ValueLbl(1) stay Nothing.
            If n > 1 Then
                ' Factor boxes follow a different name pattern: n = 4 gives txt_F4, n = 10 gives
                ' txt_F_Refx3.
                FacTxt(n) = Controls.Find(If(n <= 7, "txt_F" & n, "txt_F_Refx" & (n - 7)), True)(0)
                ValueLbl(n) = Controls.Find("lbl_" & sfx, True)(0)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Closing is cancelled and the form only hidden, so the same instance and its entered values
    ''' are reused next time it is shown.
    ''' </summary>
    Private Sub Form_Sim_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Me.Hide()
        e.Cancel = True
    End Sub

#Region "Simulated spectrum"

    ''' <summary>A part's weight in the simulated spectrum: its coefficient times its factor.</summary>
    Friend Function PartWeight(ByVal n As Integer) As Double
        ' For example, coefficient 2 and factor 1.5 give 3. For BG the missing factor counts as 1.
        Return CoefTxt(n).NumericValue * If(FacTxt(n) Is Nothing, 1.0R, FacTxt(n).NumericValue)
    End Function

    ''' <summary>Whether part n is in the simulated spectrum: its button for 2..7, UseReference for BG and Ref1..3.</summary>
    Friend Function PartUsed(ByVal n As Integer) As Boolean
        If 2 <= n And n <= 7 Then Return ShowBtn(n).Checked
        ' Maps BG to reference 0 and rows 8..10 to references 1..3.
        Return Spectrometer.UseReference(If(n = 1, 0, n - 7))
    End Function

    ''' <summary>
    ''' The simulated spectrum: the sum of each used part's interpolated spectrum (SpeS, per
    ''' second) times its weight, over the current spectrum's live time, on the fixed grid.
    ''' </summary>
    Friend Sub CalcSpecSim()
        Dim res = Spectrum(SpecSimResult)
        ' The result length is the longest SpeS among the used parts.
        Dim len = 0
        For n = 1 To 10
            If PartUsed(n) Then len = Math.Max(len, Spectrum(n).SpeS.Length)
        Next
        res.Valid = len > 0
        ' The pending-recalculation flag is cleared even when nothing is used. In that case the
        ' result is only marked invalid and its old Spe is left as it was.
        SpecSimCalc = False
        If len = 0 Then Return
        Dim y(len - 1) As Single
        For n = 1 To 10
            If Not PartUsed(n) Then Continue For
            Dim s = Spectrum(n).SpeS, w = PartWeight(n)
            ' A shorter part adds only to its own first s.Length entries; the rest of y is
            ' untouched by it.
            For k = 0 To s.Length - 1
                y(k) += CSng(w * s(k))
            Next
        Next
        ' The per-second sum is scaled by the current spectrum's live time, or by 1 when there is
        ' no valid current spectrum. For example, 0.5/s with LT 600 gives 300.
        Dim lt = If(SpeCur.Valid, SpeCur.LT, 1)
        For k = 0 To len - 1
            y(k) *= CSng(lt)
        Next
        res.Spe = y
        res.LT = lt
        res.Count = y.Sum(Function(c) CDbl(c))
        res.Recalc = True
        Sim_Values()
    End Sub

    ''' <summary>Each part's value in its label: weight times the factors, per kg with Value/kg.</summary>
    Friend Sub Sim_Values()
        For n = 2 To 10
            ' IsoFactor is indexed from 0, so row 2 uses IsoFactor(0). For example, weight 3 with
            ' both factors 1 gives 3·IsoFactor.
            Dim v = PartWeight(n) * txt_GeoF.NumericValue * txt_Other.NumericValue * Form_Main.IsoFactor(n - 2)
            ' txt_Weight is in grams, so 500 g divides by 0.5 and doubles the value.
            If btn_Sim_Value.Checked Then v /= txt_Weight.NumericValue / 1000.0R
            ValueLbl(n).Text = Sdigits(v, 3)
        Next
    End Sub

    ''' <summary>
    ''' Refreshes the labels and marks the simulation for recalculation. It redraws only while
    ''' Active is checked.
    ''' </summary>
    Private Sub SimRedraw()
        Sim_Values()
        SpecSimCalc = True
        If btn_Active.Checked Then Redraw(False)
    End Sub

    Private Sub btn_Active_ClickButtonArea(Sender As Object, e As EventArgs) Handles btn_Active.ClickButtonArea
        ' Showing or hiding the result also marks it for recalculation.
        Spectrum(SpecSimResult).Show = btn_Active.Checked
        SpecSimCalc = True
        Redraw(False)
    End Sub

    Private Sub txt_Sim_Width_TextChanged(sender As Object, e As EventArgs) Handles txt_Sim_Width.TextChanged
        If Not EventsAreEnabled Then Return
        With Spectrum(SpecSimResult)
            .GraphWidth = txt_Sim_Width.NumericValueInteger
            ' A new pen is built because its width is fixed when the pen is created.
            .pen = New Pen(.GraphColor, .GraphWidth)
        End With
        Redraw(False)
    End Sub

#End Region

#Region "Parts"

    ''' <summary>Shows part n; for BG and Ref1..3 also makes the simulated spectrum use it.</summary>
    Private Sub btn_Show_MouseClick(sender As Object, e As MouseEventArgs) Handles btn_S2.MouseClick, btn_S3.MouseClick,
            btn_S4.MouseClick, btn_S5.MouseClick, btn_S6.MouseClick, btn_S7.MouseClick, btn_BG.MouseClick,
            btn_Refx1.MouseClick, btn_Refx2.MouseClick, btn_Refx3.MouseClick
        Dim b = CType(sender, CustomControlsLib.MyButton)
        ' The designer stores the row number in each button's AccessibleName.
        Dim n = CInt(b.AccessibleName)
        Dim s = Spectrum(n)
        ' A part not yet loaded is loaded on demand from "<Name>.tms" in DataDir, if that file
        ' exists.
        If Not s.Valid AndAlso FileExists(IO.Path.Combine(DataDir, s.Name & ".tms")) Then s.Load(Nothing, True, True)
        ' If loading did not make the spectrum valid, the button is unchecked, so an empty
        ' spectrum is never shown or used.
        If Not s.Valid Then b.Checked = False
        s.Show = b.Checked
        ' BG and Ref1..3 also set the spectrometer's reference use and its buttons, with the same
        ' index mapping as PartUsed.
        If n = 1 Or n >= 8 Then
            Spectrometer.UseReference(If(n = 1, 0, n - 7)) = b.Checked
            Refs_btns(If(n = 1, 0, n - 7)).Checked = b.Checked
        End If
        ' Keeps the buffer form's show button in step when that form displays this same row.
        If Form_buffer.Visible AndAlso Form_buffer.N = n Then Form_buffer.btn_Buf_Show.Checked = b.Checked
        SpecSimCalc = True
        Redraw(False)
    End Sub

    ''' <summary>The coefficient's slider: 10^(value/250), so ±1000 spans 1E-4..1E4.</summary>
    Private Sub tk_Coef_Scroll(sender As Object, e As EventArgs) Handles tk_S2.Scroll, tk_S3.Scroll, tk_S4.Scroll, tk_S5.Scroll,
            tk_S6.Scroll, tk_S7.Scroll, tk_BG.Scroll, tk_Refx1.Scroll, tk_Refx2.Scroll, tk_Refx3.Scroll
        Dim t = CType(sender, TrackBar)
        ' For example, slider 250 gives 10, 0 gives 1, and -500 gives 0.01.
        CoefTxt(CInt(t.AccessibleName)).NumericValue = Math.Round(10 ^ (t.Value / 250.0R), 3)
    End Sub

    Private Sub txt_Coef_TextChanged(sender As Object, e As EventArgs) Handles txt_S2.TextChanged, txt_S3.TextChanged,
            txt_S4.TextChanged, txt_S5.TextChanged, txt_S6.TextChanged, txt_S7.TextChanged, txt_BG.TextChanged,
            txt_Refx1.TextChanged, txt_Refx2.TextChanged, txt_Refx3.TextChanged
        If Not EventsAreEnabled Then Return
        Dim t = CType(sender, CustomControlsLib.MyTextBox)
        Dim n = CInt(t.AccessibleName)
        Dim v = t.NumericValue
        Dim tk = CoefTk(n)
        ' This is the slider's inverse: v = 10 gives 250. Zero or negative v has no logarithm, so
        ' it goes to Minimum. Large values are clamped, so 1E5 (1250) becomes 1000.
        tk.Value = If(v <= 0, tk.Minimum, CInt(Math.Max(tk.Minimum, Math.Min(tk.Maximum, 250 * Math.Log10(v)))))
        ' The slider is highlighted whenever the coefficient differs from 1.
        tk.BackColor = If(tk.Value = 0, SystemColors.Control, HighlightColor)
        ' A change to Cs137 (row 3) is pushed on to Cs134 while the lock is on.
        If n = 3 Then LockCs()
        SimRedraw()
    End Sub

    Private Sub txt_F_TextChanged(sender As Object, e As EventArgs) Handles txt_F2.TextChanged, txt_F3.TextChanged, txt_F4.TextChanged,
            txt_F5.TextChanged, txt_F6.TextChanged, txt_F7.TextChanged, txt_F_Refx1.TextChanged, txt_F_Refx2.TextChanged, txt_F_Refx3.TextChanged,
            txt_Weight.TextChanged, txt_GeoF.TextChanged, txt_Other.TextChanged
        If Not EventsAreEnabled Then Return
        SimRedraw()
    End Sub

    Private Sub btn_C_MouseClick(sender As Object, e As MouseEventArgs) Handles btn_C1.MouseClick, btn_C2.MouseClick, btn_C3.MouseClick,
            btn_C4.MouseClick, btn_C5.MouseClick, btn_C6.MouseClick, btn_C7.MouseClick, btn_C8.MouseClick, btn_C9.MouseClick, btn_C10.MouseClick
        Dim n = CInt(CType(sender, Control).AccessibleName)
        ' Hands the row number to the colour picker through its SpectrumSlot mapping.
        Form_color.Pick(Form_color.SpectrumSlot(n))
    End Sub

    ''' <summary>A right click restores the factory value, kept in AccessibleDescription.</summary>
    Private Sub txt_right_MouseDown(sender As Object, e As MouseEventArgs) Handles txt_S2.MouseDown, txt_S3.MouseDown, txt_S4.MouseDown,
            txt_S5.MouseDown, txt_S6.MouseDown, txt_S7.MouseDown, txt_BG.MouseDown, txt_Refx1.MouseDown, txt_Refx2.MouseDown,
            txt_Refx3.MouseDown, txt_F2.MouseDown, txt_F3.MouseDown, txt_F4.MouseDown, txt_F5.MouseDown, txt_F6.MouseDown,
            txt_F7.MouseDown, txt_F_Refx1.MouseDown, txt_F_Refx2.MouseDown, txt_F_Refx3.MouseDown, txt_A.MouseDown, txt_B.MouseDown,
            txt_C.MouseDown, txt_Weight.MouseDown, txt_GeoF.MouseDown, txt_Other.MouseDown, txt_CsRatio.MouseDown, txt_Sim_Width.MouseDown
        If e.Button <> MouseButtons.Right Then Return
        Dim Box = CType(sender, CustomControlsLib.MyTextBox)
        ' For example, txt_Weight returns to 1000 and txt_B to 1.
        Box.Text = Box.AccessibleDescription
        Box.Focus()
    End Sub

    Private Sub txt_Enter(sender As Object, e As EventArgs) Handles txt_S2.Enter, txt_S3.Enter, txt_S4.Enter, txt_S5.Enter, txt_S6.Enter,
            txt_S7.Enter, txt_BG.Enter, txt_Refx1.Enter, txt_Refx2.Enter, txt_Refx3.Enter, txt_F2.Enter, txt_F3.Enter, txt_F4.Enter,
            txt_F5.Enter, txt_F6.Enter, txt_F7.Enter, txt_F_Refx1.Enter, txt_F_Refx2.Enter, txt_F_Refx3.Enter, txt_A.Enter, txt_B.Enter,
            txt_C.Enter, txt_Weight.Enter, txt_GeoF.Enter, txt_Other.Enter, txt_CsRatio.Enter, txt_Sim_Width.Enter
        txt_num_enter(sender)
    End Sub

    Private Sub txt_Leave(sender As Object, e As EventArgs) Handles txt_S2.Leave, txt_S3.Leave, txt_S4.Leave, txt_S5.Leave, txt_S6.Leave,
            txt_S7.Leave, txt_BG.Leave, txt_Refx1.Leave, txt_Refx2.Leave, txt_Refx3.Leave, txt_F2.Leave, txt_F3.Leave, txt_F4.Leave,
            txt_F5.Leave, txt_F6.Leave, txt_F7.Leave, txt_F_Refx1.Leave, txt_F_Refx2.Leave, txt_F_Refx3.Leave, txt_A.Leave, txt_B.Leave,
            txt_C.Leave, txt_Weight.Leave, txt_GeoF.Leave, txt_Other.Leave, txt_CsRatio.Leave, txt_Sim_Width.Leave
        txt_num_leave(sender)
    End Sub

#End Region

#Region "Cs lock, value and library"

    ''' <summary>While locked, Cs134's coefficient is Cs137's times the ratio.</summary>
    Private Sub LockCs()
        ' For example, Cs137 2.0 with ratio 0.5 sets Cs134 to 1.0. Nothing changes while the lock
        ' is off.
        If btn_LockCs.Checked Then txt_S4.NumericValue = Math.Round(txt_S3.NumericValue * txt_CsRatio.NumericValue, 3)
    End Sub

    Private Sub btn_LockCs_ClickButtonArea(Sender As Object, e As EventArgs) Handles btn_LockCs.ClickButtonArea
        LockCs()
    End Sub

    Private Sub txt_CsRatio_TextChanged(sender As Object, e As EventArgs) Handles txt_CsRatio.TextChanged
        If Not EventsAreEnabled Then Return
        LockCs()
    End Sub

    Private Sub btn_Sim_Value_ClickButtonArea(Sender As Object, e As EventArgs) Handles btn_Sim_Value.ClickButtonArea
        ' The designer does not make this a check button, so the handler toggles the state itself.
        btn_Sim_Value.Checked = Not btn_Sim_Value.Checked
        Sim_Values()
    End Sub

    ''' <summary>The boxes whose values the library keeps.</summary>
    Private Function LibBoxes() As IEnumerable(Of CustomControlsLib.MyTextBox)
        ' The order is CoefTxt 1..10, then FacTxt 2..10, then the eight single boxes. The Skips
        ' drop the unused index 0 and BG's empty factor slot.
        Return CoefTxt.Skip(1).Concat(FacTxt.Skip(2)).Concat({txt_A, txt_B, txt_C, txt_Weight, txt_GeoF, txt_Other, txt_CsRatio, txt_Sim_Width})
    End Function

    Private Sub btn_SaveLib_ClickButtonArea(Sender As Object, e As EventArgs) Handles btn_SaveLib.ClickButtonArea
        ' Invariant culture keeps "." as the decimal separator in every locale, so a library saved
        ' under one locale loads under another.
        Dim lines = LibBoxes().Select(Function(t) t.Name & "=" & t.NumericValue.ToString(Globalization.CultureInfo.InvariantCulture)).ToList
        lines.Add("btn_LockCs=" & btn_LockCs.Checked.ToString)
        ' The file name comes from the button's AccessibleName. Any existing file is overwritten.
        IO.File.WriteAllLines(IO.Path.Combine(DataDir, btn_SaveLib.AccessibleName), lines)
    End Sub

    Private Sub btn_LoadLib_ClickButtonArea(Sender As Object, e As EventArgs) Handles btn_LoadLib.ClickButtonArea
        Dim library = Read_INI(IO.Path.Combine(DataDir, btn_LoadLib.AccessibleName))
        ' An empty result is treated as a missing library.
        If library.Count = 0 Then MsgBox("No library " & btn_LoadLib.AccessibleName & " in " & DataDir) : Return
        If library.ContainsKey("btn_LockCs") Then btn_LockCs.Checked = CBool(library("btn_LockCs"))
        For Each t In LibBoxes()
            ' Boxes whose names are absent from the file keep their current values.
            If library.ContainsKey(t.Name) Then t.NumericValue = Double.Parse(library(t.Name), Globalization.CultureInfo.InvariantCulture)
        Next
    End Sub

#End Region

#Region "Calibration for SpecSim"

    ''' <summary>E = C + B·Ef + A·1E-7·Ef², Ef the energy of the fixed grid, applied to the simulated spectrum.</summary>
    Private Sub txt_Calib_TextChanged(sender As Object, e As EventArgs) Handles txt_A.TextChanged, txt_B.TextChanged, txt_C.TextChanged
        If Not EventsAreEnabled OrElse Busy Then Return
        Busy = True
        Dim B = txt_B.NumericValue
        ' This is the slider's inverse: B = 1 gives 0, B = 13.25 gives 500, B = 50 gives 1000 and
        ' B = 0.02 gives -1000.
        B = If(B >= 1, Math.Sqrt((B - 1) / 49) * 1000, -Math.Sqrt((1 / B - 1) / 49) * 1000)
        tk_B.Value = CInt(Math.Max(-1000, Math.Min(1000, B)))
        tk_B.BackColor = If(tk_B.Value = 0, SystemColors.Control, HighlightColor)
        Busy = False
        With Spectrum(SpecSimResult)
            .CalibC = CSng(txt_C.NumericValue)
            ' Scaling B by FixedEnergyStep, and A by its square, makes the stored terms equal B·Ef
            ' and A·1E-7·Ef² when applied to a grid index k with Ef = k·FixedEnergyStep.
            .CalibB = CSng(txt_B.NumericValue * FixedEnergyStep)
            ' For example, A = 10 at Ef = 1000 keV adds 10·1E-7·1E6 = 1 keV.
            .CalibA = CSng(txt_A.NumericValue / 10000000.0R * FixedEnergyStep * FixedEnergyStep)
            .Recalc = True
        End With
        If btn_Active.Checked Then Redraw(False)
    End Sub

    Private Sub tk_B_Scroll(sender As Object, e As EventArgs) Handles tk_B.Scroll
        If Busy Then Return
        Busy = True
        ' For example, slider 500 gives X = 12.25, so B = 13.25. Slider -500 gives 1/13.25,
        ' rounded to 0.075.
        Dim X = (tk_B.Value / 1000.0R) ^ 2 * 49.0R
        txt_B.NumericValue = Math.Round(If(tk_B.Value >= 0, 1 + X, 1 / (1 + X)), 3)
        Busy = False
        ' Busy is already cleared, so this call updates the calibration. It also re-places the
        ' slider from the rounded B.
        txt_Calib_TextChanged(txt_B, e)
    End Sub

#End Region

End Class
