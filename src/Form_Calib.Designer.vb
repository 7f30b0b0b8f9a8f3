#Region "Imports"

Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms

#End Region 'Imports

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_Calib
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
        Me.components = New System.ComponentModel.Container()
        Dim ResourceManager_Form_Calib As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_Calib))
        Dim cBlendItems1 As CustomControlsLib.cBlendItems = New CustomControlsLib.cBlendItems()
        Dim cBlendItems2 As CustomControlsLib.cBlendItems = New CustomControlsLib.cBlendItems()
        Dim DesignerRectTracker1 As CustomControlsLib.DesignerRectTracker = New CustomControlsLib.DesignerRectTracker()
        Dim DesignerRectTracker2 As CustomControlsLib.DesignerRectTracker = New CustomControlsLib.DesignerRectTracker()
        Me.Group_Adv = New System.Windows.Forms.GroupBox()
        Me.btn_Active = New CustomControlsLib.MyButton()
        Me.lbl_Calib_F = New System.Windows.Forms.Label()
        Me.lbl_Calib_B = New System.Windows.Forms.Label()
        Me.lbl_Calib_A = New System.Windows.Forms.Label()
        Me.lbl_BS_Info = New System.Windows.Forms.Label()
        Me.lbl_Calib_C = New System.Windows.Forms.Label()
        Me.txt_B = New CustomControlsLib.MyTextBox()
        Me.txt_A = New CustomControlsLib.MyTextBox()
        Me.txt_C = New CustomControlsLib.MyTextBox()
        Me.tk_C = New System.Windows.Forms.TrackBar()
        Me.tk_B = New System.Windows.Forms.TrackBar()
        Me.tk_A = New System.Windows.Forms.TrackBar()
        Me.Group_Adv.SuspendLayout()
        CType(Me.tk_C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tk_B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tk_A, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Group_Adv
        '
        Me.Group_Adv.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.Group_Adv.Controls.Add(Me.btn_Active)
        Me.Group_Adv.Controls.Add(Me.lbl_Calib_F)
        Me.Group_Adv.Controls.Add(Me.lbl_Calib_B)
        Me.Group_Adv.Controls.Add(Me.lbl_Calib_A)
        Me.Group_Adv.Controls.Add(Me.lbl_BS_Info)
        Me.Group_Adv.Controls.Add(Me.lbl_Calib_C)
        Me.Group_Adv.Controls.Add(Me.txt_B)
        Me.Group_Adv.Controls.Add(Me.txt_A)
        Me.Group_Adv.Controls.Add(Me.txt_C)
        Me.Group_Adv.Controls.Add(Me.tk_C)
        Me.Group_Adv.Controls.Add(Me.tk_B)
        Me.Group_Adv.Controls.Add(Me.tk_A)
        Me.Group_Adv.ForeColor = System.Drawing.Color.Navy
        Me.Group_Adv.Location = New System.Drawing.Point(3, -3)
        Me.Group_Adv.Name = "Group_Adv"
        Me.Group_Adv.Size = New System.Drawing.Size(156, 191)
        Me.Group_Adv.TabIndex = 76
        Me.Group_Adv.TabStop = False
        '
        'btn_Active
        '
        Me.btn_Active.AccessibleName = "1"
        Me.btn_Active.BorderColor = System.Drawing.Color.Gray
        DesignerRectTracker1.IsActive = False
        DesignerRectTracker1.TrackerRectangle = CType(ResourceManager_Form_Calib.GetObject("DesignerRectTracker1.TrackerRectangle"), System.Drawing.RectangleF)
        Me.btn_Active.CenterPtTracker = DesignerRectTracker1
        cBlendItems1.iColor = New System.Drawing.Color(2) {System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(192, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(140, Byte), Integer))}
        cBlendItems1.iPoint = New Single(2) {0!, 0.5017921!, 1!}
        Me.btn_Active.ColorFillBlend = cBlendItems1
        cBlendItems2.iColor = New System.Drawing.Color(2) {System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))}
        cBlendItems2.iPoint = New Single(2) {0!, 0.3309608!, 1!}
        Me.btn_Active.ColorFillBlendChecked = cBlendItems2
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
        DesignerRectTracker2.IsActive = False
        DesignerRectTracker2.TrackerRectangle = CType(ResourceManager_Form_Calib.GetObject("DesignerRectTracker2.TrackerRectangle"), System.Drawing.RectangleF)
        Me.btn_Active.FocusPtTracker = DesignerRectTracker2
        Me.btn_Active.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Active.ForeColorChecked = System.Drawing.Color.Black
        Me.btn_Active.Image = Nothing
        Me.btn_Active.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_Active.ImageIndex = 0
        Me.btn_Active.ImageSize = New System.Drawing.Size(16, 16)
        Me.btn_Active.Interval = 8
        Me.btn_Active.Location = New System.Drawing.Point(71, 162)
        Me.btn_Active.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btn_Active.Name = "btn_Active"
        Me.btn_Active.Shape = CustomControlsLib.MyButton.eShape.Rectangle
        Me.btn_Active.SideImage = Nothing
        Me.btn_Active.SideImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_Active.SideImageSize = New System.Drawing.Size(32, 32)
        Me.btn_Active.Size = New System.Drawing.Size(75, 18)
        Me.btn_Active.TabIndex = 40
        Me.btn_Active.Text = "Active"
        Me.btn_Active.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_Active.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btn_Active.TextMargin = New System.Windows.Forms.Padding(0)
        Me.btn_Active.TextShadow = System.Drawing.Color.Transparent
        Me.btn_Active.TextShadowChecked = System.Drawing.Color.Empty
        '
        'lbl_Calib_F
        '
        Me.lbl_Calib_F.AutoSize = True
        Me.lbl_Calib_F.Location = New System.Drawing.Point(3, 16)
        Me.lbl_Calib_F.Name = "lbl_Calib_F"
        Me.lbl_Calib_F.Size = New System.Drawing.Size(130, 13)
        Me.lbl_Calib_F.TabIndex = 68
        Me.lbl_Calib_F.Text = "   E (keV) = C + Bx + Ax^2"
        '
        'lbl_Calib_B
        '
        Me.lbl_Calib_B.AutoSize = True
        Me.lbl_Calib_B.Location = New System.Drawing.Point(51, 39)
        Me.lbl_Calib_B.Name = "lbl_Calib_B"
        Me.lbl_Calib_B.Size = New System.Drawing.Size(45, 13)
        Me.lbl_Calib_B.TabIndex = 67
        Me.lbl_Calib_B.Text = "B: slope"
        '
        'lbl_Calib_A
        '
        Me.lbl_Calib_A.AutoSize = True
        Me.lbl_Calib_A.Location = New System.Drawing.Point(100, 39)
        Me.lbl_Calib_A.Name = "lbl_Calib_A"
        Me.lbl_Calib_A.Size = New System.Drawing.Size(52, 13)
        Me.lbl_Calib_A.TabIndex = 66
        Me.lbl_Calib_A.Text = "A: tail E-7"
        '
        'lbl_BS_Info
        '
        Me.lbl_BS_Info.AutoSize = True
        Me.lbl_BS_Info.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl_BS_Info.Location = New System.Drawing.Point(68, 100)
        Me.lbl_BS_Info.Name = "lbl_BS_Info"
        Me.lbl_BS_Info.Size = New System.Drawing.Size(0, 13)
        Me.lbl_BS_Info.TabIndex = 27
        '
        'lbl_Calib_C
        '
        Me.lbl_Calib_C.AutoSize = True
        Me.lbl_Calib_C.Location = New System.Drawing.Point(7, 39)
        Me.lbl_Calib_C.Name = "lbl_Calib_C"
        Me.lbl_Calib_C.Size = New System.Drawing.Size(46, 13)
        Me.lbl_Calib_C.TabIndex = 65
        Me.lbl_Calib_C.Text = "C: offset"
        '
        'txt_B
        '
        Me.txt_B.AccessibleName = "1"
        Me.txt_B.ArrowsIncrement = 0.001R
        Me.txt_B.BackColor_Over = System.Drawing.SystemColors.Window
        Me.txt_B.Decimals = 3
        Me.txt_B.Increment = 0.01R
        Me.txt_B.Location = New System.Drawing.Point(56, 55)
        Me.txt_B.MaxValue = 50R
        Me.txt_B.MinValue = 0.02R
        Me.txt_B.Name = "txt_B"
        Me.txt_B.NumericValue = 1.0R
        Me.txt_B.NumericValueInteger = 1
        Me.txt_B.RectangleColor = System.Drawing.Color.Transparent
        Me.txt_B.RectangleStyle = System.Windows.Forms.ButtonBorderStyle.None
        Me.txt_B.RoundingStep = 0.0R
        Me.txt_B.ShadowColor = System.Drawing.Color.Transparent
        Me.txt_B.Size = New System.Drawing.Size(39, 20)
        Me.txt_B.TabIndex = 20
        Me.txt_B.Text = "1"
        Me.txt_B.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_A
        '
        Me.txt_A.AccessibleDescription = "0"
        Me.txt_A.AccessibleName = "0"
        Me.txt_A.ArrowsIncrement = 1.0R
        Me.txt_A.BackColor_Over = System.Drawing.SystemColors.Window
        Me.txt_A.Increment = 1.0R
        Me.txt_A.Location = New System.Drawing.Point(98, 55)
        Me.txt_A.MaxValue = 2000R
        Me.txt_A.MinValue = -2000R
        Me.txt_A.Name = "txt_A"
        Me.txt_A.NumericValue = 0.0R
        Me.txt_A.RectangleColor = System.Drawing.Color.Transparent
        Me.txt_A.RectangleStyle = System.Windows.Forms.ButtonBorderStyle.None
        Me.txt_A.RoundingStep = 1.0R
        Me.txt_A.ShadowColor = System.Drawing.Color.Transparent
        Me.txt_A.Size = New System.Drawing.Size(50, 20)
        Me.txt_A.TabIndex = 30
        Me.txt_A.Text = "0"
        Me.txt_A.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_C
        '
        Me.txt_C.AccessibleName = "0"
        Me.txt_C.ArrowsIncrement = 1.0R
        Me.txt_C.BackColor_Over = System.Drawing.SystemColors.Window
        Me.txt_C.Decimals = 1
        Me.txt_C.Increment = 1.0R
        Me.txt_C.Location = New System.Drawing.Point(9, 55)
        Me.txt_C.MaxValue = 500R
        Me.txt_C.MinValue = -500R
        Me.txt_C.Name = "txt_C"
        Me.txt_C.NumericValue = 0.0R
        Me.txt_C.RectangleColor = System.Drawing.Color.Transparent
        Me.txt_C.RectangleStyle = System.Windows.Forms.ButtonBorderStyle.None
        Me.txt_C.RoundingStep = 0.0R
        Me.txt_C.ShadowColor = System.Drawing.Color.Transparent
        Me.txt_C.Size = New System.Drawing.Size(45, 20)
        Me.txt_C.TabIndex = 10
        Me.txt_C.Text = "0"
        Me.txt_C.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tk_C
        '
        Me.tk_C.AccessibleDescription = "2"
        Me.tk_C.AccessibleName = "0"
        Me.tk_C.AutoSize = False
        Me.tk_C.LargeChange = 10
        Me.tk_C.Location = New System.Drawing.Point(12, 71)
        Me.tk_C.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.tk_C.Maximum = 1000
        Me.tk_C.Minimum = -1000
        Me.tk_C.Name = "tk_C"
        Me.tk_C.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.tk_C.Size = New System.Drawing.Size(31, 89)
        Me.tk_C.TabIndex = 110
        Me.tk_C.TickFrequency = 200
        Me.tk_C.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        '
        'tk_B
        '
        Me.tk_B.AccessibleDescription = "1"
        Me.tk_B.AccessibleName = "1"
        Me.tk_B.AutoSize = False
        Me.tk_B.LargeChange = 10
        Me.tk_B.Location = New System.Drawing.Point(57, 71)
        Me.tk_B.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.tk_B.Maximum = 1000
        Me.tk_B.Minimum = -1000
        Me.tk_B.Name = "tk_B"
        Me.tk_B.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.tk_B.Size = New System.Drawing.Size(31, 89)
        Me.tk_B.TabIndex = 120
        Me.tk_B.TickFrequency = 200
        Me.tk_B.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        '
        'tk_A
        '
        Me.tk_A.AccessibleDescription = "0"
        Me.tk_A.AccessibleName = "0"
        Me.tk_A.AutoSize = False
        Me.tk_A.LargeChange = 10
        Me.tk_A.Location = New System.Drawing.Point(102, 71)
        Me.tk_A.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.tk_A.Maximum = 2000
        Me.tk_A.Minimum = -2000
        Me.tk_A.Name = "tk_A"
        Me.tk_A.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.tk_A.Size = New System.Drawing.Size(31, 89)
        Me.tk_A.TabIndex = 130
        Me.tk_A.TickFrequency = 500
        Me.tk_A.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        '
        'Form_Calib
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(161, 189)
        Me.Controls.Add(Me.Group_Adv)
        Me.Icon = CType(ResourceManager_Form_Calib.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(177, 227)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(177, 227)
        Me.Name = "Form_Calib"
        Me.ShowInTaskbar = False
        Me.Text = "Calibration"
        Me.Group_Adv.ResumeLayout(False)
        Me.Group_Adv.PerformLayout()
        CType(Me.tk_C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tk_B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tk_A, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Group_Adv As System.Windows.Forms.GroupBox
    Friend WithEvents lbl_Calib_F As System.Windows.Forms.Label
    Friend WithEvents lbl_Calib_B As System.Windows.Forms.Label
    Friend WithEvents lbl_Calib_A As System.Windows.Forms.Label
    Friend WithEvents lbl_BS_Info As System.Windows.Forms.Label
    Friend WithEvents lbl_Calib_C As System.Windows.Forms.Label
    Friend WithEvents txt_B As CustomControlsLib.MyTextBox
    Friend WithEvents txt_A As CustomControlsLib.MyTextBox
    Friend WithEvents txt_C As CustomControlsLib.MyTextBox
    Friend WithEvents tk_C As System.Windows.Forms.TrackBar
    Friend WithEvents tk_B As System.Windows.Forms.TrackBar
    Friend WithEvents tk_A As System.Windows.Forms.TrackBar
    Friend WithEvents btn_Active As CustomControlsLib.MyButton
End Class
