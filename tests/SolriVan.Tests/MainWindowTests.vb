''' <summary>The main window's jobs, through Form_Main as the program makes it.</summary>
Public Class MainWindowTests

    Private Shared Sub LoadCurrent()
        ' 200 bins with 10 + i counts and a live time of 10, so bin 50 holds 60 counts.
        MakeSpectrumFile("Current", 200, Function(i) 10 + i, 10)
        SpeCur.Load(IO.Path.Combine(DataDir, "Current.tms"), True, True)
    End Sub

    <Fact>
    Public Sub Buttons_OpenTheirWindows()
        Ui.Run(Sub()
                   With App.Form_Main
                       ' The calibration button opens its window and mirrors that window's Active
                       ' state, whatever it is.
                       Click(.btn_Cal)
                       Assert.True(App.Form_Calib.Visible)
                       Assert.Equal(App.Form_Calib.btn_Active.Checked, .btn_Cal.Checked)
                       Click(.btn_Refs)
                       Assert.True(App.Form_Refs.Visible)
                       Click(.btn_Adv)
                       Assert.True(App.Form_Adv.Visible)
                       .ToolStripButton_SpecSim.PerformClick()
                       Assert.True(App.Form_Sim.Visible)
                       .MenuTools_Colors.PerformClick()
                       Assert.True(App.Form_color.Visible)
                       LoadCurrent()
                       ' With a current spectrum loaded, the spectrum button opens the buffer
                       ' window on it.
                       Click(.btn_Spectrum)
                       Assert.True(App.Form_buffer.Visible)
                       Assert.Equal(CurrentSpe, App.Form_buffer.N)
                   End With
                   ' Closing each window must leave it not visible.
                   For Each f As Form In {App.Form_Calib, App.Form_Refs, App.Form_Adv, App.Form_Sim, App.Form_color, App.Form_buffer}
                       f.Close()
                       Assert.False(f.Visible)
                   Next
               End Sub)
    End Sub

    <Fact>
    Public Sub ScaleBoxes_SetTheGraphRange()
        Ui.Run(Sub()
                   With App.Form_Main
                       ' The slider is found by name among nested controls; position 400 gives a
                       ' top of 10,000 counts.
                       Slide(CType(.Controls.Find("tk_MaxY", True)(0), TrackBar), 400)
                       Assert.Equal(10000.0, GraphMaxY, 6)
                       .txt_MinY.Text = "5"
                       Assert.Equal(5.0, GraphMinY)
                       ' The energy range boxes write to the current spectrum's limits.
                       .txt_MaxEnergy.Text = "2000"
                       .txt_MinEnergy.Text = "100"
                       Assert.Equal(2000.0F, SpeCur.MaxEnergy)
                       Assert.Equal(100.0F, SpeCur.MinEnergy)
                       ' A right click restores the factory values.
                       MouseDown(.txt_MaxEnergy, MouseButtons.Right)
                       MouseDown(.txt_MinEnergy, MouseButtons.Right)
                       MouseDown(.txt_MinY, MouseButtons.Right)
                       ' The right clicks restored 3000, 0 and 0.
                       Assert.Equal(3000.0F, SpeCur.MaxEnergy)
                       Assert.Equal(0.0F, SpeCur.MinEnergy)
                       Assert.Equal(0.0, GraphMinY)
                   End With
               End Sub)
    End Sub

    <Fact>
    Public Sub ProcessingOfTheCurrentSpectrum_IsMirroredFromTheMainWindow()
        Ui.Run(Sub()
                   LoadCurrent()
                   With App.Form_Main
                       ' Each box or check box of the main window writes straight into the current
                       ' spectrum.
                       .txt_IIR_Filter.Text = "9"
                       Assert.Equal(9, SpeCur.IIRFilter)
                       .chk_ResCompEnable.Checked = True
                       Assert.True(SpeCur.ResolutionCompensation)
                       .txt_ResCompSize.Text = "70"
                       Assert.Equal(70, SpeCur.ResCompSize)
                       ' Resolution compensation is switched off again after its check.
                       .chk_ResCompEnable.Checked = False
                       .txt_UserText.Text = "sample 7"
                       Assert.Equal("sample 7", SpeCur.Note)
                       ' The note keeps the border it is given beside its own transparency.
                       .txt_UserText.BorderStyle = BorderStyle.Fixed3D
                       ' A Fixed3D border must make the client area narrower than the control; the
                       ' border is removed afterwards.
                       Assert.True(.txt_UserText.ClientSize.Width < .txt_UserText.Width)
                       .txt_UserText.BorderStyle = BorderStyle.None

                       ' A known starting state for the cycle below.
                       SpeCur.Filtered = False : SpeCur.Raw = False : SpeCur.BGsub = False
                       ' The main window's filter button also checks the current spectrum's filter
                       ' button in the References window, slot 11.
                       Click(.btn_IIR_Filter)
                       Assert.True(SpeCur.Filtered)
                       Assert.True(.btn_IIR_Filter.Checked)
                       Assert.True(Refs_btnFs(11).Checked)
                       ' With the filter on, the background button goes on, then hides the
                       ' filtered curve with a red border, then goes off; the last filter click
                       ' returns to the starting state.
                       Click(.btn_UseBkg)
                       Assert.True(SpeCur.BGsub)
                       Assert.True(.btn_UseBkg.Checked)
                       Click(.btn_UseBkg)
                       Assert.True(SpeCur.Hidefiltered)
                       Assert.Equal(Color.Red, .btn_UseBkg.BorderColor)
                       Click(.btn_UseBkg)
                       Assert.False(SpeCur.BGsub)
                       Click(.btn_IIR_Filter)
                       Assert.False(SpeCur.Filtered)
                   End With
               End Sub)
    End Sub

    <Fact>
    Public Sub SaveAsBkg_MakesTheCurrentSpectrumTheBackgroundAndItsFile()
        Ui.Run(Sub()
                   LoadCurrent()
                   ' Copies the current spectrum into buffer 1 and writes BG.tms, which a fresh
                   ' cSpectrum reads back with the same counts and live time.
                   Click(App.Form_Main.btn_SaveAsBkg)
                   Assert.Equal(SpeCur.Spe, Spectrum(1).Spe)
                   Assert.True(IO.File.Exists(IO.Path.Combine(DataDir, "BG.tms")))
                   Dim b As New cSpectrum With {.ID = 1, .Name = "BG"}
                   b.Load(IO.Path.Combine(DataDir, "BG.tms"), True, True)
                   Assert.Equal(SpeCur.Spe, b.Spe)
                   Assert.Equal(SpeCur.LT, b.LT)
               End Sub)
    End Sub

    <Fact>
    Public Sub PeakInfo_SelectsTheEnergyAndGivesTheValue()
        Ui.Run(Sub()
                   LoadCurrent()
                   With App.Form_Main
                       ' Normalised so the value is first shown per sample.
                       If .btn_PI_Value.Checked Then Click(.btn_PI_Value)
                       ' With a bin equal to a keV, 50 keV is bin 50, whose count of 10 + 50 = 60
                       ' fills the height box.
                       .txt_PI_Energy.Text = "50"
                       Assert.Equal(50.0, Spectrometer.SelectedX)
                       Assert.Equal(50, Spectrometer.SelectedBin)
                       Assert.Equal(60.0, .txt_PI_Height.NumericValue, 3)
                       .txt_PI_FWHM.Text = "10"
                       .txt_PI_Height.Text = "110"
                       .txt_PI_Base.Text = "10"
                       ' (110 - 10) counts x 10 bins x 1.0645 over 10 s, to four digits.
                       Assert.Equal("106.5", .txt_PI_Value.Text)
                       .txt_PI_Weight.Text = "500"
                       ' The value before this click is 106.45. With a weight of 500, it becomes
                       ' 106.45 × 1000 / 500 = 212.9; the next click switches back.
                       Click(.btn_PI_Value)
                       Assert.Equal("212.9", .txt_PI_Value.Text)
                       Click(.btn_PI_Value)
                       ' The parameters grid keeps its edits when left.
                       MouseDown(.txt_PI_Value, MouseButtons.Left)
                       ' A left click on the value opens the parameters grid. OK hides it and
                       ' keeps the edit, with row 0, column 2 landing in IsoFactor(1).
                       Assert.True(.dg_IsoParam.Visible)
                       .dg_IsoParam.Rows(0).Cells(2).Value = "2.5"
                       Click(.btn_dg_OK)
                       Assert.False(.dg_IsoParam.Visible)
                       Assert.Equal(2.5, .IsoFactor(1))
                       ' The factor is set back to 1 for the other tests.
                       .dg_IsoParam.Rows(0).Cells(2).Value = "1"
                       Click(.btn_dg_OK)
                   End With
               End Sub)
    End Sub

    <Fact>
    Public Sub McaLimits_AreKeptInTheSettingsFile()
        Ui.Run(Sub()
                   App.Form_Main.txt_MCA_LL.Text = "12"
                   App.Form_Main.txt_MCA_UL.Text = "900"
                   Dim path = IO.Path.Combine(DataDir, "mca.tmi")
                   ' Save_INI writes the settings file, and Read_INI returns its keys with the box
                   ' values as text.
                   Save_INI(path, "", False)
                   Dim ini = Read_INI(path)
                   Assert.Equal("12", ini("MCA_LL"))
                   Assert.Equal("900", ini("MCA_UL"))
               End Sub)
    End Sub

End Class
