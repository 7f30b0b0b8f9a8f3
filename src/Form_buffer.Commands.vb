' Routes button clicks and keyboard shortcuts on the buffer form to operations on one spectrum
' slot. buf_btn_click reads an integer command from the clicked button's AccessibleName. It then
' toggles flags on SpeN, keeps matching buttons on other forms in step, and recalculates or
' redraws. ProcessCmdKey maps Space, H, F, K and G onto buf_btn_click, and maps digit, C and B
' keys onto Pick of a slot. The Enter and Leave handlers keep btn pointing at the focused button,
' which is the button Space clicks.
Imports CustomControlsLib

Partial Public Class Form_buffer
    Inherits System.Windows.Forms.Form

    Sub buf_btn_click(ByVal b As Object)
        Dim bn As MyButton = b
        Dim tag As Integer
        bn.Select()
        ' CInt throws if AccessibleName is not an integer string, so every button routed here
        ' needs a numeric AccessibleName.
        tag = CInt(bn.AccessibleName)
        Select Case tag
            Case 1      'Show
                btn_Buf_Show.Checked = Not (btn_Buf_Show.Checked)
                ' A slot that is not Valid is first read from DataDir as Name plus ".tms". If it
                ' is still not Valid, the next line reverts the toggle so Show is never set on an
                ' invalid spectrum.
                If SpeN.Valid = False Then SpeN.Load(System.IO.Path.Combine(DataDir, SpeN.Name & ".tms"), True, False)
                If SpeN.Valid = False Then btn_Buf_Show.Checked = False
                SpeN.Show = btn_Buf_Show.Checked
                ' Mirrors the new state onto at most one button set: the Sim_btns entry in SpecSim
                ' mode, or Refs_btns(nref) for a slot other than CurrentSpe when nref is 0 to 10,
                ' or Refs_btns(11) for CurrentSpe. A non-current slot with nref out of range
                ' updates none of them.
                If SpecSim Then
                    Sim_btns(N).Checked = btn_Buf_Show.Checked
                ElseIf (N <> CurrentSpe) AndAlso (0 <= nref AndAlso nref <= 10) Then
                    Refs_btns(nref).Checked = btn_Buf_Show.Checked
                ElseIf N = CurrentSpe Then
                    Refs_btns(11).Checked = btn_Buf_Show.Checked
                End If
                ' With Ref123 set, the main form's reference button and Spectrometer.UseReference
                ' for nref follow the same state.
                If Ref123 Then
                    Main_Refbtns(nref).Checked = btn_Buf_Show.Checked
                    Spectrometer.UseReference(nref) = btn_Buf_Show.Checked
                End If
                ' Showing needs the cache rebuilt, while hiding only needs a redraw.
                If SpeN.Show Then RecalcCacheRedraw() Else Redraw(False)

            Case 2      'Color
                Dim Nc As Integer
                ' Builds the code passed to Form_color.Pick, and later tests override earlier
                ' ones. N=1 gives 11, and CurrentSpe gives 1 plus its GraphType. After that, 200
                ' is added for N from 2 to 7 and 100 for N from 8 to 17. For example, a
                ' non-current N=3 gives 203. If CurrentSpe is 10 with GraphType 2, the code is
                ' 3+100=103.
                Nc = N
                If N = 1 Then Nc = 11
                If N = CurrentSpe Then Nc = 1 + SpeN.GraphType
                If (2 <= N) And (N <= 7) Then Nc += 200
                If (8 <= N) And (N <= 17) Then Nc += 100
                Form_color.Pick(Nc)

            Case 3      'Graph type
                ' GraphType cycles 0, 1, 2, 0. The next lines store N in the main form's
                ' btn_Graph_Lang entry for SpeN's GraphType.
                Spectrum(N).GraphType += 1
                If Spectrum(N).GraphType > 2 Then Spectrum(N).GraphType = 0
                Form_Main.btn_Graph_Lang(SpeN.GraphType) = N
                Redraw(False)

            Case 4      'Filter
                If EventsAreEnabled = False Then Exit Sub
                ' Passes btn_UseBKG as the companion button, while case 6 passes btn_Filter, so
                ' each handler receives the other button.
                Filter_Mclick(N, btn_UseBKG, b, Nothing)

            Case 5    'Reso Comp
                ' Ignored while Busy. For CurrentSpe, the main form's checkbox is set instead of
                ' recalculating here, while other slots recalculate directly.
                If Busy Then Exit Sub
                btn_ResComp.Checked = Not (btn_ResComp.Checked)
                SpeN.ResolutionCompensation = btn_ResComp.Checked
                If N = CurrentSpe Then
                    Form_Main.chk_ResCompEnable.Checked = btn_ResComp.Checked
                Else
                    RecalcCacheRedraw()
                End If

            Case 6      'Use as background
                ' Clicking when SpeN's BG already equals N clears the background instead of
                ' setting it again.
                If SpeN.BG = N Then reset_UseBKG() : Exit Sub

                UseBKG_Mclick(N, btn_Filter, b, Nothing)

            Case 7      'Enable background filter
                If EventsAreEnabled = False Then Exit Sub
                btn_BGFilter.Checked = Not (btn_BGFilter.Checked)
                SpeN.BGfiltered = btn_BGFilter.Checked
                SpeN.SpeBG = Nothing   ' force a copy of Spectrum transformed
                RecalcCacheRedraw()

            Case 8      'Show background
                btn_BGShow.Checked = Not (btn_BGShow.Checked)
                SpeN.BGShow = btn_BGShow.Checked
                RecalcCacheRedraw()

            Case 9      ' Calib Override
                btn_CalibOverride.Checked = Not (btn_CalibOverride.Checked)
                ' For CurrentSpe, the state goes to the calibration and main form buttons and SpeN
                ' is left unchanged here. For other slots, Override and OnTop are exclusive:
                ' turning Override on clears OnTop, and case 10 does the reverse.
                If N = CurrentSpe Then
                    Form_Calib.btn_Active.Checked = btn_CalibOverride.Checked
                    Form_Main.btn_Cal.Checked = btn_CalibOverride.Checked
                Else
                    SpeN.CalibOverride = btn_CalibOverride.Checked
                    If btn_CalibOntop.Checked And btn_CalibOverride.Checked Then
                        btn_CalibOntop.Checked = False
                        SpeN.CalibOntop = btn_CalibOntop.Checked
                    End If
                End If
                RecalcRedraw()

            Case 10      ' Calib OnTop used only when N<>0 but do it in any case
                btn_CalibOntop.Checked = Not (btn_CalibOntop.Checked)
                SpeN.CalibOntop = btn_CalibOntop.Checked
                If btn_CalibOntop.Checked And btn_CalibOverride.Checked Then
                    btn_CalibOverride.Checked = False
                    SpeN.CalibOverride = btn_CalibOverride.Checked
                End If
                RecalcRedraw()

            Case 11       'UseEneC
                If Busy Then Exit Sub
                btn_UseEne.Checked = Not (btn_UseEne.Checked)
                ' UseEne stays False when Ene is Nothing. Writing it back to the button means the
                ' button cannot stay checked without energy data.
                SpeN.UseEne = btn_UseEne.Checked AndAlso SpeN.Ene IsNot Nothing
                btn_UseEne.Checked = SpeN.UseEne
                RecalcCacheRedraw()

            Case 12      ' AutoAdj X&Y
                btn_AutoAdjXY.Checked = Not (btn_AutoAdjXY.Checked)
                SpeN.AutoAdjXY = btn_AutoAdjXY.Checked
                RecalcRedraw()

            Case 13     ' Copy current
                ' Copies CurrentSpe into this slot, then saves the data as Name.tms and the
                ' settings as Name.tmi in DataDir. Pick(N) then refreshes the form from the slot.
                With SpeN
                    .CopyFromSpe(CurrentSpe, False)
                    .File = System.IO.Path.Combine(DataDir, .Name & ".tms")
                    .Save("", True, -1)
                    .INIpath = System.IO.Path.Combine(DataDir, .Name & ".tmi")
                    Save_INI(.INIpath, "", True)
                End With
                Pick(N)

            Case 14     ' Copy from source
                ' SelectedIndex is zero-based, so index 2 picks slot 3. A copy onto itself is
                ' skipped, and only 1 to SpecSimResult is accepted, so no selection (-1, giving 0)
                ' does nothing.
                Dim n_s As Int32 = cmb_CopyFrom.SelectedIndex + 1
                If N = n_s Then Exit Sub
                If 1 <= n_s And n_s <= SpecSimResult Then
                    SpeN.CopyFromSpe(n_s, False)
                    Pick(N)
                    RecalcCacheRedraw()
                End If

            Case 15      ' Load
                SpeN.Load("", True, False)
                Form_BSpectrum.ShowLoaded(N)

            Case 16      ' Save
                SpeN.Save("", True, -1)

            Case 17      ' Save as ..
                SpeN.SaveAs(Nothing, True, -1)

            Case 18      'Forms BSpectrum
                Form_BSpectrum.BS_Ref = N
                Form_BSpectrum.Show()

            Case 19      'Settle >>>  Use makeout to make a better calibration (use "only use active as energy markers")
                SpeN.settle()
                Pick(N)

            Case 20     ' Interpolate
                Dim s() As Single
                ' BGsub selects SpeEx first, otherwise Filtered selects SpeCache, otherwise raw
                ' Spe is used. SpeS is resized to that length before ApplyInterporationFixedSpe
                ' fills it, and the redraw happens only when Form_Sim is active.
                s = SpeN.Spe
                If SpeN.BGsub Then
                    s = SpeN.SpeEx
                Else
                    If SpeN.Filtered Then s = SpeN.SpeCache
                End If
                SpeN.ResizeSpe(SpeN.SpeS, s.Length)
                SpeN.ApplyInterporationFixedSpe(N, s, SpeN.SpeS, True)
                SpecSimCalc = True
                If Form_Sim.btn_Active.Checked Then Redraw(False)

            Case 21         ' Copy from 0
                ' Copies in the opposite direction from case 13, from this slot into CurrentSpe,
                ' and is skipped when they are the same slot.
                If N <> CurrentSpe Then
                    Spectrum(CurrentSpe).CopyFromSpe(N, False)
                    RecalcCacheRedraw()
                End If

        End Select
    End Sub

    Protected Overrides Function ProcessCmdKey(ByRef msg As System.Windows.Forms.Message, ByVal keyData As System.Windows.Forms.Keys) As Boolean
        ' Escape hides the form and moves focus to the main form, but processing continues below
        ' instead of returning here.
        If keyData = Keys.Escape Then
            Me.Hide()
            Form_Main.Label_Dummy.Focus()
        End If

        ' Returning False lets the user text box receive every key unfiltered.
        If txt_UserText.Focused Then Return False

        Dim command As Boolean = True
        Select Case keyData
            Case Keys.Space
                ' Clicks the focused button tracked in btn. With no button focused, command stays
                ' True, so Space is still consumed below without any action.
                If btn IsNot Nothing Then
                    buf_btn_click(btn)
                    Return True
                End If
            Case Keys.H
                ' The letter shortcuts act on fixed buttons whatever has focus.
                buf_btn_click(btn_Buf_Show)
                btn_Buf_Show.Select()
            Case Keys.F
                buf_btn_click(btn_Filter)
                btn_Filter.Select()
            Case Keys.K
                buf_btn_click(btn_UseBKG)
                btn_UseBKG.Select()
            Case Keys.G
                buf_btn_click(btn_GraphType)
                btn_GraphType.Select()
            Case Else : command = False
        End Select

        If command Then Return True

        If Common_keys(keyData, Me) Then Return True

        ' When the focused control's type name contains "MyText", any key not consumed above
        ' returns False so that control handles it.
        Dim ActiveCtrl As Control = FindFocussedControl(Me)
        If ActiveCtrl.GetType().ToString().Contains("MyText") Then
            If keyData = Keys.Space Then
                txt_right_MouseClick(ActiveCtrl, Nothing)
                Return True
            Else
                Return False
            End If
        End If


        ' The last character of a digit key's name picks a buffer. For example, D3 and NumPad3 both
        ' give "3". Other names ending in a digit, such as F1, are rejected, and so are names with
        ' modifiers, such as "D3, Shift", which end in a letter.
        Dim digit As String = keyData.ToString()
        If digit.Length > 1 AndAlso Not digit.StartsWith("D") AndAlso Not digit.StartsWith("NumPad") Then Exit Function
        digit = digit.Substring(digit.Length - 1)

        If (digit < "0") OrElse (digit > "9") Then
            If digit <> "C" AndAlso digit <> "B" Then Exit Function
        End If
        ' The slot is i = digit + 7. D1 to D9 give 8 to 16, and D0 gives 17. C gives CurrentSpe -
        ' 7 + 7, which is CurrentSpe. B gives -6 + 7 = 1.
        If digit = "0" Then digit = "10"
        If digit = "C" Then digit = (CurrentSpe - 7).ToString("0")
        If digit = "B" Then digit = "-6"
        Dim i As Integer = CInt(digit) + 7
        ' Slots that are not Valid are not picked. command is False at this point, so the key is
        ' reported unhandled in both outcomes.
        If Spectrum(i).Valid = False Then Return command
        Pick(i)
        Return command
    End Function

    Private Sub buf_btn_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_GraphType.Enter, btn_Filter.Enter, btn_Buf_Show.Enter, btn_BackToCurrent.Enter, btn_AutoAdjXY.Enter, btn_BGShow.Enter, btn_BGFilter.Enter, btn_CalibOverride.Enter, btn_CalibOntop.Enter, btn_Color.Enter, btn_ResComp.Enter, btn_UseEne.Enter, btn_UseBKG.Enter, btn_Settle.Enter, btn_Copy_Current.Enter, btn_Copy_Selected.Enter, btn_SaveAs.Enter, btn_Save.Enter, btn_load.Enter, btn_Browse.Enter, btn_GenSpecSim.Enter
        ' btn remembers the focused button for the Space shortcut. Leave resets it to Nothing, so
        ' Space acts on no button once focus moves away.
        btn_Enter(sender)
        btn = sender
    End Sub
    Private Sub buf_btn_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_GraphType.Leave, btn_Filter.Leave, btn_Buf_Show.Leave, btn_BackToCurrent.Leave, btn_BGShow.Leave, btn_AutoAdjXY.Leave, btn_BGFilter.Leave, btn_CalibOverride.Leave, btn_CalibOntop.Leave, btn_Color.Leave, btn_ResComp.Leave, btn_UseEne.Leave, btn_UseBKG.Leave, btn_Settle.Leave, btn_Copy_Current.Leave, btn_Copy_Selected.Leave, btn_SaveAs.Leave, btn_Save.Leave, btn_load.Leave, btn_Browse.Leave, btn_GenSpecSim.Leave
        btn_Leave(sender)
        btn = Nothing
    End Sub

    Private Sub buf_txt_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_Max.Enter, txt_Min.Enter, txt_A.Enter, txt_B.Enter, txt_C.Enter, txt_X.Enter, txt_Y.Enter, txt_AdjY.Enter, txt_Width.Enter, txt_ResCompLeft.Enter, txt_ResCompSize.Enter, txt_ResCompCenter.Enter, txt_ResCompRight.Enter, txt_Filter.Enter
        ' All the numeric text boxes share txt_num_enter and txt_num_leave for focus changes.
        txt_num_enter(sender)
    End Sub
    Private Sub buf_txt_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_Max.Leave, txt_Min.Leave, txt_A.Leave, txt_B.Leave, txt_C.Leave, txt_X.Leave, txt_Y.Leave, txt_AdjY.Leave, txt_Width.Leave, txt_ResCompLeft.Leave, txt_ResCompSize.Leave, txt_ResCompCenter.Leave, txt_ResCompRight.Leave, txt_Filter.Leave
        txt_num_leave(sender)
    End Sub

End Class
