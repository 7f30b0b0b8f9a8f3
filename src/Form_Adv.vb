Partial Public Class Form_Adv

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Closing only hides the window and cancels the close. The same form instance and its box
    ''' values survive, and the next Show brings back this window rather than a new one.
    ''' </summary>
    Private Sub Form_Adv_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Me.Hide()
        e.Cancel = True
    End Sub

    ''' <summary>Shows the current values; a value typed and not set stays until the window is shown again.</summary>
    Private Sub Form_Adv_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        ' Only a show refreshes the boxes. Hiding the window does nothing here.
        If Not Visible Then Return
        ' Events are switched off while the boxes are filled, so their TextChanged handlers do not
        ' write the values back or redraw. For example, txt_Adv_BGWidth_TextChanged would build a
        ' new BGPen. The previous state is restored rather than set to True, so a caller that had
        ' events off keeps them off.
        Dim was = EventsAreEnabled
        EventsAreEnabled = False
        txt_Energy.NumericValue = FWHM_Energy
        txt_FWHM_keV.NumericValue = FWHM_keV
        ' The boxes now equal the base in use, so the border is gray. txt_FWHM_TextChanged turns
        ' it red once they differ.
        btn_Adv_FWHMSetBase.BorderColor = Color.Gray
        txt_Adv_FineDivision.NumericValue = FineDivision
        txt_Adv_BGWidth.NumericValue = BGPen.Width
        ' A named color shows by its name. Any other color shows as the hex of its ARGB value:
        ' opaque green 0,128,0 gives "FF008000". txt_Adv_BG_Color_Leave parses this same hex form
        ' back.
        txt_Adv_BG_Color.Text = If(BGPen.Color.IsNamedColor, BGPen.Color.Name, Hex(BGPen.Color.ToArgb))
        btn_Adv_Debug.Checked = DebugOn
        EventsAreEnabled = was
        ' The group's Enter handler is called directly, so the calibration and settings text are
        ' refreshed on every show and not only when the group gets focus.
        Group_Adv_Enter(sender, e)
    End Sub

    ''' <summary>Shows the calibration and the settings file, which other windows change.</summary>
    Private Sub Group_Adv_Enter(sender As Object, e As EventArgs) Handles Group_Adv.Enter
        ' Coefficient A is shown scaled by 10^7. An mCalibA of 2.5E-7 appears as 2.5.
        txt_C.NumericValue = Spectrometer.mCalibC
        txt_B.NumericValue = Spectrometer.mCalibB
        txt_A.NumericValue = Spectrometer.mCalibA * 10000000.0R
        ' The whole settings file is read again each time. If the file is missing, the box is
        ' empty.
        txt_Adv_INI.Text = If(FileExists(SpeCur.INIpath), IO.File.ReadAllText(SpeCur.INIpath), "")
    End Sub

#Region "Folders"

    Private Sub btn_Adv_DataFolder_Click(sender As Object, e As EventArgs) Handles btn_Adv_DataFolder.Click
        ' The dialog opens at the current DataDir. Cancel leaves DataDir unchanged.
        FolderBrowserDialog1.SelectedPath = DataDir
        If FolderBrowserDialog1.ShowDialog() = DialogResult.OK Then SetDataDir(FolderBrowserDialog1.SelectedPath)
    End Sub

    ''' <summary>The folder of the spectra files; buffers not loaded yet are looked for there.</summary>
    Friend Sub SetDataDir(ByVal folder As String)
        ' The folder is only stored and logged, not checked for existence.
        ' Form_BSpectrum.ListFiles checks that the folder exists before listing it.
        DataDir = folder
        Log("DataDir", folder)
    End Sub

    Private Sub btn_Adv_Folder_Click(sender As Object, e As EventArgs) Handles btn_Adv_DocsFolder.Click, btn_Adv_ExtraFolder.Click
        ' The Docs button opens Docs under the application folder. The other button opens Extra
        ' under DataDir. The folder is created first so the shell has something to open; if it
        ' already exists, creation does nothing.
        Dim folder = If(sender Is btn_Adv_DocsFolder, IO.Path.Combine(Application.StartupPath, "Docs"), IO.Path.Combine(DataDir, "Extra"))
        IO.Directory.CreateDirectory(folder)
        Try
            ' Shell execution opens the folder in the system's file browser. If that raises
            ' Win32Exception or InvalidOperationException, the path is shown in a message box
            ' instead. Any other exception propagates.
            Process.Start(New ProcessStartInfo(folder) With {.UseShellExecute = True})
        Catch ex As Exception When TypeOf ex Is ComponentModel.Win32Exception Or TypeOf ex Is InvalidOperationException
            MsgBox(folder, MsgBoxStyle.Information, "Folder")
        End Try
    End Sub

#End Region

#Region "Buttons"

    Private Sub btn_Adv_Debug_ClickButtonArea(Sender As Object, e As EventArgs) Handles btn_Adv_Debug.ClickButtonArea
        ' DebugOn follows the button's checked state, and each change is logged.
        DebugOn = btn_Adv_Debug.Checked
        Log("Debug", DebugOn.ToString)
    End Sub

    ''' <summary>The resolution at an energy, which resolution compensation scales from.</summary>
    Private Sub btn_Adv_FWHMSetBase_ClickButtonArea(Sender As Object, e As EventArgs) Handles btn_Adv_FWHMSetBase.ClickButtonArea
        ' The base is taken from both boxes together, and the gray border confirms that the boxes
        ' and the base agree again.
        FWHM_Energy = txt_Energy.NumericValue
        FWHM_keV = txt_FWHM_keV.NumericValue
        btn_Adv_FWHMSetBase.BorderColor = Color.Gray
        Redraw(True)
    End Sub

    Private Sub btn_Adv_Raw_Import_ClickButtonArea(Sender As Object, e As EventArgs) Handles btn_Adv_Raw_Import.ClickButtonArea
        ' The filter accepts any file, and the dialog starts in DataDir.
        Using d As New OpenFileDialog With {.InitialDirectory = DataDir, .Filter = "Counts (*.*)|*.*"}
            If d.ShowDialog() = DialogResult.OK Then RawImport(d.FileName)
        End Using
    End Sub

    ''' <summary>A plain file of counts, one a line, becomes the current spectrum.</summary>
    Friend Sub RawImport(ByVal path As String)
        Dim counts As New List(Of Single)
        ' Each line is trimmed and parsed with the invariant culture. Lines that fail, such as
        ' headers or blank lines, are skipped silently. "1.5e3" reads as 1500, but "1,5" is
        ' rejected because thousands separators are not allowed.
        For Each l In IO.File.ReadAllLines(path)
            Dim v As Single
            If Single.TryParse(l.Trim, Globalization.NumberStyles.Float, Globalization.CultureInfo.InvariantCulture, v) Then counts.Add(v)
        Next
        ' With no parsable line, the message is shown and the current spectrum is left untouched.
        If counts.Count = 0 Then MsgBox("No counts in " & path) : Return
        With SpeCur
            .Spe = counts.ToArray
            ' Ene is cleared because plain counts carry no per-bin energies. Count is summed in
            ' Double. The lines "10", "x", "5" give Spe {10, 5} and Count 15.
            .Ene = Nothing
            .Count = counts.Sum(Function(c) CDbl(c))
            .Origine = IO.Path.GetFileName(path)
            .Valid = True
            .Recalc = True
        End With
        Redraw(False)
    End Sub

    ''' <summary>While checked, every buffer is drawn on the current measurement's calibration.</summary>
    Private Sub btn_Adv_UsemSpectrum_ClickButtonArea(Sender As Object, e As EventArgs) Handles btn_Adv_UsemSpectrum.ClickButtonArea
        ' UsemSpectrum follows the button, and the change takes effect through Redraw(True).
        UsemSpectrum = btn_Adv_UsemSpectrum.Checked
        Redraw(True)
    End Sub

    ''' <summary>Copies the spectra files of DataDir that the pick list chooses into a backup folder.</summary>
    Private Sub btn_Backup_ClickButtonArea(Sender As Object, e As EventArgs) Handles btn_Backup.ClickButtonArea
        With Form_chkbox
            ' Item 0 is "All", and file names start at index 1. The list takes names ending in
            ' .tms or .tmi, matched case-sensitively, sorted.
            .cbox.Items.Clear()
            .cbox.Items.Add("All")
            For Each f In IO.Directory.GetFiles(DataDir).Where(Function(x) x.EndsWith(".tms") Or x.EndsWith(".tmi")).OrderBy(Function(x) x)
                .cbox.Items.Add(IO.Path.GetFileName(f))
            Next
            .OK = False
            .ShowDialog(Me)
            ' Mono leaves this window disabled when the dialog only hides itself.
            Enabled = False : Enabled = True
            ' The Range starts at 1, so "All" itself is never copied. Only file items that are
            ' checked get collected.
            Dim chosen = Enumerable.Range(1, .cbox.Items.Count - 1).Where(Function(i) .cbox.GetItemChecked(i)).Select(Function(i) CStr(.cbox.Items(i))).ToList
            ' A cancelled dialog creates no folder and copies nothing.
            If Not .OK Then Return
            ' The folder name carries the date and time to the second, so each backup gets its own
            ' folder. Copies overwrite in case two backups fall in the same second.
            Dim dest = IO.Path.Combine(DataDir, "Backup_" & Now.ToString("yyyyMMdd_HHmmss"))
            IO.Directory.CreateDirectory(dest)
            For Each f In chosen
                IO.File.Copy(IO.Path.Combine(DataDir, f), IO.Path.Combine(dest, f), True)
            Next
            Log("Backup", dest)
        End With
    End Sub

    ''' <summary>While checked, the spectrum browser loads a file as soon as it is chosen.</summary>
    Private Sub btn_Browsemode_ClickButtonArea(Sender As Object, e As EventArgs) Handles btn_Browsemode.ClickButtonArea
        ' The state is only logged here. Form_BSpectrum reads btn_Browsemode.Checked when a file
        ' is selected.
        Log("Browse mode", btn_Browsemode.Checked.ToString)
    End Sub

    ''' <summary>The text on the graph with (unchecked) or without its own background.</summary>
    Private Sub btn_Transparent_ClickButtonArea(Sender As Object, e As EventArgs) Handles btn_Transparent.ClickButtonArea
        With Form_Main.txt_UserText
            ' When checked, the text box has no border and takes the graph panel's color.
            ' Otherwise it gets a single border and the Info color.
            .BorderStyle = If(btn_Transparent.Checked, BorderStyle.None, BorderStyle.FixedSingle)
            .BackColor = If(btn_Transparent.Checked, Form_Main.Panel2.BackColor, SystemColors.Info)
        End With
        Redraw(False)
    End Sub

    ''' <summary>Tells the state of every buffer.</summary>
    Private Sub btn_TEST_Click(sender As Object, e As EventArgs) Handles btn_TEST.Click
        ' Each buffer gives one line. An invalid buffer prints "empty" without reading its Spe.
        Dim t = String.Join(vbCrLf, Spectrum.Select(Function(s) s.ID & " " & s.Name & ": " &
            If(s.Valid, s.Spe.Length & " bins, " & s.LT & " s, " & s.File, "empty")))
        MsgBox("DataDir: " & DataDir & vbCrLf & t, MsgBoxStyle.Information, "Test")
    End Sub

#End Region

#Region "Graph settings"

    Private Sub txt_Adv_BGWidth_TextChanged(sender As Object, e As EventArgs) Handles txt_Adv_BGWidth.TextChanged
        If Not EventsAreEnabled Then Return
        ' The color is kept and only the width is replaced. The guard skips this while
        ' VisibleChanged fills the box.
        BGPen = New Pen(BGPen.Color, txt_Adv_BGWidth.NumericValueInteger)
        Redraw(False)
    End Sub

    Private Sub txt_Adv_BG_Color_Leave(sender As Object, e As EventArgs) Handles txt_Adv_BG_Color.Leave
        ' This box is not in txt_Leave's list, so the shared leave handling is called here.
        txt_num_leave(sender)
        ' The text is tried first as a color name and then as hex ARGB. "Red" is known. "FF00FF00"
        ' parses to opaque green. "00FF00" parses with alpha 0 and is rejected: the box reverts to
        ' the current pen color, and the pen is unchanged.
        Dim c = Color.FromName(txt_Adv_BG_Color.Text.Trim)
        Dim argb As Integer
        If Not c.IsKnownColor AndAlso Integer.TryParse(txt_Adv_BG_Color.Text.Trim, Globalization.NumberStyles.HexNumber, Nothing, argb) Then c = Color.FromArgb(argb)
        If Not c.IsKnownColor AndAlso c.A = 0 Then txt_Adv_BG_Color.Text = BGPen.Color.Name : Return
        BGPen = New Pen(c, BGPen.Width)
        Redraw(False)
    End Sub

    Private Sub txt_Adv_FineDivision_TextChanged(sender As Object, e As EventArgs) Handles txt_Adv_FineDivision.TextChanged
        If Not EventsAreEnabled Then Return
        ' FineDivision takes the box's integer value, and the graph is redrawn.
        FineDivision = txt_Adv_FineDivision.NumericValueInteger
        Redraw(False)
    End Sub

    ''' <summary>The FWHM button shows in red that the boxes differ from the base in use.</summary>
    Private Sub txt_FWHM_TextChanged(sender As Object, e As EventArgs) Handles txt_Energy.TextChanged, txt_FWHM_keV.TextChanged
        If Not EventsAreEnabled Then Return
        ' Both boxes are compared exactly with the base in use. Any difference turns the set
        ' button's border red.
        Dim same = txt_Energy.NumericValue = FWHM_Energy And txt_FWHM_keV.NumericValue = FWHM_keV
        btn_Adv_FWHMSetBase.BorderColor = If(same, Color.Gray, Color.Red)
    End Sub

    Private Sub txt_Enter(sender As Object, e As EventArgs) Handles txt_A.Enter, txt_B.Enter, txt_C.Enter, txt_Adv_INI.Enter,
            txt_Adv_BGWidth.Enter, txt_Adv_FineDivision.Enter, txt_Energy.Enter, txt_FWHM_keV.Enter, txt_Adv_BG_Color.Enter
        ' Every listed box shares the common enter and leave handling.
        txt_num_enter(sender)
    End Sub

    Private Sub txt_Leave(sender As Object, e As EventArgs) Handles txt_A.Leave, txt_B.Leave, txt_C.Leave, txt_Adv_INI.Leave,
            txt_Adv_BGWidth.Leave, txt_Adv_FineDivision.Leave, txt_Energy.Leave, txt_FWHM_keV.Leave
        txt_num_leave(sender)
    End Sub

#End Region

    Protected Overrides Function ProcessCmdKey(ByRef msg As Message, keyData As Keys) As Boolean
        ' Common_keys gets first chance. Returning True stops any further handling of the key.
        If Common_keys(keyData, Me) Then Return True
        Return MyBase.ProcessCmdKey(msg, keyData)
    End Function

End Class
