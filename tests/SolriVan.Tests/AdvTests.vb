''' <summary>The advanced settings' jobs and the pick list, as the program joins them.</summary>
Public Class AdvTests

    <Fact>
    Public Sub DataFolder_ReachesTheBufferWindowsFiles()
        Ui.Run(Sub()
                   Dim old = DataDir
                   Dim other = IO.Path.Combine(old, "other_folder")
                   IO.Directory.CreateDirectory(other)
                   ' From here on the test expects every file to be written under the new folder,
                   ' so the checks below look in it and not in the old one.
                   App.Form_Adv.SetDataDir(other)
                   MakeSpectrumFile("Ref9", 33, Function(i) 1, 3)
                   Assert.True(IO.File.Exists(IO.Path.Combine(other, "Ref9.tms")))
                   ' Slot 16 is marked invalid before Pick, so the 33 points checked next must
                   ' come from what Pick loads: the 33 points Ref9 was made with.
                   Spectrum(16).Valid = False
                   App.Form_buffer.Pick(16)
                   Assert.Equal(33, Spectrum(16).Spe.Length)
                   Click(App.Form_buffer.btn_Copy_Current)
                   Assert.True(IO.File.Exists(IO.Path.Combine(other, "Ref9.tmi")))
                   App.Form_buffer.Close()
                   ' The old folder is set back so the later tests find their files where they
                   ' expect them.
                   App.Form_Adv.SetDataDir(old)
               End Sub)
    End Sub

    <Fact>
    Public Sub RawImport_BecomesTheCurrentSpectrum()
        Ui.Run(Sub()
                   Dim path = IO.Path.Combine(DataDir, "raw.txt")
                   ' The blank line and the "x" line are expected to be skipped, which leaves
                   ' three values; Count is then their sum, 5 + 7 + 9.5 = 21.5.
                   IO.File.WriteAllLines(path, {"5", "7", "", "x", "9.5"})
                   App.Form_Adv.RawImport(path)
                   Assert.Equal({5.0F, 7, 9.5F}, SpeCur.Spe)
                   Assert.Equal(21.5, SpeCur.Count)
                   Assert.True(SpeCur.Valid)
               End Sub)
    End Sub

    <Fact>
    Public Sub Backup_CopiesTheFilesThePickListChooses()
        Ui.Run(Sub()
                   MakeSpectrumFile("Ref10", 5, Function(i) 1)
                   ' Escape cancels, and a later Select still copies.
                   For Each chosen In {"Escape", "Ref10.tms", "All"}
                       ' The answer has to come while the backup click is still running, since the
                       ' checks after Click look at its result. A WinForms timer gives that answer
                       ' from the message loop 100 ms later. It stops itself first, so it answers
                       ' only once.
                       Dim answer As New Timer With {.Interval = 100}
                       AddHandler answer.Tick, Sub()
                                                   answer.Stop()
                                                   With App.Form_chkbox
                                                       ' In the Escape round Ref10.tms is ticked first, so
                                                       ' the cancel is tested with a choice already made.
                                                       .cbox.SetItemChecked(.cbox.Items.IndexOf(If(chosen = "Escape", "Ref10.tms", chosen)), True)
                                                       If chosen = "Escape" Then
                                                           ' ProcessCmdKey is not public, so reflection calls
                                                           ' it with an empty Message to press Escape as a key
                                                           ' would.
                                                           GetType(Form_chkbox).GetMethod("ProcessCmdKey", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(App.Form_chkbox, New Object() {New Message, Keys.Escape})
                                                       Else
                                                           Click(.btn_chkbox_select)
                                                       End If
                                                   End With
                                               End Sub
                       answer.Start()
                       Click(App.Form_Adv.btn_Backup)
                       ' This is checked in every round, the cancelled one included.
                       Assert.Equal("All", App.Form_chkbox.cbox.Items(0))
                       If chosen = "Escape" Then
                           ' A cancel must copy nothing. It must also hand control back: the main
                           ' and advanced forms are enabled again and the pick list is hidden.
                           Assert.Empty(IO.Directory.GetDirectories(DataDir, "Backup_*"))
                           Assert.True(App.Form_Main.Enabled And App.Form_Adv.Enabled And Not App.Form_chkbox.Visible)
                           Continue For
                       End If
                       ' Single fails if more than one Backup_ folder exists, which is why each
                       ' round deletes its folder before the next one.
                       Dim dest = IO.Directory.GetDirectories(DataDir, "Backup_*").Single
                       Dim copied = IO.Directory.GetFiles(dest).Select(Function(f) IO.Path.GetFileName(f)).OrderBy(Function(f) f).ToArray
                       If chosen = "All" Then
                           ' The first item chooses every file.
                           Assert.Equal(IO.Directory.GetFiles(DataDir).Select(Function(f) IO.Path.GetFileName(f)).Where(Function(f) f.EndsWith(".tms") Or f.EndsWith(".tmi")).OrderBy(Function(f) f).ToArray, copied)
                       Else
                           Assert.Equal({"Ref10.tms"}, copied)
                       End If
                       IO.Directory.Delete(dest, True)
                   Next
               End Sub)
    End Sub

    <Fact>
    Public Sub BackgroundPenAndGraphSettings()
        Ui.Run(Sub()
                   With App.Form_Adv
                       .Show()
                       ' The pen width follows the text as soon as the text changes, with no Leave
                       ' needed.
                       .txt_Adv_BGWidth.Text = "3"
                       Assert.Equal(3.0F, BGPen.Width)
                       .txt_Adv_BG_Color.Text = "Red"
                       ' The colour name takes effect only on Leave, raised by hand here because
                       ' focus never really moves.
                       Raise(.txt_Adv_BG_Color, "OnLeave", EventArgs.Empty)
                       Assert.Equal(Color.Red.ToArgb, BGPen.Color.ToArgb)
                       .txt_Adv_BG_Color.Text = "no colour"
                       ' A name that is no colour leaves the pen red, as it was before.
                       Raise(.txt_Adv_BG_Color, "OnLeave", EventArgs.Empty)
                       Assert.Equal(Color.Red.ToArgb, BGPen.Color.ToArgb)
                       .txt_Adv_FineDivision.Text = "4"
                       Assert.Equal(4, FineDivision)
                       .txt_Energy.Text = "1000"
                       .txt_FWHM_keV.Text = "80"
                       ' A red border marks an energy and FWHM that were typed but not yet set as
                       ' the base.
                       Assert.Equal(Color.Red, .btn_Adv_FWHMSetBase.BorderColor)
                       ' Mono raises the group's Enter on each focus move inside it.
                       Raise(.Group_Adv, "OnEnter", EventArgs.Empty)
                       ' The values reach FWHM_Energy and FWHM_keV only through this click.
                       Click(.btn_Adv_FWHMSetBase)
                       Assert.Equal(1000.0, FWHM_Energy)
                       Assert.Equal(80.0, FWHM_keV)
                       ' Shown again: the base in use, not a value typed and not set.
                       .txt_FWHM_keV.Text = "5" : .Hide() : .Show()
                       Assert.True(.txt_FWHM_keV.NumericValue = 80 And .btn_Adv_FWHMSetBase.BorderColor = Color.Gray)
                       ' Debug is clicked again before the log is read, and the file in DataDir
                       ' must then hold the line logged between the two clicks.
                       Click(.btn_Adv_Debug)
                       Assert.True(DebugOn)
                       Log("a line", "")
                       Click(.btn_Adv_Debug)
                       Assert.True(IO.File.ReadAllText(IO.Path.Combine(DataDir, "SolriVan.log")).Contains("a line"))
                       ' Width 1 and fine division 10 are put back so later tests start from these
                       ' settings.
                       .txt_Adv_BGWidth.Text = "1" : .txt_Adv_FineDivision.Text = "10"
                       .Close()
                   End With
               End Sub)
    End Sub

End Class
