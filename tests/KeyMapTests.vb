Imports System.Reflection
Imports System.Windows.Forms
Imports Xunit

''' <summary>
''' Maps a controller input to a keyboard key by acting like a user. Clicking an input label opens
''' the key-detect dialog. Ticking Shift or Ctrl there and pressing a key writes the key code and a
''' modifier letter into that input's two command boxes. The dialog then closes.
''' </summary>
Public Class KeyMapTests
    Inherits Program

    Private Function Dialog() As Keydetect_Frm
        Return OnUi(Function() Global._360ControL.My.MyProject.Forms.Keydetect_Frm)
    End Function

    Private Sub Press(key As Keys)
        Dim box As TextBox = OnUi(Function() Dialog().TextBox1)
        ' OnKeyDown is protected, so reflection calls it on the UI thread, which raises the text
        ' box's KeyDown handlers as a real key press would.
        OnUi(Sub() GetType(Control).GetMethod("OnKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(box, {New KeyEventArgs(key)}))
    End Sub

    <Fact>
    Public Sub ClickedInputTakesThePressedKeyWithShift()
        Click(Main.Btn_A_Lbl)
        Dim opened As Keydetect_Frm = Dialog()
        Assert.True(OnUi(Function() opened.Visible))
        Click(opened.Shift_Chk)
        ' Keys.A is 65, so A_Cmd_Ttx gets "65", and the ticked Shift box gives "s".
        Press(Keys.A)
        OnUi(Sub()
                 Assert.Equal("65", Main.A_Cmd_Ttx.Text)
                 Assert.Equal("s", Main.XA_Cmd_Ttx.Text)
                 Assert.True(opened.IsDisposed)
             End Sub)
    End Sub

    <Fact>
    Public Sub CtrlGivesCNeitherGivesNAndEachBoxClearsTheOther()
        Click(Main.Start_Btn_Lbl)
        Click(Dialog().Shift_Chk)
        ' Ticking Ctrl unticks Shift, so B (66) is stored with "c".
        Click(Dialog().Ctrl_Chk)
        Assert.False(OnUi(Function() Dialog().Shift_Chk.Checked))
        Press(Keys.B)
        OnUi(Sub()
                 Assert.Equal("66", Main.SB_Cmd_Ttx.Text)
                 Assert.Equal("c", Main.XSB_Cmd_Ttx.Text)
             End Sub)
        ' This dialog is left with neither box ticked, so Space (32) is stored with "n".
        Click(Main.LeftStick_Up_Lbl)
        Press(Keys.Space)
        OnUi(Sub()
                 Assert.Equal("32", Main.LS_Up_Cmd_Ttx.Text)
                 Assert.Equal("n", Main.XLS_Up_Cmd_Ttx.Text)
             End Sub)
    End Sub

    <Fact>
    Public Sub ResetCommandPutsZeroAndN()
        OnUi(Sub()
                 Main.TG_Right_Cmd_Ttx.Text = "70"
                 Main.XTG_Right_Cmd_Ttx.Text = "s"
             End Sub)
        Click(Main.Trigger_Right_Lbl)
        Click(Dialog().Shift_Chk)
        Dim opened As Keydetect_Frm = Dialog()
        ' Reset stores "0" and "n" even with Shift ticked and an earlier "70"/"s", and it closes
        ' the dialog.
        Click(opened.ResetCommand_Lbl)
        OnUi(Sub()
                 Assert.Equal("0", Main.TG_Right_Cmd_Ttx.Text)
                 Assert.Equal("n", Main.XTG_Right_Cmd_Ttx.Text)
                 Assert.True(opened.IsDisposed)
             End Sub)
    End Sub

End Class
