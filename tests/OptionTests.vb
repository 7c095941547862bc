Imports System.Drawing
Imports System.IO
Imports System.Windows.Forms
Imports Xunit

''' <summary>
''' Drives the main window's menus. Items that only change state are clicked directly on the UI
''' thread. Items that open a modal box are started with Later, and the box is then answered from
''' the test thread, which returns its text. The update items ask the tests' HTTP server, which
''' answers Version, or 404 when Version is Nothing.
''' </summary>
Public Class OptionTests
    Inherits Program

    <Fact>
    Public Sub VibrateButtonFlipsItsText()
        OnUi(Sub()
                 Main.Vibrate_Mnu.PerformClick()
                 Assert.Equal("Vibrate On", Main.Vibrate_Mnu.Text)
                 Assert.Equal(Color.Red, Main.Vibrate_Mnu.ForeColor)
                 Main.Vibrate_Mnu.PerformClick()
                 Assert.Equal("Vibrate Off", Main.Vibrate_Mnu.Text)
                 Assert.Equal(Color.Lime, Main.Vibrate_Mnu.ForeColor)
             End Sub)
    End Sub

    <Fact>
    Public Sub CaughtErrorIsLoggedBesideTheExeAndOffered()
        ' Opening lone.ica makes OpenConfig_Mnu's handler catch a FileNotFoundException, log it
        ' and offer the log. Running it twice checks that the log grows.
        File.WriteAllText(Path.Combine(Files, "lone.ica"), "0")
        For Each time As Integer In {1, 2}
            Later(Sub() Main.OpenConfig_Mnu.PerformClick())
            Choose(Path.Combine(Files, "lone.ica"))
            Assert.StartsWith("Error! The program will continue." & vbCrLf & "Open, error log file?", Answer(DialogResult.No))
        Next
        Dim logged As String = File.ReadAllText(ErrorLog)
        ' Splitting on the section header gives one more piece than there are headers, so 2 means
        ' one entry per attempt.
        Assert.Equal(2, logged.Split({"Error section [ OpenConfig_Mnu_Click() ]"}, StringSplitOptions.None).Length - 1)
        Assert.Contains("FileNotFoundException", logged)
    End Sub

    <Fact>
    Public Sub ErrorsLogMenuWithoutLogSaysSo()
        Later(Sub() Main.ErrorsLog_Mnu.PerformClick())
        Assert.Equal("No error file log", Answer(DialogResult.OK))
    End Sub

    <Fact>
    Public Sub UpdateMenuComparesTheServedVersion()
        ' The default answer "0" matches and gives "No update"; "1" differs, and answering No
        ' leaves the window open.
        Later(Sub() Main.Update_Mnu.PerformClick())
        Assert.Equal("No update", Answer(DialogResult.OK))
        Version = "1"
        Later(Sub() Main.Update_Mnu.PerformClick())
        Assert.Equal("Update For 360ControL available, download now ?", Answer(DialogResult.No))
        Assert.True(OnUi(Function() Main.Visible))
    End Sub

    <Fact>
    Public Sub UpdateMenuWithoutServerSaysNotConnected()
        Version = Nothing
        Later(Sub() Main.Update_Mnu.PerformClick())
        Assert.Equal("You are not connected to internet. Verify update is not possible.", Answer(DialogResult.OK))
        ' The ini lands in the temp folder set by the constructor and is left empty after the 404.
        Assert.Equal("", File.ReadAllText(Path.Combine(Temp, "updat360Control.ini")))
    End Sub

    <Fact>
    Public Sub CheckAtLoadSpeaksOnlyOfAnotherVersion()
        Version = "2"
        ' Closing and showing Main_Frm again runs its load-time check, which speaks because "2"
        ' differs.
        OnUi(Sub() Main.Close())
        Later(Sub() Global._360ControL.My.MyProject.Forms.Main_Frm.Show())
        Assert.Equal("Update For 360ControL available, download now ?", Answer(DialogResult.No))
    End Sub

End Class
