Imports System.Reflection

''' <summary>The buffer window's jobs, with Form_Refs, Form_color and Form_BSpectrum, as the program joins them.</summary>
Public Class BufferTests

    ''' <summary>
    ''' Calls the form's protected ProcessCmdKey through reflection on the shared App.Form_buffer,
    ''' passing an empty Message, so a key is handled as the window itself would handle it. The
    ''' Boolean returned is ProcessCmdKey's own result, which some tests check.
    ''' </summary>
    Private Shared Function Key(ByVal k As Keys) As Boolean
        Dim m As New Message
        Return CBool(GetType(Form_buffer).GetMethod("ProcessCmdKey", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(App.Form_buffer, New Object() {m, k}))
    End Function

    ''' <summary>Whether the graph, as DrawGraph paints it, holds a pixel of colour c.</summary>
    Private Shared Function Drawn(ByVal c As Color) As Boolean
        ' Paints the graph into an off-screen 300 × 200 bitmap and scans every pixel. Colours are
        ' compared by ToArgb because Color equality also compares names, so a named colour would
        ' not equal the same ARGB read back from a bitmap.
        Using b As New Bitmap(300, 200), g = Graphics.FromImage(b)
            DrawGraph(g, 300, 200)
            For x = 0 To 299
                For y = 0 To 199
                    ' Stops at the first matching pixel; with no match, all 60,000 pixels are read
                    ' before it returns False.
                    If b.GetPixel(x, y).ToArgb = c.ToArgb Then Return True
                Next
            Next
        End Using
        Return False
    End Function

    <Fact>
    Public Sub Pick_FromReferencesAndKeys_ShowsThatBuffer()
        Ui.Run(Sub()
                   ' MakeSpectrumFile's arguments, as the browser test reads them back, are the
                   ' name, the bin count, the count per bin and the live time. Ref2 is buffer 9
                   ' here.
                   MakeSpectrumFile("Ref2", 100, Function(i) 3, 50)
                   ' Buffer 9 is marked invalid first, so the Valid check below proves that the
                   ' References button loaded it from its file.
                   Spectrum(9).Valid = False
                   App.Form_Refs.Show()
                   Click(Refs_btnLs(2))
                   With App.Form_buffer
                       ' The References button for Ref2 opens the buffer window on buffer 9, with
                       ' Ref123 set and nref holding the Ref number.
                       Assert.Equal(9, .N)
                       Assert.True(Spectrum(9).Valid)
                       Assert.True(.Ref123)
                       Assert.Equal(2, .nref)
                       ' Above 200: the same buffer less 200.
                       .Pick(205)
                       Assert.Equal(5, .N)
                       Assert.True(.SpecSim)
                       ' Keys: a digit picks Ref1..Ref10 when it holds data, C the current one, B the background.
                       Assert.True(Key(Keys.D2) = False AndAlso .N = 9)
                       ' D2 is expected to leave N on buffer 9 while ProcessCmdKey returns False.
                       ' Ref10 is buffer 17, and with it invalid, D0 must leave the window where
                       ' it is.
                       Spectrum(17).Valid = False
                       Key(Keys.D0)
                       Assert.Equal(9, .N)
                       ' C picks the current spectrum only when that spectrum is valid, so it is
                       ' set valid first.
                       SpeCur.Valid = True
                       Key(Keys.C)
                       Assert.Equal(CurrentSpe, .N)
                       .Close()
                   End With
                   App.Form_Refs.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub ShowButton_LoadsAndShowsTheBuffer_InEveryWindow()
        Ui.Run(Sub()
                   MakeSpectrumFile("Ref3", 100, Function(i) 4, 50)
                   With App.Form_buffer
                       Spectrum(10).Valid = False
                       .Pick(10)
                       ' Normalises the toggle so that the next click is known to turn Show on,
                       ' whatever state earlier tests left behind.
                       If .btn_Buf_Show.Checked Then Click(.btn_Buf_Show)
                       Click(.btn_Buf_Show)
                       ' Buffer 10 is Ref3, so its Show state must reach slot 3 of the References
                       ' buttons, of the main window's buttons and of the spectrometer's reference
                       ' list alike.
                       Assert.True(Spectrum(10).Show)
                       Assert.True(Refs_btns(3).Checked)
                       Assert.True(Main_Refbtns(3).Checked)
                       Assert.True(Spectrometer.UseReference(3))
                       ' H is the keyboard form of the same switch and clears all of them.
                       Key(Keys.H)
                       Assert.False(Spectrum(10).Show)
                       Assert.False(Spectrometer.UseReference(3))
                       ' A part of the simulator: its own button follows.
                       MakeSpectrumFile("K40", 100, Function(i) 1, 50)
                       .Pick(5)
                       Click(.btn_Buf_Show)
                       ' These are equalities rather than fixed values, because buffer 5's Show
                       ' state before the click depends on earlier tests. Only agreement between
                       ' the buffer, the simulator button and the window button is required.
                       Assert.Equal(Spectrum(5).Show, Sim_btns(5).Checked)
                       Assert.Equal(Spectrum(5).Show, .btn_Buf_Show.Checked)
                       ' The current spectrum too: Show off hides its curve, and a pick keeps it off.
                       MakeSpectrumFile("Current", 100, Function(i) GraphMaxY / 2)
                       ' Counts at half of GraphMaxY keep the curve inside the plotted range, so
                       ' Drawn can find its pen colour when it is shown.
                       SpeCur.Load(IO.Path.Combine(DataDir, "Current.tms"), True, True)
                       .Pick(CurrentSpe)
                       Click(.btn_Buf_Show)
                       ' A second pick of the same buffer must not switch Show back on.
                       .Pick(CurrentSpe)
                       ' Or joins all four, so each must be False: the curve is hidden, slot 11 of
                       ' the References buttons (the current spectrum's slot) is off, and no pixel
                       ' has the pen colour.
                       Assert.False(SpeCur.Show Or Refs_btns(11).Checked Or .btn_Buf_Show.Checked Or Drawn(SpeCur.pen.Color))
                       Click(.btn_Buf_Show)
                       Assert.True(Drawn(SpeCur.pen.Color))
                       .Close()
                   End With
               End Sub)
    End Sub

    <Fact>
    Public Sub FilterAndSubtractionButtons_CycleTheirStates()
        Ui.Run(Sub()
                   MakeSpectrumFile("Ref4", 100, Function(i) 4, 50)
                   With App.Form_buffer
                       .Pick(11)
                       Dim s = Spectrum(11)
                       ' Starts from a known all-off state, so the cycle below has a fixed order.
                       s.Filtered = False : s.Raw = False : s.BGsub = False : s.Hidefiltered = False
                       ' Four clicks walk through filtered only, raw only, filtered and raw, then
                       ' back to filtered only.
                       Click(.btn_Filter)
                       Assert.True(s.Filtered And Not s.Raw)
                       Click(.btn_Filter)
                       Assert.True(Not s.Filtered And s.Raw)
                       Click(.btn_Filter)
                       Assert.True(s.Filtered And s.Raw)
                       Click(.btn_Filter)
                       Assert.True(s.Filtered And Not s.Raw)
                       ' In the filtered, not-raw state, both this window's button and Ref4's
                       ' filter button in the References window carry a red border.
                       Assert.Equal(Color.Red, .btn_Filter.BorderColor)
                       Assert.Equal(Color.Red, Refs_btnFs(4).BorderColor)
                       ' Subtraction with the filter on: on, hide the filtered one, off.
                       Key(Keys.K)
                       ' K steps the subtraction. With the filter on, its cycle is on, then on
                       ' with the filtered curve hidden, then off with both flags cleared.
                       Assert.True(s.BGsub And Not s.Hidefiltered)
                       Key(Keys.K)
                       Assert.True(s.BGsub And s.Hidefiltered)
                       Key(Keys.K)
                       Assert.False(s.BGsub Or s.Hidefiltered)
                       ' With the filter off: on, then raw off with a red border, then off and raw.
                       Key(Keys.F)
                       ' F has just turned the filter off, so the background button follows its
                       ' other cycle.
                       Assert.False(.btn_Filter.Checked)
                       Click(.btn_UseBKG)
                       Assert.True(s.BGsub And s.Raw)
                       Click(.btn_UseBKG)
                       Assert.True(s.BGsub And Not s.Raw)
                       Click(.btn_UseBKG)
                       Assert.True(Not s.BGsub And s.Raw)
                       ' While "Filter BKG too" is on, the background's filter follows.
                       Click(App.Form_Adv.btn_ApplyFilterBKG)
                       ' The shared advanced option is on for this one check and is switched back
                       ' afterwards, since App state carries over between tests. While it is on,
                       ' the background's filter flag and button follow the buffer's own filter.
                       Click(.btn_Filter)
                       Assert.True(s.BGfiltered = s.Filtered AndAlso .btn_BGFilter.Checked = s.Filtered)
                       Click(App.Form_Adv.btn_ApplyFilterBKG)
                       .Close()
                   End With
               End Sub)
    End Sub

    <Fact>
    Public Sub BackgroundList_LastEntryIsTheAttachedOne_AndNoBufferIsItsOwn()
        Ui.Run(Sub()
                   MakeSpectrumFile("Ref5", 100, Function(i) 4, 50)
                   With App.Form_buffer
                       .Pick(12)
                       ' The last entry is the attached background, stored as BG = -1.
                       .cmb_BG.SelectedIndex = .cmb_BG.Items.Count - 1
                       Assert.Equal(-1, Spectrum(12).BG)
                       Assert.Equal("Attached", .cmb_BG.SelectedItem)
                       ' Entry i names buffer i + 1, so entry 2 gives buffer 3.
                       .cmb_BG.SelectedIndex = 2
                       Assert.Equal(3, Spectrum(12).BG)
                       Spectrum(12).BGsub = True
                       ' Entry 11 would name buffer 12 itself. The window refuses it: BG becomes
                       ' 1, subtraction is cleared and the selection moves to entry 0.
                       .cmb_BG.SelectedIndex = 11
                       Assert.Equal(1, Spectrum(12).BG)
                       Assert.False(Spectrum(12).BGsub)
                       Assert.Equal(0, .cmb_BG.SelectedIndex)
                       ' The copy list also ends with the attached background.
                       Assert.Equal("Attached BG", .cmb_CopyFrom.Items(.cmb_CopyFrom.Items.Count - 1))
                       .Close()
                   End With
               End Sub)
    End Sub

    <Fact>
    Public Sub CopyAndSave_WriteTheBufferToDataDir()
        Ui.Run(Sub()
                   ' Counts equal the bin index and the live time is 30, so bin 9 holds 9 counts.
                   MakeSpectrumFile("Current", 60, Function(i) i, 30)
                   SpeCur.Load(IO.Path.Combine(DataDir, "Current.tms"), True, True)
                   With App.Form_buffer
                       .Pick(13)
                       ' Copying into buffer 13, which is Ref6, also writes both its count file
                       ' and its settings file to DataDir.
                       Click(.btn_Copy_Current)
                       Assert.Equal(SpeCur.Spe, Spectrum(13).Spe)
                       Assert.True(IO.File.Exists(IO.Path.Combine(DataDir, "Ref6.tms")))
                       Assert.True(IO.File.Exists(IO.Path.Combine(DataDir, "Ref6.tmi")))
                       ' Load gives the buffer back as it was copied.
                       Dim c = Spectrum(13).GraphColor.ToArgb
                       ' The copied colour is recorded, then changed to Lime through code 113,
                       ' which reaches buffer 13. Load must bring the copied colour back from the
                       ' settings file and show it on both the window's and Ref6's colour buttons.
                       App.Form_color.Apply(113, Color.Lime)
                       Click(.btn_load)
                       Assert.True(Spectrum(13).CalibOverride And Spectrum(13).GraphColor.ToArgb = c And Spectrum(13).Show = .btn_Buf_Show.Checked)
                       Assert.True(.btn_Color.BackColor.ToArgb = c And Refs_btnCs(6).BackColor.ToArgb = c)
                       ' Copy from another buffer, then save it under its own name.
                       .Pick(14)
                       ' Entry 12 of the copy list is buffer 13, by the same i + 1 rule as the
                       ' background list.
                       .cmb_CopyFrom.SelectedIndex = 12
                       Click(.btn_Copy_Selected)
                       Assert.Equal(Spectrum(13).Spe, Spectrum(14).Spe)
                       ' With no file name, Save writes under the buffer's own name, Ref7, which a
                       ' fresh cSpectrum then loads for comparison.
                       Spectrum(14).File = ""
                       Click(.btn_Save)
                       Dim r As New cSpectrum With {.ID = 14, .Name = "Ref7"}
                       r.Load(IO.Path.Combine(DataDir, "Ref7.tms"), False, True)
                       Assert.Equal(Spectrum(13).Spe, r.Spe)
                       ' Interpolate puts it on the fixed grid for the simulator; To current copies it back.
                       Click(.btn_GenSpecSim)
                       ' The grid has 60 points for the 60 bins. SpeS(3) equals Spe(9)/30, so
                       ' point 3 is taken from bin 9 and divided by the live time: 9 / 30 = 0.3.
                       Assert.Equal(60, Spectrum(14).SpeS.Length)
                       Assert.Equal(CSng(Spectrum(14).Spe(9) / 30), Spectrum(14).SpeS(3), 4)
                       ' Filtered but never drawn.
                       Spectrum(14).Filtered = True
                       Click(.btn_GenSpecSim)
                       ' After regenerating from a filtered buffer, a raw count is changed. To
                       ' current must carry that 99 over, which shows it copies Spe itself.
                       Spectrum(14).Spe(0) = 99
                       Click(.btn_BackToCurrent)
                       Assert.Equal(99.0F, SpeCur.Spe(0))
                       .Close()
                   End With
               End Sub)
    End Sub

    <Fact>
    Public Sub NumberBoxes_SetTheBuffer_AndRightClickRestores()
        Ui.Run(Sub()
                   MakeSpectrumFile("Ref8", 100, Function(i) 4, 50)
                   With App.Form_buffer
                       .Pick(15)
                       Dim s = Spectrum(15)
                       ' Each box writes into buffer 15's field as its text changes; the width
                       ' also reaches the pen.
                       .txt_Width.Text = "3" : Assert.Equal(3, s.GraphWidth) : Assert.Equal(3.0F, s.pen.Width)
                       .txt_Filter.Text = "12" : Assert.Equal(12, s.IIRFilter)
                       .txt_X.Text = "5" : Assert.Equal(5, s.Ofs_X)
                       .txt_Y.Text = "-2" : Assert.Equal(-2, s.Ofs_Y)
                       .txt_AdjY.Text = "0.5" : Assert.Equal(0.5F, s.AdjY)
                       .txt_Max.Text = "1500" : Assert.Equal(1500.0F, s.MaxEnergy)
                       .txt_ResCompCenter.Text = "90" : Assert.Equal(90, s.ResCompCenter)
                       .txt_UserText.Text = "a note" : Assert.Equal("a note", s.Note)
                       ' The slider follows the box: C = 4 puts tk_C at 8, and B = 13.25 puts tk_B
                       ' at 500, the same pairing the calibration window test uses.
                       .txt_C.Text = "4" : Assert.Equal(4.0F, s.CalibC) : Assert.Equal(8, .tk_C.Value)
                       .txt_B.Text = "13.25" : Assert.Equal(500, .tk_B.Value)
                       Click(.btn_CalibOverride)
                       Assert.True(s.CalibOverride)
                       ' With the buffer's own calibration, bin 10 gives 4 + 13.25 × 10 = 136.5.
                       Assert.Equal(4 + 13.25 * 10, s.BinToEnergy(10), 3)
                       ' Ontop and Override exclude each other, so setting one clears the other.
                       Click(.btn_CalibOntop)
                       Assert.True(s.CalibOntop And Not s.CalibOverride)
                       ' A right click on an offset box restores its factory value, 0.
                       MouseDown(.txt_X, MouseButtons.Right)
                       Assert.Equal(0, s.Ofs_X)
                       Click(.btn_GraphType)
                       Assert.Equal(1, s.GraphType)
                       ' The main window records the buffer number, 15, in slot 1 of
                       ' btn_Graph_Lang.
                       Assert.Equal(15, App.Form_Main.btn_Graph_Lang(1))
                       .Close()
                   End With
               End Sub)
    End Sub

    <Fact>
    Public Sub Colour_IsAppliedToThePenAndButtons()
        Ui.Run(Sub()
                   ' Code 204 reaches simulator index 4, setting buffer 4's colour, its simulator
                   ' pen and its simulator colour button.
                   App.Form_color.Apply(204, Color.Lime)
                   Assert.Equal(Color.Lime, Spectrum(4).GraphColor)
                   Assert.Equal(Color.Lime, SpecSimPens(4).Color)
                   Assert.Equal(Color.Lime, Sim_btnCs(4).BackColor)
                   ' Code 109 reaches buffer 9, which is Ref2 in the References window and C9 in
                   ' the simulator window.
                   App.Form_color.Apply(109, Color.Navy)
                   Assert.Equal(Color.Navy, Spectrum(9).pen.Color)
                   Assert.Equal(Color.Navy, Refs_btnCs(2).BackColor)
                   Assert.Equal(Color.Navy, App.Form_Sim.btn_C9.BackColor)
                   ' Code 2 reaches the current spectrum, whose References slot is 11.
                   App.Form_color.Apply(2, Color.Black)
                   Assert.Equal(Color.Black, SpeCur.pen.Color)
                   Assert.Equal(Color.Black, Refs_btnCs(11).BackColor)
                   ' Th Ser has no References slot.
                   App.Form_color.Apply(207, Color.Green)
                   ' This only checks that slot 0 did not take the colour.
                   Assert.NotEqual(Color.Green, Refs_btnCs(0).BackColor)
               End Sub)
    End Sub

    <Fact>
    Public Sub Browser_LoadsTheChosenFileIntoItsBuffer()
        Ui.Run(Sub()
                   MakeSpectrumFile("other", 20, Function(i) 7, 5)
                   Spectrum(16).Valid = False
                   ' Buffer 16 is marked invalid, so the load below proves the file was read into
                   ' it.
                   App.Form_buffer.Pick(16)
                   Click(App.Form_buffer.btn_Browse)
                   With App.Form_BSpectrum
                       Assert.True(.Visible)
                       ' The browser keeps the number of the buffer it will load into.
                       Assert.Equal(16, .BS_Ref)
                       .lst_Files.SelectedItem = "other.tms"
                       Click(.btn_BS_Load)
                       Assert.True(Spectrum(16).Valid)
                       ' The other file's 20 bins and live time of 5 replace the buffer's
                       ' contents.
                       Assert.Equal(20, Spectrum(16).Spe.Length)
                       Assert.Equal(5.0, Spectrum(16).LT)
                       ' Browse again, while it is open, for another buffer.
                       MakeSpectrumFile("newer", 5, Function(i) 1)
                       App.Form_buffer.Pick(17)
                       ' Browsing again while the browser is open retargets it to buffer 17, which
                       ' is Ref10, and rebuilds the file list so the newly written file appears.
                       Click(App.Form_buffer.btn_Browse)
                       Assert.Equal("Load into Ref10", .Text)
                       Assert.Contains("newer.tms", .lst_Files.Items.Cast(Of String))
                       .Close()
                   End With
                   App.Form_buffer.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub ProcessingButtons_SetTheBuffer_AndSettlePutsItOnTheCurrentCalibration()
        Ui.Run(Sub()
                   ' The assertions below read each pair as a count and an energy. The counts 0,
                   ' 2, …, 10 sum to the 30 shown after Load, and UseEne puts bin 2.5 at 25 keV,
                   ' midway between 20 and 30. The six ones after [BG] become the attached
                   ' background.
                   IO.File.WriteAllLines(IO.Path.Combine(DataDir, "Ref8.tms"), {"LT=10", "0 0", "2 10", "4 20", "6 30", "8 40", "10 50", "[BG]", "1", "1", "1", "1", "1", "1"})
                   Spectrum(15).Valid = False
                   With App.Form_buffer
                       .Pick(15)
                       Dim s = Spectrum(15)
                       ' Each button's checked state, whatever it was, must be copied to the
                       ' buffer's matching flag.
                       Click(.btn_ResComp) : Assert.Equal(.btn_ResComp.Checked, s.ResolutionCompensation)
                       Click(.btn_BGFilter) : Assert.Equal(.btn_BGFilter.Checked, s.BGfiltered)
                       Click(.btn_BGShow) : Assert.Equal(.btn_BGShow.Checked, s.BGShow)
                       Click(.btn_AutoAdjXY) : Assert.Equal(.btn_AutoAdjXY.Checked, s.AutoAdjXY)
                       ' Normalised so that the next click turns UseEne on.
                       If .btn_UseEne.Checked Then Click(.btn_UseEne)
                       Click(.btn_UseEne)
                       Assert.True(s.UseEne)
                       Assert.Equal(25.0, s.BinToEnergy(2.5), 6)
                       Click(.btn_UseEne)
                       ' Load reads the file again.
                       s.Spe(0) = 99
                       ' A count was changed in memory just before, so the restored 0 proves Load
                       ' reads the file again.
                       Click(.btn_load)
                       Assert.Equal(0.0F, s.Spe(0))
                       Assert.Equal({1.0F, 1, 1, 1, 1, 1}, s.SpeBGa)
                       ' Settle: counts of a buffer at 2 keV a bin, put on the current 1 keV a bin.
                       Spectrometer.mCalib_Active = False
                       ' The buffer's own calibration is used with no offset, so only B = 2 maps
                       ' its bins.
                       s.CalibOverride = True : s.CalibOntop = False : s.CalibA = 0 : s.CalibB = 2 : s.CalibC = 0 : s.Ofs_X = 0
                       .txt_Y.Text = "1"
                       Click(.btn_Settle)
                       ' The expected counts include the Y offset of 1 set above, and they sum to
                       ' the 21 the title shows. After Settle the offset box reads 0 and the
                       ' override is off, so bin 3 is 3 keV by the current calibration.
                       Assert.Equal({1.0F, 2, 3, 4, 5, 6}, s.Spe)
                       Assert.False(s.CalibOverride)
                       Assert.Equal(3.0, s.BinToEnergy(3), 6)
                       ' The window shows the offsets in use and the settled count; Load shows the file's again.
                       Assert.True(.txt_Y.Text = "0" And .Text.Contains(" 21 cts"))
                       Click(.btn_load)
                       Assert.Contains(" 30 cts", .Text)
                       .Close()
                   End With
               End Sub)
    End Sub

End Class
