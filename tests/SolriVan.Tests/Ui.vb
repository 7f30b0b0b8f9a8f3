Imports System.Reflection
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Starts the program once, as Sub Main does, on a thread of its own with a fresh DataDir, and
''' runs each test's body on that thread.
''' </summary>
Public Module Ui
    ''' <summary>The program's default form instances.</summary>
    Friend ReadOnly Property App As SolriVan.My.MyProject.MyForms
        Get
            Return SolriVan.My.MyProject.Forms
        End Get
    End Property
    Private UiThread As Thread
    Private ReadOnly Started As New ManualResetEvent(False)
    ' Default form instances belong to the thread that made them: the tests use the program's.
    Private MainForm As Form

    Public Sub Run(ByVal body As Action)
        SyncLock Started
            If UiThread Is Nothing Then
                UiThread = New Thread(
                    Sub()
                        DataDir = IO.Path.Combine(IO.Path.GetTempPath(), "SolriVanTests_" & Guid.NewGuid.ToString("N"))
                        Init()
                        MainForm = App.Form_Main
                        AddHandler App.Form_Main.Shown, Sub() Started.Set()
                        Application.Run(App.Form_Main)
                    End Sub)
                UiThread.SetApartmentState(ApartmentState.STA)
                UiThread.IsBackground = True
                UiThread.Start()
                Started.WaitOne()
            End If
        End SyncLock
        Dim err As Exception = Nothing
        MainForm.Invoke(Sub()
                             Try
                                 body()
                             Catch ex As Exception
                                 err = ex
                             End Try
                         End Sub)
        If err IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(err).Throw()
    End Sub

    ''' <summary>A click of the mouse on a control, as the control raises it.</summary>
    Public Sub Click(ByVal c As Control, Optional ByVal button As MouseButtons = MouseButtons.Left)
        Dim m = New MouseEventArgs(button, 1, 2, 2, 0)
        If button = MouseButtons.Left Then Raise(c, "OnClick", m)
        Raise(c, "OnMouseClick", m)
    End Sub

    Public Sub MouseDown(ByVal c As Control, ByVal button As MouseButtons)
        Raise(c, "OnMouseDown", New MouseEventArgs(button, 1, 2, 2, 0))
    End Sub

    ''' <summary>Moves a track bar as the user does: its value, then its Scroll event.</summary>
    Public Sub Slide(ByVal t As TrackBar, ByVal value As Integer)
        t.Value = value
        Raise(t, "OnScroll", EventArgs.Empty)
    End Sub

    Public Sub Raise(ByVal c As Control, ByVal name As String, ByVal e As EventArgs)
        c.GetType().GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, {e.GetType()}, Nothing).Invoke(c, {e})
    End Sub

    ''' <summary>A spectrum file in DataDir: counts f(i) for n bins.</summary>
    Public Sub MakeSpectrumFile(ByVal name As String, ByVal n As Integer, ByVal f As Func(Of Integer, Double), Optional ByVal lt As Double = 100)
        Dim lines = {"LT=" & lt.ToString(Globalization.CultureInfo.InvariantCulture)}.Concat(
            Enumerable.Range(0, n).Select(Function(i) f(i).ToString(Globalization.CultureInfo.InvariantCulture)))
        IO.File.WriteAllLines(IO.Path.Combine(DataDir, name & ".tms"), lines)
    End Sub
End Module
