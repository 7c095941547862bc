Imports System.Drawing
Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms
Imports Xunit

Public Class ConfigTests
    Inherits Program

    ''' <summary>
    ''' The 24 command labels, in the order Save writes them as the first lines of the .ica file.
    ''' </summary>
    Private Function Commands() As Label()
        Return OnUi(Function() New Label() {Main.LS_Up_Cmd_Ttx, Main.LS_Down_Cmd_Ttx, Main.LS_Left_Cmd_Ttx, Main.LS_Right_Cmd_Ttx, Main.LS_Click_Cmd_Ttx, Main.RS_Up_Cmd_Ttx, Main.RS_Down_Cmd_Ttx, Main.RS_Left_Cmd_Ttx, Main.RS_Right_Cmd_Ttx, Main.RS_Click_Cmd_Ttx, Main.DP_Up_Cmd_Ttx, Main.DP_Down_Cmd_Ttx, Main.DP_Left_Cmd_Ttx, Main.DP_Right_Cmd_Ttx, Main.TG_Left_Cmd_Ttx, Main.TG_Right_Cmd_Ttx, Main.BP_Left_Cmd_Ttx, Main.BP_Right_Cmd_Ttx, Main.A_Cmd_Ttx, Main.B_Cmd_Ttx, Main.X_Cmd_Ttx, Main.Y_Cmd_Ttx, Main.BB_Cmd_Ttx, Main.SB_Cmd_Ttx})
    End Function

    ''' <summary>
    ''' The 24 option labels, in the same order as Commands; Save writes them as the .aci file's
    ''' lines.
    ''' </summary>
    Private Function Options() As Label()
        Return OnUi(Function() New Label() {Main.XLS_Up_Cmd_Ttx, Main.XLS_Down_Cmd_Ttx, Main.XLS_Left_Cmd_Ttx, Main.XLS_Right_Cmd_Ttx, Main.XLS_Click_Cmd_Ttx, Main.XRS_Up_Cmd_Ttx, Main.XRS_Down_Cmd_Ttx, Main.XRS_Left_Cmd_Ttx, Main.XRS_Right_Cmd_Ttx, Main.XRS_Click_Cmd_Ttx, Main.XDP_Up_Cmd_Ttx, Main.XDP_Down_Cmd_Ttx, Main.XDP_Left_Cmd_Ttx, Main.XDP_Right_Cmd_Ttx, Main.XTG_Left_Cmd_Ttx, Main.XTG_Right_Cmd_Ttx, Main.XBP_Left_Cmd_Ttx, Main.XBP_Right_Cmd_Ttx, Main.XA_Cmd_Ttx, Main.XB_Cmd_Ttx, Main.XX_Cmd_Ttx, Main.XY_Cmd_Ttx, Main.XBB_Cmd_Ttx, Main.XSB_Cmd_Ttx})
    End Function

    ''' <summary>
    ''' The seven value boxes; their order sets the numbers expected in
    ''' WriteValuesFillsTheGroupFiles.
    ''' </summary>
    Private Function Values() As TextBox()
        Return OnUi(Function() New TextBox() {Main.Stick_Left_Val_Txt, Main.Stick_Right_Val_Txt, Main.ABXY_Val_Txt, Main.Bumper_Val_Txt, Main.Buttons_Val_Txt, Main.Dpad_Val_Txt, Main.Trigger_Val_Txt})
    End Function

    ''' <summary>Gives every command, option and value its own text, after the handle's length.</summary>
    Private Sub Fill(handle As String)
        OnUi(Sub()
                 For i As Integer = 0 To 23
                     ' With handle "game" (length 4), command i becomes 44+i, from 44 to 67; a
                     ' different handle shifts every text, so two saved configs never match.
                     Commands()(i).Text = (40 + i + handle.Length).ToString()
                     ' Indexing the string picks a letter: for "game", even i gives "s" and odd i
                     ' gives "c".
                     Options()(i).Text = "sc"((i + handle.Length) Mod 2)
                 Next
                 For i As Integer = 0 To 6
                     ' For "game" the boxes get 104 to 110 in Values order.
                     Values()(i).Text = (100 + i + handle.Length).ToString()
                 Next
                 Main.Handle_Txt.Text = handle
             End Sub)
    End Sub

    ''' <summary>Config > Save, answering its message, which it returns.</summary>
    Private Function Save() As String
        ' Later, unlike OnUi, leaves the test free to answer the message the click shows before
        ' the click returns.
        Later(Sub() Main.SaveConfig_Mnu.PerformClick())
        Return Answer(DialogResult.OK)
    End Function

    Private Function Texts(Of T As Control)(boxes As T()) As String()
        Return OnUi(Function() boxes.Select(Function(box) box.Text).ToArray())
    End Function

    <Fact>
    Public Sub NewConfigResetsEverything()
        Fill("game")
        OnUi(Sub() Main.ConfigNew_Mnu.PerformClick())
        ' A new config resets every command to "0", every option to "n", every value to "500" and
        ' clears the handle.
        Assert.All(Texts(Commands()), Sub(text) Assert.Equal("0", text))
        Assert.All(Texts(Options()), Sub(text) Assert.Equal("n", text))
        Assert.All(Texts(Values()), Sub(text) Assert.Equal("500", text))
        Assert.Equal("", OnUi(Function() Main.Handle_Txt.Text))
    End Sub

    <Fact>
    Public Sub SaveWritesTheConfigPairAndTheGroupFiles()
        Fill("game")
        Assert.Equal("Config Save", Save())
        ' game.ica holds the 24 commands followed by the 7 values (31 lines); the handle names
        ' both files.
        Assert.Equal(Texts(Commands()).Concat(Texts(Values())), File.ReadAllLines(Path.Combine(Files, "game.ica")))
        Assert.Equal(Texts(Options()), File.ReadAllLines(Path.Combine(Files, "game.ica.aci")))
        ' Save also writes the handle into the group files; abxy_hdl.txt stands as the sample.
        Assert.Equal("game", File.ReadAllText(Path.Combine(Files, "abxy_hdl.txt")))
    End Sub

    <Fact>
    Public Sub SaveWithoutHandleWritesNothing()
        Fill("")
        ' An empty handle gives this message instead and leaves no .ica or .ica.aci file.
        Assert.Equal("Name config First", Save())
        Assert.Empty(Directory.GetFiles(Files, "*.ica*"))
    End Sub

    <Fact>
    Public Sub OpenRestoresASavedConfig()
        For Each handle As String In {"other", "game"}
            Fill(handle)
            Save()
        Next
        ' After saving "other" then "game", the form holds game's texts, so these are the ones the
        ' final open must restore.
        Dim saved = {Texts(Commands()), Texts(Options()), Texts(Values())}
        ' Deleting this file lets the last assertion show that Open, not the earlier Save,
        ' rewrites it.
        File.Delete(Path.Combine(Files, "abxy_hdl.txt"))
        For Each handle As String In {"other", "game"}
            ' Opening "other" first puts texts offset by 5 on the form, so a failed second open of
            ' "game" (offset 4) would show.
            Later(Sub() Main.OpenConfig_Mnu.PerformClick())
            Choose(Path.Combine(Files, handle & ".ica"))
        Next
        Assert.Equal(saved, {Texts(Commands()), Texts(Options()), Texts(Values())})
        Assert.Equal("game", OnUi(Function() Main.Handle_Txt.Text))
        Assert.Equal("game", File.ReadAllText(Path.Combine(Files, "abxy_hdl.txt")))
    End Sub

    <Fact>
    Public Sub WriteValuesFillsTheGroupFiles()
        Fill("game")
        OnUi(Sub() Main.ModifyFileValue_Mnu.PerformClick())
        Dim groups = {"Stick_Left", "Stick_Right", "abxy", "Bumper", "Dpad", "Trigger"}
        ' These are Values minus Buttons_Val_Txt (108): Stick_Left 104, Stick_Right 105, ABXY 106,
        ' Bumper 107, Dpad 109, Trigger 110.
        Dim expected = {"104", "105", "106", "107", "109", "110"}
        Assert.Equal(expected, groups.Select(Function(group) File.ReadAllText(Path.Combine(Files, group & "_val.txt"))))
        ' The handle goes to all six groups and also to shift and control.
        Assert.All(groups.Concat({"shift", "control"}), Sub(group) Assert.Equal("game", File.ReadAllText(Path.Combine(Files, group & "_hdl.txt"))))
        ' DeepSkyBlue marks the values as written; a click on a value box turns the menu Red
        ' again.
        OnUi(Sub() Assert.Equal(Color.DeepSkyBlue, Main.ModifyFileValue_Mnu.ForeColor))
    End Sub

    <Fact>
    Public Sub ValueBoxesTakeDigitsOnlyAndAClickMarksThemUnwritten()
        Dim typed = Function(key As Char) OnUi(Function()
                                                   Dim e As New KeyPressEventArgs(key)
                                                   ' OnKeyPress is protected, so reflection raises the
                                                   ' box's KeyPress handlers; True means the key was
                                                   ' not marked Handled.
                                                   GetType(Control).GetMethod("OnKeyPress", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Main.Dpad_Val_Txt, {e})
                                                   Return Not e.Handled
                                               End Function)
        Assert.False(typed("a"c))
        Assert.True(typed("7"c))
        ' ChrW(8) is Backspace, which the box must accept alongside digits.
        Assert.True(typed(ChrW(8)))
        Click(Main.Dpad_Val_Txt)
        OnUi(Sub() Assert.Equal(Color.Red, Main.ModifyFileValue_Mnu.ForeColor))
    End Sub

End Class
