Imports CustomControlsLib

Partial Public Class Form_Main

    ''' <summary>For each graph type, the buffer that last took it.</summary>
    Friend btn_Graph_Lang(2) As Integer
    ''' <summary>Factor (Bq per cps) of each of dg_IsoParam's columns: Misc..Th Ser, Ref1..Ref3.</summary>
    Friend IsoFactor() As Double = Enumerable.Repeat(1.0R, 9).ToArray()
    ''' <summary>
    ''' The timer stays stopped until txt_AutoSave gets a positive number of minutes. Each Tick
    ''' saves the current spectrum.
    ''' </summary>
    Friend WithEvents AutoSaveTimer As New Timer

    Public Sub New()
        InitializeComponent()
        ' There is one row: a label cell, then nine 1s. dg_IsoParam_Leave reads cells 1 onward
        ' back into IsoFactor(0) onward, so the columns and the nine factors must stay in step.
        dg_IsoParam.Rows.Add("Bq/cps", 1, 1, 1, 1, 1, 1, 1, 1, 1)
    End Sub

    ''' <summary>Shows the current spectrum's settings in the window's boxes.</summary>
    Friend Sub Show_Current()
        ' Events are off while the boxes are filled, so their handlers do not write back into
        ' SpeCur or set RecalcCache. The previous state is restored afterwards.
        Dim was = EventsAreEnabled
        EventsAreEnabled = False
        With SpeCur
            txt_MinEnergy.NumericValue = .MinEnergy
            txt_MaxEnergy.NumericValue = .MaxEnergy
            txt_IIR_Filter.NumericValue = .IIRFilter
            btn_IIR_Filter.Checked = .Filtered
            btn_UseBkg.Checked = .BGsub
            chk_ResCompEnable.Checked = .ResolutionCompensation
            txt_ResCompSize.NumericValue = .ResCompSize
            txt_ResCompCenter.NumericValue = .ResCompCenter
            txt_ResCompLeft.NumericValue = .ResCompLeft
            txt_ResCompRight.NumericValue = .ResCompRight
            txt_UserText.Text = .Note
        End With
        txt_MCA_LL.NumericValue = MCA_LL
        txt_MCA_UL.NumericValue = MCA_UL
        ' The value is recomputed the same way tk_MaxY_Scroll does it. A value of 300 gives 10^3 =
        ' 1000 counts.
        GraphMaxY = 10 ^ (tk_MaxY.Value / 100.0R)
        EventsAreEnabled = was
        ' A single redraw follows after every box has been set.
        Redraw(True)
    End Sub

#Region "Graph"

    Private Sub Panel2_Paint(sender As Object, e As PaintEventArgs) Handles Panel2.Paint
        ' The graph is drawn at the panel's client size. Resize invalidates the panel so the graph
        ' is drawn again at the new size.
        DrawGraph(e.Graphics, Panel2.ClientSize.Width, Panel2.ClientSize.Height)
    End Sub

    Private Sub Panel2_Resize(sender As Object, e As EventArgs) Handles Panel2.Resize
        Panel2.Invalidate()
    End Sub

    ''' <summary>The top of the graph: 10^(value/100) counts.</summary>
    Private Sub tk_MaxY_Scroll(sender As Object, e As EventArgs) Handles tk_MaxY.Scroll
        GraphMaxY = 10 ^ (tk_MaxY.Value / 100.0R)
        ' AccessibleName holds the track bar's default value. Any other position is highlighted.
        tk_MaxY.BackColor = If(tk_MaxY.Value = CInt(tk_MaxY.AccessibleName), SystemColors.Control, HighlightColor)
        Redraw(False)
    End Sub

    Private Sub txt_MinY_TextChanged(sender As Object, e As EventArgs) Handles txt_MinY.TextChanged
        If Not EventsAreEnabled Then Return
        GraphMinY = txt_MinY.NumericValue
        Redraw(False)
    End Sub

    ''' <summary>The current spectrum's energy range, as the buffer window's Min and Max boxes set it.</summary>
    Private Sub txt_Energy_TextChanged(sender As Object, e As EventArgs) Handles txt_MinEnergy.TextChanged, txt_MaxEnergy.TextChanged
        If Not EventsAreEnabled Then Return
        ' Both limits are rewritten whenever either box changes. The first bin comes from
        ' Spectrometer.EnergyToBin and the last from the spectrum's own EnergyToBinSpe.
        SpeCur.MinEnergy = CSng(txt_MinEnergy.NumericValue)
        SpeCur.MaxEnergy = CSng(txt_MaxEnergy.NumericValue)
        SpeCur.FirstBinIndex = Spectrometer.EnergyToBin(SpeCur.MinEnergy)
        SpeCur.LastBinIndex = SpeCur.EnergyToBinSpe(SpeCur.MaxEnergy)
        ' The buffer window's Min and Max boxes are mirrored only while that window shows the
        ' current spectrum.
        If Form_buffer.Visible AndAlso Form_buffer.N = CurrentSpe Then
            Form_buffer.txt_Min.Text = txt_MinEnergy.Text
            Form_buffer.txt_Max.Text = txt_MaxEnergy.Text
        End If
        Redraw(False)
    End Sub

#End Region

#Region "Windows"

    Private Sub btn_Cal_ClickButtonArea(Sender As Object, e As EventArgs) Handles btn_Cal.ClickButtonArea
        ' Show followed by Activate brings the window to the front even if it is already open.
        ' btn_Cal then mirrors the calibration window's Active button. The other window commands
        ' below show and activate the same way.
        Form_Calib.Show()
        Form_Calib.Activate()
        btn_Cal.Checked = Form_Calib.btn_Active.Checked
    End Sub

    Private Sub btn_Spectrum_ClickButtonArea(Sender As Object, e As EventArgs) Handles btn_Spectrum.ClickButtonArea
        Form_buffer.Pick(CurrentSpe)
    End Sub

    Private Sub Refs_Click(sender As Object, e As EventArgs) Handles btn_Refs.MouseClick, ReferencesToolStripMenuItem.Click
        Form_Refs.Show()
        Form_Refs.Activate()
    End Sub

    Private Sub ToolStripButton_SpecSim_Click(sender As Object, e As EventArgs) Handles ToolStripButton_SpecSim.Click
        Form_Sim.Show()
        Form_Sim.Activate()
    End Sub

    Private Sub btn_Adv_ClickButtonArea(Sender As Object, e As EventArgs) Handles btn_Adv.ClickButtonArea
        Form_Adv.Show()
        Form_Adv.Activate()
    End Sub

    Private Sub MenuTools_Colors_Click(sender As Object, e As EventArgs) Handles MenuTools_Colors.Click
        Form_color.Show()
        Form_color.Activate()
    End Sub

    Private Sub Menu_Help_SignalConditioning_Click(sender As Object, e As EventArgs) Handles Menu_Help_SignalConditioning.Click
        MsgBox("Each spectrum is drawn through these steps:" & vbCrLf &
               "1. X and Y offsets (buffer window)." & vbCrLf &
               "2. BKG sub: the background (a buffer or the attached one) times Adj Y, or by the ratio of live times with Auto X&Y, is subtracted." & vbCrLf &
               "3. Resolution compensation: each bin less its neighbours a share (size %) of the FWHM away, weighted centre, left and right." & vbCrLf &
               "4. Filter: a zero-phase IIR low pass of the given strength." & vbCrLf &
               "The Filter and BKG sub buttons cycle through: off, on with the raw data shown, on alone.",
               MsgBoxStyle.Information, "Signal conditioning")
    End Sub

#End Region

#Region "Current spectrum's processing"

    Private Sub txt_IIR_Filter_TextChanged(sender As Object, e As EventArgs) Handles txt_IIR_Filter.TextChanged
        If Not EventsAreEnabled Then Return
        ' The filter strength is an integer. RecalcCache is set before Redraw, as in the two
        ' processing handlers below. The buffer window's box is mirrored only when it shows the
        ' current spectrum.
        SpeCur.IIRFilter = txt_IIR_Filter.NumericValueInteger
        If Form_buffer.Visible AndAlso Form_buffer.N = CurrentSpe Then Form_buffer.txt_Filter.Text = txt_IIR_Filter.Text
        SpeCur.RecalcCache = True
        Redraw(False)
    End Sub

    Private Sub chk_ResCompEnable_CheckedChanged(sender As Object, e As EventArgs) Handles chk_ResCompEnable.CheckedChanged
        If Not EventsAreEnabled Then Return
        SpeCur.ResolutionCompensation = chk_ResCompEnable.Checked
        If Form_buffer.Visible AndAlso Form_buffer.N = CurrentSpe Then Form_buffer.btn_ResComp.Checked = chk_ResCompEnable.Checked
        SpeCur.RecalcCache = True
        Redraw(False)
    End Sub

    Private Sub txt_ResComp_TextChanged(sender As Object, e As EventArgs) Handles txt_ResCompSize.TextChanged, txt_ResCompCenter.TextChanged, txt_ResCompLeft.TextChanged, txt_ResCompRight.TextChanged
        If Not EventsAreEnabled Then Return
        ' All four values are read whenever any one of them changes.
        SpeCur.ResCompSize = txt_ResCompSize.NumericValueInteger
        SpeCur.ResCompCenter = txt_ResCompCenter.NumericValueInteger
        SpeCur.ResCompLeft = txt_ResCompLeft.NumericValueInteger
        SpeCur.ResCompRight = txt_ResCompRight.NumericValueInteger
        SpeCur.RecalcCache = True
        Redraw(False)
    End Sub

    Private Sub txt_UserText_TextChanged(sender As Object, e As EventArgs) Handles txt_UserText.TextChanged
        If Not EventsAreEnabled Then Return
        SpeCur.Note = txt_UserText.Text
        txt_UserText.Refresh()
    End Sub

    Private Sub btn_IIR_Filter_ClickButtonArea(Sender As Object, e As EventArgs) Handles btn_IIR_Filter.ClickButtonArea
        ' This is the buffer window's shared logic. This window's own BKG and Filter buttons are
        ' passed in the positions where the buffer window passes its own.
        Form_buffer.Filter_Mclick(CurrentSpe, btn_UseBkg, btn_IIR_Filter)
    End Sub

    Private Sub btn_UseBkg_ClickButtonArea(Sender As Object, e As EventArgs) Handles btn_UseBkg.ClickButtonArea
        Form_buffer.UseBKG_Mclick(CurrentSpe, btn_IIR_Filter, btn_UseBkg)
    End Sub

    ''' <summary>The current spectrum becomes the BG buffer and its file.</summary>
    Private Sub btn_SaveAsBkg_MouseClick(sender As Object, e As MouseEventArgs) Handles btn_SaveAsBkg.MouseClick
        ' Nothing happens for an invalid current spectrum. Buffer 1 takes a copy and is saved as
        ' its Name.tms in DataDir. Then every buffer's RecalcCache is set, not only the current
        ' one's.
        If Not SpeCur.Valid Then Return
        With Spectrum(1)
            .CopyFromSpe(CurrentSpe, False)
            .Save(IO.Path.Combine(DataDir, .Name & ".tms"), True, -1)
        End With
        For Each s In Spectrum
            s.RecalcCache = True
        Next
        Redraw(False)
    End Sub

    Private Sub txt_AutoSave_TextChanged(sender As Object, e As EventArgs) Handles txt_AutoSave.TextChanged
        If Not EventsAreEnabled Then Return
        ' The timer is stopped first so a new interval starts afresh. 5 minutes gives 300000 ms.
        ' Zero or a negative value leaves it stopped.
        Dim minutes = txt_AutoSave.NumericValue
        AutoSaveTimer.Enabled = False
        If minutes > 0 Then
            AutoSaveTimer.Interval = CInt(minutes * 60000)
            AutoSaveTimer.Enabled = True
        End If
    End Sub

    Private Sub AutoSaveTimer_Tick(sender As Object, e As EventArgs) Handles AutoSaveTimer.Tick
        ' The save uses the same arguments as the buffer window's Save command.
        If SpeCur.Valid Then SpeCur.Save("", True, -1)
    End Sub

#End Region

#Region "Peak info"

    ''' <summary>Selects the energy in the current spectrum; the height there describes the peak.</summary>
    Private Sub txt_PI_Energy_TextChanged(sender As Object, e As EventArgs) Handles txt_PI_Energy.TextChanged
        If Not EventsAreEnabled OrElse Not SpeCur.Valid Then Return
        ' The current spectrum becomes the focused one, so the selection refers to it.
        SpeFocused = SpeCur
        ' The energy is turned into the nearest bin of the processed cache. A bin outside the
        ' cache, such as an energy beyond the last bin, gives a height of 0.
        Dim bin = CInt(Math.Round(SpeCur.EnergyToBinSpe(txt_PI_Energy.NumericValue)))
        Dim y As Double = If(0 <= bin And bin < SpeCur.SpeCache.Length, SpeCur.SpeCache(bin), 0)
        Spectrometer.SetSelectedBinFromX(txt_PI_Energy.NumericValue, y)
        ' Setting this box also fires txt_PI_TextChanged, so PI_Calc runs once there and again on
        ' the next line.
        txt_PI_Height.NumericValue = y
        PI_Calc()
        Redraw(False)
    End Sub

    Private Sub txt_PI_TextChanged(sender As Object, e As EventArgs) Handles txt_PI_FWHM.TextChanged, txt_PI_Height.TextChanged, txt_PI_Base.TextChanged
        If Not EventsAreEnabled Then Return
        PI_Calc()
    End Sub

    Private Sub btn_PI_Value_MouseClick(sender As Object, e As MouseEventArgs) Handles btn_PI_Value.MouseClick
        ' When checked, the value is shown per kg, and the label follows.
        btn_PI_Value.Text = If(btn_PI_Value.Checked, "cps/kg", "cps")
        PI_Calc()
    End Sub

    ''' <summary>
    ''' The peak's net area (a Gaussian of the given height over the base and FWHM) in counts per
    ''' second, or per kg of txt_PI_Weight grams.
    ''' </summary>
    Friend Sub PI_Calc()
        If Not SpeCur.Valid Then Return
        Dim E = txt_PI_Energy.NumericValue
        ' The width of one bin in keV is the energy one bin above minus E. A width of 0 is
        ' replaced by 1 so the division below cannot be by zero.
        Dim kevPerBin = Math.Abs(SpeCur.BinToEnergy(SpeCur.EnergyToBinSpe(E) + 1) - E)
        If kevPerBin = 0 Then kevPerBin = 1
        ' The FWHM in bins times the net height times 1.0645 gives a Gaussian's area. Height 110,
        ' base 10, FWHM 2 keV and 0.5 keV per bin give 100 × 4 × 1.0645 = 425.8 counts. A live
        ' time of 100 s makes that 4.258 cps, and 500 g makes it 8.516 cps/kg.
        Dim area = (txt_PI_Height.NumericValue - txt_PI_Base.NumericValue) * txt_PI_FWHM.NumericValue / kevPerBin * 1.0645
        Dim v = area / SpeCur.LT
        If btn_PI_Value.Checked Then v /= txt_PI_Weight.NumericValue / 1000.0R
        txt_PI_Value.Text = Sdigits(v, 4)
    End Sub

    ''' <summary>A left click on the value opens the parameters behind it.</summary>
    Private Sub txt_PI_Value_MouseDown(sender As Object, e As MouseEventArgs) Handles txt_PI_Value.MouseDown
        ' Only a left click opens the grid. A right click reaches txt_right_MouseDown, which
        ' restores the box's default.
        If e.Button <> MouseButtons.Left Then Return
        dg_IsoParam.Visible = True
        btn_dg_OK.Visible = True
        ' The grid and its OK button are brought to the front so other controls do not hide them.
        dg_IsoParam.BringToFront()
        btn_dg_OK.BringToFront()
    End Sub

    ''' <summary>Keeps the edits of the parameters grid.</summary>
    Private Sub dg_IsoParam_Leave(sender As Object, e As EventArgs) Handles dg_IsoParam.Leave
        ' EndEdit commits the cell being edited before it is read. Val turns text that is not a
        ' number into 0. Column c fills IsoFactor(c - 1), and the simulation values are then
        ' recomputed.
        dg_IsoParam.EndEdit()
        For c = 1 To dg_IsoParam.Columns.Count - 1
            IsoFactor(c - 1) = Val(dg_IsoParam.Rows(0).Cells(c).Value)
        Next
        Form_Sim.Sim_Values()
    End Sub

    Private Sub btn_dg_OK_ClickButtonArea(Sender As Object, e As EventArgs) Handles btn_dg_OK.ClickButtonArea
        ' OK reuses the Leave handler, so the edits are kept even if the grid never lost focus.
        dg_IsoParam_Leave(dg_IsoParam, e)
        dg_IsoParam.Visible = False
        btn_dg_OK.Visible = False
    End Sub

#End Region

#Region "MCA and number boxes"

    Private Sub txt_MCA_Limits_TextChanged(sender As Object, e As EventArgs) Handles txt_MCA_LL.TextChanged, txt_MCA_UL.TextChanged
        If Not EventsAreEnabled Then Return
        ' Both limits are read whenever either box changes.
        MCA_LL = txt_MCA_LL.NumericValue
        MCA_UL = txt_MCA_UL.NumericValue
    End Sub

    Private Sub txt_Main_Enter(sender As Object, e As EventArgs) Handles txt_MCA_ADC.Enter, txt_MCA_Att.Enter, txt_MCA_DT.Enter,
            txt_MCA_DT1.Enter, txt_MCA_DT2.Enter, txt_MCA_Gain.Enter, txt_MCA_Hold.Enter, txt_MCA_HV.Enter, txt_MCA_LL.Enter,
            txt_MCA_P12.Enter, txt_MCA_P13.Enter, txt_MCA_P14.Enter, txt_MCA_P15.Enter, txt_MCA_P16.Enter, txt_MCA_Pre.Enter,
            txt_MCA_Samp.Enter, txt_MCA_Thld.Enter, txt_MCA_UL.Enter, txt_PI_Value.Enter, txt_PI_Weight.Enter, txt_AutoSave.Enter,
            txt_MaxEnergy.Enter, txt_MinEnergy.Enter, txt_MinY.Enter, txt_PI_Base.Enter, txt_PI_Energy.Enter, txt_PI_FWHM.Enter,
            txt_PI_Height.Enter, txt_IIR_Filter.Enter, txt_ResCompSize.Enter, txt_ResCompCenter.Enter, txt_ResCompLeft.Enter, txt_ResCompRight.Enter
        ' Every listed box shares the common number-box enter and leave handling.
        txt_num_enter(sender)
    End Sub

    Private Sub txt_Main_Leave(sender As Object, e As EventArgs) Handles txt_MCA_ADC.Leave, txt_MCA_Att.Leave, txt_MCA_DT.Leave,
            txt_MCA_DT1.Leave, txt_MCA_DT2.Leave, txt_MCA_Gain.Leave, txt_MCA_Hold.Leave, txt_MCA_HV.Leave, txt_MCA_LL.Leave,
            txt_MCA_P12.Leave, txt_MCA_P13.Leave, txt_MCA_P14.Leave, txt_MCA_P15.Leave, txt_MCA_P16.Leave, txt_MCA_Pre.Leave,
            txt_MCA_Samp.Leave, txt_MCA_Thld.Leave, txt_MCA_UL.Leave, txt_PI_Value.Leave, txt_PI_Weight.Leave, txt_AutoSave.Leave,
            txt_MaxEnergy.Leave, txt_MinEnergy.Leave, txt_MinY.Leave, txt_PI_Base.Leave, txt_PI_Energy.Leave, txt_PI_FWHM.Leave,
            txt_PI_Height.Leave, txt_IIR_Filter.Leave, txt_ResCompSize.Leave, txt_ResCompCenter.Leave, txt_ResCompLeft.Leave, txt_ResCompRight.Leave
        txt_num_leave(sender)
        ' The weight box has no TextChanged handler here, so the value is recalculated when the
        ' box is left.
        If sender Is txt_PI_Weight Then PI_Calc()
    End Sub

    ''' <summary>A right click restores the box's factory value, kept in AccessibleName.</summary>
    Private Sub txt_right_MouseDown(sender As Object, e As MouseEventArgs) Handles txt_AutoSave.MouseDown, txt_MaxEnergy.MouseDown,
            txt_MinEnergy.MouseDown, txt_MinY.MouseDown, txt_PI_Base.MouseDown, txt_PI_Energy.MouseDown, txt_PI_FWHM.MouseDown,
            txt_PI_Height.MouseDown, txt_PI_Value.MouseDown, txt_IIR_Filter.MouseDown, txt_ResCompSize.MouseDown,
            txt_ResCompCenter.MouseDown, txt_ResCompLeft.MouseDown, txt_ResCompRight.MouseDown
        If e.Button <> MouseButtons.Right Then Return
        ' Setting Text fires the box's own TextChanged handler, which applies the default. For
        ' txt_IIR_Filter that sets SpeCur.IIRFilter. Focus puts the box in the enter and leave
        ' cycle.
        Dim Box = CType(sender, MyTextBox)
        Box.Text = Box.AccessibleName
        Box.Focus()
    End Sub

#End Region

End Class
