' Stand-in for the control library the program was built with: its button, drawn on solid or
' blend colours, with a checked state of its own.
Imports System.Drawing.Drawing2D

Namespace CustomControlsLib

    Public Class MyButton
        Inherits Control

        Public Enum eFillType
            Solid
            LinearVertical
        End Enum

        Public Enum eShape
            Rectangle
            Ellipse
        End Enum

        ''' <summary>Raised by a click on the button, after CheckButton has flipped Checked.</summary>
        Public Event ClickButtonArea(ByVal Sender As Object, ByVal e As EventArgs)

        Private mChecked As Boolean
        Private mBorderColor As Color = Color.Gray

        Public Property CheckButton As Boolean
        Public Property ColorFillSolid As Color = SystemColors.Control
        Public Property ColorFillSolidChecked As Color = Color.FromArgb(255, 200, 120)
        Public Property ColorFillBlend As cBlendItems
        Public Property ColorFillBlendChecked As cBlendItems
        Public Property FillType As eFillType = eFillType.Solid
        Public Property FillTypeChecked As eFillType = eFillType.Solid
        Public Property Shape As eShape = eShape.Rectangle
        Public Property ForeColorChecked As Color = Color.Black
        Public Property TextAlign As ContentAlignment = ContentAlignment.MiddleCenter

        ' Kept for the designer; they do not change the drawing.
        Public Property CenterPtTracker As DesignerRectTracker
        Public Property FocusPtTracker As DesignerRectTracker
        Public Property Corners As New cCorners
        Public Property FocalPoints As New cFocalPoints
        Public Property FocalPointsChecked As New cFocalPoints
        Public Property DimFactorGray As Integer
        Public Property DimFactorOver As Integer
        Public Property Image As Image
        Public Property ImageAlign As ContentAlignment
        Public Property ImageIndex As Integer
        Public Property ImageSize As Size
        Public Property Interval As Integer
        Public Property SideImage As Image
        Public Property SideImageAlign As ContentAlignment
        Public Property SideImageSize As Size
        Public Property TextImageRelation As TextImageRelation
        Public Property TextMargin As Padding
        Public Property TextShadow As Color
        Public Property TextShadowChecked As Color

        Public Sub New()
            SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or
                     ControlStyles.ResizeRedraw Or ControlStyles.Selectable Or ControlStyles.SupportsTransparentBackColor, True)
            BackColor = Color.Transparent
        End Sub

        Public Property Checked As Boolean
            Get
                Return mChecked
            End Get
            Set(value As Boolean)
                mChecked = value
                Invalidate()
            End Set
        End Property

        Public Property BorderColor As Color
            Get
                Return mBorderColor
            End Get
            Set(value As Color)
                mBorderColor = value
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnClick(e As EventArgs)
            If CheckButton Then Checked = Not Checked
            RaiseEvent ClickButtonArea(Me, e)
            MyBase.OnClick(e)
        End Sub

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            Invalidate()
            MyBase.OnTextChanged(e)
        End Sub

        Protected Overrides Sub OnGotFocus(e As EventArgs)
            Invalidate()
            MyBase.OnGotFocus(e)
        End Sub

        Protected Overrides Sub OnLostFocus(e As EventArgs)
            Invalidate()
            MyBase.OnLostFocus(e)
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Dim g = e.Graphics
            g.SmoothingMode = SmoothingMode.AntiAlias
            Dim r As New Rectangle(0, 0, Width - 1, Height - 1)
            If r.Width < 1 OrElse r.Height < 1 Then Return
            Dim path As New GraphicsPath
            If Shape = eShape.Ellipse Then path.AddEllipse(r) Else path.AddRectangle(r)

            Dim blend = If(Checked, ColorFillBlendChecked, ColorFillBlend)
            Dim fill = If(Checked, FillTypeChecked, FillType)
            Dim brush As Brush
            If fill = eFillType.LinearVertical AndAlso (Checked Or BackColor.A < 255) AndAlso blend IsNot Nothing AndAlso blend.iColor IsNot Nothing AndAlso blend.iColor.Length > 1 Then
                Dim lb As New LinearGradientBrush(r, Color.White, Color.Black, LinearGradientMode.Vertical)
                Dim cb As New ColorBlend(blend.iColor.Length)
                cb.Colors = blend.iColor
                cb.Positions = blend.iPoint
                lb.InterpolationColors = cb
                brush = lb
            Else
                ' A back colour that the program gives the button shows as its fill.
                brush = New SolidBrush(If(Checked, ColorFillSolidChecked, If(BackColor.A = 255, BackColor, ColorFillSolid)))
            End If
            g.FillPath(brush, path)
            brush.Dispose()
            Using p As New Pen(BorderColor, If(Focused, 2, 1))
                g.DrawPath(p, path)
            End Using

            Dim fmt As TextFormatFlags = TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter Or TextFormatFlags.SingleLine Or TextFormatFlags.NoPrefix
            Dim fore As Color = If(Not Enabled, SystemColors.GrayText, If(Checked, ForeColorChecked, ForeColor))
            TextRenderer.DrawText(g, Text, Font, r, fore, fmt)
        End Sub

    End Class

End Namespace
