Imports System.Drawing
Imports System.IO
Imports System.Threading
Imports System.Windows.Forms
Imports Xunit

''' <summary>
''' Checks mouse mode, where each timer tick reads the pad and drives the cursor instead of writing
''' command files. The left stick moves the cursor and the right stick's X changes the speed.
''' Bumpers, stick clicks and right-stick Y become mouse actions. The constructor ticks the mouse
''' box, sets the speed to 7 and puts the cursor at (300, 300), so every offset is measured from
''' there.
''' </summary>
Public Class MouseModeTests
    Inherits Program

    Public Sub New()
        OnUi(Sub()
                 Main.MouseActive_Chk.Checked = True
                 Main.SpeedMouse_Txt.Text = "7"
                 Cursor.Position = New Point(300, 300)
             End Sub)
    End Sub

    Private Function Moved(held As String) As Point
        Pad(held)
        Tick()
        Return OnUi(Function() Cursor.Position - New Size(300, 300))
    End Function

    <Fact>
    Public Sub LeftStickMovesTheCursorBySpeed()
        ' The cursor is not put back between calls, so offsets add up. Full left gives -7, and
        ' full right then returns to (0, 0). Full down on Y moves 7 down the screen, and full up
        ' returns.
        Assert.Equal(New Point(-7, 0), Moved("LeftThumbX=-32768"))
        Assert.Equal(New Point(0, 0), Moved("LeftThumbX=32767"))
        Assert.Equal(New Point(0, 7), Moved("LeftThumbY=-32768"))
        Assert.Equal(New Point(0, 0), Moved("LeftThumbY=32767"))
        Assert.False(File.Exists(Path.Combine(Files, "Stick_Left_cmd.txt")))
    End Sub

    <Fact>
    Public Sub RightStickSetsTheSpeedNeverBelowOne()
        ' Full right on X raises 7 to 8. From 2, full left lowers the speed to 1. The next tick,
        ' with the stick still held in the pad file, keeps it at 1.
        Pad("RightThumbX=32767")
        Tick()
        Assert.Equal("8", OnUi(Function() Main.SpeedMouse_Txt.Text))
        OnUi(Sub() Main.SpeedMouse_Txt.Text = "2")
        Pad("RightThumbX=-32768")
        Tick()
        Assert.Equal("1", OnUi(Function() Main.SpeedMouse_Txt.Text))
        Tick()
        Assert.Equal("1", OnUi(Function() Main.SpeedMouse_Txt.Text))
    End Sub

    <Fact>
    Public Sub LeftBumperClicksWhatIsUnderTheCursor()
        ' The cursor is placed at the centre of Btn_X_Lbl, so the bumper's click lands on that
        ' label.
        OnUi(Sub() Cursor.Position = Main.Btn_X_Lbl.PointToScreen(New Point(Main.Btn_X_Lbl.Width \ 2, Main.Btn_X_Lbl.Height \ 2)))
        Pad("LeftShoulder")
        Tick()
        Pad()
        ' The click runs the label's handler, which opens the key-detect dialog; up to 101 checks,
        ' 50 ms apart, wait for it.
        For waited As Integer = 0 To 100
            If OnUi(Function() Global._360ControL.My.MyProject.Forms.Keydetect_Frm.Visible) Then Exit For
            Thread.Sleep(50)
        Next
        Assert.Equal("Btn_X_Lbl", OnUi(Function() Main.SenderName))
        Assert.False(File.Exists(Path.Combine(Files, "Bumper_cmd.txt")))
    End Sub

    <Fact>
    Public Sub OtherClicksAndTheWheelReachTheMouse()
        For Each held As String In {"RightShoulder", "LeftStick", "RightThumbY=32767", "RightThumbY=-32768"}
            Pad(held)
            Tick()
        Next
        Pad()
        Tick()
        ' Four presses and a release must leave no error log and no command file.
        Assert.False(File.Exists(ErrorLog))
        Assert.Empty(Directory.GetFiles(Files, "*_cmd.txt"))
    End Sub

    <Fact>
    Public Sub MouseBoxColoursTheInputsItTakesOver()
        OnUi(Sub()
                 Assert.Equal(Color.Fuchsia, Main.LeftStick_Up_Lbl.ForeColor)
                 Assert.Equal(Color.Fuchsia, Main.Bumper_Right_Lbl.ForeColor)
                 Main.MouseActive_Chk.Checked = False
                 Assert.Equal(Color.Lime, Main.RightStick_Down_Lbl.ForeColor)
                 Assert.Equal(Color.Lime, Main.Bumper_Left_Lbl.ForeColor)
             End Sub)
    End Sub

End Class
