Partial Public Class Form_color

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Closing only hides the window, so the same instance and its buttons stay available to Apply
    ''' and the window can be shown again.
    ''' </summary>
    Private Sub Form_color_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Me.Hide()
        e.Cancel = True
    End Sub

    ''' <summary>
    ''' The spectrum of a colour slot, as Form_buffer's Color case makes it: 1..3 the current
    ''' one (by graph type), 11 BG, 202..207 the simulator's parts, 108..117 Ref1..Ref10.
    ''' </summary>
    Friend Shared Function SlotSpectrum(ByVal Nc As Integer) As Integer
        ' Worked: 205 gives spectrum 5, 112 gives 12 (Ref5), 11 gives BG, and 1..3 all give the
        ' current spectrum.
        If 1 <= Nc And Nc <= 3 Then Return CurrentSpe
        If Nc = 11 Then Return 1
        If Nc > 200 Then Return Nc - 200
        If Nc > 100 Then Return Nc - 100
        Return Nc
    End Function

    ''' <summary>The colour slot of spectrum n, the inverse of SlotSpectrum.</summary>
    Friend Shared Function SpectrumSlot(ByVal n As Integer) As Integer
        ' The current spectrum maps to 1..3 by graph type, so GraphType 2 gives slot 3; 2..7 map
        ' to 202..207 and 8..17 to 108..117, so SlotSpectrum(SpectrumSlot(n)) returns n.
        If n = CurrentSpe Then Return 1 + SpeCur.GraphType
        If n = 1 Then Return 11
        Return If(n <= 7, 200 + n, 100 + n)
    End Function

    ''' <summary>Asks for the colour of a slot and applies it.</summary>
    Friend Sub Pick(ByVal Nc As Integer)
        Dim n = SlotSpectrum(Nc)
        ColorDialog1.Color = Spectrum(n).GraphColor
        ' Only OK applies the colour; cancelling leaves the spectrum and every button unchanged.
        If ColorDialog1.ShowDialog() = DialogResult.OK Then Apply(Nc, ColorDialog1.Color)
    End Sub

    ''' <summary>Gives spectrum n's pen and its colour buttons the colour, and redraws.</summary>
    Friend Sub Apply(ByVal Nc As Integer, ByVal c As Color)
        Dim n = SlotSpectrum(Nc)
        With Spectrum(n)
            .GraphColor = c
            .SubGraphColor = c
            .pen = New Pen(c, .GraphWidth)
            ' DrawGraph draws spectra 2..7 with SpecSimPens, not their own pen, so that pen is
            ' replaced too.
            If 2 <= n And n <= 7 Then
                SpecSimPens(n) = New Pen(c, .GraphWidth)
                Sim_btnCs(n).BackColor = c
            End If
        End With
        ' Index into Form_Refs' button arrays: 11 for the current spectrum, 0 for BG, n-7 for
        ' Ref1..Ref10, and -1 for the simulator parts, which have no Form_Refs button.
        Dim slot = If(n = CurrentSpe, 11, If(n = 1, 0, If(8 <= n And n <= 17, n - 7, -1)))
        If slot >= 0 Then Refs_btnCs(slot).BackColor = c
        ' Form_Sim's btn_C1 belongs to BG and btn_C8..btn_C10 to Ref1..Ref3; its btn_C2..btn_C7
        ' were set through Sim_btnCs above.
        If n = 1 Or (8 <= n And n <= 10) Then Form_Sim.Controls.Find("btn_C" & If(n = 1, 1, n), True)(0).BackColor = c
        If Form_buffer.N = n Then Form_buffer.btn_Color.BackColor = c
        ' The current spectrum has the single button btn_1, whichever of slots 1..3 came in; the
        ' length check skips names with no button here.
        Dim own = Controls.Find("btn_" & If(n = CurrentSpe, 1, Nc), True)
        If own.Length > 0 Then own(0).BackColor = c
        ' A colour change only needs a repaint, not recomputed points.
        Redraw(False)
    End Sub

    Private Sub Form_color_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        If Not Visible Then Return
        ' Each button's AccessibleName holds its slot number, so showing the window brings every
        ' button in line with its spectrum's colour.
        For Each b In Group_Color.Controls.OfType(Of CustomControlsLib.MyButton)
            b.BackColor = Spectrum(SlotSpectrum(CInt(b.AccessibleName))).GraphColor
        Next
    End Sub

    Private Sub btn_Slot_ClickButtonArea(Sender As Object, e As EventArgs) Handles btn_1.ClickButtonArea, btn_11.ClickButtonArea,
            btn_202.ClickButtonArea, btn_203.ClickButtonArea, btn_204.ClickButtonArea, btn_205.ClickButtonArea, btn_206.ClickButtonArea,
            btn_207.ClickButtonArea, btn_108.ClickButtonArea, btn_109.ClickButtonArea, btn_110.ClickButtonArea, btn_111.ClickButtonArea,
            btn_112.ClickButtonArea, btn_113.ClickButtonArea, btn_114.ClickButtonArea, btn_115.ClickButtonArea, btn_116.ClickButtonArea,
            btn_117.ClickButtonArea
        Pick(CInt(CType(Sender, Control).AccessibleName))
    End Sub

    Protected Overrides Function ProcessCmdKey(ByRef msg As Message, keyData As Keys) As Boolean
        ' Escape hides this window and gives the focus back to the main window.
        If Common_keys(keyData, Me) Then Return True
        Return MyBase.ProcessCmdKey(msg, keyData)
    End Function

End Class
