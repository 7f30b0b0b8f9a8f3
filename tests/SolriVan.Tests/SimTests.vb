''' <summary>The simulator's jobs, through Form_Sim as the program makes it.</summary>
Public Class SimTests

    ''' <summary>Cs137 holds a spectrum put on the fixed grid by the buffer window, used by the simulator.</summary>
    Private Shared Sub PrepareCs137()
        ' Cs137 has 2i counts in bin i over 10 s. The current spectrum, 1 count a bin over 5 s,
        ' sets the live time the simulation scales to.
        MakeSpectrumFile("Cs137", 30, Function(i) 2 * i, 10)
        MakeSpectrumFile("Current", 30, Function(i) 1, 5)
        SpeCur.Load(IO.Path.Combine(DataDir, "Current.tms"), True, True)
        ' Buffer 3 is marked invalid, so Pick loads Cs137 from its file before it is put on the
        ' fixed grid.
        Spectrum(3).Valid = False
        App.Form_buffer.Pick(3)
        Click(App.Form_buffer.btn_GenSpecSim)
        App.Form_buffer.Close()
        With App.Form_Sim
            .Show()
            ' Only part 3 is used: its button is turned on and parts 2 and 4 to 7 off, each
            ' clicked only when needed so the toggles end in a known state.
            If Not .btn_S3.Checked Then Click(.btn_S3)
            For Each b In {.btn_S2, .btn_S4, .btn_S5, .btn_S6, .btn_S7}
                If b.Checked Then Click(b)
            Next
            ' References 0 to 3 are left out, so nothing else adds to the result.
            For n = 0 To 3 : Spectrometer.UseReference(n) = False : Next
            .txt_S3.Text = "1"
            .txt_F3.Text = "1"
        End With
    End Sub

    <Fact>
    Public Sub Coefficient_ChangesTheSimulatedSpectrum_WhileActive()
        Ui.Run(Sub()
                   PrepareCs137()
                   With App.Form_Sim
                       ' Turning the simulator on shows the result buffer.
                       If Not .btn_Active.Checked Then Click(.btn_Active)
                       Assert.True(Spectrum(SpecSimResult).Show)
                       .CalcSpecSim()
                       ' For point 4, k = 4 gives 24 counts in 10 s, which over the current 5 s is
                       ' 12.
                       Dim sim = Spectrum(SpecSimResult)
                       ' Cs137 at 3 keV a point: 6·k counts in 10 s, over the current 5 s.
                       Assert.Equal(6 * 4 / 10 * 5, sim.Spe(4), 3)
                       ' Slider 250 sets the coefficient to 10 and marks the result for
                       ' recalculation, giving 120; the factor of 0.5 then halves it to 60.
                       Slide(.tk_S3, 250)
                       Assert.Equal(10.0, .txt_S3.NumericValue)
                       Assert.True(SpecSimCalc)
                       .CalcSpecSim()
                       Assert.Equal(10 * 6 * 4 / 10 * 5, sim.Spe(4), 3)
                       .txt_F3.Text = "0.5"
                       .CalcSpecSim()
                       Assert.Equal(5 * 6 * 4 / 10 * 5, sim.Spe(4), 3)
                       ' Calibration for SpecSim: the fixed grid's energies, moved by the offset.
                       .txt_C.Text = "7"
                       ' Point 4 lies at 12 keV on the grid, so an offset of 7 gives 19; the
                       ' offset is set back to 0 afterwards.
                       Assert.Equal(7 + 3 * 4, sim.BinToEnergy(4), 3)
                       .txt_C.Text = "0"
                       ' Not used: the part's button off leaves nothing to simulate.
                       Click(.btn_S3)
                       .CalcSpecSim()
                       Assert.False(sim.Valid)
                       ' Turning the simulator off hides the result.
                       Click(.btn_Active)
                       Assert.False(sim.Show)
                       .Close()
                   End With
               End Sub)
    End Sub

    <Fact>
    Public Sub CsLock_KeepsCs134AtTheRatio()
        Ui.Run(Sub()
                   With App.Form_Sim
                       ' With the lock on, part 4 follows part 3 at the ratio: 4 × 0.5 = 2.
                       If Not .btn_LockCs.Checked Then Click(.btn_LockCs)
                       .txt_CsRatio.Text = "0.5"
                       .txt_S3.Text = "4"
                       Assert.Equal(2.0, .txt_S4.NumericValue)
                       ' Unlocked, part 4 keeps its 2 when part 3 changes, and a right click
                       ' restores its factory value of 1.
                       Click(.btn_LockCs)
                       .txt_S3.Text = "1"
                       Assert.Equal(2.0, .txt_S4.NumericValue)
                       MouseDown(.txt_S4, MouseButtons.Right)
                       Assert.Equal(1.0, .txt_S4.NumericValue)
                   End With
               End Sub)
    End Sub

    <Fact>
    Public Sub Library_SavesAndLoadsTheSettings()
        Ui.Run(Sub()
                   With App.Form_Sim
                       .txt_S5.Text = "3.5"
                       .txt_F_Refx2.Text = "20"
                       .txt_GeoF.Text = "2"
                       ' Save writes SpecSim.lib in DataDir. The boxes are then set to 1, Load
                       ' must bring the saved values back, and they are reset to 1 at the end.
                       Click(.btn_SaveLib)
                       Assert.True(IO.File.Exists(IO.Path.Combine(DataDir, "SpecSim.lib")))
                       .txt_S5.Text = "1" : .txt_F_Refx2.Text = "1" : .txt_GeoF.Text = "1"
                       Click(.btn_LoadLib)
                       Assert.Equal(3.5, .txt_S5.NumericValue)
                       Assert.Equal(20.0, .txt_F_Refx2.NumericValue)
                       Assert.Equal(2.0, .txt_GeoF.NumericValue)
                       .txt_S5.Text = "1" : .txt_F_Refx2.Text = "1" : .txt_GeoF.Text = "1"
                   End With
               End Sub)
    End Sub

    <Fact>
    Public Sub ValuePerKg_FromWeightAndFactors()
        Ui.Run(Sub()
                   With App.Form_Sim
                       ' Per sample, the label shows 2 × 3 × 2 × 1.5 = 18.0. Per kilogram with a
                       ' weight of 250, it shows 18 × 1000 / 250 = 72.0.
                       .txt_S6.Text = "2" : .txt_F6.Text = "3"
                       .txt_GeoF.Text = "2" : .txt_Other.Text = "1.5"
                       .txt_Weight.Text = "250"
                       If .btn_Sim_Value.Checked Then Click(.btn_Sim_Value)
                       Assert.Equal("18.0", .lbl_S6.Text)
                       Click(.btn_Sim_Value)
                       Assert.Equal("72.0", .lbl_S6.Text)
                       ' The second click and the resets return the shared values to what the
                       ' other tests start from.
                       Click(.btn_Sim_Value)
                       .txt_S6.Text = "1" : .txt_F6.Text = "1" : .txt_GeoF.Text = "1" : .txt_Other.Text = "1" : .txt_Weight.Text = "1000"
                   End With
               End Sub)
    End Sub

End Class
