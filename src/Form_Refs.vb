Partial Public Class Form_Refs

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>The spectrum of a slot: 0 BG, 1..10 Ref1..Ref10, 11 the current one.</summary>
    Friend Shared Function SlotSpectrum(ByVal slot As Integer) As Integer
        ' Slot 0 maps to buffer 1 and slot 11 to CurrentSpe. Any other slot adds 7, so slot 3
        ' gives buffer 10 and slot 10 gives 17. This matches the buffer window's digit keys, where
        ' 1..9 pick buffers 8..16 and 0 picks 17.
        Return If(slot = 0, 1, If(slot = 11, CurrentSpe, slot + 7))
    End Function

    Private Sub Form_Refs_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Closing only hides the window, so the form and its buttons survive.
        Me.Hide()
        e.Cancel = True
    End Sub

    Private Sub Form_Refs_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        If Not Visible Then Return
        ' On each show, all twelve rows are refreshed from their buffers. The button arrays are
        ' indexed by slot.
        For slot = 0 To 11
            With Spectrum(SlotSpectrum(slot))
                Refs_btnCs(slot).BackColor = .GraphColor
                Refs_btns(slot).Checked = .Show
                Refs_btnFs(slot).Checked = .Filtered
            End With
        Next
    End Sub

    ''' <summary>Shows the slot's spectrum on the graph, loading it from DataDir when needed.</summary>
    Private Sub btn_S_ClickButtonArea(Sender As Object, e As EventArgs) Handles btn_S0.ClickButtonArea, btn_S1.ClickButtonArea,
            btn_S2.ClickButtonArea, btn_S3.ClickButtonArea, btn_S4.ClickButtonArea, btn_S5.ClickButtonArea, btn_S6.ClickButtonArea,
            btn_S7.ClickButtonArea, btn_S8.ClickButtonArea, btn_S9.ClickButtonArea, btn_S10.ClickButtonArea, btn_S11.ClickButtonArea
        Dim b = CType(Sender, CustomControlsLib.MyButton)
        ' The slot number is parsed from the button's AccessibleName.
        Dim slot = CInt(b.AccessibleName)
        Dim n = SlotSpectrum(slot)
        With Spectrum(n)
            ' A buffer is loaded on demand only if its Name.tms exists in DataDir. If it is still
            ' invalid, the button is forced off, so Show is never set for an empty buffer.
            If Not .Valid AndAlso FileExists(IO.Path.Combine(DataDir, .Name & ".tms")) Then .Load(Nothing, True, True)
            If Not .Valid Then b.Checked = False
            .Show = b.Checked
        End With
        ' Slots 0..3 also drive the main window's reference buttons and Spectrometer.UseReference,
        ' and they mark the simulation for recalculation.
        If slot <= 3 Then
            Main_Refbtns(slot).Checked = b.Checked
            Spectrometer.UseReference(slot) = b.Checked
            SpecSimCalc = True
        End If
        If Form_buffer.Visible AndAlso Form_buffer.N = n Then Form_buffer.btn_Buf_Show.Checked = b.Checked
        Spectrum(n).RecalcCache = True
        Redraw(False)
    End Sub

    Private Sub btn_L_ClickButtonArea(Sender As Object, e As EventArgs) Handles btn_L0.ClickButtonArea, btn_L1.ClickButtonArea,
            btn_L2.ClickButtonArea, btn_L3.ClickButtonArea, btn_L4.ClickButtonArea, btn_L5.ClickButtonArea, btn_L6.ClickButtonArea,
            btn_L7.ClickButtonArea, btn_L8.ClickButtonArea, btn_L9.ClickButtonArea, btn_L10.ClickButtonArea, btn_L11.ClickButtonArea
        ' An L button opens the buffer window on the slot's buffer. A C button opens the color
        ' picker on its color slot.
        Form_buffer.Pick(SlotSpectrum(CInt(CType(Sender, Control).AccessibleName)))
    End Sub

    Private Sub btn_C_ClickButtonArea(Sender As Object, e As EventArgs) Handles btn_C0.ClickButtonArea, btn_C1.ClickButtonArea,
            btn_C2.ClickButtonArea, btn_C3.ClickButtonArea, btn_C4.ClickButtonArea, btn_C5.ClickButtonArea, btn_C6.ClickButtonArea,
            btn_C7.ClickButtonArea, btn_C8.ClickButtonArea, btn_C9.ClickButtonArea, btn_C10.ClickButtonArea, btn_C11.ClickButtonArea
        Dim slot = CInt(CType(Sender, Control).AccessibleName)
        Form_color.Pick(Form_color.SpectrumSlot(SlotSpectrum(slot)))
    End Sub

    Private Sub btn_F_ClickButtonArea(Sender As Object, e As EventArgs) Handles btn_F0.ClickButtonArea, btn_F1.ClickButtonArea,
            btn_F2.ClickButtonArea, btn_F3.ClickButtonArea, btn_F4.ClickButtonArea, btn_F5.ClickButtonArea, btn_F6.ClickButtonArea,
            btn_F7.ClickButtonArea, btn_F8.ClickButtonArea, btn_F9.ClickButtonArea, btn_F10.ClickButtonArea, btn_F11.ClickButtonArea
        Dim slot = CInt(CType(Sender, Control).AccessibleName)
        ' The buffer window's filter logic is shared here. Nothing is passed for the BKG button,
        ' since this window has none for the slot.
        Form_buffer.Filter_Mclick(SlotSpectrum(slot), Nothing, Sender)
    End Sub

    Protected Overrides Function ProcessCmdKey(ByRef msg As Message, keyData As Keys) As Boolean
        ' Common_keys gets first chance, and the base class gets the rest.
        If Common_keys(keyData, Me) Then Return True
        Return MyBase.ProcessCmdKey(msg, keyData)
    End Function

End Class
