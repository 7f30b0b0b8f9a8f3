<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_chkbox
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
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

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DesignerRectTracker3 As CustomControlsLib.DesignerRectTracker = New CustomControlsLib.DesignerRectTracker()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_chkbox))
        Dim ColorFillBlend1 As CustomControlsLib.cBlendItems = New CustomControlsLib.cBlendItems()
        Dim ColorFillBlend2 As CustomControlsLib.cBlendItems = New CustomControlsLib.cBlendItems()
        Dim DesignerRectTracker4 As CustomControlsLib.DesignerRectTracker = New CustomControlsLib.DesignerRectTracker()
        Me.Group_Adv = New System.Windows.Forms.GroupBox()
        Me.cbox = New System.Windows.Forms.CheckedListBox()
        Me.btn_chkbox_select = New CustomControlsLib.MyButton()
        Me.Group_Adv.SuspendLayout()
        Me.SuspendLayout()
        '
        'Group_Adv
        '
        Me.Group_Adv.AccessibleName = "10"
        Me.Group_Adv.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.Group_Adv.Controls.Add(Me.cbox)
        Me.Group_Adv.Controls.Add(Me.btn_chkbox_select)
        Me.Group_Adv.ForeColor = System.Drawing.Color.Navy
        Me.Group_Adv.Location = New System.Drawing.Point(3, -3)
        Me.Group_Adv.Name = "Group_Adv"
        Me.Group_Adv.Size = New System.Drawing.Size(410, 277)
        Me.Group_Adv.TabIndex = 79
        Me.Group_Adv.TabStop = False
        '
        'cbox
        '
        Me.cbox.FormattingEnabled = True
        Me.cbox.Location = New System.Drawing.Point(9, 16)
        Me.cbox.Name = "cbox"
        Me.cbox.Size = New System.Drawing.Size(395, 229)
        Me.cbox.TabIndex = 392
        '
        'btn_chkbox_select
        '
        Me.btn_chkbox_select.AccessibleName = "1"
        Me.btn_chkbox_select.BorderColor = System.Drawing.Color.Gray
        DesignerRectTracker3.IsActive = False
        DesignerRectTracker3.TrackerRectangle = CType(resources.GetObject("DesignerRectTracker3.TrackerRectangle"), System.Drawing.RectangleF)
        Me.btn_chkbox_select.CenterPtTracker = DesignerRectTracker3
        ColorFillBlend1.iColor = New System.Drawing.Color() {System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(192, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(140, Byte), Integer))}
        ColorFillBlend1.iPoint = New Single() {0!, 0.5017921!, 1.0!}
        Me.btn_chkbox_select.ColorFillBlend = ColorFillBlend1
        ColorFillBlend2.iColor = New System.Drawing.Color() {System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))}
        ColorFillBlend2.iPoint = New Single() {0!, 0.3309608!, 1.0!}
        Me.btn_chkbox_select.ColorFillBlendChecked = ColorFillBlend2
        Me.btn_chkbox_select.ColorFillSolid = System.Drawing.SystemColors.Control
        Me.btn_chkbox_select.ColorFillSolidChecked = System.Drawing.SystemColors.Control
        Me.btn_chkbox_select.Corners.All = CType(6, Short)
        Me.btn_chkbox_select.Corners.LowerLeft = CType(6, Short)
        Me.btn_chkbox_select.Corners.LowerRight = CType(6, Short)
        Me.btn_chkbox_select.Corners.UpperLeft = CType(6, Short)
        Me.btn_chkbox_select.Corners.UpperRight = CType(6, Short)
        Me.btn_chkbox_select.DimFactorGray = -10
        Me.btn_chkbox_select.DimFactorOver = 30
        Me.btn_chkbox_select.FillType = CustomControlsLib.MyButton.eFillType.LinearVertical
        Me.btn_chkbox_select.FillTypeChecked = CustomControlsLib.MyButton.eFillType.LinearVertical
        Me.btn_chkbox_select.FocalPoints.CenterPtX = 0.0!
        Me.btn_chkbox_select.FocalPoints.CenterPtY = 0.4074074!
        Me.btn_chkbox_select.FocalPoints.FocusPtX = 0.0!
        Me.btn_chkbox_select.FocalPoints.FocusPtY = 0.0!
        Me.btn_chkbox_select.FocalPointsChecked.CenterPtX = 0.0!
        Me.btn_chkbox_select.FocalPointsChecked.CenterPtY = 1.0!
        Me.btn_chkbox_select.FocalPointsChecked.FocusPtX = 0.0!
        Me.btn_chkbox_select.FocalPointsChecked.FocusPtY = 0.0!
        DesignerRectTracker4.IsActive = False
        DesignerRectTracker4.TrackerRectangle = CType(resources.GetObject("DesignerRectTracker4.TrackerRectangle"), System.Drawing.RectangleF)
        Me.btn_chkbox_select.FocusPtTracker = DesignerRectTracker4
        Me.btn_chkbox_select.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_chkbox_select.ForeColorChecked = System.Drawing.Color.Black
        Me.btn_chkbox_select.Image = Nothing
        Me.btn_chkbox_select.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_chkbox_select.ImageIndex = 0
        Me.btn_chkbox_select.ImageSize = New System.Drawing.Size(16, 16)
        Me.btn_chkbox_select.Interval = 1
        Me.btn_chkbox_select.Location = New System.Drawing.Point(314, 252)
        Me.btn_chkbox_select.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btn_chkbox_select.Name = "btn_chkbox_select"
        Me.btn_chkbox_select.Shape = CustomControlsLib.MyButton.eShape.Rectangle
        Me.btn_chkbox_select.SideImage = Nothing
        Me.btn_chkbox_select.SideImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_chkbox_select.SideImageSize = New System.Drawing.Size(32, 32)
        Me.btn_chkbox_select.Size = New System.Drawing.Size(90, 18)
        Me.btn_chkbox_select.TabIndex = 391
        Me.btn_chkbox_select.Text = "Select"
        Me.btn_chkbox_select.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_chkbox_select.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btn_chkbox_select.TextMargin = New System.Windows.Forms.Padding(0)
        Me.btn_chkbox_select.TextShadow = System.Drawing.Color.Transparent
        Me.btn_chkbox_select.TextShadowChecked = System.Drawing.Color.Empty
        '
        'Form_chkbox
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(417, 276)
        Me.Controls.Add(Me.Group_Adv)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(433, 314)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(433, 314)
        Me.Name = "Form_chkbox"
        Me.Text = "Please select"
        Me.Group_Adv.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Group_Adv As System.Windows.Forms.GroupBox
    Friend WithEvents cbox As System.Windows.Forms.CheckedListBox
    Friend WithEvents btn_chkbox_select As CustomControlsLib.MyButton
End Class
