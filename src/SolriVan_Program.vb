Imports System.Globalization
Imports System.IO

''' <summary>
''' The program's start, its spectrum buffers and settings, and the main window's graph.
''' </summary>
Public Module SolriVan_Program

#Region "Spectra"

    ' Buffers: 0 current measurement, 1 BG, 2..7 the simulator's parts, 8..17 Ref1..Ref10,
    ' 18 the simulated spectrum.
    Friend Const SpectrumNum As Integer = 19
    Friend Const CurrentSpe As Integer = 0
    Friend Const SpecSimResult As Integer = 18
    ''' <summary>Energy step (keV) of the fixed grid that SpeS and the simulated spectrum use.</summary>
    Friend Const FixedEnergyStep As Single = 3.0F

    Friend Spectrum(SpectrumNum - 1) As cSpectrum
    Friend SpeCur As cSpectrum
    ''' <summary>The spectrum whose bins the selection refers to.</summary>
    Friend SpeFocused As cSpectrum
    Friend Spectrometer As cSpectrometer

#End Region

#Region "Settings"

    Friend DataDir As String = ""
    Friend EventsAreEnabled As Boolean = False
    Friend HighlightColor As Color = Color.FromArgb(255, 170, 170)
    ' Saved window positions by window ID, -1 = none yet.
    Friend LocX() As Integer = Enumerable.Repeat(-1, 20).ToArray()
    Friend LocY() As Integer = Enumerable.Repeat(-1, 20).ToArray()
    Friend DebugOn As Boolean = False
    ''' <summary>Every buffer is drawn on the current measurement's calibration.</summary>
    Friend UsemSpectrum As Boolean = False
    ' Graph scale: counts at the bottom and the top of Panel2, and grid divisions.
    Friend GraphMinY As Double = 0
    Friend GraphMaxY As Double = 1000
    Friend FineDivision As Integer = 10
    ' Resolution (FWHM, keV) at an energy (keV), for resolution compensation.
    Friend FWHM_Energy As Double = 662
    Friend FWHM_keV As Double = 50
    ' The MCA limits, kept in the settings file.
    Friend MCA_LL As Double = 0
    Friend MCA_UL As Double = 0
    ' Pens of the background drawn under a spectrum (BGShow).
    Friend BGPen As New Pen(Color.Gray, 1)

#End Region

#Region "Buttons of other windows"

    ' Form_Refs' buttons per slot: 0 BG, 1..10 Ref1..Ref10, 11 current.
    Friend Refs_btns(11) As CustomControlsLib.MyButton
    Friend Refs_btnLs(11) As CustomControlsLib.MyButton
    Friend Refs_btnCs(11) As CustomControlsLib.MyButton
    Friend Refs_btnFs(11) As CustomControlsLib.MyButton
    ' Form_Sim's show and colour buttons by spectrum 2..7.
    Friend Sim_btns(7) As CustomControlsLib.MyButton
    Friend Sim_btnCs(7) As CustomControlsLib.MyButton
    ' The buttons for BG, Ref1, Ref2, Ref3 (Form_Sim's btn_BG, btn_Refx1..3).
    Friend Main_Refbtns(3) As CustomControlsLib.MyButton
    Friend SpecSimPens(7) As Pen
    ''' <summary>The simulated spectrum must be recomputed.</summary>
    Friend SpecSimCalc As Boolean = True
    ''' <summary>The points of every spectrum must be recomputed (calibration changed).</summary>
    Friend RecalcPoints As Boolean = True

#End Region

#Region "Start"

    <STAThread()>
    Public Sub Main()
        Application.EnableVisualStyles()
        Init()
        Application.Run(Form_Main)
    End Sub

    ''' <summary>Makes the spectra and the settings, loads the current spectrum and joins the windows.</summary>
    Friend Sub Init()
        If DataDir = "" Then DataDir = Path.Combine(Application.StartupPath, "Data")
        Directory.CreateDirectory(DataDir)

        Dim names() As String = {"Current", "BG", "Misc", "Cs137", "Cs134", "K40", "U Ser", "Th Ser"}
        Dim colors() As Color = {Color.Black, Color.Gray, Color.Olive, Color.Red, Color.Magenta, Color.Green, Color.Blue, Color.DarkOrange,
                                 Color.Teal, Color.Purple, Color.Brown, Color.SteelBlue, Color.DarkKhaki, Color.Crimson, Color.SeaGreen,
                                 Color.Navy, Color.Chocolate, Color.DimGray, Color.DarkViolet}
        For i = 0 To SpectrumNum - 1
            Spectrum(i) = New cSpectrum With {.ID = i, .GraphColor = colors(i), .SubGraphColor = colors(i)}
            Spectrum(i).Name = If(i < names.Length, names(i), If(i = SpecSimResult, "SpecSim", "Ref" & (i - 7)))
            Spectrum(i).pen = New Pen(colors(i), 1)
            If 2 <= i And i <= 7 Then SpecSimPens(i) = New Pen(colors(i), 1)
        Next
        Spectrum(CurrentSpe).Show = True
        With Spectrum(SpecSimResult)
            .CalibOverride = True
            .CalibB = FixedEnergyStep
        End With
        Spectrometer = New cSpectrometer
        SpeCur = Spectrum(CurrentSpe)
        SpeFocused = SpeCur
        Dim curFile = Path.Combine(DataDir, SpeCur.Name & ".tms")
        If FileExists(curFile) Then SpeCur.Load(curFile, True, True)
        Dim ini = Read_INI(SpeCur.INIpath)
        If ini.ContainsKey("MCA_LL") Then MCA_LL = Val(ini("MCA_LL"))
        If ini.ContainsKey("MCA_UL") Then MCA_UL = Val(ini("MCA_UL"))

        Form_Calib.Calib_init()
        Form_buffer.init()
        For i = 0 To 11
            Refs_btns(i) = Form_Refs.Controls.Find("btn_S" & i, True)(0)
            Refs_btnLs(i) = Form_Refs.Controls.Find("btn_L" & i, True)(0)
            Refs_btnCs(i) = Form_Refs.Controls.Find("btn_C" & i, True)(0)
            Refs_btnFs(i) = Form_Refs.Controls.Find("btn_F" & i, True)(0)
        Next
        For i = 2 To 7
            Sim_btns(i) = Form_Sim.Controls.Find("btn_S" & i, True)(0)
            Sim_btnCs(i) = Form_Sim.Controls.Find("btn_C" & i, True)(0)
        Next
        Main_Refbtns(0) = Form_Sim.btn_BG
        Main_Refbtns(1) = Form_Sim.btn_Refx1
        Main_Refbtns(2) = Form_Sim.btn_Refx2
        Main_Refbtns(3) = Form_Sim.btn_Refx3
        For n = 0 To 17
            Form_color.Apply(Form_color.SpectrumSlot(n), Spectrum(n).GraphColor)
        Next

        EventsAreEnabled = True
        ' The calibration window shows the current spectrum's calibration.
        Spectrometer.mCalib_Active = CBool(If(ini.ContainsKey("CalibActive"), ini("CalibActive"), "False"))
        Form_Main.btn_Cal.Checked = Spectrometer.mCalib_Active
        SetCurrentCalib(SpeCur.CalibA, SpeCur.CalibB, SpeCur.CalibC)
        Form_Main.Show_Current()
    End Sub

    ''' <summary>The current measurement's calibration, shown in the calibration window.</summary>
    Friend Sub SetCurrentCalib(ByVal a As Single, ByVal b As Single, ByVal c As Single)
        SpeCur.CalibA = a : SpeCur.CalibB = b : SpeCur.CalibC = c
        Spectrometer.mCalibA = a : Spectrometer.mCalibB = b : Spectrometer.mCalibC = c
        Form_Calib.txt_C.NumericValue = c
        Form_Calib.txt_B.NumericValue = b
        Form_Calib.txt_A.NumericValue = a * 10000000.0R
    End Sub

#End Region

#Region "Texts and files"

    ''' <summary>The program's text for a key.</summary>
    Friend Function Lc(ByVal key As String) As String
        Select Case key
            Case "CurrentMeasurement" : Return "Current measurement"
            Case Else : Return key
        End Select
    End Function

    ''' <summary>The value as text with n significant digits.</summary>
    Friend Function Sdigits(ByVal value As Double, ByVal n As Integer) As String
        If value = 0 OrElse Double.IsNaN(value) OrElse Double.IsInfinity(value) Then Return value.ToString(CultureInfo.InvariantCulture)
        Dim d As Integer = n - 1 - CInt(Math.Floor(Math.Log10(Math.Abs(value))))
        If d > 0 Then Return value.ToString("F" & d, CultureInfo.InvariantCulture)
        Dim p As Double = 10 ^ (-d)
        Return (Math.Round(value / p) * p).ToString("0", CultureInfo.InvariantCulture)
    End Function

    Friend Function FileExists(ByVal path As String) As Boolean
        Return Not String.IsNullOrEmpty(path) AndAlso File.Exists(path)
    End Function

    ''' <summary>Appends a line to the program's log file while debug is on.</summary>
    Friend Sub Log(ByVal text As String, ByVal more As String)
        If Not DebugOn Then Return
        File.AppendAllText(Path.Combine(DataDir, "SolriVan.log"), Now.ToString("yyyy-MM-dd HH:mm:ss ") & text & " " & more & Environment.NewLine)
    End Sub

    ''' <summary>
    ''' Writes the current measurement's settings (key=value lines) to path, under a [section]
    ''' line when section is given, after what the file holds when Append. The spectrum's own
    ''' settings are written by cSpectrum.Save.
    ''' </summary>
    Friend Sub Save_INI(ByVal path As String, ByVal section As String, ByVal Append As Boolean)
        Dim lines As New List(Of String)
        If section <> "" Then lines.Add("[" & section & "]")
        lines.Add("CalibActive=" & Spectrometer.mCalib_Active.ToString)
        lines.Add("MCA_LL=" & MCA_LL.ToString(CultureInfo.InvariantCulture))
        lines.Add("MCA_UL=" & MCA_UL.ToString(CultureInfo.InvariantCulture))
        If Append Then File.AppendAllLines(path, lines) Else File.WriteAllLines(path, lines)
    End Sub

    ''' <summary>The key=value lines of a settings file; an empty list when there is none.</summary>
    Friend Function Read_INI(ByVal path As String) As Dictionary(Of String, String)
        Dim d As New Dictionary(Of String, String)
        If Not FileExists(path) Then Return d
        For Each l In File.ReadAllLines(path)
            Dim i = l.IndexOf("="c)
            If i > 0 Then d(l.Substring(0, i).Trim) = l.Substring(i + 1)
        Next
        Return d
    End Function

#End Region

#Region "Graph"

    ''' <summary>Recomputes what changed and repaints the main window's graph.</summary>
    Friend Sub Redraw(ByVal RecalcAll As Boolean)
        If RecalcAll Then RecalcPoints = True
        Form_Main.Panel2.Invalidate()
    End Sub

    ''' <summary>Paints every shown spectrum on Panel2, from the current spectrum's energy range.</summary>
    Friend Sub DrawGraph(ByVal g As Graphics, ByVal W As Integer, ByVal H As Integer)
        g.Clear(Color.White)
        If RecalcPoints Then
            For Each s In Spectrum
                s.Recalc = True
            Next
            SpecSimCalc = True
            RecalcPoints = False
        End If
        Dim e0 As Double = SpeCur.MinEnergy, e1 As Double = SpeCur.MaxEnergy
        If e1 <= e0 Or GraphMaxY <= GraphMinY Or W < 2 Or H < 2 Then Return
        Dim sx = W / (e1 - e0), sy = H / (GraphMaxY - GraphMinY)

        ' Grid, with the energy of each division.
        Using gp As New Pen(Color.Gainsboro), f As New Font("Arial", 7)
            Dim nd = Math.Max(1, FineDivision)
            For i = 0 To nd
                Dim x = CInt(i * W / nd), y = CInt(i * H / nd)
                g.DrawLine(gp, x, 0, x, H)
                g.DrawLine(gp, 0, y, W, y)
                g.DrawString((e0 + i * (e1 - e0) / nd).ToString("0"), f, Brushes.Gray, x + 1, H - 12)
                g.DrawString(Sdigits(GraphMaxY - i * (GraphMaxY - GraphMinY) / nd, 3), f, Brushes.Gray, 1, y + 1)
            Next
        End Using

        Dim order As New List(Of Integer) From {1}
        For i = 8 To 17 : order.Add(i) : Next
        For i = 2 To 7 : order.Add(i) : Next
        order.Add(SpecSimResult)
        order.Add(CurrentSpe)
        For Each i In order
            Dim s = Spectrum(i)
            If i = SpecSimResult Then
                If Not Form_Sim.btn_Active.Checked Then Continue For
                If SpecSimCalc Then Form_Sim.CalcSpecSim()
            ElseIf Not s.Show Then
                Continue For
            End If
            If Not s.Valid Then Continue For
            s.Prepare()
            Dim p As Pen = If(2 <= i And i <= 7, SpecSimPens(i), s.pen)
            Using sub_p As New Pen(s.SubGraphColor, 1) With {.DashStyle = Drawing2D.DashStyle.Dot}
                If s.Raw AndAlso (s.Filtered Or s.BGsub) Then DrawCurve(g, s, s.Spe, sub_p, 0, e0, sx, sy, H)
                If s.BGsub AndAlso s.Filtered AndAlso Not s.Hidefiltered Then DrawCurve(g, s, cSpectrum.IIR(s.Shifted(s.Spe), s.IIRFilter), sub_p, 0, e0, sx, sy, H)
            End Using
            If s.BGShow AndAlso s.SpeBG IsNot Nothing Then DrawCurve(g, s, s.SpeBG, BGPen, 0, e0, sx, sy, H)
            DrawCurve(g, s, s.SpeCache, p, s.GraphType, e0, sx, sy, H)
        Next

        ' The selection.
        If SpeCur.Valid Then
            Dim x = CSng((Spectrometer.SelectedX - e0) * sx)
            Using mp As New Pen(Color.Red, 1) With {.DashStyle = Drawing2D.DashStyle.Dash}
                g.DrawLine(mp, x, 0, x, H)
            End Using
        End If
    End Sub

    ''' <summary>Draws the bins of a spectrum through its calibration: 0 line, 1 bars, 2 points.</summary>
    Private Sub DrawCurve(ByVal g As Graphics, ByVal s As cSpectrum, ByVal data() As Single, ByVal p As Pen, ByVal type As Integer,
                          ByVal e0 As Double, ByVal sx As Double, ByVal sy As Double, ByVal H As Integer)
        If data Is Nothing OrElse data.Length < 2 Then Return
        Dim pts As New List(Of PointF)
        For i = 0 To data.Length - 1
            Dim x = (s.BinToEnergy(i) - e0) * sx
            If x < -10 Or x > 1000000 Then Continue For
            Dim y = H - (data(i) - GraphMinY) * sy
            pts.Add(New PointF(CSng(x), CSng(Math.Max(-10, Math.Min(H + 10, y)))))
        Next
        If pts.Count < 2 Then Return
        Select Case type
            Case 1
                For Each pt In pts
                    g.DrawLine(p, pt.X, H, pt.X, pt.Y)
                Next
            Case 2
                Using b As New SolidBrush(p.Color)
                    For Each pt In pts
                        g.FillRectangle(b, pt.X - p.Width, pt.Y - p.Width, 2 * p.Width, 2 * p.Width)
                    Next
                End Using
            Case Else
                g.DrawLines(p, pts.ToArray())
        End Select
    End Sub

#End Region

End Module
