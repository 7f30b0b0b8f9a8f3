Partial Public Class Form_BSpectrum

    Private mBS_Ref As Integer = 0
    ''' <summary>The buffer the chosen file is loaded into; setting it lists the files again.</summary>
    Friend Property BS_Ref As Integer
        Get
            Return mBS_Ref
        End Get
        Set(value As Integer)
            mBS_Ref = value
            ListFiles()
        End Set
    End Property

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub Form_BSpectrum_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Me.Hide()
        e.Cancel = True
    End Sub

    ''' <summary>Lists the spectrum files of DataDir.</summary>
    Private Sub ListFiles()
        Text = "Load into " & Spectrum(BS_Ref).Name
        lbl_Dir.Text = DataDir
        lst_Files.Items.Clear()
        If IO.Directory.Exists(DataDir) Then
            lst_Files.Items.AddRange(IO.Directory.GetFiles(DataDir, "*.tms").Select(Function(f) IO.Path.GetFileName(f)).OrderBy(Function(f) f).ToArray())
        End If
    End Sub

    ''' <summary>Loads the chosen file, with its settings, into buffer BS_Ref.</summary>
    Friend Sub LoadChosen()
        If lst_Files.SelectedItem Is Nothing Then Return
        Dim s = Spectrum(BS_Ref)
        s.Load(IO.Path.Combine(DataDir, CStr(lst_Files.SelectedItem)), True, False)
        If s.Valid Then ShowLoaded(BS_Ref)
    End Sub

    ''' <summary>Shows buffer n as just loaded: on the graph, in the buffer window and, for the current one, in the calibration and main windows.</summary>
    Friend Sub ShowLoaded(ByVal n As Integer)
        If n = CurrentSpe Then
            SetCurrentCalib(SpeCur.CalibA, SpeCur.CalibB, SpeCur.CalibC)
            Form_Main.Show_Current()
        End If
        If Form_buffer.Visible AndAlso Form_buffer.N = n Then Form_buffer.Pick(n)
        Redraw(False)
    End Sub

    Private Sub btn_BS_Load_ClickButtonArea(Sender As Object, e As EventArgs) Handles btn_BS_Load.ClickButtonArea
        LoadChosen()
    End Sub

    Private Sub lst_Files_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lst_Files.SelectedIndexChanged
        If Form_Adv.btn_Browsemode.Checked Then LoadChosen()
    End Sub

    Private Sub lst_Files_DoubleClick(sender As Object, e As EventArgs) Handles lst_Files.DoubleClick
        LoadChosen()
    End Sub

    Protected Overrides Function ProcessCmdKey(ByRef msg As Message, keyData As Keys) As Boolean
        If Common_keys(keyData, Me) Then Return True
        Return MyBase.ProcessCmdKey(msg, keyData)
    End Function

End Class
