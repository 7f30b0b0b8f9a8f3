''' <summary>
''' The detector's side of the program: the current measurement's calibration and the selection.
''' Calibration: E (keV) = C + B·x + A·x², x the bin; inactive means A 0, B 1, C 0.
''' </summary>
Friend Class cSpectrometer
    Friend mCalibA As Single = 0
    Friend mCalibB As Single = 1
    Friend mCalibC As Single = 0
    ''' <summary>The calibration window's Active button holds whether the calibration is active.</summary>
    Friend Property mCalib_Active As Boolean
        Get
            Return Form_Calib.btn_Active.Checked
        End Get
        Set(value As Boolean)
            Form_Calib.btn_Active.Checked = value
        End Set
    End Property

    ''' <summary>Selected energy (keV) and counts, and the selected bin of SpeFocused.</summary>
    Friend SelectedX As Double = 0
    Friend SelectedY As Double = 0
    Friend SelectedBin As Integer = 0

    ''' <summary>Which of BG, Ref1, Ref2, Ref3 the simulated spectrum uses.</summary>
    Friend UseReference(3) As Boolean

    Friend Function BinToEnergy(ByVal x As Double) As Double
        If Not mCalib_Active Then Return x
        Return mCalibC + mCalibB * x + mCalibA * x * x
    End Function

    Friend Function EnergyToBin(ByVal E As Double) As Double
        If Not mCalib_Active Then Return E
        Return QuadInv(E, mCalibA, mCalibB, mCalibC)
    End Function

    ''' <summary>The bin x at which C + B·x + A·x² = E, on the branch that starts at x = 0.</summary>
    Friend Shared Function QuadInv(ByVal E As Double, ByVal A As Double, ByVal B As Double, ByVal C As Double) As Double
        If Math.Abs(A) < 1.0E-20 Then Return (E - C) / B
        Dim d = B * B - 4 * A * (C - E)
        If d < 0 Then Return (E - C) / B
        Return (-B + Math.Sqrt(d)) / (2 * A)
    End Function

    ''' <summary>Selects energy X (and counts Y) in SpeFocused: its nearest bin becomes SelectedBin.</summary>
    Friend Sub SetSelectedBinFromX(ByVal X As Double, ByVal Y As Double)
        SelectedX = X
        SelectedY = Y
        SelectedBin = CInt(Math.Round(SpeFocused.EnergyToBinSpe(X)))
    End Sub
End Class
