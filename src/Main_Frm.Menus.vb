' Keeps a controller-to-key configuration in the form's text boxes, loads and saves it as a pair
' of files (name.ica with 31 lines and name.ica.aci with 24), and writes it out as one small text
' file per group under DirCMD. Opening and saving a config both finish by calling ModifyFile, so
' the per-group files follow what was just loaded or saved. The colour of ModifyFileValue_Mnu
' shows whether edited speed values have been written: a click on a value box turns it red, and
' ModifyFile turns it blue. The other menus switch vibration on or off, open the error log, check
' for updates against a downloaded version file, and quit.
Imports System.IO
Imports System.IO.StringReader
Imports System.Net
Imports Microsoft.VisualBasic
Imports System
Imports System.Collections.Generic
Imports System.Windows.Forms
Imports System.Text
Imports J2i.Net.XInputWrapper

Partial Public Class Main_Frm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Lowers the mouse speed box by one, never below 1: "3" becomes "2", and "1" or "0" become
    ''' "1". The text is compared and subtracted as a number through implicit conversion, so text
    ''' that is not a number throws InvalidCastException, which nothing here catches.
    ''' </summary>
    Private Sub SpeedValueMouseDown()
        If SpeedMouse_Txt.Text <= 1 Then
            SpeedMouse_Txt.Text = 1
        Else
            SpeedMouse_Txt.Text -= 1
        End If
    End Sub

    ''' <summary>
    ''' Sends one wheel event whose delta is clicks times 120, the Windows amount for one wheel
    ''' notch. With clicks = 3 the delta is +360 when up is True and -360 otherwise.
    ''' </summary>
    Private Sub MouseScroll(ByVal up As Boolean, ByVal clicks As Integer)
        If up Then
            mouse_event(MOUSEEVENTF_WHEEL, 0, 0, clicks * 120, 0)
        Else
            mouse_event(MOUSEEVENTF_WHEEL, 0, 0, -clicks * 120, 0)
        End If
    End Sub

#Region "CONFIGURATION"

    Private Sub ModifyFileValue_Mnu_Click(sender As Object, e As EventArgs) Handles ModifyFileValue_Mnu.Click
        ModifyFile()
    End Sub



    ''' <summary>
    ''' Writes each speed value box, and the shared Handle_Txt name, into its own file under DirCMD,
    ''' and every _hdl file gets the same handle text. Modify_Cmd_Hdl_Val catches its own errors, so
    ''' a failed file shows an alert but the rest are still written and the menu still turns blue.
    ''' </summary>
    Private Sub ModifyFile()
        Try
            Modify_Cmd_Hdl_Val("Stick_Left_val.txt", Stick_Left_Val_Txt.Text)
            Modify_Cmd_Hdl_Val("Stick_Left_hdl.txt", Handle_Txt.Text)
            Modify_Cmd_Hdl_Val("Trigger_val.txt", Trigger_Val_Txt.Text)
            Modify_Cmd_Hdl_Val("Trigger_hdl.txt", Handle_Txt.Text)
            Modify_Cmd_Hdl_Val("Stick_Right_val.txt", Stick_Right_Val_Txt.Text)
            Modify_Cmd_Hdl_Val("Stick_Right_hdl.txt", Handle_Txt.Text)
            Modify_Cmd_Hdl_Val("abxy_val.txt", ABXY_Val_Txt.Text)
            Modify_Cmd_Hdl_Val("abxy_hdl.txt", Handle_Txt.Text)
            Modify_Cmd_Hdl_Val("Bumper_val.txt", Bumper_Val_Txt.Text)
            Modify_Cmd_Hdl_Val("Bumper_hdl.txt", Handle_Txt.Text)
            Modify_Cmd_Hdl_Val("Dpad_val.txt", Dpad_Val_Txt.Text)
            Modify_Cmd_Hdl_Val("Dpad_hdl.txt", Handle_Txt.Text)
            Modify_Cmd_Hdl_Val("shift_hdl.txt", Handle_Txt.Text)
            Modify_Cmd_Hdl_Val("control_hdl.txt", Handle_Txt.Text)
            ' Blue means the files match the boxes. A click on any value box turns this menu red
            ' again until the next write.
            ModifyFileValue_Mnu.ForeColor = Color.DeepSkyBlue
        Catch ex As Exception
            AlertERROR("ModifyFile()", ex.Message + "--" + ex.GetType.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Overwrites DirCMD &amp; FileCMD with KeyCMD and returns FileCMD unchanged. The path is built
    ''' by plain concatenation, so DirCMD must end with its own separator: "C:\cmd\" with
    ''' "Dpad_val.txt" gives C:\cmd\Dpad_val.txt. This StreamWriter constructor replaces any earlier
    ''' content rather than appending to it.
    ''' </summary>
    Function Modify_Cmd_Hdl_Val(ByVal FileCMD As String, ByVal KeyCMD As String)
        Modify_Cmd_Hdl_Val = FileCMD
        Dim Writer As StreamWriter
        Try
            Writer = New StreamWriter(DirCMD & FileCMD)
            Writer.Write(KeyCMD)
            Writer.Close()
        Catch ex As Exception
            AlertERROR("Modify_Cmd_Hdl_Val()", ex.Message + "--" + ex.GetType.ToString)
        End Try
    End Function

    ''' <summary>
    ''' Does the same overwrite as Modify_Cmd_Hdl_Val, then starts helper programs from DirCMD, but
    ''' only while Handle_Txt holds a config name. OptKey "s" starts shift.exe before StartCMD, "c"
    ''' starts control.exe before StartCMD, and any other value starts StartCMD alone.
    ''' </summary>
    Function Modify_Cmd(ByVal FileCMD As String, ByVal KeyCMD As String, ByVal OptKey As String, ByVal StartCMD As String)
        Modify_Cmd = FileCMD
        Dim Writer As StreamWriter
        Try
            Writer = New StreamWriter(DirCMD & FileCMD)
            Writer.Write(KeyCMD)
            Writer.Close()
            If Handle_Txt.Text <> "" Then
                If OptKey = "s" Then
                    ' Process.Start does not wait for the program to finish, so the helper and
                    ' StartCMD only start in this order and then run side by side.
                    Process.Start(DirCMD & "shift.exe")
                    Process.Start(DirCMD & StartCMD)
                ElseIf OptKey = "c" Then
                    Process.Start(DirCMD & "control.exe")
                    Process.Start(DirCMD & StartCMD)
                Else
                    Process.Start(DirCMD & StartCMD)
                End If
            End If
            ' vctrlChar is cleared after every successful write, whether or not anything was
            ' started. If the write or a start throws, this line is skipped and the value stays as
            ' it was.
            vctrlChar = ""
        Catch ex As Exception
            AlertERROR("Modify_Cmd()", ex.Message + "--" + ex.GetType.ToString)
        End Try
    End Function

    Private Sub OpenConfig_Mnu_Click(sender As Object, e As EventArgs) Handles OpenConfig_Mnu.Click
        Try
            Dim ofileOpn As New OpenFileDialog
            ofileOpn.InitialDirectory = DirCMD
            ofileOpn.Title = "Config Select"
            ofileOpn.Filter = "Fichiers ICA(*.ica)|*.ica"
            ofileOpn.ShowDialog()
            If Err.Number = 32755 Then
                Exit Sub
            End If
            ' A cancelled dialog leaves FileName empty, so the form is left untouched.
            If Len(ofileOpn.FileName) = 0 Then Exit Sub
            Dim ConfigFileName = ofileOpn.FileName()
            ' ResetValue empties both lists before AddRange, so index 0 is the first line of this
            ' file, and it puts every box back to its default. A missing .aci file therefore
            ' throws before any box is filled, and leaves a reset form with an empty name. A short
            ' file throws ArgumentOutOfRangeException at its first missing index, which is
            ' alerted, and the boxes after that index keep their defaults.
            ResetValue()
            Config_Lst.Items.AddRange(System.IO.File.ReadAllLines(ConfigFileName))
            XConfig_Lst.Items.AddRange(System.IO.File.ReadAllLines(ConfigFileName & ".aci"))
            ' The config name is the file name without its last extension: "Race.ica" gives
            ' "Race", and SaveConfig_Mnu_Click turns that back into Race.ica and Race.ica.aci.
            Handle_Txt.Text = System.IO.Path.GetFileNameWithoutExtension(ConfigFileName)
            ofileOpn = Nothing
            LS_Up_Cmd_Ttx.Text = Me.Config_Lst.Items.Item(0).ToString
            LS_Down_Cmd_Ttx.Text = Me.Config_Lst.Items.Item(1).ToString
            LS_Left_Cmd_Ttx.Text = Me.Config_Lst.Items.Item(2).ToString
            LS_Right_Cmd_Ttx.Text = Me.Config_Lst.Items.Item(3).ToString
            LS_Click_Cmd_Ttx.Text = Me.Config_Lst.Items.Item(4).ToString
            RS_Up_Cmd_Ttx.Text = Me.Config_Lst.Items.Item(5).ToString
            RS_Down_Cmd_Ttx.Text = Me.Config_Lst.Items.Item(6).ToString
            RS_Left_Cmd_Ttx.Text = Me.Config_Lst.Items.Item(7).ToString
            RS_Right_Cmd_Ttx.Text = Me.Config_Lst.Items.Item(8).ToString
            RS_Click_Cmd_Ttx.Text = Me.Config_Lst.Items.Item(9).ToString
            DP_Up_Cmd_Ttx.Text = Me.Config_Lst.Items.Item(10).ToString
            DP_Down_Cmd_Ttx.Text = Me.Config_Lst.Items.Item(11).ToString
            DP_Left_Cmd_Ttx.Text = Me.Config_Lst.Items.Item(12).ToString
            DP_Right_Cmd_Ttx.Text = Me.Config_Lst.Items.Item(13).ToString
            TG_Left_Cmd_Ttx.Text = Me.Config_Lst.Items.Item(14).ToString
            TG_Right_Cmd_Ttx.Text = Me.Config_Lst.Items.Item(15).ToString
            BP_Left_Cmd_Ttx.Text = Me.Config_Lst.Items.Item(16).ToString
            BP_Right_Cmd_Ttx.Text = Me.Config_Lst.Items.Item(17).ToString
            A_Cmd_Ttx.Text = Me.Config_Lst.Items.Item(18).ToString
            B_Cmd_Ttx.Text = Me.Config_Lst.Items.Item(19).ToString
            X_Cmd_Ttx.Text = Me.Config_Lst.Items.Item(20).ToString
            Y_Cmd_Ttx.Text = Me.Config_Lst.Items.Item(21).ToString
            BB_Cmd_Ttx.Text = Me.Config_Lst.Items.Item(22).ToString
            SB_Cmd_Ttx.Text = Me.Config_Lst.Items.Item(23).ToString
            Stick_Left_Val_Txt.Text = Me.Config_Lst.Items.Item(24).ToString
            Stick_Right_Val_Txt.Text = Me.Config_Lst.Items.Item(25).ToString
            ABXY_Val_Txt.Text = Me.Config_Lst.Items.Item(26).ToString
            Bumper_Val_Txt.Text = Me.Config_Lst.Items.Item(27).ToString
            Buttons_Val_Txt.Text = Me.Config_Lst.Items.Item(28).ToString
            Dpad_Val_Txt.Text = Me.Config_Lst.Items.Item(29).ToString
            Trigger_Val_Txt.Text = Me.Config_Lst.Items.Item(30).ToString
            XLS_Up_Cmd_Ttx.Text = Me.XConfig_Lst.Items.Item(0).ToString
            XLS_Down_Cmd_Ttx.Text = Me.XConfig_Lst.Items.Item(1).ToString
            XLS_Left_Cmd_Ttx.Text = Me.XConfig_Lst.Items.Item(2).ToString
            XLS_Right_Cmd_Ttx.Text = Me.XConfig_Lst.Items.Item(3).ToString
            XLS_Click_Cmd_Ttx.Text = Me.XConfig_Lst.Items.Item(4).ToString
            XRS_Up_Cmd_Ttx.Text = Me.XConfig_Lst.Items.Item(5).ToString
            XRS_Down_Cmd_Ttx.Text = Me.XConfig_Lst.Items.Item(6).ToString
            XRS_Left_Cmd_Ttx.Text = Me.XConfig_Lst.Items.Item(7).ToString
            XRS_Right_Cmd_Ttx.Text = Me.XConfig_Lst.Items.Item(8).ToString
            XRS_Click_Cmd_Ttx.Text = Me.XConfig_Lst.Items.Item(9).ToString
            XDP_Up_Cmd_Ttx.Text = Me.XConfig_Lst.Items.Item(10).ToString
            XDP_Down_Cmd_Ttx.Text = Me.XConfig_Lst.Items.Item(11).ToString
            XDP_Left_Cmd_Ttx.Text = Me.XConfig_Lst.Items.Item(12).ToString
            XDP_Right_Cmd_Ttx.Text = Me.XConfig_Lst.Items.Item(13).ToString
            XTG_Left_Cmd_Ttx.Text = Me.XConfig_Lst.Items.Item(14).ToString
            XTG_Right_Cmd_Ttx.Text = Me.XConfig_Lst.Items.Item(15).ToString
            XBP_Left_Cmd_Ttx.Text = Me.XConfig_Lst.Items.Item(16).ToString
            XBP_Right_Cmd_Ttx.Text = Me.XConfig_Lst.Items.Item(17).ToString
            XA_Cmd_Ttx.Text = Me.XConfig_Lst.Items.Item(18).ToString
            XB_Cmd_Ttx.Text = Me.XConfig_Lst.Items.Item(19).ToString
            XX_Cmd_Ttx.Text = Me.XConfig_Lst.Items.Item(20).ToString
            XY_Cmd_Ttx.Text = Me.XConfig_Lst.Items.Item(21).ToString
            XBB_Cmd_Ttx.Text = Me.XConfig_Lst.Items.Item(22).ToString
            XSB_Cmd_Ttx.Text = Me.XConfig_Lst.Items.Item(23).ToString
            ' Writes the loaded speed values and name out to the per-group files at once, so they
            ' match the config just opened.
            ModifyFile()
        Catch ex As Exception
            AlertERROR("OpenConfig_Mnu_Click()", ex.Message + "--" + ex.GetType.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Writes the boxes to DirCMD &amp; name &amp; ".ica" and to the same path with ".aci" added,
    ''' replacing any older files of that name. The line order must stay in step with the indices in
    ''' OpenConfig_Mnu_Click: moving, adding or removing one line shifts every later box on the next
    ''' load.
    ''' </summary>
    Private Sub SaveConfig_Mnu_Click(sender As Object, e As EventArgs) Handles SaveConfig_Mnu.Click
        Try
            If Handle_Txt.Text = "" Then
                MessageBox.Show("Name config First", "360ControL", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else
                Dim Writer As New StreamWriter(DirCMD & Handle_Txt.Text & ".ica")
                Writer.WriteLine(LS_Up_Cmd_Ttx.Text)
                Writer.WriteLine(LS_Down_Cmd_Ttx.Text)
                Writer.WriteLine(LS_Left_Cmd_Ttx.Text)
                Writer.WriteLine(LS_Right_Cmd_Ttx.Text)
                Writer.WriteLine(LS_Click_Cmd_Ttx.Text)
                Writer.WriteLine(RS_Up_Cmd_Ttx.Text)
                Writer.WriteLine(RS_Down_Cmd_Ttx.Text)
                Writer.WriteLine(RS_Left_Cmd_Ttx.Text)
                Writer.WriteLine(RS_Right_Cmd_Ttx.Text)
                Writer.WriteLine(RS_Click_Cmd_Ttx.Text)
                Writer.WriteLine(DP_Up_Cmd_Ttx.Text)
                Writer.WriteLine(DP_Down_Cmd_Ttx.Text)
                Writer.WriteLine(DP_Left_Cmd_Ttx.Text)
                Writer.WriteLine(DP_Right_Cmd_Ttx.Text)
                Writer.WriteLine(TG_Left_Cmd_Ttx.Text)
                Writer.WriteLine(TG_Right_Cmd_Ttx.Text)
                Writer.WriteLine(BP_Left_Cmd_Ttx.Text)
                Writer.WriteLine(BP_Right_Cmd_Ttx.Text)
                Writer.WriteLine(A_Cmd_Ttx.Text)
                Writer.WriteLine(B_Cmd_Ttx.Text)
                Writer.WriteLine(X_Cmd_Ttx.Text)
                Writer.WriteLine(Y_Cmd_Ttx.Text)
                Writer.WriteLine(BB_Cmd_Ttx.Text)
                Writer.WriteLine(SB_Cmd_Ttx.Text)
                Writer.WriteLine(Stick_Left_Val_Txt.Text)
                Writer.WriteLine(Stick_Right_Val_Txt.Text)
                Writer.WriteLine(ABXY_Val_Txt.Text)
                Writer.WriteLine(Bumper_Val_Txt.Text)
                Writer.WriteLine(Buttons_Val_Txt.Text)
                Writer.WriteLine(Dpad_Val_Txt.Text)
                Writer.Write(Trigger_Val_Txt.Text)
                Writer.Close()
                Dim Writer2 As New StreamWriter(DirCMD & Handle_Txt.Text & ".ica" & ".aci")
                Writer2.WriteLine(XLS_Up_Cmd_Ttx.Text)
                Writer2.WriteLine(XLS_Down_Cmd_Ttx.Text)
                Writer2.WriteLine(XLS_Left_Cmd_Ttx.Text)
                Writer2.WriteLine(XLS_Right_Cmd_Ttx.Text)
                Writer2.WriteLine(XLS_Click_Cmd_Ttx.Text)
                Writer2.WriteLine(XRS_Up_Cmd_Ttx.Text)
                Writer2.WriteLine(XRS_Down_Cmd_Ttx.Text)
                Writer2.WriteLine(XRS_Left_Cmd_Ttx.Text)
                Writer2.WriteLine(XRS_Right_Cmd_Ttx.Text)
                Writer2.WriteLine(XRS_Click_Cmd_Ttx.Text)
                Writer2.WriteLine(XDP_Up_Cmd_Ttx.Text)
                Writer2.WriteLine(XDP_Down_Cmd_Ttx.Text)
                Writer2.WriteLine(XDP_Left_Cmd_Ttx.Text)
                Writer2.WriteLine(XDP_Right_Cmd_Ttx.Text)
                Writer2.WriteLine(XTG_Left_Cmd_Ttx.Text)
                Writer2.WriteLine(XTG_Right_Cmd_Ttx.Text)
                Writer2.WriteLine(XBP_Left_Cmd_Ttx.Text)
                Writer2.WriteLine(XBP_Right_Cmd_Ttx.Text)
                Writer2.WriteLine(XA_Cmd_Ttx.Text)
                Writer2.WriteLine(XB_Cmd_Ttx.Text)
                Writer2.WriteLine(XX_Cmd_Ttx.Text)
                Writer2.WriteLine(XY_Cmd_Ttx.Text)
                Writer2.WriteLine(XBB_Cmd_Ttx.Text)
                Writer2.WriteLine(XSB_Cmd_Ttx.Text)
                Writer2.Close()
                ' Both config files are closed before ModifyFile runs, so the saved pair is
                ' complete even if a per-group write fails afterwards.
                ModifyFile()
                MessageBox.Show("Config Save", "360ControL", MessageBoxButtons.OK, MessageBoxIcon.None)
            End If
        Catch ex As Exception
            AlertERROR("SaveConfig_Mnu_Click()", ex.Message + "--" + ex.GetType.ToString)
        End Try
    End Sub

    Private Sub ConfigNew_Mnu_Click(sender As Object, e As EventArgs) Handles ConfigNew_Mnu.Click
        ResetValue()
    End Sub

    ''' <summary>
    ''' Defaults: commands "0", alternate commands "n", speed values "500", and an empty handle.
    ''' With an empty handle, saving is refused and Modify_Cmd launches nothing. Config_Lst and
    ''' XConfig_Lst are cleared here.
    ''' </summary>
    Private Sub ResetValue()
        Try
            ' Clearing the lists here is what lets OpenConfig_Mnu_Click read index 0 as the first
            ' line of the newly chosen file and not of one loaded earlier.
            Config_Lst.Items.Clear()
            XConfig_Lst.Items.Clear()
            LS_Up_Cmd_Ttx.Text = "0"
            LS_Down_Cmd_Ttx.Text = "0"
            LS_Left_Cmd_Ttx.Text = "0"
            LS_Right_Cmd_Ttx.Text = "0"
            LS_Click_Cmd_Ttx.Text = "0"
            RS_Up_Cmd_Ttx.Text = "0"
            RS_Down_Cmd_Ttx.Text = "0"
            RS_Left_Cmd_Ttx.Text = "0"
            RS_Right_Cmd_Ttx.Text = "0"
            RS_Click_Cmd_Ttx.Text = "0"
            DP_Up_Cmd_Ttx.Text = "0"
            DP_Down_Cmd_Ttx.Text = "0"
            DP_Left_Cmd_Ttx.Text = "0"
            DP_Right_Cmd_Ttx.Text = "0"
            TG_Left_Cmd_Ttx.Text = "0"
            TG_Right_Cmd_Ttx.Text = "0"
            BP_Left_Cmd_Ttx.Text = "0"
            BP_Right_Cmd_Ttx.Text = "0"
            A_Cmd_Ttx.Text = "0"
            B_Cmd_Ttx.Text = "0"
            X_Cmd_Ttx.Text = "0"
            Y_Cmd_Ttx.Text = "0"
            BB_Cmd_Ttx.Text = "0"
            SB_Cmd_Ttx.Text = "0"
            XLS_Up_Cmd_Ttx.Text = "n"
            XLS_Down_Cmd_Ttx.Text = "n"
            XLS_Left_Cmd_Ttx.Text = "n"
            XLS_Right_Cmd_Ttx.Text = "n"
            XLS_Click_Cmd_Ttx.Text = "n"
            XRS_Up_Cmd_Ttx.Text = "n"
            XRS_Down_Cmd_Ttx.Text = "n"
            XRS_Left_Cmd_Ttx.Text = "n"
            XRS_Right_Cmd_Ttx.Text = "n"
            XRS_Click_Cmd_Ttx.Text = "n"
            XDP_Up_Cmd_Ttx.Text = "n"
            XDP_Down_Cmd_Ttx.Text = "n"
            XDP_Left_Cmd_Ttx.Text = "n"
            XDP_Right_Cmd_Ttx.Text = "n"
            XTG_Left_Cmd_Ttx.Text = "n"
            XTG_Right_Cmd_Ttx.Text = "n"
            XBP_Left_Cmd_Ttx.Text = "n"
            XBP_Right_Cmd_Ttx.Text = "n"
            XA_Cmd_Ttx.Text = "n"
            XB_Cmd_Ttx.Text = "n"
            XX_Cmd_Ttx.Text = "n"
            XY_Cmd_Ttx.Text = "n"
            XBB_Cmd_Ttx.Text = "n"
            XSB_Cmd_Ttx.Text = "n"
            Stick_Left_Val_Txt.Text = "500"
            Stick_Right_Val_Txt.Text = "500"
            ABXY_Val_Txt.Text = "500"
            Bumper_Val_Txt.Text = "500"
            Buttons_Val_Txt.Text = "500"
            Dpad_Val_Txt.Text = "500"
            Trigger_Val_Txt.Text = "500"
            Handle_Txt.Text = ""
        Catch ex As Exception
            AlertERROR("ResetValue()", ex.Message + "--" + ex.GetType.ToString)
        End Try
    End Sub

#End Region

#Region "OPTION"

    ''' <summary>
    ''' The menu caption also holds the vibration state. VibrateCTRL vibrates only while the caption
    ''' reads "Vibrate On", so changing these strings changes behaviour. A click on "Vibrate Off"
    ''' switches to "Vibrate On" in red, and any other caption switches to "Vibrate Off" in lime.
    ''' </summary>
    Private Sub Vibrate_Mnu_Click(sender As Object, e As EventArgs) Handles Vibrate_Mnu.Click
        Try
            If Vibrate_Mnu.Text = "Vibrate Off" Then
                Vibrate_Mnu.Text = "Vibrate On"
                Vibrate_Mnu.ForeColor = Color.Red
            Else
                Vibrate_Mnu.Text = "Vibrate Off"
                Vibrate_Mnu.ForeColor = Color.Lime
            End If
        Catch ex As Exception
            AlertERROR("Vibrate_Mnu_Click()", ex.Message + "--" + ex.GetType.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Opens errorFile.log from the startup folder through the shell, with the program associated
    ''' with .log files. If the file does not exist, it only shows a message.
    ''' </summary>
    Private Sub ErrorsLog_Mnu_Click(sender As Object, e As EventArgs) Handles ErrorsLog_Mnu.Click
        Try
            If System.IO.File.Exists(Application.StartupPath & "\errorFile.log") Then
                Process.Start(Application.StartupPath & "\errorFile.log")
            Else
                MessageBox.Show("No error file log", "360ControL", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        Catch ex As Exception
            AlertERROR("ErrorsLog_Mnu_Click()", ex.Message + "--" + ex.GetType.ToString)
        End Try

    End Sub

    ''' <summary>
    ''' The manual check, which unlike the silent one also confirms when no update is found.
    ''' </summary>
    Private Sub Update_Mnu_Click(sender As Object, e As EventArgs) Handles Update_Mnu.Click
        UpdateVerifClik()
    End Sub

#End Region

    ''' <summary>
    ''' End stops the program at once, so the FormClosing and FormClosed handlers of open forms do
    ''' not run.
    ''' </summary>
    Private Sub Quit_Mnu_Click(sender As Object, e As EventArgs) Handles Quit_Mnu.Click
        End
    End Sub

#Region "LEFT STICK"

    ''' <summary>
    ''' One handler serves all 24 button and direction labels. It stores the clicked label's Name,
    ''' read late-bound from sender, in SenderName before showing Keydetect_Frm.
    ''' </summary>
    Private Sub LeftStick_Up_Lbl_Click(sender As Object, e As EventArgs) Handles Start_Btn_Lbl.Click, Back_Btn_Lbl.Click, RightStick_Click_Lbl.Click, LeftStick_Click_Lbl.Click, Bumper_Right_Lbl.Click, Bumper_Left_Lbl.Click, Trigger_Right_Lbl.Click, Dpad_Down_Lbl.Click, Dpad_Right_Lbl.Click, Dpad_Up_Lbl.Click, RightStick_Right_Lbl.Click, RightStick_Left_Lbl.Click, RightStick_Up_Lbl.Click, RightStick_Down_Lbl.Click, LeftStick_Right_Lbl.Click, LeftStick_Left_Lbl.Click, Trigger_Left_Lbl.Click, Btn_Y_Lbl.Click, Btn_X_Lbl.Click, Btn_B_Lbl.Click, Btn_A_Lbl.Click, LeftStick_Up_Lbl.Click, Dpad_Left_Lbl.Click, LeftStick_Down_Lbl.Click
        SenderName = sender.Name
        Keydetect_Frm.Show()
    End Sub

    ''' <summary>
    ''' Lets only digits and control keys such as Backspace into the seven speed value boxes, and
    ''' marks any other key as handled so it never reaches the box. Char.IsNumber also accepts other
    ''' Unicode numerals, and pasted text does not pass through KeyPress.
    ''' </summary>
    Private Sub Stick_Left_Val_Txt_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Trigger_Val_Txt.KeyPress, Dpad_Val_Txt.KeyPress, Buttons_Val_Txt.KeyPress, Bumper_Val_Txt.KeyPress, ABXY_Val_Txt.KeyPress, Stick_Left_Val_Txt.KeyPress, Stick_Right_Val_Txt.KeyPress
        If Char.IsNumber(e.KeyChar) = False And Char.IsControl(e.KeyChar) = False Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' A click in any of the seven value boxes marks the per-group files as out of date by turning
    ''' ModifyFileValue_Mnu red, and ModifyFile sets it back to blue.
    ''' </summary>
    Private Sub Stick_Left_Val_Txt_Click(sender As Object, e As EventArgs) Handles Trigger_Val_Txt.Click, Dpad_Val_Txt.Click, Buttons_Val_Txt.Click, Bumper_Val_Txt.Click, ABXY_Val_Txt.Click, Stick_Left_Val_Txt.Click, Stick_Right_Val_Txt.Click
        ModifyFileValue_Mnu.ForeColor = Color.Red
    End Sub

#End Region

#Region "CONTROLER VIBRATE"

    ''' <summary>
    ''' Vibrates the selected controller for half a second, with both level arguments at 1, but only
    ''' while the Vibrate menu caption is "Vibrate On". Any exception from the call is shown as an
    ''' alert, not thrown.
    ''' </summary>
    Private Sub VibrateCTRL()
        Try
            If Vibrate_Mnu.Text = "Vibrate On" Then
                _selectedController.Vibrate(1, 1, TimeSpan.FromSeconds(0.5))
            End If
        Catch ex As Exception
            AlertERROR("VibrateCTRL()", ex.Message + "--" + ex.GetType.ToString)
        End Try
    End Sub

#End Region

#Region "MOUSE MODE"

    ''' <summary>
    ''' Checking the box paints the eleven stick and bumper labels fuchsia and returns early.
    ''' Unchecking falls through and paints the same eleven labels lime. The triggers, D-pad, face
    ''' buttons, Start and Back keep their colour in both cases.
    ''' </summary>
    Private Sub MouseActive_Chk_CheckedChanged(sender As Object, e As EventArgs) Handles MouseActive_Chk.CheckedChanged
        If MouseActive_Chk.Checked = True Then
            LeftStick_Up_Lbl.ForeColor = Color.Fuchsia
            LeftStick_Down_Lbl.ForeColor = Color.Fuchsia
            LeftStick_Left_Lbl.ForeColor = Color.Fuchsia
            LeftStick_Right_Lbl.ForeColor = Color.Fuchsia
            LeftStick_Click_Lbl.ForeColor = Color.Fuchsia
            RightStick_Up_Lbl.ForeColor = Color.Fuchsia
            RightStick_Down_Lbl.ForeColor = Color.Fuchsia
            RightStick_Left_Lbl.ForeColor = Color.Fuchsia
            RightStick_Right_Lbl.ForeColor = Color.Fuchsia
            Bumper_Left_Lbl.ForeColor = Color.Fuchsia
            Bumper_Right_Lbl.ForeColor = Color.Fuchsia
            Exit Sub
        End If
        LeftStick_Up_Lbl.ForeColor = Color.Lime
        LeftStick_Down_Lbl.ForeColor = Color.Lime
        LeftStick_Left_Lbl.ForeColor = Color.Lime
        LeftStick_Right_Lbl.ForeColor = Color.Lime
        LeftStick_Click_Lbl.ForeColor = Color.Lime
        RightStick_Up_Lbl.ForeColor = Color.Lime
        RightStick_Down_Lbl.ForeColor = Color.Lime
        RightStick_Left_Lbl.ForeColor = Color.Lime
        RightStick_Right_Lbl.ForeColor = Color.Lime
        Bumper_Left_Lbl.ForeColor = Color.Lime
        Bumper_Right_Lbl.ForeColor = Color.Lime
    End Sub

#End Region

#Region "UPDATE"

    ''' <summary>
    ''' Silent update check. The earlier download is deleted first, because
    ''' My.Computer.Network.DownloadFile without its overwrite argument throws when the target file
    ''' already exists. Only a WebException is caught; any other exception, such as a failed number
    ''' conversion, goes to the caller.
    ''' </summary>
    Private Sub UpdateVerif()
        If File.Exists(FolderTemp & "\" & NameFihUpdtSave) Then
            Kill(FolderTemp & "\" & NameFihUpdtSave)
        End If
        Try
            My.Computer.Network.DownloadFile(AdressFihUpdt, FolderTemp & "\" & NameFihUpdtSave)
            Dim ReadStream As New StreamReader(FolderTemp & "\" & NameFihUpdtSave, System.Text.Encoding.Default)
            VerifUpdateWeb = ReadStream.ReadToEnd()
            ReadStream.Close()
            ' Any difference from VersionUpdt, not only a newer one, announces an update. The
            ' downloaded text is read into an Integer, so it is compared as a number: a trailing
            ' newline or space does not count, and text that is not a number throws here.
            If VerifUpdateWeb <> VersionUpdt Then
                AnnonceUpdate()
            End If
        Catch ex As Net.WebException
            ' After a failed download an empty file is left at the download path, and the next
            ' check deletes it before downloading again.
            File.Create(FolderTemp & "\" & NameFihUpdtSave).Close()
            MessageBox.Show(messageUPDTerror, messageVerifUpdt, MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Does the same check as UpdateVerif for the Update menu, but when the versions match it shows
    ''' messageUPDT instead of staying silent.
    ''' </summary>
    Private Sub UpdateVerifClik()
        If File.Exists(FolderTemp & "\" & NameFihUpdtSave) Then
            File.Delete(FolderTemp & "\" & NameFihUpdtSave)
        End If
        Try
            My.Computer.Network.DownloadFile(AdressFihUpdt, FolderTemp & "\" & NameFihUpdtSave)
            Dim ReadStream As New StreamReader(FolderTemp & "\" & NameFihUpdtSave, System.Text.Encoding.Default)
            VerifUpdateWeb = ReadStream.ReadToEnd()
            ReadStream.Close()
            If VerifUpdateWeb <> VersionUpdt Then
                AnnonceUpdate()
            Else
                MessageBox.Show(messageUPDT, messageVerifUpdt, MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        Catch ex As Net.WebException
            File.Create(FolderTemp & "\" & NameFihUpdtSave).Close()
            MessageBox.Show(messageUPDTerror, messageVerifUpdt, MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Asks Yes or No. Yes opens SiteUpdt through the shell and then ends the program at once with
    ''' End, and No returns with nothing changed. If SiteUpdt cannot be opened, the error is alerted
    ''' and the program keeps running.
    ''' </summary>
    Private Sub AnnonceUpdate()
        Dim Annonce As DialogResult = MessageBox.Show(message, caption, MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        Try
            If Annonce = DialogResult.Yes Then
                Process.Start(SiteUpdt)
                End
            End If
        Catch ex As Exception
            AlertERROR("AnnonceUpdate", ex.Message)
        End Try
    End Sub

#End Region

End Class
