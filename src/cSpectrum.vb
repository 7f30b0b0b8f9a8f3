Imports System.Globalization
Imports System.IO

''' <summary>
''' One spectrum buffer: its counts, its calibration, how it is processed and drawn, and its
''' files. Name.tms holds the counts (plain text, invariant culture):
'''   key=value header lines (LT, Origine), then one line a bin: counts, or counts and energy;
'''   after a line [BG] the attached background, one count a line.
''' Name.tmi holds its settings as key=value lines.
''' </summary>
Friend Class cSpectrum
    Friend Name As String = ""
    Friend ID As Integer
    Friend File As String = ""
    Friend INIpath As String = ""
    Friend Valid As Boolean = False
    Friend Spe() As Single
    ''' <summary>Energy of each bin from the file, or Nothing.</summary>
    Friend Ene() As Single
    ''' <summary>Live time (s).</summary>
    Friend LT As Double = 1
    Friend Count As Double
    Friend Origine As String = ""
    Friend Note As String = ""

    Friend CalibA As Single = 0
    Friend CalibB As Single = 1
    Friend CalibC As Single = 0
    Friend CalibOverride As Boolean = False
    Friend CalibOntop As Boolean = False
    Friend UseEne As Boolean = False

    Friend MinEnergy As Single = 0
    Friend MaxEnergy As Single = 3000
    Friend FirstBinIndex As Integer = 0
    Friend LastBinIndex As Integer = 0

    Friend GraphType As Integer = 0
    Friend GraphWidth As Integer = 1
    Friend GraphColor As Color = Color.Black
    Friend SubGraphColor As Color = Color.Gray
    Friend pen As Pen
    Friend Show As Boolean = False

    Friend Filtered As Boolean = False
    Friend IIRFilter As Integer = 4
    Friend Raw As Boolean = False
    Friend Hidefiltered As Boolean = False

    ''' <summary>Background: 1-based buffer, -1 = the attached SpeBGa.</summary>
    Friend BGsub As Boolean = False
    Friend BG As Integer = 1
    Friend SpeBGa() As Single
    ''' <summary>The background on this spectrum's bins, scaled, as Prepare last made it.</summary>
    Friend SpeBG() As Single
    Friend BGfiltered As Boolean = False
    Friend BGShow As Boolean = False
    Friend AdjY As Single = 1
    Friend AutoAdjXY As Boolean = False
    Friend Ofs_X As Integer = 0
    Friend Ofs_Y As Integer = 0

    Friend ResolutionCompensation As Boolean = False
    Friend ResCompSize As Integer = 50
    Friend ResCompCenter As Integer = 100
    Friend ResCompLeft As Integer = 30
    Friend ResCompRight As Integer = 30

    Friend Recalc As Boolean = True
    Friend RecalcCache As Boolean = True
    Private mSpeCache(), mSpeEx() As Single
    ''' <summary>What is drawn: offsets, background subtraction, compensation, filter applied.</summary>
    Friend ReadOnly Property SpeCache As Single()
        Get
            Prepare()
            Return mSpeCache
        End Get
    End Property
    ''' <summary>Background subtracted.</summary>
    Friend ReadOnly Property SpeEx As Single()
        Get
            Prepare()
            Return mSpeEx
        End Get
    End Property
    ''' <summary>On the fixed energy grid (FixedEnergyStep keV a point), for the simulator.</summary>
    Friend SpeS() As Single = New Single() {}

    Private Shared ReadOnly Inv As CultureInfo = CultureInfo.InvariantCulture
    ''' <summary>The settings a .tmi file holds.</summary>
    Private Shared ReadOnly SettingNames() As String = {"CalibA", "CalibB", "CalibC", "CalibOverride", "CalibOntop", "UseEne",
        "MinEnergy", "MaxEnergy", "GraphType", "GraphWidth", "GraphColor", "SubGraphColor", "Filtered", "IIRFilter", "Raw",
        "Hidefiltered", "BGsub", "BG", "BGfiltered", "BGShow", "AdjY", "AutoAdjXY", "Ofs_X", "Ofs_Y", "ResolutionCompensation",
        "ResCompSize", "ResCompCenter", "ResCompLeft", "ResCompRight", "Note"}

#Region "Calibration"

    ''' <summary>
    ''' Energy of bin x: the file's energies with UseEne; else the current calibration, the own
    ''' one with CalibOverride, or the own one (bin to bin) then the current one with CalibOntop.
    ''' </summary>
    Friend Function BinToEnergy(ByVal x As Double) As Double
        If UseEne AndAlso Ene IsNot Nothing AndAlso Ene.Length > 1 Then Return Interp(Ene, x, True)
        If ID = CurrentSpe OrElse UsemSpectrum OrElse Not (CalibOverride Or CalibOntop) Then Return Spectrometer.BinToEnergy(x)
        Dim e = CalibC + CalibB * x + CalibA * x * x
        If CalibOverride Then Return e
        Return Spectrometer.BinToEnergy(e)
    End Function

    Friend Function EnergyToBinSpe(ByVal E As Double) As Double
        If UseEne AndAlso Ene IsNot Nothing AndAlso Ene.Length > 1 Then
            Dim i = 0
            While i < Ene.Length - 2 AndAlso Ene(i + 1) < E : i += 1 : End While
            Dim d = Ene(i + 1) - Ene(i)
            Return If(d = 0, i, i + (E - Ene(i)) / d)
        End If
        If ID = CurrentSpe OrElse UsemSpectrum OrElse Not (CalibOverride Or CalibOntop) Then Return Spectrometer.EnergyToBin(E)
        If CalibOverride Then Return cSpectrometer.QuadInv(E, CalibA, CalibB, CalibC)
        Return cSpectrometer.QuadInv(Spectrometer.EnergyToBin(E), CalibA, CalibB, CalibC)
    End Function

#End Region

#Region "Processing"

    ''' <summary>Value of data at the fractional index x, linear between bins (0 outside, or held when Extend).</summary>
    Friend Shared Function Interp(ByVal data() As Single, ByVal x As Double, Optional ByVal Extend As Boolean = False) As Double
        Dim n = data.Length
        If n = 0 Then Return 0
        If x < 0 Or x > n - 1 Then
            If Not Extend Or n < 2 Then Return 0
            Dim j = If(x < 0, 0, n - 2)
            Return data(j) + (data(j + 1) - data(j)) * (x - j)
        End If
        Dim i = Math.Min(CInt(Math.Floor(x)), n - 2)
        If i < 0 Then Return data(0)
        Return data(i) + (data(i + 1) - data(i)) * (x - i)
    End Function

    ''' <summary>Zero-phase IIR low pass: one pole of strength k forwards, then backwards.</summary>
    Friend Shared Function IIR(ByVal s() As Single, ByVal k As Integer) As Single()
        Dim y = CType(s.Clone, Single())
        If k <= 1 Or y.Length = 0 Then Return y
        Dim a = 1.0F / k
        For i = 1 To y.Length - 1
            y(i) = y(i - 1) + a * (y(i) - y(i - 1))
        Next
        For i = y.Length - 2 To 0 Step -1
            y(i) = y(i + 1) + a * (y(i) - y(i + 1))
        Next
        Return y
    End Function

    ''' <summary>The counts moved by Ofs_X bins and raised by Ofs_Y.</summary>
    Friend Function Shifted(ByVal s() As Single) As Single()
        Dim y(s.Length - 1) As Single
        For i = 0 To s.Length - 1
            Dim j = i - Ofs_X
            If 0 <= j And j < s.Length Then y(i) = s(j) + Ofs_Y
        Next
        Return y
    End Function

    ''' <summary>
    ''' The background on this spectrum's bins: buffer BG, or the attached one when BG is -1,
    ''' filtered when BGfiltered. With AutoAdjXY it is taken by energy and scaled by the ratio
    ''' of live times, else bin for bin and scaled by AdjY.
    ''' </summary>
    Friend Function MakeBackground() As Single()
        Dim src() As Single = Nothing
        Dim b As cSpectrum = Me
        If BG = -1 Then
            src = SpeBGa
        ElseIf 1 <= BG And BG < SpectrumNum And BG <> ID Then
            b = Spectrum(BG)
            If Not b.Valid AndAlso FileExists(Path.Combine(DataDir, b.Name & ".tms")) Then b.Load(Nothing, True, True)
            If b.Valid Then src = b.Spe
        End If
        If src Is Nothing OrElse Spe Is Nothing Then Return Nothing
        If BGfiltered Then src = IIR(src, IIRFilter)
        Dim y(Spe.Length - 1) As Single
        Dim f = If(AutoAdjXY, LT / b.LT, AdjY)
        For i = 0 To y.Length - 1
            Dim x As Double = i
            If AutoAdjXY Then x = b.EnergyToBinSpe(BinToEnergy(i))
            y(i) = CSng(f * Interp(src, x))
        Next
        Return y
    End Function

    ''' <summary>
    ''' Sharpens the peaks: each bin less the bins ResCompSize % of the FWHM away, weighted by
    ''' ResCompCenter, ResCompLeft and ResCompRight. The FWHM at an energy follows the one set
    ''' at FWHM_Energy as the square root of the energy.
    ''' </summary>
    Friend Function ResComp(ByVal s() As Single) As Single()
        Dim y(s.Length - 1) As Single
        Dim den = ResCompCenter - ResCompLeft - ResCompRight
        If den = 0 Then den = 1
        For i = 0 To s.Length - 1
            Dim E = BinToEnergy(i)
            Dim kevPerBin = Math.Abs(BinToEnergy(i + 1) - E)
            If kevPerBin = 0 Then kevPerBin = 1
            Dim fwhm = FWHM_keV * Math.Sqrt(Math.Max(E, 0) / FWHM_Energy)
            Dim d = ResCompSize / 100.0 * fwhm / kevPerBin
            y(i) = CSng((ResCompCenter * s(i) - ResCompLeft * Interp(s, i - d) - ResCompRight * Interp(s, i + d)) / den)
        Next
        Return y
    End Function

    ''' <summary>Makes SpeEx and SpeCache again when something changed.</summary>
    Friend Sub Prepare()
        If Not Valid OrElse Spe Is Nothing Then Return
        If Not (Recalc Or RecalcCache Or mSpeCache Is Nothing) Then Return
        Dim d = Shifted(Spe)
        If BGsub Or BGShow Then SpeBG = MakeBackground()
        If BGsub AndAlso SpeBG IsNot Nothing Then
            mSpeEx = New Single(d.Length - 1) {}
            For i = 0 To d.Length - 1
                mSpeEx(i) = d(i) - SpeBG(i)
            Next
            d = mSpeEx
        Else
            mSpeEx = d
        End If
        If ResolutionCompensation Then d = ResComp(d)
        mSpeCache = If(Filtered, IIR(d, IIRFilter), d)
        Recalc = False
        RecalcCache = False
    End Sub

    Friend Sub ResizeSpe(ByRef s() As Single, ByVal n As Integer)
        ReDim Preserve s(n - 1)
    End Sub

    ''' <summary>
    ''' Puts source, in the bins of spectrum n, on the fixed energy grid of target (point k at
    ''' k·FixedEnergyStep keV); per second of live time when PerSecond.
    ''' </summary>
    Friend Sub ApplyInterporationFixedSpe(ByVal n As Integer, ByVal source() As Single, ByVal target() As Single, ByVal PerSecond As Boolean)
        Dim s = Spectrum(n)
        Dim f = If(PerSecond AndAlso s.LT > 0, 1 / s.LT, 1)
        For k = 0 To target.Length - 1
            target(k) = CSng(Interp(source, s.EnergyToBinSpe(k * FixedEnergyStep)) * f)
        Next
    End Sub

    ''' <summary>
    ''' Puts the counts on the current measurement's calibration: the buffer then shows as it
    ''' did, without its own calibration and offsets.
    ''' </summary>
    Friend Sub settle()
        If Not Valid OrElse ID = CurrentSpe Then Return
        Dim data = Shifted(Spe)
        Dim y(data.Length - 1) As Single
        For i = 0 To y.Length - 1
            y(i) = CSng(Interp(data, EnergyToBinSpe(Spectrometer.BinToEnergy(i))))
        Next
        Spe = y
        Count = Spe.Sum(Function(c) CDbl(c))
        CalibOverride = False : CalibOntop = False : UseEne = False
        CalibA = 0 : CalibB = 1 : CalibC = 0
        Ofs_X = 0 : Ofs_Y = 0
        Recalc = True
        Redraw(False)
    End Sub

#End Region

#Region "Files"

    ''' <summary>
    ''' Loads the counts from path (DataDir\Name.tms when empty), and its
    ''' settings from the .tmi beside it when WithSettings. A missing or unreadable file is told
    ''' unless Quiet.
    ''' </summary>
    Friend Sub Load(ByVal path As String, ByVal WithSettings As Boolean, ByVal Quiet As Boolean)
        If String.IsNullOrEmpty(path) Then path = IO.Path.Combine(DataDir, Name & ".tms")
        Try
            Dim counts As New List(Of Single), energies As New List(Of Single), bga As New List(Of Single)
            Dim inBG = False
            Dim fileLT As Double = 1, orig = ""
            For Each line In IO.File.ReadAllLines(path)
                line = line.Trim
                If line = "" Or line.StartsWith("#") Then Continue For
                If line = "[BG]" Then inBG = True : Continue For
                Dim eq = line.IndexOf("="c)
                If eq > 0 Then
                    Dim v = line.Substring(eq + 1).Trim
                    Select Case line.Substring(0, eq).Trim
                        Case "LT" : fileLT = Double.Parse(v, Inv)
                        Case "Origine" : orig = v
                    End Select
                    Continue For
                End If
                Dim parts = line.Split(New Char() {" "c, ControlChars.Tab, ";"c}, StringSplitOptions.RemoveEmptyEntries)
                If inBG Then
                    bga.Add(Single.Parse(parts(0), Inv))
                Else
                    counts.Add(Single.Parse(parts(0), Inv))
                    If parts.Length > 1 Then energies.Add(Single.Parse(parts(1), Inv))
                End If
            Next
            If counts.Count = 0 Then Throw New InvalidDataException("no counts in " & path)
            Spe = counts.ToArray
            Ene = If(energies.Count = counts.Count, energies.ToArray, Nothing)
            SpeBGa = If(bga.Count > 0, bga.ToArray, Nothing)
            LT = fileLT
            Origine = If(orig = "", IO.Path.GetFileName(path), orig)
            Count = Spe.Sum(Function(c) CDbl(c))
            File = path
            INIpath = IO.Path.ChangeExtension(path, ".tmi")
            If WithSettings Then LoadSettings(INIpath)
            If Ene Is Nothing Then UseEne = False
            Valid = True
            Recalc = True
            LastBinIndex = Spe.Length - 1
        Catch ex As Exception When TypeOf ex Is IOException Or TypeOf ex Is FormatException Or TypeOf ex Is InvalidDataException Or TypeOf ex Is UnauthorizedAccessException
            If Not Quiet Then MsgBox("Cannot load " & path & ": " & ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub

    Private Shared Function SettingField(ByVal name As String) As Reflection.FieldInfo
        Return GetType(cSpectrum).GetField(name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
    End Function

    ''' <summary>Reads the settings that a .tmi file holds; other keys are left.</summary>
    Friend Sub LoadSettings(ByVal path As String)
        For Each kv In Read_INI(path)
            If Array.IndexOf(SettingNames, kv.Key) < 0 Then Continue For
            Dim f = SettingField(kv.Key)
            If f.FieldType Is GetType(Color) Then
                f.SetValue(Me, Color.FromArgb(Integer.Parse(kv.Value, Inv)))
            Else
                f.SetValue(Me, Convert.ChangeType(kv.Value, f.FieldType, Inv))
            End If
        Next
        ' The pens and every window's colour buttons of this buffer take the colour read; at
        ' start, before the buttons are joined, only the pens, and Init applies it to the buttons.
        If EventsAreEnabled Then
            Form_color.Apply(Form_color.SpectrumSlot(ID), GraphColor)
        Else
            pen = New Pen(GraphColor, GraphWidth)
            If 2 <= ID And ID <= 7 Then SpecSimPens(ID) = New Pen(SubGraphColor, GraphWidth)
        End If
    End Sub

    ''' <summary>The key=value lines of this spectrum's settings.</summary>
    Friend Function SettingsLines() As List(Of String)
        Dim lines As New List(Of String)
        For Each n In SettingNames
            Dim v = SettingField(n).GetValue(Me)
            If TypeOf v Is Color Then v = CType(v, Color).ToArgb
            lines.Add(n & "=" & Convert.ToString(v, Inv).Replace(vbCr, " ").Replace(vbLf, " "))
        Next
        Return lines
    End Function

    ''' <summary>
    ''' Writes the counts up to bin LastBin (-1: all) to path (its own file when empty), and its
    ''' settings beside it when WithSettings.
    ''' </summary>
    Friend Sub Save(ByVal path As String, ByVal WithSettings As Boolean, ByVal LastBin As Integer)
        If Not Valid OrElse Spe Is Nothing Then Return
        If String.IsNullOrEmpty(path) Then path = If(File <> "", File, IO.Path.Combine(DataDir, Name & ".tms"))
        Dim n = If(LastBin < 0 Or LastBin >= Spe.Length, Spe.Length - 1, LastBin)
        Dim lines As New List(Of String) From {"LT=" & LT.ToString(Inv), "Origine=" & Origine}
        For i = 0 To n
            lines.Add(Spe(i).ToString(Inv) & If(Ene IsNot Nothing, " " & Ene(i).ToString(Inv), ""))
        Next
        If SpeBGa IsNot Nothing Then
            lines.Add("[BG]")
            lines.AddRange(SpeBGa.Select(Function(c) c.ToString(Inv)))
        End If
        IO.File.WriteAllLines(path, lines)
        File = path
        INIpath = IO.Path.ChangeExtension(path, ".tmi")
        If WithSettings Then IO.File.WriteAllLines(INIpath, SettingsLines())
    End Sub

    ''' <summary>Asks for a file (path, when given, is the one proposed) and saves there.</summary>
    Friend Sub SaveAs(ByVal path As String, ByVal WithSettings As Boolean, ByVal LastBin As Integer)
        Using d As New SaveFileDialog With {.InitialDirectory = DataDir, .Filter = "Spectrum (*.tms)|*.tms",
                                            .FileName = If(String.IsNullOrEmpty(path), Name & ".tms", IO.Path.GetFileName(path))}
            If d.ShowDialog() = DialogResult.OK Then Save(d.FileName, WithSettings, LastBin)
        End Using
    End Sub

    ''' <summary>Copies the counts, calibration and live time of spectrum n, and its settings when WithSettings.</summary>
    Friend Sub CopyFromSpe(ByVal n As Integer, ByVal WithSettings As Boolean)
        Dim s = Spectrum(n)
        If Not s.Valid Then Return
        Spe = CType(s.Spe.Clone, Single())
        Ene = If(s.Ene Is Nothing, Nothing, CType(s.Ene.Clone, Single()))
        SpeBGa = If(s.SpeBGa Is Nothing, Nothing, CType(s.SpeBGa.Clone, Single()))
        LT = s.LT : Count = s.Count : Origine = s.Origine
        ' The energies stay as they were: the source's calibration comes along.
        Dim a = s.CalibA, b = s.CalibB, c = s.CalibC
        If s.ID = CurrentSpe OrElse Not (s.CalibOverride Or s.CalibOntop) Then
            a = 0 : b = 1 : c = 0
            If Spectrometer.mCalib_Active Then a = Spectrometer.mCalibA : b = Spectrometer.mCalibB : c = Spectrometer.mCalibC
        End If
        CalibA = a : CalibB = b : CalibC = c
        If ID = CurrentSpe Then
            SetCurrentCalib(a, b, c)
        Else
            CalibOverride = True
            CalibOntop = False
        End If
        If WithSettings Then
            For Each key In SettingNames
                SettingField(key).SetValue(Me, SettingField(key).GetValue(s))
            Next
        End If
        Valid = True
        Recalc = True
    End Sub

#End Region

End Class
