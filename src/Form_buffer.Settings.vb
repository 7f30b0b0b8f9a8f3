' Edits the display, calibration, filtering and background settings of one spectrum buffer,
' `Spectrum(N)`, held in `SpeN`. `Pick` selects the buffer, loads its `.tms` file if needed, and
' copies every setting into the controls while `Busy` is set, so handlers that check `Busy` do not
' write back during loading. Each change handler writes its control's value into `SpeN` and then
' requests a recalculation or redraw. When `N` is `CurrentSpe`, most handlers also copy the value
' to the matching control on `Form_Main` or `Form_Calib`. The calibration text boxes and the
' `tk_A`/`tk_B`/`tk_C` trackbars convert values in both directions under `Busy`, so an update to
' one does not bounce back from the other, and the two click cyclers step through
' `Filtered`/`Raw`/`BGsub` flag states and give the same button looks to every form that shows
' them.
Partial Public Class Form_buffer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Selects buffer `i` and fills the form from it; an index above 200 is reduced by 200 (203
    ''' selects 3), and anything outside 0..SpecSimResult after that reduction is rejected with a
    ''' message.
    ''' </summary>
    Friend Sub Pick(ByVal i As Integer)
        If Busy Then Return
        Dim ii = i : If ii > 200 Then ii -= 200

        If ii < 0 Or ii > SpecSimResult Then
            MsgBox("Wrong Ref number: " & i) : Return
        End If
        Busy = True


        N = ii
        SpeN = Spectrum(N)

        ' Indices 2..7 are simulation buffers and 8..10 or 1 set `Ref123`; `nref` maps 8..17 to
        ' 1..10 and 1 to 0 (1-7 = -6 becomes 0), so for example N = 9 uses reference button 2.
        SpecSim = 2 <= N And N <= 7
        Ref123 = (8 <= N And N <= 10) Or N = 1
        nref = N - 7 : If nref = -6 Then nref = 0


        ' From here each control is reset to its editable default; the detector branch below then
        ' disables what cannot be edited for the live measurement.
        btn_GraphType.Interval = N
        btn_Copy_Current.Enabled = True
        btn_CalibOntop.Visible = True
        btn_CalibOverride.Enabled = True
        btn_CalibOverride.Text = "Override"
        txt_X.Enabled = True
        txt_Y.Enabled = True
        txt_AdjY.Enabled = True


        ' Load spectra not present
        If Not SpeN.Valid AndAlso N <> CurrentSpe Then
            ' If data file exist...
            If FileExists(IO.Path.Combine(DataDir, SpeN.Name & ".tms")) Then
                ' A buffer is loaded from disk only when it holds no valid data, is not the live
                ' measurement, and its `.tms` file exists in `DataDir`.
                SpeN.Load(Nothing, True, False)
            End If
        End If


        ' Ref
        If i = 1 Or (8 <= i And i <= 17) Then
            ' Show state, label and colour are taken from the reference-panel buttons at index
            ' `nref`, so they match that panel.
            btn_Buf_Show.Checked = Refs_btns(nref).Checked
            btn_GraphType.Text = Refs_btnLs(nref).Text
            btn_Color.BackColor = Refs_btnCs(nref).BackColor

            ' sim
        ElseIf SpecSim Then
            btn_Buf_Show.Checked = Sim_btns(N).Checked
            btn_Color.BackColor = Sim_btnCs(N).BackColor

            ' Detector
        ElseIf N = CurrentSpe Then
            btn_Buf_Show.Checked = SpeN.Show
            btn_Copy_Current.Enabled = False
            ' The live measurement has no `Copy_Current` source, no on-top option and no X/Y
            ' offsets; its override button is reused to show `Form_Calib`'s Active state.
            btn_Color.BackColor = Form_Refs.btn_C11.BackColor
            btn_CalibOverride.Text = "Active"
            btn_CalibOverride.Checked = Form_Calib.btn_Active.Checked
            btn_CalibOntop.Visible = False
            txt_X.Enabled = False
            txt_Y.Enabled = False
            txt_AdjY.Enabled = False
        End If

        With SpeN
            ' `Busy` is dropped while the calibration boxes are filled so their `TextChanged`
            ' handlers run, clamp the values, move the trackbars and write `CalibA`/`B`/`C` back;
            ' `CalibA` is shown multiplied by 1e7, and `txt_A_TextChanged` divides by the same
            ' factor.
            Busy = False
            txt_A.NumericValue = .CalibA * 10000000
            txt_B.NumericValue = .CalibB
            txt_C.NumericValue = .CalibC
            If N <> CurrentSpe Then
                btn_CalibOverride.Checked = .CalibOverride
                btn_CalibOntop.Checked = .CalibOntop
            End If

            ' `Busy` is set again so the remaining assignments do not trigger the handlers that
            ' check it.
            Busy = True
            txt_Min.NumericValue = .MinEnergy
            txt_Max.NumericValue = .MaxEnergy
            txt_Width.NumericValue = .GraphWidth
            btn_Filter.Checked = .Filtered
            txt_Filter.NumericValue = .IIRFilter
            btn_BGFilter.Checked = .BGfiltered
            btn_BGShow.Checked = .BGShow

            btn_ResComp.Checked = .ResolutionCompensation
            txt_ResCompSize.NumericValue = .ResCompSize
            txt_ResCompCenter.NumericValue = .ResCompCenter
            txt_ResCompLeft.NumericValue = .ResCompLeft
            txt_ResCompRight.NumericValue = .ResCompRight
            btn_UseBKG.Checked = .BGsub

            txt_AdjY.NumericValue = .AdjY
            btn_AutoAdjXY.Checked = .AutoAdjXY
            txt_X.NumericValue = .Ofs_X
            txt_Y.NumericValue = .Ofs_Y
            btn_UseEne.Checked = .UseEne

            ' For the live measurement the note is shown from `Form_Main`'s text box rather than
            ' from the buffer's own `Note`.
            If N = CurrentSpe Then
                txt_UserText.Text = Form_Main.txt_UserText.Text
            Else
                txt_UserText.Text = .Note
            End If


            ' Use selected BG for the spectrum being shown
            If .BG > 0 Then
                ' `cmb_BG` item k stands for background buffer k+1, and the last item stands for
                ' "no buffer" (BG = -1, see `cmb_BG_SelectedIndexChanged`), so BG = 3 selects item
                ' 2 and any BG <= 0 selects the last item.
                cmb_BG.SelectedIndex = .BG - 1
            Else
                cmb_BG.SelectedIndex = cmb_BG.Items.Count - 1
            End If


            ' Text
            If SpeN.Valid Then
                ' A negative `BG` with a `SpeBGa` present keeps the last item selected.
                If SpeN.BG < 0 And SpeN.SpeBGa IsNot Nothing Then cmb_BG.SelectedIndex = cmb_BG.Items.Count - 1

                If N = CurrentSpe Then
                    Text = Lc("CurrentMeasurement")
                Else
                    Text = .Name & "   " & .LT & " sec  " & .Count.ToString("0") & " cts  " & Sdigits(.Count / .LT, 3) & " cps"
                End If
                lbl_O.Text = .Origine


                ' Get calibration using the approximate selected X
                Dim X = Spectrometer.SelectedX
                Dim Y = Spectrometer.SelectedY
                SpeFocused = Spectrum(N)
                Spectrometer.SetSelectedBinFromX(X, Y)

            Else
                Text = SpeN.Name & "   " & "No spectrum data"
                lbl_O.Text = "No data"
            End If
            ' `Busy` is still set here, so `cmb_Refs_SelectedIndexChanged` returns without calling
            ' `Pick` again.
            cmb_Refs.SelectedIndex = N

            ' Show
            If Not Visible Then Show() Else Focus()

            Busy = False

        End With
        btn_Buf_Show.Select()
    End Sub
    ''' <summary>
    ''' Changing the width rebuilds the pen that draws the curve; simulation buffers also get a pen
    ''' in `SpecSimPens(N)` in their sub-graph colour.
    ''' </summary>
    Private Sub txt_Width_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_Width.TextChanged
        If Not EventsAreEnabled Then Return


        SpeN.GraphWidth = txt_Width.NumericValueInteger

        If SpecSim Then
            SpecSimPens(N) = New Drawing.Pen(SpeN.SubGraphColor, SpeN.GraphWidth)
        Else
            SpeN.pen = New Drawing.Pen(SpeN.GraphColor, SpeN.GraphWidth)
        End If
        SpeN.pen = New Drawing.Pen(SpeN.GraphColor, SpeN.GraphWidth)

        Redraw(False)
    End Sub

    ''' <summary>
    ''' The IIR filter length is stored as an integer, and the buffer is marked for recalculation
    ''' before the cached curve is rebuilt; for the live measurement `Form_Main`'s filter box is
    ''' updated too.
    ''' </summary>
    Private Sub txt_Filter_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_Filter.TextChanged
        If Not EventsAreEnabled Then Return

        If N = CurrentSpe Then
            Form_Main.txt_IIR_Filter.NumericValueInteger = txt_Filter.NumericValueInteger
        End If

        SpeN.IIRFilter = txt_Filter.NumericValueInteger
        SpeN.Recalc = True
        RecalcCacheRedraw()
    End Sub

    ''' <summary>
    ''' The first bin is derived from the new minimum energy through the spectrometer-wide
    ''' `EnergyToBin`; the live measurement also copies the text to `Form_Main`.
    ''' </summary>
    Private Sub txt_Min_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_Min.TextChanged
        If Not EventsAreEnabled Then Return

        SpeN.MinEnergy = CSng(txt_Min.NumericValue)
        SpeN.FirstBinIndex = Spectrometer.EnergyToBin(SpeN.MinEnergy)
        If N = CurrentSpe Then
            Form_Main.txt_MinEnergy.Text = txt_Min.Text
        End If
        RecalcRedraw()
    End Sub
    ''' <summary>
    ''' Unlike the minimum, the last bin comes from the buffer's own `EnergyToBinSpe`, and both the
    ''' energy and the resulting bin index are logged.
    ''' </summary>
    Private Sub txt_Max_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_Max.TextChanged
        If Not EventsAreEnabled Then Return
        Log(SpeN.ID.ToString & " " & SpeN.Name & " MaxEnergy changed in Form_buf " & txt_Max.Text, "")
        SpeN.MaxEnergy = CSng(txt_Max.NumericValue)

        SpeN.LastBinIndex = SpeN.EnergyToBinSpe(SpeN.MaxEnergy)
        Log(SpeN.ID.ToString & " " & SpeN.Name & " LBI set as spectrometer L1706 to " & SpeN.LastBinIndex.ToString, "")

        If N = CurrentSpe Then
            Form_Main.txt_MaxEnergy.Text = txt_Max.Text
        End If
        RecalcRedraw()
    End Sub

    ''' <summary>
    ''' Turns background subtraction off for the selected buffer and resets the button border on
    ''' this form, and on `Form_Main` when this is the live measurement.
    ''' </summary>
    Friend Sub reset_UseBKG()
        SpeN.BGsub = False
        btn_UseBKG.Checked = False : btn_UseBKG.BorderColor = bcol
        If N = CurrentSpe Then
            Form_Main.btn_UseBkg.Checked = False
            Form_Main.btn_UseBkg.BorderColor = bcol
        End If
    End Sub
    ''' <summary>
    ''' Maps the combo item to a background buffer number (item index + 1, last item = -1).
    ''' </summary>
    Private Sub cmb_BG_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmb_BG.SelectedIndexChanged
        If Busy Then Return
        Dim nBG As Integer

        nBG = cmb_BG.SelectedIndex + 1
        ' A buffer cannot be its own background: choosing it turns subtraction off and falls back
        ' to item 0 (buffer 1); for example with N = 3, choosing item 2 gives nBG = 3 and lands
        ' here.
        If nBG = N Then
            reset_UseBKG()
            cmb_BG.SelectedIndex = 0
            SpeN.BG = 1
            Return
        End If

        If nBG = cmb_BG.Items.Count Then nBG = -1

        ' `SpeBG` is cleared before the new `BG` is stored and the buffer is recalculated with it.
        SpeN.SpeBG = Nothing
        SpeN.BG = nBG
        RecalcCacheRedraw()

    End Sub

    Private Sub cmb_CopyFrom_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmb_CopyFrom.SelectedIndexChanged

    End Sub
    ''' <summary>
    ''' X and Y offsets are stored as integers and only need a recalculation and redraw, not a cache
    ''' rebuild.
    ''' </summary>
    Private Sub txt_X_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_X.TextChanged
        If Not EventsAreEnabled Then Return

        SpeN.Ofs_X = txt_X.NumericValueInteger
        RecalcRedraw()
    End Sub
    Private Sub txt_Y_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_Y.TextChanged
        If Not EventsAreEnabled Then Return

        SpeN.Ofs_Y = txt_Y.NumericValueInteger
        RecalcRedraw()
    End Sub


    ''' <summary>
    ''' Calibration edits to a stored buffer are redrawn only while its override or on-top option is
    ''' checked.
    ''' </summary>
    Private Sub buf_Redraw()
        If btn_CalibOverride.Checked Or btn_CalibOntop.Checked Then
            RecalcCacheRedraw()
        End If
    End Sub
    ''' <summary>
    ''' Clamps a value into [-l, l]; when a property is passed ByRef, VB writes the clamped value
    ''' back to that property.
    ''' </summary>
    Private Sub AssureLimits(ByRef value As Double, Optional ByVal l As Double = 1000.0R)
        If value > l Then value = l
        If value < -l Then value = -l
    End Sub
    ''' <summary>
    ''' C is limited to ±500, and the trackbar holds twice the value, so it moves in steps of 0.5 (C
    ''' = 12.5 gives position 25); a non-zero value highlights the trackbar.
    ''' </summary>
    Private Sub txt_C_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_C.TextChanged
        If Busy Then Return
        Busy = True
        AssureLimits(txt_C.NumericValue, 500.0R)
        SpeN.CalibC = CSng(txt_C.NumericValue)
        tk_C.Value = CInt(txt_C.NumericValue * 2.0R)
        If txt_C.NumericValue <> 0.0R Then tk_C.BackColor = HighlightColor Else tk_C.BackColor = bcol
        Busy = False

        If N = CurrentSpe Then
            Form_Calib.txt_C.Text = txt_C.Text
        Else
            buf_Redraw()
        End If

    End Sub

    ''' <summary>
    ''' B is kept within 0.02..50, with 1 as neutral; the trackbar maps it symmetrically on a
    ''' square-root scale so that B and 1/B sit at opposite positions.
    ''' </summary>
    Private Sub txt_B_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_B.TextChanged
        If Busy Then Return
        Busy = True

        AssureLimits(txt_B.NumericValue, 50.0R)
        If txt_B.NumericValue < 0.02 Then txt_B.NumericValue = 0.02
        SpeN.CalibB = CSng(txt_B.NumericValue)
        If txt_B.NumericValue = 0.0R Then txt_B.Text = "0.02"

        Dim X = txt_B.NumericValue
        ' For B >= 1 the position is sqrt((B-1)/49)*1000, for B < 1 it is -sqrt((1/B-1)/49)*1000;
        ' B = 2 gives 143, B = 0.5 gives -143, and 50 or 0.02 reach the ends at ±1000.
        If X >= 1.0R Then
            X = Math.Sqrt((X - 1.0R) / 49.0R) * 1000.0R
            If X > 1000.0R Then X = 1000.0R
        Else
            X = -Math.Sqrt((1.0R / X - 1.0R) / 49.0R) * 1000.0R
            If X < -1000.0R Then X = -1000.0R
        End If
        tk_B.Value = CInt(X)
        If txt_B.NumericValue <> 1.0R Then tk_B.BackColor = HighlightColor Else tk_B.BackColor = bcol
        Busy = False

        If N = CurrentSpe Then
            Form_Calib.txt_B.Text = txt_B.Text
        Else
            buf_Redraw()
        End If

    End Sub

    ''' <summary>
    ''' A is shown scaled by 1e7 and limited to ±1000 display units, so 250 stores `CalibA` =
    ''' 2.5e-5; the trackbar position equals the displayed value.
    ''' </summary>
    Private Sub txt_A_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_A.TextChanged
        If Busy Then Return
        Busy = True
        AssureLimits(txt_A.NumericValue, 1000.0R)
        SpeN.CalibA = CSng(txt_A.NumericValue / 10000000.0R)
        tk_A.Value = CInt(txt_A.NumericValue)
        If txt_A.NumericValue <> 0.0R Then tk_A.BackColor = HighlightColor Else tk_A.BackColor = bcol
        Busy = False

        If N = CurrentSpe Then
            Form_Calib.txt_A.Text = txt_A.Text
        Else
            buf_Redraw()
        End If
    End Sub

    ''' <summary>
    ''' Setting `txt_C` under `Busy` makes its `TextChanged` handler return early, so this handler
    ''' itself stores `CalibC`; scrolling always calls `buf_Redraw` and does not copy the value to
    ''' `Form_Calib`.
    ''' </summary>
    Private Sub tk_C_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tk_C.Scroll
        If Busy Then Return
        Busy = True
        txt_C.NumericValue = tk_C.Value / 2.0R
        SpeN.CalibC = CSng(txt_C.NumericValue)
        If tk_C.Value <> 0 Then tk_C.BackColor = HighlightColor Else tk_C.BackColor = bcol
        Busy = False
        buf_Redraw()
    End Sub
    ''' <summary>
    ''' Inverse of the B mapping: X = (pos/1000)^2*49, then B = 1+X for pos &gt;= 0, or 1/(1+X)
    ''' below 0; pos = 143 gives about 2.002, and pos = -500 gives 1/13.25, shown as 0.075.
    ''' </summary>
    Private Sub tk_B_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tk_B.Scroll
        If Busy Then Return
        Busy = True
        Dim X = (tk_B.Value / 1000.0R) ^ 2 * 49.0R
        If tk_B.Value >= 0 Then
            txt_B.Text = (1.0R + X).ToString
        Else
            txt_B.Text = (1.0R / (1.0R + X)).ToString
        End If
        ' The text is cut to 5 characters, not rounded, and `CalibB` is then read back from the
        ' cut text.
        If txt_B.Text.Length > 5 Then txt_B.Text = txt_B.Text.Substring(0, 5)
        If tk_B.Value = 0 Then tk_B.BackColor = bcol Else tk_B.BackColor = HighlightColor
        SpeN.CalibB = CSng(txt_B.NumericValue)
        Busy = False
        buf_Redraw()
    End Sub
    Private Sub tk_A_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tk_A.Scroll
        If Busy Then Return
        Busy = True
        ' The trackbar position becomes the displayed A directly, and `CalibA` is that value
        ' divided by 1e7.
        txt_A.NumericValue = tk_A.Value
        SpeN.CalibA = CSng(txt_A.NumericValue / 10000000.0R)
        If tk_A.Value <> 0 Then tk_A.BackColor = HighlightColor Else tk_A.BackColor = bcol
        Busy = False
        buf_Redraw()
    End Sub


    ''' <summary>
    ''' A right-click resets the parameter to neutral (0 for A and C, 1 for B); setting the text
    ''' runs the matching `TextChanged` handler, which stores the value and mirrors it.
    ''' </summary>
    Private Sub tk_C_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles tk_C.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Right Then
            tk_C.Value = 0
            tk_C.BackColor = bcol
            txt_C.Text = "0"
        End If
    End Sub
    Private Sub tk_B_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles tk_B.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Right Then
            tk_B.BackColor = bcol
            txt_B.Text = "1"
            tk_B.Value = 0
        End If
    End Sub
    Private Sub tk_A_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles tk_A.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Right Then
            tk_A.BackColor = bcol
            txt_A.Text = "0"
            tk_A.Value = 0
        End If
    End Sub

    ''' <summary>
    ''' Choosing a buffer in the combo reloads the form through `Pick` unless `Pick` itself is
    ''' filling the combo.
    ''' </summary>
    Private Sub cmb_Refs_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmb_Refs.SelectedIndexChanged
        If Busy Then Return
        Pick(cmb_Refs.SelectedIndex)
    End Sub

    Private Sub txt_AdjY_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_AdjY.TextChanged
        If Busy Then Return

        ' A change to the Y adjustment needs a cache rebuild only when background subtraction is
        ' on.
        SpeN.AdjY = CSng(txt_AdjY.NumericValue)
        If SpeN.BGsub Then SpeN.RecalcCache = True
        RecalcCacheRedraw()
    End Sub


    ''' <summary>
    ''' A right-click, or a call with no mouse arguments, restores a box to the default stored in
    ''' its `AccessibleName`; any mouse-down then rebuilds and redraws.
    ''' </summary>
    Private Sub txt_right_MouseClick(ByVal sender As System.Object, Optional ByVal e As System.Windows.Forms.MouseEventArgs = Nothing) Handles _
                txt_A.MouseDown, txt_B.MouseDown, txt_C.MouseDown, txt_Width.MouseDown, _
                txt_AdjY.MouseDown, txt_Max.MouseDown, txt_Min.MouseDown, txt_Filter.MouseDown, _
                txt_X.MouseDown, txt_Y.MouseDown, _
                txt_ResCompSize.MouseDown, txt_ResCompCenter.MouseDown, txt_ResCompLeft.MouseDown, txt_ResCompRight.MouseDown
        Dim Box = CType(sender, CustomControlsLib.MyTextBox)
        If e Is Nothing OrElse e.Button = Windows.Forms.MouseButtons.Right Then
            Box.Text = Box.AccessibleName
            Box.Focus()
        End If
        RecalcCacheRedraw()
    End Sub

    ''' <summary>
    ''' For the live measurement, resolution-compensation values are copied to `Form_Main`'s boxes;
    ''' a stored buffer is recalculated here.
    ''' </summary>
    Private Sub txt_ResCompSize_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_ResCompSize.TextChanged
        If Busy Then Return
        SpeN.ResCompSize = txt_ResCompSize.NumericValueInteger
        If N = CurrentSpe Then
            Form_Main.txt_ResCompSize.Text = txt_ResCompSize.Text
        Else
            RecalcCacheRedraw()
        End If
    End Sub


    Private Sub txt_ResCompCenter_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_ResCompCenter.TextChanged
        If Busy Then Return
        SpeN.ResCompCenter = txt_ResCompCenter.NumericValueInteger
        If N = CurrentSpe Then
            Form_Main.txt_ResCompCenter.Text = txt_ResCompCenter.Text
        Else
            RecalcCacheRedraw()
        End If
    End Sub
    Private Sub txt_ResCompLeft_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_ResCompLeft.TextChanged
        If Busy Then Return
        SpeN.ResCompLeft = txt_ResCompLeft.NumericValueInteger
        If N = CurrentSpe Then
            Form_Main.txt_ResCompLeft.Text = txt_ResCompLeft.Text
        Else
            RecalcCacheRedraw()
        End If
    End Sub
    Private Sub txt_ResCompRight_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_ResCompRight.TextChanged
        If Busy Then Return
        SpeN.ResCompRight = txt_ResCompRight.NumericValueInteger
        If N = CurrentSpe Then
            Form_Main.txt_ResCompRight.Text = txt_ResCompRight.Text
        Else
            RecalcCacheRedraw()
        End If
    End Sub
    ''' <summary>
    ''' The note text is saved to the buffer and, for the live measurement, copied to `Form_Main`.
    ''' </summary>
    Private Sub txt_UserText_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_UserText.TextChanged
        If Busy Then Return
        SpeN.Note = txt_UserText.Text
        If N = CurrentSpe Then Form_Main.txt_UserText.Text = txt_UserText.Text
    End Sub
    ' ========================================================================================
    '   CLICKS
    ' ========================================================================================
    Friend Sub Filter_Mclick(ByVal nn As Integer, ByVal BG_btn As CustomControlsLib.MyButton, ByVal Sender As Object, Optional ByVal e As System.Windows.Forms.MouseEventArgs = Nothing)
        ' Without background subtraction, each click steps the buffer to the next state:
        ' unfiltered → filtered (checked) → filtered without `Raw` (red border) → unfiltered with
        ' `Raw` (gray border).
        Dim btn = CType(Sender, CustomControlsLib.MyButton)
        Dim X As Integer
        With Spectrum(nn)


            If Not .BGsub Then
                ' NO BACKGROUND SUBTRACTION ======================================================
                If Not .Filtered Then
                    ' ----------------------------------------- Filtered
                    .Filtered = True
                    btn.Checked = True

                ElseIf .Raw Then
                    ' ----------------------------------------- Raw
                    .Raw = False
                    btn.BorderColor = Color.Red

                Else
                    ' ----------------------------------------- Unfiltered
                    .Raw = True
                    .Filtered = False
                    btn.Checked = False
                    btn.BorderColor = Color.Gray
                End If

            Else
                ' BACKGROUND SUBTRACTION =========================================================
                If .Raw Then
                    ' ----------------------------------------- Filtered
                    .Raw = False : .Filtered = True
                    btn.Checked = True
                    btn.BorderColor = Color.Red

                ' With subtraction on, a filtered buffer becomes unfiltered; `Raw` is set unless
                ' `Hidefiltered` was set, in which case only `Hidefiltered` is cleared.
                ElseIf .Filtered Then
                    ' ----------------------------------------- Unfiltered

                    If Not .Hidefiltered Then
                        .Raw = True
                    Else
                        .Hidefiltered = False
                    End If
                    btn.Checked = False
                    btn.BorderColor = Color.Gray
                    .Filtered = False

                Else
                    ' ----------------------------------------- BG_filtered
                    btn.Checked = True
                    btn.BorderColor = Color.Red
                    .Filtered = True
                End If
            End If

            ' Reference buttons are indexed like `nref` (buffer 9 → 2, buffer 1 → 0), and the live
            ' measurement uses slot 11.
            If nn <= 1 Or (8 <= nn And nn <= 17) Then
                X = nn - 7
                If nn = 1 Then X = 0
                If nn = CurrentSpe Then X = 11
                Refs_btnFs(X).Checked = btn.Checked
                Refs_btnFs(X).BorderColor = btn.BorderColor
            End If

            If nn = CurrentSpe Then
                Form_Main.btn_IIR_Filter.Checked = btn.Checked
                Form_Main.btn_IIR_Filter.BorderColor = btn.BorderColor
            End If

            If Visible And N = nn Then
                btn_Filter.Checked = btn.Checked
                btn_Filter.BorderColor = btn.BorderColor
            End If

            ' When `Form_Adv` applies the filter to the background, `BGfiltered` follows
            ' `Filtered`.
            If Form_Adv.btn_ApplyFilterBKG.Checked Then
                .BGfiltered = .Filtered
                If N = nn Then btn_BGFilter.Checked = Spectrum(nn).Filtered
            End If


            ' Any change invalidates the cache and clears `SpeBG` before redrawing.
            .RecalcCache = True
            .SpeBG = Nothing
            Redraw(False)
        End With
    End Sub

    ''' <summary>
    ''' `fbtn` is the filter button; whether it is checked decides which cycle runs, and `Sender` is
    ''' the background button whose look is updated.
    ''' </summary>
    Friend Sub UseBKG_Mclick(ByVal nn As Integer, ByVal fbtn As CustomControlsLib.MyButton, ByVal Sender As Object, Optional ByVal e As System.Windows.Forms.MouseEventArgs = Nothing)
        Dim btn = CType(Sender, CustomControlsLib.MyButton)
        Dim X As Integer
        With Spectrum(nn)

            If fbtn.Checked Then
                ' BGsub
                fbtn.BorderColor = Color.Red

                ' With the filter on, a subtracting buffer first sets `Hidefiltered` (red border),
                ' and the next click turns subtraction off and clears `Hidefiltered`; a buffer
                ' that is not subtracting has `Raw` cleared and subtraction switched on.
                If .BGsub Then
                    If .Hidefiltered Then
                        .BGsub = False
                        .Hidefiltered = False
                        btn.Checked = False
                        btn.BorderColor = Color.Gray
                    Else
                        .Hidefiltered = True
                        btn.BorderColor = Color.Red
                    End If
                Else
                    If .Raw Then
                        .Raw = False
                        .BGsub = True
                    Else
                        .BGsub = True
                    End If
                    btn.Checked = True
                End If

            Else
                ' BGsub_Filtered
                If Not .BGsub Then
                    .BGsub = True
                    btn.Checked = True
                Else
                    If .Raw Then
                        .Raw = False
                        btn.BorderColor = Color.Red
                    Else
                        .Raw = True
                        btn.BorderColor = Color.Gray
                        .BGsub = False
                        btn.Checked = False
                    End If
                End If
            End If


            ' Both buttons' states are copied to the reference panel, to `Form_Main` for the live
            ' measurement, and to this form when it shows the same buffer.
            If nn = 1 Or (8 <= nn And nn <= 17) Then
                X = nn - 7
                If nn = 1 Then X = 0
                If nn = CurrentSpe Then X = 11
                Refs_btnFs(X).Checked = fbtn.Checked
                Refs_btnFs(X).BorderColor = fbtn.BorderColor
            End If

            If nn = CurrentSpe Then
                Form_Main.btn_IIR_Filter.Checked = fbtn.Checked
                Form_Main.btn_IIR_Filter.BorderColor = fbtn.BorderColor
                Form_Main.btn_UseBkg.Checked = btn.Checked
                Form_Main.btn_UseBkg.BorderColor = btn.BorderColor
            End If

            If Visible And N = nn Then
                btn_Filter.Checked = fbtn.Checked
                btn_Filter.BorderColor = fbtn.BorderColor
                btn_UseBKG.Checked = btn.Checked
                btn_UseBKG.BorderColor = btn.BorderColor
            End If


            .RecalcCache = True
            .SpeBG = Nothing
            Redraw(False)
        End With
    End Sub
    ''' <summary>
    ''' Every listed button's click area goes through `buf_btn_click` with the pressed button as the
    ''' argument.
    ''' </summary>
    Private Sub btn_ClickButtonArea(ByVal Sender As System.Object, ByVal e As System.EventArgs) Handles _
                btn_GraphType.ClickButtonArea, _
                btn_Color.ClickButtonArea, _
                btn_Buf_Show.ClickButtonArea, _
                btn_Filter.ClickButtonArea, _
                btn_BGFilter.ClickButtonArea, _
                btn_UseBKG.ClickButtonArea, _
                btn_UseEne.ClickButtonArea, _
                btn_CalibOverride.ClickButtonArea, _
                btn_CalibOntop.ClickButtonArea, _
                btn_ResComp.ClickButtonArea, _
                btn_BGShow.ClickButtonArea, _
                btn_AutoAdjXY.ClickButtonArea, _
                btn_Copy_Current.ClickButtonArea, _
                btn_Settle.ClickButtonArea, _
                btn_Save.ClickButtonArea, btn_SaveAs.ClickButtonArea, btn_Copy_Selected.ClickButtonArea, btn_load.ClickButtonArea, btn_Browse.ClickButtonArea, btn_GenSpecSim.ClickButtonArea, btn_BackToCurrent.ClickButtonArea

        buf_btn_click(Sender)

    End Sub


End Class
