Imports System.Drawing
Imports System.IO
Imports System.Threading
Imports Xunit

''' <summary>
''' Each test maps inputs through the form, holds pad inputs with Pad, runs one Tick, then checks
''' the _cmd files under Files, the lines helpers append to SentLog and the form's label colours.
''' </summary>
Public Class CommandModeTests
    Inherits Program

    ''' <summary>
    ''' These three boxes are the handle and button A's key and option; every change to Main's
    ''' controls here goes through OnUi.
    ''' </summary>
    Private Sub Map(handle As String, key As String, options As String)
        OnUi(Sub()
                 Main.Handle_Txt.Text = handle
                 Main.A_Cmd_Ttx.Text = key
                 Main.XA_Cmd_Ttx.Text = options
             End Sub)
    End Sub

    <Fact>
    Public Sub HeldButtonWritesItsKeyAndStartsShiftThenItsHelper()
        ' With option "s" and a handle set, A's key lands in abxy_cmd.txt, and both shift and the
        ' abxy helper must each append a line.
        Map("game", "65", "s")
        Pad("A")
        Tick()
        Assert.Equal("65", File.ReadAllText(Path.Combine(Files, "abxy_cmd.txt")))
        ' Each helper appends its own line, so the test waits for each name separately rather than
        ' for a fixed order.
        Assert.Contains("shift", WaitFor(SentLog, "shift"))
        Assert.Contains("abxy cmd=65", WaitFor(SentLog, "abxy"))
        ' Red marks button A as held; compare the Lime a held A keeps when a trigger is pulled.
        OnUi(Sub() Assert.Equal(Color.Red, Main.Btn_A_Lbl.ForeColor))
    End Sub

    <Fact>
    Public Sub OptionCStartsControlAndNOnlyTheHelper()
        Map("game", "66", "c")
        Pad("A")
        Tick()
        Assert.Contains("control", WaitFor(SentLog, "control"))
        Assert.Contains("abxy cmd=66", WaitFor(SentLog, "abxy"))
        ' Clearing the log means the check after the next Tick sees only what option "n" starts.
        File.Delete(SentLog)
        Map("game", "67", "n")
        ' Pad is not called again, yet abxy must fire with 67, so A stays held across Ticks.
        Tick()
        Assert.Contains("abxy cmd=67", WaitFor(SentLog, "abxy"))
        ' The pause gives any extra helper time to append, so the exact-content check proves that
        ' option "n" adds nothing beside abxy.
        Thread.Sleep(500)
        Assert.Equal("abxy cmd=67" & Environment.NewLine, File.ReadAllText(SentLog))
    End Sub

    <Fact>
    Public Sub WithoutHandleTheKeyIsWrittenAndNoHelperStarts()
        Map("", "65", "s")
        Pad("A")
        Tick()
        Assert.Equal("65", File.ReadAllText(Path.Combine(Files, "abxy_cmd.txt")))
        Thread.Sleep(500)
        ' An empty handle still writes the key file but starts no helper, so SentLog never
        ' appears.
        Assert.False(File.Exists(SentLog))
    End Sub

    <Theory>
    <InlineData("LeftThumbY=32767", "Stick_Left_cmd.txt")>
    <InlineData("RightThumbX=-32768", "Stick_Right_cmd.txt")>
    <InlineData("DPadDown", "Dpad_cmd.txt")>
    <InlineData("RightTrigger=1", "Trigger_cmd.txt")>
    <InlineData("LeftShoulder", "Bumper_cmd.txt")>
    <InlineData("RightStick", "abxy_cmd.txt")>
    Public Sub EachGroupWritesItsOwnFile(held As String, written As String)
        Pad(held)
        Tick()
        Assert.Equal({written}, Directory.GetFiles(Files, "*_cmd.txt").Select(AddressOf Path.GetFileName))
    End Sub

    <Fact>
    Public Sub StickCountsOnlyAtFullDeflectionAndTriggerHidesButtons()
        ' -32767 and 32766 sit one short of the axis extremes -32768 and 32767, so neither stick
        ' counts, while the full trigger (255) wins over the held A.
        Pad("LeftThumbX=-32767", "RightThumbY=32766", "LeftTrigger=255", "A")
        Tick()
        Assert.Equal({"Trigger_cmd.txt"}, Directory.GetFiles(Files, "*_cmd.txt").Select(AddressOf Path.GetFileName))
        OnUi(Sub()
                 Assert.Equal(Color.Lime, Main.LeftStick_Left_Lbl.ForeColor)
                 Assert.Equal(Color.Lime, Main.Btn_A_Lbl.ForeColor)
             End Sub)
    End Sub

    <Fact>
    Public Sub PadRumblesOnlyWhenVibrateIsOn()
        ' Console output is captured because the stub's Vibrate prints a line; Finally restores it
        ' even when an assertion fails.
        Dim printed As New StringWriter()
        Dim before As TextWriter = Console.Out
        Console.SetOut(printed)
        Try
            Pad("B")
            Tick()
            ' With the Vibrate menu off, holding B prints nothing; after the click the next Tick
            ' prints.
            Assert.Equal("", printed.ToString())
            OnUi(Sub() Main.Vibrate_Mnu.PerformClick())
            Tick()
            Assert.StartsWith("Vibrate", printed.ToString())
        Finally
            Console.SetOut(before)
        End Try
    End Sub

End Class
