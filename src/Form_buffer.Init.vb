' Sets up and tears down a window whose screen position is kept in LocX and LocY under ID, so it
' reopens where it was left. init places it to the right of Form_Main on first use, fills the
' reference, copy-source and background combo boxes from the Spectrum list, and gives the text
' boxes one shared context menu. Closing hides the form instead of disposing it, storing its
' position and refocusing the current spectrum. The redraw helpers raise a recalculation flag on
' SpeN before calling Redraw.
Partial Public Class Form_buffer
    Inherits System.Windows.Forms.Form

    Friend Sub set_location()
        Me.Location = New System.Drawing.Point(LocX(ID), LocY(ID))
    End Sub
    '-----------------------------------------------------------------------
    '  Init
    '-----------------------------------------------------------------------
    Friend Sub init()
        ' -1 marks no stored position; for example, Form_Main at X=100 with width 800 and Y=50
        ' gives 650, 210.
        If LocX(ID) = -1 Then
            LocX(ID) = Form_Main.Location.X + Form_Main.Width - 250
            LocY(ID) = Form_Main.Location.Y + 160
        End If

        set_location()
        SpeN = Spectrum(N)

        cmb_Refs.Items.Add("Current")
        cmb_CopyFrom.Items.Add("BG")
        cmb_Refs.Items.Add("BG")

        Dim TheContextMenu As System.Windows.Forms.ContextMenu

        Dim TitSpeSim = "SpecSim "
        ' Entries from index 2 to 7 get the "SpecSim " prefix in cmb_CopyFrom only; the prefix is
        ' cleared after index 7 is added.
        For iSp = 2 To SpectrumNum - 1
            cmb_CopyFrom.Items.Add(TitSpeSim & Spectrum(iSp).Name)
            cmb_Refs.Items.Add(Spectrum(iSp).Name)
            If iSp = 7 Then TitSpeSim = ""
        Next
        cmb_CopyFrom.SelectedIndex = 0
        ' Copied before "Attached BG" is added, so cmb_BG ends with "Attached" instead.
        For i = 0 To cmb_CopyFrom.Items.Count - 1
            cmb_BG.Items.Add(cmb_CopyFrom.Items(i))
        Next
        cmb_BG.Items.Add("Attached")
        cmb_BG.SelectedIndex = 0

        cmb_CopyFrom.Items.Add("Attached BG")

        TheContextMenu = New System.Windows.Forms.ContextMenu
        txt_X.ContextMenu = TheContextMenu
        txt_Y.ContextMenu = TheContextMenu
        txt_A.ContextMenu = TheContextMenu
        txt_B.ContextMenu = TheContextMenu
        txt_C.ContextMenu = TheContextMenu
        txt_AdjY.ContextMenu = TheContextMenu
        txt_Min.ContextMenu = TheContextMenu
        txt_Max.ContextMenu = TheContextMenu
        txt_Width.ContextMenu = TheContextMenu
        txt_ResCompCenter.ContextMenu = TheContextMenu
        txt_ResCompLeft.ContextMenu = TheContextMenu
        txt_ResCompRight.ContextMenu = TheContextMenu
        txt_ResCompSize.ContextMenu = TheContextMenu
        txt_Filter.ContextMenu = TheContextMenu

        Busy = False
    End Sub
    '-----------------------------------------------------------------------
    '  Load / Close
    '-----------------------------------------------------------------------
    Private Sub Form_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        set_location()

        Busy = False
        RecalcPoints = True
        SpeN = Spectrum(N)
    End Sub

    Private Sub Form_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Selection is read before SpeFocused changes so the same X, Y is re-applied to the
        ' current spectrum.
        Dim X = Spectrometer.SelectedX
        Dim Y = Spectrometer.SelectedY
        SpeFocused = Spectrum(CurrentSpe)
        Spectrometer.SetSelectedBinFromX(X, Y)
        LocX(ID) = Location.X
        LocY(ID) = Location.Y
        Me.Hide()

        ' Cancelling keeps the hidden instance alive for reuse.
        e.Cancel = True
    End Sub


    '-----------------------------------------------------------------------
    '  Recalc and redraw
    '-----------------------------------------------------------------------
    Friend Sub RecalcCacheRedraw()
        SpeN.RecalcCache = True
        Redraw(False)
    End Sub
    Friend Sub RecalcRedraw()
        SpeN.Recalc = True
        Redraw(False)
    End Sub
End Class
