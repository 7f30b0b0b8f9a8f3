''' <summary>The calibration window's job and the rules of the core that the jobs rest on.</summary>
Public Class CoreTests

    <Fact>
    Public Sub CalibrationWindow_BoxesAndSliders_SetTheCurrentCalibration()
        Ui.Run(Sub()
                   App.Form_Calib.Show()
                   ' Clicks only when the calibration is off, so it always ends active; the main
                   ' window's calibration button follows it.
                   If Not App.Form_Calib.btn_Active.Checked Then Click(App.Form_Calib.btn_Active)
                   Assert.True(Spectrometer.mCalib_Active)
                   Assert.True(App.Form_Main.btn_Cal.Checked)
                   App.Form_Calib.txt_C.Text = "10"
                   App.Form_Calib.txt_B.Text = "3"
                   ' The A box value of 20 enters the expected value as 0.000002. Bin 100 gives 10
                   ' + 300 + 0.02 = 310.02, and EnergyToBinSpe maps that back to bin 100.
                   App.Form_Calib.txt_A.Text = "20"
                   Assert.Equal(10.0F, SpeCur.CalibC)
                   Assert.Equal(3.0F, Spectrometer.mCalibB)
                   Assert.Equal(10 + 3 * 100 + 0.000002 * 100 * 100, SpeCur.BinToEnergy(100), 3)
                   Assert.Equal(100, SpeCur.EnergyToBinSpe(10 + 3 * 100 + 0.000002 * 100 * 100), 3)

                   ' tk_C at 50 gives C = 25, tk_B at 500 gives B = 13.25, and tk_A at 0 gives A =
                   ' 0, so bin 10 is 25 + 132.5 = 157.5.
                   Slide(App.Form_Calib.tk_C, 50)
                   Slide(App.Form_Calib.tk_B, 500)
                   Slide(App.Form_Calib.tk_A, 0)
                   Assert.Equal(25.0F, Spectrometer.mCalibC)
                   Assert.Equal(13.25F, SpeCur.CalibB)
                   Assert.Equal(0.0F, Spectrometer.mCalibA)
                   Assert.Equal(25 + 13.25 * 10, SpeCur.BinToEnergy(10), 3)

                   ' Inactive: the factory values, bin = keV.
                   Click(App.Form_Calib.btn_Active)
                   ' The click has turned the calibration off, so bin 10 is 10 keV.
                   Assert.Equal(10.0, SpeCur.BinToEnergy(10), 6)
                   ' The buffer window's Active button on the current spectrum is the same switch.
                   App.Form_buffer.Pick(CurrentSpe)
                   ' The override on the current spectrum turns the same calibration back on. The
                   ' 157.5 shows the slider values were kept while it was off; the second click
                   ' leaves it off again.
                   Click(App.Form_buffer.btn_CalibOverride)
                   Assert.Equal(25 + 13.25 * 10, SpeCur.BinToEnergy(10), 3)
                   Click(App.Form_buffer.btn_CalibOverride)
                   App.Form_buffer.Close()
                   App.Form_Calib.Hide()
               End Sub)
    End Sub

    <Fact>
    Public Sub SpectrumFile_SaveAndLoad_RoundTrip()
        Ui.Run(Sub()
                   Dim s As New cSpectrum With {.ID = 8, .Name = "Ref1", .Spe = {1, 2.5F, 3}, .Ene = {10, 20, 30}, .LT = 12.5,
                                                .SpeBGa = {0.5F, 0.5F, 1}, .Valid = True, .CalibA = 0.001F, .CalibB = 2, .CalibC = -3,
                                                .CalibOverride = True, .BG = -1, .GraphColor = Color.Red, .Note = "a note", .IIRFilter = 7}
                   Dim path = IO.Path.Combine(DataDir, "roundtrip.tms")
                   ' True with −1 writes every bin and the settings file, and the load below
                   ' checks that each field comes back.
                   s.Save(path, True, -1)
                   Dim r As New cSpectrum With {.ID = 8, .Name = "Ref1"}
                   r.Load(path, True, True)
                   Assert.True(r.Valid)
                   Assert.Equal(s.Spe, r.Spe)
                   Assert.Equal(s.Ene, r.Ene)
                   Assert.Equal(s.SpeBGa, r.SpeBGa)
                   Assert.Equal(12.5, r.LT)
                   ' Count is the sum of the bins: 1 + 2.5 + 3 = 6.5.
                   Assert.Equal(6.5, r.Count)
                   Assert.Equal({0.001F, 2.0F, -3.0F}, {r.CalibA, r.CalibB, r.CalibC})
                   Assert.True(r.CalibOverride)
                   Assert.Equal(-1, r.BG)
                   Assert.Equal(Color.Red.ToArgb, r.GraphColor.ToArgb)
                   Assert.Equal("a note", r.Note)
                   Assert.Equal(7, r.IIRFilter)

                   ' Only up to the last bin asked for; no settings file then.
                   Dim path2 = IO.Path.Combine(DataDir, "cut.tms")
                   ' Last bin 1 keeps bins 0 and 1, so two bins are read back; False writes no
                   ' .tmi file.
                   s.Save(path2, False, 1)
                   Assert.False(IO.File.Exists(IO.Path.ChangeExtension(path2, ".tmi")))
                   r.Load(path2, False, True)
                   Assert.Equal(2, r.Spe.Length)

                   ' A file without counts leaves the buffer as it was.
                   IO.File.WriteAllText(path2, "LT=3" & vbLf)
                   ' The file holds only a live time, so Load keeps both the two bins and the
                   ' earlier live time of 12.5 rather than the file's 3.
                   r.Load(path2, False, True)
                   Assert.Equal(2, r.Spe.Length)
                   Assert.Equal(12.5, r.LT)
               End Sub)
    End Sub

    <Fact>
    Public Sub IIRFilter_KeepsLevelsAndArea_AndDoesNotShiftPeaks()
        Dim flat = Enumerable.Repeat(5.0F, 50).ToArray
        ' A constant input comes out unchanged to three places, so the filter's gain is one.
        Assert.All(cSpectrum.IIR(flat, 8), Sub(v) Assert.Equal(5.0F, v, 3))
        ' spike(100) has 101 elements, with the single 100 at the middle index.
        Dim spike(100) As Single
        spike(50) = 100
        Dim f = cSpectrum.IIR(spike, 4)
        ' The total of 100 is kept, the maximum stays at index 50 but drops below half, and the
        ' neighbours on both sides rise. Equal values at 48 and 52 show that the spread is
        ' symmetric.
        Assert.Equal(100, f.Sum(Function(v) CDbl(v)), 0)
        Assert.Equal(50, Array.IndexOf(f, f.Max))
        Assert.True(f(50) < 50 And f(49) > 0 And f(51) > 0)
        Assert.Equal(f(48), f(52), 3)
        ' A filter value of 1 returns the input unchanged.
        Assert.Equal(spike, cSpectrum.IIR(spike, 1))
    End Sub

    <Fact>
    Public Sub BackgroundSubtraction_BufferOrAttached_ScaledByAdjYOrLiveTime()
        Ui.Run(Sub()
                   ' Buffer 1 is the background that BG = 1 names: one count per bin in 10 s.
                   Spectrum(1).Spe = {1, 1, 1, 1} : Spectrum(1).LT = 10 : Spectrum(1).Valid = True
                   Dim s As New cSpectrum With {.ID = 12, .Spe = {10, 10, 10, 10}, .LT = 20, .Valid = True, .BGsub = True, .BG = 1, .AdjY = 3}
                   s.Prepare()
                   ' Fixed scaling by AdjY = 3 gives 10 − 3 × 1 = 7 in each bin, and the cache
                   ' holds the same result.
                   Assert.Equal({7.0F, 7, 7, 7}, s.SpeEx)
                   Assert.Equal(s.SpeEx, s.SpeCache)

                   ' Recalc is set before each further Prepare so the result is computed again.
                   ' With AutoAdjXY, the background is scaled by the live-time ratio 20 / 10 = 2
                   ' instead, giving 10 − 2 = 8.
                   s.AutoAdjXY = True : s.Recalc = True
                   s.Prepare()
                   Assert.Equal({8.0F, 8, 8, 8}, s.SpeEx)

                   ' BG = −1 takes the attached background. With AdjY = 1 and Ofs_Y = 1, each bin
                   ' is 10 − {4, 3, 2, 1} + 1 = {7, 8, 9, 10}.
                   s.AutoAdjXY = False : s.AdjY = 1 : s.BG = -1 : s.SpeBGa = {4, 3, 2, 1} : s.Recalc = True
                   s.Ofs_Y = 1
                   s.Prepare()
                   Assert.Equal({7.0F, 8, 9, 10}, s.SpeEx)

                   ' No background to be had: nothing is subtracted.
                   s.SpeBGa = Nothing : s.Recalc = True
                   ' With no attached background, only the offset acts: 10 + 1 = 11.
                   s.Prepare()
                   Assert.Equal({11.0F, 11, 11, 11}, s.SpeCache)
               End Sub)
    End Sub

    <Fact>
    Public Sub EnergyToBin_InvertsEachCalibration()
        Ui.Run(Sub()
                   Spectrometer.mCalib_Active = True
                   Spectrometer.mCalibA = 0.0001F : Spectrometer.mCalibB = 2 : Spectrometer.mCalibC = 5
                   ' Bin 300 under A = 0.0001, B = 2 and C = 5 gives 5 + 600 + 9 = 614, and
                   ' EnergyToBin maps it back to 300.
                   Assert.Equal(300, Spectrometer.EnergyToBin(5 + 600 + 9), 3)
                   ' This own calibration, 1 + 0.5 × bin, is used only once CalibOverride or
                   ' CalibOntop is set.
                   Dim s As New cSpectrum With {.ID = 9, .CalibA = 0, .CalibB = 0.5F, .CalibC = 1}
                   ' Without override: the current calibration.
                   Assert.Equal(Spectrometer.BinToEnergy(42), s.BinToEnergy(42), 6)
                   s.CalibOverride = True
                   ' With the override, bin 42 is 1 + 21 = 22 keV, and the inverse returns 42.
                   Assert.Equal(22.0, s.BinToEnergy(42), 6)
                   Assert.Equal(42, s.EnergyToBinSpe(22), 6)
                   ' On top: own calibration from bin to bin, then the current one.
                   s.CalibOverride = False : s.CalibOntop = True
                   ' With Ontop, the own calibration maps bin 42 to 22, which is then read as a
                   ' bin of the current calibration.
                   Assert.Equal(Spectrometer.BinToEnergy(22), s.BinToEnergy(42), 6)
                   ' In the QuadInv check that follows, the arguments are energy, A, B and C. An
                   ' energy of 1 + 300 − 1 = 300 with A negative also has a root near bin 29,900;
                   ' the expected 100 is the root reached from bin 0.
                   Assert.Equal(42, s.EnergyToBinSpe(s.BinToEnergy(42)), 3)
                   ' A negative tail stays on the branch that starts at bin 0.
                   Assert.Equal(100, cSpectrometer.QuadInv(1 + 3 * 100 - 0.0001 * 100 * 100, -0.0001, 3, 1), 6)
                   ' Restores the factory calibration, inactive, since these values are shared
                   ' with the other tests.
                   Spectrometer.mCalibA = 0 : Spectrometer.mCalibB = 1 : Spectrometer.mCalibC = 0
                   Spectrometer.mCalib_Active = False
               End Sub)
    End Sub

End Class
