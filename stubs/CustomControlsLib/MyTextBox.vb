' Stand-in for the control library the program was built with: its number box, a TextBox that
' reads and writes its text as a number.
Imports System.Globalization

Namespace CustomControlsLib

    Public Class MyTextBox
        Inherits TextBox

        Public Property Decimals As Integer
        Public Property MinValue As Double = Double.MinValue
        Public Property MaxValue As Double = Double.MaxValue
        Public Property ArrowsIncrement As Double = 1.0R
        Public Property BackColor_Over As Color = Color.Empty

        ' Kept for the designer; they do not change the behaviour.
        Public Property Increment As Double
        Public Property RoundingStep As Double
        Public Property RectangleColor As Color
        Public Property RectangleStyle As ButtonBorderStyle
        Public Property ShadowColor As Color

        Private BackColorOut As Color

        ''' <summary>
        ''' The text as a number within MinValue..MaxValue (0 where it is no number). Writing
        ''' formats the value with Decimals; the text is left as it is when it already reads as
        ''' that value, so typing is not disturbed.
        ''' </summary>
        Public Property NumericValue As Double
            Get
                Dim v As Double
                If Not Double.TryParse(Text.Replace(","c, "."c), NumberStyles.Float, CultureInfo.InvariantCulture, v) Then v = 0
                Return Clamp(v)
            End Get
            Set(value As Double)
                value = Clamp(value)
                Dim old As Double
                If Double.TryParse(Text.Replace(","c, "."c), NumberStyles.Float, CultureInfo.InvariantCulture, old) AndAlso old = value Then Return
                Text = Math.Round(value, Math.Max(0, Math.Min(15, Decimals))).ToString(CultureInfo.InvariantCulture)
            End Set
        End Property

        Public Property NumericValueInteger As Integer
            Get
                Return CInt(NumericValue)
            End Get
            Set(value As Integer)
                NumericValue = value
            End Set
        End Property

        Private Function Clamp(v As Double) As Double
            If v > MaxValue Then v = MaxValue
            If v < MinValue Then v = MinValue
            Return v
        End Function

        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            If e.KeyCode = Keys.Up Or e.KeyCode = Keys.Down Then
                NumericValue += If(e.KeyCode = Keys.Up, ArrowsIncrement, -ArrowsIncrement)
                SelectionStart = Text.Length
                e.Handled = True
            End If
            MyBase.OnKeyDown(e)
        End Sub

        Protected Overrides Sub OnMouseEnter(e As EventArgs)
            BackColorOut = BackColor
            If Not BackColor_Over.IsEmpty Then BackColor = BackColor_Over
            MyBase.OnMouseEnter(e)
        End Sub

        Protected Overrides Sub OnMouseLeave(e As EventArgs)
            If Not BackColor_Over.IsEmpty Then BackColor = BackColorOut
            MyBase.OnMouseLeave(e)
        End Sub

    End Class

End Namespace
