Imports System.Drawing
Imports System.IO
Imports System.Threading
Imports System.Windows.Forms
Imports _360ControL
Imports J2i.Net.XInputWrapper
Imports Xunit

''' <summary>
''' Checks the program as a whole. Its own entry point runs on a second UI thread, the timer copies
''' pad values to the window, and Menu &gt; Quit runs in a separate process. The entry-point test
''' shares the pad file with the test's own window. The Quit test copies the exe, its libraries and
''' a rewritten config to a temp folder, so the copy's load-time update check reaches the tests'
''' server. That request is taken as the sign that the copy is up.
''' </summary>
Public Class StartTests
    Inherits Program

    <Fact>
    Public Sub StartOpensTheWindowThatPollsPadZeroUntilItCloses()
        ' MyApplication.Main runs its own message loop and returns only when its window closes, so
        ' it gets its own STA thread.
        Dim run As New Thread(Sub() Global._360ControL.My.MyApplication.Main({}))
        run.SetApartmentState(ApartmentState.STA)
        run.Start()
        Dim started As Form = Nothing
        For waited As Integer = 0 To 100
            ' Skips the test's own window so only the window Main opened is found.
            started = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(open) open IsNot Main AndAlso TypeOf open Is Main_Frm AndAlso open.Visible)
            If started IsNot Nothing Then Exit For
            Thread.Sleep(50)
        Next
        Assert.Equal("360Control", started.Invoke(Function() started.Text))
        Assert.Equal(2, Application.OpenForms.Count) ' the silent update check showed nothing
        Pad("LeftThumbX=-1200")
        ' The started window's timer is not stopped, so this pause gives it time to poll the pad.
        Thread.Sleep(300)
        Assert.Equal("-1200", started.Invoke(Function() CType(started, Main_Frm).ValueLabel1.Text))
        started.Invoke(Sub() started.Close())
        Assert.True(run.Join(5000))
        Pad()
        ' The pad file is empty by now, so pad 0 still reporting -1200 means nothing polled it
        ' after the window closed.
        Assert.Equal(-1200, XboxController.RetrieveController(0).LeftThumbStick.X)
    End Sub

    <Fact>
    Public Sub TicksShowThePadLive()
        Pad("LeftThumbX=-32768", "LeftThumbY=1200", "RightThumbX=32767", "RightThumbY=-5")
        ' One manual tick copies each axis to its value label and the cursor position to its
        ' label. A held direction turns red and a released one lime.
        Tick()
        OnUi(Sub()
                 Assert.Equal("-32768", Main.ValueLabel1.Text)
                 Assert.Equal("1200", Main.ValueLabel2.Text)
                 Assert.Equal("32767", Main.ValueLabel3.Text)
                 Assert.Equal("-5", Main.ValueLabel4.Text)
                 Assert.Equal("X: " & Cursor.Position.X & " Y: " & Cursor.Position.Y, Main.CursorPosition_Lbl.Text)
                 Assert.Equal(Drawing.Color.Red, Main.LeftStick_Left_Lbl.ForeColor)
             End Sub)
        Pad()
        Tick()
        OnUi(Sub() Assert.Equal(Drawing.Color.Lime, Main.LeftStick_Left_Lbl.ForeColor))
    End Sub

    <Fact>
    Public Sub QuitEndsTheProgram()
        ' Quit ends the process, so the program runs as its own, from a copy whose setting asks
        ' the tests' server, and Menu > Quit is clicked where the window shown here stands too.
        Dim center = Function(item As ToolStripItem) item.Owner.PointToScreen(New Point(item.Bounds.X + item.Bounds.Width \ 2, item.Bounds.Y + item.Bounds.Height \ 2))
        Dim menu As Point = OnUi(Function() center(Main.Main_Mnu))
        Dim quit As Point = OnUi(Function()
                                     ' Quit_Mnu's screen position is read while its drop-down is
                                     ' open, then the drop-down is closed again.
                                     Main.Main_Mnu.ShowDropDown()
                                     Dim at As Point = center(Main.Quit_Mnu)
                                     Main.Main_Mnu.HideDropDown()
                                     Return at
                                 End Function)
        Dim copy As String = Path.Combine(Temp, "run")
        Directory.CreateDirectory(copy)
        For Each part As String In Directory.GetFiles(Exe, "*.dll").Concat({"360ControL.exe", "libuser32.so"}.Select(Function(name) Path.Combine(Exe, name)))
            File.Copy(part, Path.Combine(copy, Path.GetFileName(part)), True)
        Next
        File.WriteAllText(Path.Combine(copy, "360ControL.exe.config"), File.ReadAllText(Path.Combine(Exe, "360ControL.exe.config")).Replace("https://updates.example/2016/updt/", System.Configuration.ConfigurationManager.AppSettings("UpdateFolder")))
        Dim before As Integer = Asked
        Using program As Process = Process.Start("mono", Path.Combine(copy, "360ControL.exe"))
            Try
                ' Waits up to about 10 s for the copy's update request, then one more second
                ' before clicking.
                For waited As Integer = 0 To 200
                    If Asked > before Then Exit For
                    Thread.Sleep(50)
                Next
                Thread.Sleep(1000)
                For Each target As Point In {menu, quit}
                    Cursor.Position = target
                    ' One call presses and releases the left button at the cursor: first on the
                    ' Menu item, then on Quit in the drop-down it opens.
                    Main_Frm.mouse_event(Main_Frm.MOUSEEVENTF_LEFTDOWN Or Main_Frm.MOUSEEVENTF_LEFTUP, 0, 0, 0, 0)
                    Thread.Sleep(500)
                Next
                Assert.True(program.WaitForExit(5000))
                Assert.Equal(0, program.ExitCode)
            Finally
                ' A copy that is still running is killed so it does not outlive the test.
                If Not program.HasExited Then program.Kill()
            End Try
        End Using
    End Sub

End Class
