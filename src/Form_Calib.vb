#Region "Imports"

Imports System.Drawing
Imports System.Windows.Forms
Imports CustomControlsLib
Imports SolriVan.SolriVan_Program

#End Region 'Imports

Partial Public Class Form_Calib
    Public Sub New()
        InitializeComponent()
    End Sub


#Region "Variables"

    ''' <summary>
    ''' Index of this window's entries in LocX and LocY.
    ''' </summary>
    Friend ID As Integer = 8

    ' Default back color of the track bars
    Dim bcol As Color = Color.FromArgb(255, 245, 210)

    ' Busy flags to avoid infinite recursion
    Dim txt_C_Busy As Boolean = False
    Dim txt_B_Busy As Boolean = False
    Dim txt_A_Busy As Boolean = False

#End Region 'Variables

#Region "Functions"

    Friend Sub set_location()
        Me.Location = New Point(LocX(ID), LocY(ID))
    End Sub


    Friend Sub Calib_init()
        ' -1 means no saved position yet, so the window is placed relative to the main form.
        If LocX(ID) = -1 Then
            LocX(ID) = Form_Main.Location.X + Form_Main.Width - 250
            LocY(ID) = Form_Main.Location.Y + 160
        End If
        set_location()
        ' Disable mouse click context menus in little text boxes
        Dim ctx As New ContextMenu
        txt_A.ContextMenu = ctx
        txt_B.ContextMenu = ctx
        txt_C.ContextMenu = ctx
    End Sub

    Private Sub Form_Calib_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        set_location()
    End Sub

#End Region 'Functions

#Region "Form Closing (cancel close)"

    Private Sub Form_Calib_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        LocX(ID) = Location.X
        LocY(ID) = Location.Y
        Me.Hide()
        ' The close is cancelled and the window only hidden, so the same instance is reused and
        ' its position is saved for set_location.
        e.Cancel = True
    End Sub


#End Region 'Form Closing (cancel close)

#Region "Calibration C"

    ''' <summary>
    ''' The slider holds twice the offset, so ±500 in the box spans the slider's ±1000 and each
    ''' slider step is 0.5.
    ''' </summary>
    Private Sub txt_C_TextChanged(sender As Object, e As EventArgs) Handles txt_C.TextChanged
        If txt_C_Busy Then Exit Sub

        ' If the EventsAreEnabled flag is true, proceed
        ' (when the flag is false, the txt_X_TextChanged events are suppressed, because they are also used to statically load controls)
        If Not EventsAreEnabled Then Exit Sub
        txt_C_Busy = True

        ' From text to track bar, begin by updating the track position (the track bar event can fire again)
        tk_C.Value = CInt(txt_C.NumericValue * 2)

        ' Mark in red the track bars if values are changed from factory setup
        If txt_C.NumericValue <> 0 Then
            tk_C.BackColor = HighlightColor
        Else
            tk_C.BackColor = bcol
        End If

        ' Update current values and recalculate if necessary
        If Form_buffer.Visible And (Form_buffer.N = CurrentSpe) Then Form_buffer.txt_C.Text = txt_C.Text
        SpeCur.CalibC = CSng(txt_C.NumericValue)
        Spectrometer.mCalibC = SpeCur.CalibC
        calib_redraw()

        txt_C_Busy = False
    End Sub

    Private Sub tk_C_Scroll(sender As Object, e As EventArgs) Handles tk_C.Scroll
        If txt_C_Busy Then Exit Sub

        ' From track bar to text box, begin by updating the text box content (the text box event will fire again)
        txt_C_Busy = True
        ' For example, slider position 37 gives an offset of 18.5.
        txt_C.NumericValue = tk_C.Value / 2.0
        SpeCur.CalibC = CSng(txt_C.NumericValue)
        Spectrometer.mCalibC = SpeCur.CalibC

        calib_redraw()

        ' Mark in red the track bars if values are changed from factory setup
        If tk_C.Value <> 0 Then
            tk_C.BackColor = HighlightColor
        Else
            tk_C.BackColor = bcol
        End If
        txt_C_Busy = False
    End Sub

#End Region 'Calibration C

#Region "Calibration B"

    Private Sub txt_B_TextChanged(sender As Object, e As EventArgs) Handles txt_B.TextChanged
        If txt_B_Busy Then Exit Sub

        ' If the EventsAreEnabled flag is true, proceed
        ' (when the flag is false, the txt_X_TextChanged events are suppressed, because they are also used to statically load controls)
        If Not EventsAreEnabled Then Exit Sub
        txt_B_Busy = True

        ' from controls to settings
        ' ------------------------------------------------------------------------------------------------
        If txt_B.NumericValue = 0 Then txt_B.Text = "0.02"
        Dim B As Double = txt_B.NumericValue
        If B >= 1 Then
            ' Inverts the slider mapping used in tk_B_Scroll. B of 1 gives 0 and B of 50 gives
            ' 1000. For example, B = 13.25 gives sqrt(12.25 / 49) * 1000 = 500.
            B = Math.Sqrt((B - 1.0#) / 49.0#) * 1000.0#  ' From separation to slope
            If B > 1000 Then B = 1000
        Else
            ' Below 1 the reciprocal is used, so the range 0.02 to 1 mirrors 1 to 50 on the
            ' negative half. For example, B = 0.5 gives -sqrt(1 / 49) * 1000, which is about -143.
            B = -Math.Sqrt(((1.0# / B) - 1.0#) / 49.0#) * 1000.0#  ' From separation to slope
            If B < -1000 Then B = -1000
        End If
        tk_B.Value = CInt(B)

        ' Mark in red the track bars if values are changed from factory setup
        If txt_B.NumericValue <> 1 Then
            tk_B.BackColor = HighlightColor
        Else
            tk_B.BackColor = bcol
        End If

        ' Update current values and recalculate if necessary
        If Form_buffer.Visible And (Form_buffer.N = CurrentSpe) Then Form_buffer.txt_B.Text = txt_B.Text
        SpeCur.CalibB = CSng(txt_B.NumericValue)
        Spectrometer.mCalibB = SpeCur.CalibB
        calib_redraw()

        txt_B_Busy = False
    End Sub

    Private Sub tk_B_Scroll(sender As Object, e As EventArgs) Handles tk_B.Scroll
        If txt_B_Busy Then Exit Sub
        txt_B_Busy = True

        ' from controls to settings
        ' ------------------------------------------------------------------------------------------------
        Dim X As Double = (tk_B.Value / 1000.0#) ^ 2 * 49.0#
        ' Slider position v maps to 1 + 49 * (v / 1000)^2 on the positive side, or its reciprocal
        ' on the negative side. For example, v = 500 gives 13.25 and v = -500 gives 0.0754...,
        ' which is cut to "0.075" by the five character limit.
        If tk_B.Value >= 0 Then
            txt_B.Text = (1 + X).ToString
        Else
            txt_B.Text = (1 / (1.0# + X)).ToString
        End If
        ' Limits the number of maximum characters
        If txt_B.Text.Length > 5 Then txt_B.Text = txt_B.Text.Substring(0, 5)
        SpeCur.CalibB = CSng(txt_B.NumericValue)
        Spectrometer.mCalibB = SpeCur.CalibB

        ' Mark in red the track bars if values are changed from factory setup
        If tk_B.Value = 0 Then
            tk_B.BackColor = bcol
        Else
            tk_B.BackColor = HighlightColor
        End If

        calib_redraw()

        txt_B_Busy = False
    End Sub

#End Region 'Calibration B

#Region "Calibration A"

    Private Sub txt_A_TextChanged(sender As Object, e As EventArgs) Handles txt_A.TextChanged
        If txt_A_Busy Then Exit Sub

        ' If the EventsAreEnabled flag is true, proceed
        ' (when the flag is false, the txt_X_TextChanged events are suppressed, because they are also used to statically load controls)
        If Not EventsAreEnabled Then Exit Sub
        txt_A_Busy = True

        ' From text to track bar, begin by updating the track position (the track bar event can fire again)
        tk_A.Value = CInt(txt_A.NumericValue)

        ' Mark in red the track bars if values are changed from factory setup
        If txt_A.NumericValue <> 0 Then
            tk_A.BackColor = HighlightColor
        Else
            tk_A.BackColor = bcol
        End If

        ' Update current values and recalculate if necessary
        If Form_buffer.Visible And (Form_buffer.N = CurrentSpe) Then Form_buffer.txt_A.Text = txt_A.Text
        ' The box holds A in units of 1E-7, as its label shows. For example, 250 is stored as
        ' 2.5E-7.
        SpeCur.CalibA = CSng(txt_A.NumericValue) / 10000000.0F
        Spectrometer.mCalibA = SpeCur.CalibA
        calib_redraw()

        txt_A_Busy = False
    End Sub

    Private Sub tk_A_Scroll(sender As Object, e As EventArgs) Handles tk_A.Scroll
        If txt_A_Busy Then Exit Sub

        ' From track bar to text box, begin by updating the text box content (the text box event will fire again)
        txt_A_Busy = True
        txt_A.NumericValue = tk_A.Value
        SpeCur.CalibA = CSng(txt_A.NumericValue) / 10000000.0F
        Spectrometer.mCalibA = SpeCur.CalibA

        ' Mark in red the track bars if values are changed from factory setup
        If tk_A.Value <> 0 Then
            tk_A.BackColor = HighlightColor
        Else
            tk_A.BackColor = bcol
        End If
        calib_redraw()
        txt_A_Busy = False
    End Sub

#End Region 'Calibration A

#Region "Reset tracks with right button"

    Private Sub tk_MouseDown(sender As Object, e As MouseEventArgs) Handles tk_A.MouseDown, tk_B.MouseDown, tk_C.MouseDown
        If (e.Button = MouseButtons.Right) Then tk_set(sender)
    End Sub

    Private Sub tk_set(t As Object)
        Dim TK As TrackBar = CType(t, TrackBar)
        TK.BackColor = bcol
        ' AccessibleName holds the factory value for this slider.
        TK.Value = CInt(TK.AccessibleName)
        ' Set txt
        Dim txts() As MyTextBox = {txt_A, txt_B, txt_C}
        ' AccessibleDescription is the index into this array: tk_A is 0, tk_B is 1 and tk_C is 2.
        ' Changing the order here or in the designer breaks the reset.
        txts(CInt(TK.AccessibleDescription)).Text = TK.AccessibleName
    End Sub
#End Region 'Reset tracks with right button

#Region "Recalc and Redraw"

    Private Sub calib_redraw()
        ' When calibration is inactive, the values are still stored but the spectrum is not
        ' redrawn.
        If Not btn_Active.Checked Then Exit Sub
        If Not EventsAreEnabled Then Exit Sub
        If Me.WindowState = FormWindowState.Minimized Then Exit Sub
        RecalcPoints = True
        Redraw(False)
    End Sub

#End Region 'Recalc and Redraw

#Region "Btn"

    Private Sub btn_Active_ClickButtonArea(ByVal Sender As System.Object, Optional ByVal e As System.EventArgs = Nothing) Handles btn_Active.ClickButtonArea
        btn_Active.Checked = Not btn_Active.Checked
        Form_Main.btn_Cal.Checked = btn_Active.Checked
        Spectrometer.mCalib_Active = btn_Active.Checked
        ' The buffer window is kept in step only while it shows the current spectrum.
        If Form_buffer.Visible AndAlso (Form_buffer.N = CurrentSpe) Then Form_buffer.btn_CalibOverride.Checked = btn_Active.Checked
        RecalcPoints = True
        btn_Active.Select()
        Redraw(False)
    End Sub

    Private Sub txt_right_MouseClick(ByVal sender As System.Object, Optional ByVal e As System.Windows.Forms.MouseEventArgs = Nothing) Handles txt_A.MouseDown, txt_B.MouseDown, txt_C.MouseDown
        Dim i As MyTextBox = CType(sender, MyTextBox)
        ' e is Nothing when this is called from the Space key in ProcessCmdKey, which resets the
        ' box as a right click would.
        If e Is Nothing OrElse e.Button = MouseButtons.Right Then
            ' AccessibleName holds the factory value of each box.
            i.Text = i.AccessibleName
            i.Focus()
        End If
        calib_redraw()
    End Sub

#End Region '"Btn"

#Region "Keys"

    Protected Overrides Function ProcessCmdKey(ByRef msg As Message, keyData As System.Windows.Forms.Keys) As Boolean
        If keyData = Keys.Space Then
            If btn_Active.Focused Then
                ' Space on the focused button toggles it, the same as a click.
                btn_Active_ClickButtonArea(btn_Active)
                Return True
            End If
            ' Test if text box is focused and then position value at center
            Dim tc As Control = Module_Utils.FindFocussedControl(Me)
            Dim s As String = tc.GetType.ToString
            If s.Contains("MyText") Then
                txt_right_MouseClick(tc)
                tc.Select()
                Return True
            End If
            If s.Contains("TrackBar") Then
                tk_set(tc)
                tc.Select()
                Return True
            End If
            Return False
        Else
            If Module_Utils.Common_keys(keyData, Me) Then
                Return True
            Else
                Return False
            End If
        End If
    End Function
#End Region 'Keys

#Region "Enter Leave (focus rectangle while mouse over or keys)"

    Private Sub mbtn_Enter(sender As Object, e As EventArgs) Handles btn_Active.Enter
        btn_Enter(sender)
    End Sub
    Private Sub mbtn_Leave(sender As Object, e As EventArgs) Handles btn_Active.Leave
        btn_Leave(sender)
    End Sub

    Private Sub txt_num_Calib_Enter(sender As Object, e As EventArgs) Handles txt_A.Enter, txt_B.Enter, txt_C.Enter
        txt_num_enter(sender)
    End Sub

    Private Sub txt_num_Calib_Leave(sender As Object, e As EventArgs) Handles txt_A.Leave, txt_B.Leave, txt_C.Leave
        txt_num_leave(sender)
    End Sub

#End Region 'Enter Leave (focus rectangle while mouse over or keys)

End Class
