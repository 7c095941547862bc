' Polls the first XInput controller on a form timer and turns its sticks, D-pad, triggers, bumpers
' and buttons into actions. When mouse mode is checked, some inputs become cursor movement, clicks
' and scrolling. Otherwise an input calls Modify_Cmd with a command file, two command text boxes
' and an executable name, then vibrates the controller. Each tick also shows raw axis values and
' the cursor position in labels and colours each input's label by its state. Polling starts on
' load once the update check returns and stops when the form closes, and the speed text box is
' shared by the cursor moves and the right stick's speed changes.
Imports J2i.Net.XInputWrapper

Partial Public Class Main_Frm
    Inherits Form

    ''' <summary>
    ''' Folder under the executable's start-up directory, with a trailing separator so a file name
    ''' can be appended directly.
    ''' </summary>
    Dim DirCMD As String = Application.StartupPath & "/files/"
    ''' <summary>
    ''' Controller at index 0, fetched once when the form is built; every tick reads this same
    ''' object, so only that controller is handled.
    ''' </summary>
    Dim _selectedController = XboxController.RetrieveController(0)

    Dim ThreadVerifyValue As Integer = 500
    ''' <summary>
    ''' Read from the "temp" environment variable when the form is built; it is Nothing if that
    ''' variable is not set.
    ''' </summary>
    Dim FolderTemp As String = Environment.GetEnvironmentVariable("temp")
    Dim VersionUpdt = "0"
    Dim NameSoft = "360ControL"

    Dim NameFihUpdtSave As String = "updat360Control.ini"
    ''' <summary>
    ''' The two-operand If falls back to the fixed base address only when the UpdateFolder app
    ''' setting is Nothing; the ini file name is appended in both cases.
    ''' </summary>
    Dim AdressFihUpdt As String = If(System.Configuration.ConfigurationManager.AppSettings("UpdateFolder"), "https://updates.example/2016/updt/") & NameFihUpdtSave
    Dim SiteUpdt As String = "https://updates.example/?page_id=281"
    'variables pour message de mise a jour
    Dim messageUPDT As String = "No update"
    Dim messageUPDTerror As String = "You are not connected to internet. Verify update is not possible."
    ''' <summary>
    ''' Built from NameSoft at construction; this works because NameSoft is declared above, and
    ''' field initializers run in declaration order.
    ''' </summary>
    Dim message As String = "Update For " + NameSoft + " available, download now ?"
    Dim caption As String = "Update For " + NameSoft
    Dim messageVerifUpdt As String = "Verify update"

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub Main_Frm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Polling is started only after UpdateVerif has returned.
        UpdateVerif()
        XboxController.StartPolling()
    End Sub
    Private Sub Main_Frm_Closed(sender As Object, e As EventArgs) Handles Me.Closed
        ' Stops the polling started in Main_Frm_Load.
        XboxController.StopPolling()
    End Sub

    ''' <summary>
    ''' Handles RefreshTimer ticks. Each stick axis is checked on its own, so both sticks can act in
    ''' the same tick. The D-pad, and the group of triggers, bumpers and buttons, are each one
    ''' If/ElseIf chain, so each chain acts on at most one input per tick.
    ''' </summary>
    Private Sub TimO_Tick(sender As Object, e As EventArgs) Handles RefreshTimer.Tick
        ' Runs once per timer tick, so a held input repeats its action on every tick. A stick
        ' direction only counts at full deflection, the Int16 extremes -32768 and 32767; anything
        ' short of that is treated as idle. Red marks a pressed input, Fuchsia an idle one that
        ' mouse mode takes over and Lime any other idle one. Any exception skips the remaining
        ' checks for this tick and is reported below; the next tick starts over.
        Try
            'valeurs actuelles controles
            ValueLabel1.Text = _selectedController.LeftThumbStick.X.ToString
            ValueLabel2.Text = _selectedController.LeftThumbStick.Y.ToString
            ValueLabel3.Text = _selectedController.RightThumbStick.X.ToString
            ValueLabel4.Text = _selectedController.RightThumbStick.Y.ToString


            'CursorPosition
            CursorPosition_Lbl.Text = "X: " & Cursor.Position.X & " Y: " & Cursor.Position.Y

            'left pad 
            'X down
            If _selectedController.LeftThumbStick.X = -32768 Then
                ' Only this label turns red; the opposite direction's label keeps its current
                ' colour until the stick returns to the idle range.
                LeftStick_Left_Lbl.ForeColor = Color.Red
                If MouseActive_Chk.Checked Then
                    Call MoveCursorXmoins()
                Else
                    ' Outside mouse mode every left stick direction writes to the same command
                    ' file and names the same executable, differing only in the two text boxes
                    ' passed.
                    Modify_Cmd("Stick_Left_cmd.txt", LS_Left_Cmd_Ttx.Text, XLS_Left_Cmd_Ttx.Text, "Stick_Left.exe")
                    Call VibrateCTRL()
                End If

                'X up
            ElseIf _selectedController.LeftThumbStick.X = 32767 Then
                LeftStick_Right_Lbl.ForeColor = Color.Red
                If MouseActive_Chk.Checked Then
                    Call MoveCursorXplus()
                Else

                    Modify_Cmd("Stick_Left_cmd.txt", LS_Right_Cmd_Ttx.Text, XLS_Right_Cmd_Ttx.Text, "Stick_Left.exe")
                    Call VibrateCTRL()
                End If

            Else
                If MouseActive_Chk.Checked Then
                    LeftStick_Left_Lbl.ForeColor = Color.Fuchsia : LeftStick_Right_Lbl.ForeColor = Color.Fuchsia
                Else
                    LeftStick_Left_Lbl.ForeColor = Color.Lime : LeftStick_Right_Lbl.ForeColor = Color.Lime
                End If

            End If

            'left pad 
            'Y down
            If _selectedController.LeftThumbStick.Y = -32768 Then
                LeftStick_Down_Lbl.ForeColor = Color.Red
                If MouseActive_Chk.Checked Then
                    ' Moves the cursor down the screen; screen Y grows downward, so the "moins"
                    ' direction adds the speed.
                    Call MoveCursorYmoins()
                Else

                    Modify_Cmd("Stick_Left_cmd.txt", LS_Down_Cmd_Ttx.Text, XLS_Down_Cmd_Ttx.Text, "Stick_Left.exe")
                    Call VibrateCTRL()
                End If

                'Y up
            ElseIf _selectedController.LeftThumbStick.Y = 32767 Then
                LeftStick_Up_Lbl.ForeColor = Color.Red
                If MouseActive_Chk.Checked Then
                    Call MoveCursorYplus()
                Else

                    Modify_Cmd("Stick_Left_cmd.txt", LS_Up_Cmd_Ttx.Text, XLS_Up_Cmd_Ttx.Text, "Stick_Left.exe")
                    Call VibrateCTRL()
                End If

            Else
                If MouseActive_Chk.Checked Then
                    LeftStick_Down_Lbl.ForeColor = Color.Fuchsia : LeftStick_Up_Lbl.ForeColor = Color.Fuchsia
                Else
                    LeftStick_Down_Lbl.ForeColor = Color.Lime : LeftStick_Up_Lbl.ForeColor = Color.Lime
                End If

            End If

            'right pad 
            'X down
            If _selectedController.RightThumbStick.X = -32768 Then
                RightStick_Left_Lbl.ForeColor = Color.Red
                If MouseActive_Chk.Checked Then
                    ' In mouse mode the right stick's X axis changes the cursor speed instead of
                    ' moving anything: left calls SpeedValueMouseDown, and right adds one to the
                    ' speed box on each tick it is held.
                    Call SpeedValueMouseDown()
                Else

                    Modify_Cmd("Stick_Right_cmd.txt", RS_Left_Cmd_Ttx.Text, XRS_Left_Cmd_Ttx.Text, "Stick_Right.exe")
                    Call VibrateCTRL()
                End If

                'X up
            ElseIf _selectedController.RightThumbStick.X = 32767 Then
                RightStick_Right_Lbl.ForeColor = Color.Red

                If MouseActive_Chk.Checked Then
                    Call SpeedValueMouseUP()
                Else

                    Modify_Cmd("Stick_Right_cmd.txt", RS_Right_Cmd_Ttx.Text, XRS_Right_Cmd_Ttx.Text, "Stick_Right.exe")
                    Call VibrateCTRL()
                End If

            Else
                If MouseActive_Chk.Checked Then
                    RightStick_Left_Lbl.ForeColor = Color.Fuchsia : RightStick_Right_Lbl.ForeColor = Color.Fuchsia
                Else
                    RightStick_Left_Lbl.ForeColor = Color.Lime : RightStick_Right_Lbl.ForeColor = Color.Lime
                End If

            End If

            'right pad 
            'Y down
            If _selectedController.RightThumbStick.Y = -32768 Then
                RightStick_Down_Lbl.ForeColor = Color.Red
                If MouseActive_Chk.Checked Then
                    'pull
                    Call MouseScroll(False, 1)
                Else
                    Modify_Cmd("Stick_Right_cmd.txt", RS_Down_Cmd_Ttx.Text, XRS_Down_Cmd_Ttx.Text, "Stick_Right.exe")
                    Call VibrateCTRL()
                End If

                'Y up
            ElseIf _selectedController.RightThumbStick.Y = 32767 Then
                RightStick_Up_Lbl.ForeColor = Color.Red
                If MouseActive_Chk.Checked Then
                    'push
                    Call MouseScroll(True, 1)
                Else
                    Modify_Cmd("Stick_Right_cmd.txt", RS_Up_Cmd_Ttx.Text, XRS_Up_Cmd_Ttx.Text, "Stick_Right.exe")
                    Call VibrateCTRL()
                End If

            Else
                If MouseActive_Chk.Checked Then
                    RightStick_Up_Lbl.ForeColor = Color.Fuchsia : RightStick_Down_Lbl.ForeColor = Color.Fuchsia
                Else
                    RightStick_Up_Lbl.ForeColor = Color.Lime : RightStick_Down_Lbl.ForeColor = Color.Lime
                End If

            End If

            'Dpad
            If _selectedController.IsDPadLeftPressed Then
                ' Pressing two directions at once acts only on the first in the order left, up,
                ' right, down. ValueLabel3 is reused, so the right stick X value written at the
                ' top of this tick is replaced by the button's True/False text.
                Dpad_Left_Lbl.ForeColor = Color.Red : ValueLabel3.Text = _selectedController.IsDPadLeftPressed
                Modify_Cmd("Dpad_cmd.txt", DP_Left_Cmd_Ttx.Text, XDP_Left_Cmd_Ttx.Text, "Dpad.exe")
                Call VibrateCTRL()
            ElseIf _selectedController.IsDPadUpPressed Then
                Dpad_Up_Lbl.ForeColor = Color.Red : ValueLabel3.Text = _selectedController.IsDPadUpPressed
                Modify_Cmd("Dpad_cmd.txt", DP_Up_Cmd_Ttx.Text, XDP_Up_Cmd_Ttx.Text, "Dpad.exe")
                Call VibrateCTRL()
            ElseIf _selectedController.IsDPadRightPressed Then
                Dpad_Right_Lbl.ForeColor = Color.Red : ValueLabel3.Text = _selectedController.IsDPadRightPressed
                Modify_Cmd("Dpad_cmd.txt", DP_Right_Cmd_Ttx.Text, XDP_Right_Cmd_Ttx.Text, "Dpad.exe")
                Call VibrateCTRL()
            ElseIf _selectedController.IsDPadDownPressed Then
                Dpad_Down_Lbl.ForeColor = Color.Red : ValueLabel3.Text = _selectedController.IsDPadDownPressed
                Modify_Cmd("Dpad_cmd.txt", DP_Down_Cmd_Ttx.Text, XDP_Down_Cmd_Ttx.Text, "Dpad.exe")
                Call VibrateCTRL()
            Else
                Dpad_Left_Lbl.ForeColor = Color.Lime
                Dpad_Up_Lbl.ForeColor = Color.Lime
                Dpad_Right_Lbl.ForeColor = Color.Lime
                Dpad_Down_Lbl.ForeColor = Color.Lime
            End If

            'Trigger
            If _selectedController.LeftTrigger Then
                ' The trigger value is used directly as the condition, so anything that converts
                ' to True counts as pressed. Triggers come first in the chain that also covers
                ' bumpers and buttons, so a held trigger stops all of those from acting that tick.
                Trigger_Left_Lbl.ForeColor = Color.Red : ValueLabel4.Text = _selectedController.LeftTrigger
                Modify_Cmd("Trigger_cmd.txt", TG_Left_Cmd_Ttx.Text, XTG_Left_Cmd_Ttx.Text, "Trigger.exe")
                Call VibrateCTRL()

            ElseIf _selectedController.RightTrigger Then
                Trigger_Right_Lbl.ForeColor = Color.Red : ValueLabel4.Text = _selectedController.RightTrigger
                Modify_Cmd("Trigger_cmd.txt", TG_Right_Cmd_Ttx.Text, XTG_Right_Cmd_Ttx.Text, "Trigger.exe")
                Call VibrateCTRL()

                'bumper
            ElseIf _selectedController.IsLeftShoulderPressed Then
                Bumper_Left_Lbl.ForeColor = Color.Red
                If MouseActive_Chk.Checked Then
                    ' In mouse mode the bumpers and the left stick click become left, right and
                    ' middle clicks and skip the vibration.
                    Call ClickLeft()
                Else
                    ValueLabel5.Text = _selectedController.IsLeftShoulderPressed
                    Modify_Cmd("Bumper_cmd.txt", BP_Left_Cmd_Ttx.Text, XBP_Left_Cmd_Ttx.Text, "Bumper.exe")
                    Call VibrateCTRL()
                End If

            ElseIf _selectedController.IsRightShoulderPressed Then
                Bumper_Right_Lbl.ForeColor = Color.Red
                If MouseActive_Chk.Checked Then
                    Call ClickRight()
                Else
                    ValueLabel5.Text = _selectedController.IsRightShoulderPressed
                    Modify_Cmd("Bumper_cmd.txt", BP_Right_Cmd_Ttx.Text, XBP_Right_Cmd_Ttx.Text, "Bumper.exe")
                    Call VibrateCTRL()
                End If

                'Buttons
            ElseIf _selectedController.IsBackPressed Then
                Back_Btn_Lbl.ForeColor = Color.Red : ValueLabel6.Text = _selectedController.IsBackPressed
                Modify_Cmd("abxy_cmd.txt", BB_Cmd_Ttx.Text, XBB_Cmd_Ttx.Text, "abxy.exe")
                Call VibrateCTRL()
            ElseIf _selectedController.IsStartPressed Then
                Start_Btn_Lbl.ForeColor = Color.Red : ValueLabel6.Text = _selectedController.IsStartPressed
                Modify_Cmd("abxy_cmd.txt", SB_Cmd_Ttx.Text, XSB_Cmd_Ttx.Text, "abxy.exe")
                Call VibrateCTRL()
            ElseIf _selectedController.IsAPressed Then
                Btn_A_Lbl.ForeColor = Color.Red : ValueLabel8.Text = _selectedController.IsAPressed
                Modify_Cmd("abxy_cmd.txt", A_Cmd_Ttx.Text, XA_Cmd_Ttx.Text, "abxy.exe")
                Call VibrateCTRL()
            ElseIf _selectedController.IsBPressed Then
                Btn_B_Lbl.ForeColor = Color.Red : ValueLabel8.Text = _selectedController.IsBPressed
                Modify_Cmd("abxy_cmd.txt", B_Cmd_Ttx.Text, XB_Cmd_Ttx.Text, "abxy.exe")
                Call VibrateCTRL()
            ElseIf _selectedController.IsXPressed Then
                Btn_X_Lbl.ForeColor = Color.Red : ValueLabel8.Text = _selectedController.IsXPressed
                Modify_Cmd("abxy_cmd.txt", X_Cmd_Ttx.Text, XX_Cmd_Ttx.Text, "abxy.exe")
                Call VibrateCTRL()
            ElseIf _selectedController.IsYPressed Then
                Btn_Y_Lbl.ForeColor = Color.Red : ValueLabel8.Text = _selectedController.IsYPressed
                Modify_Cmd("abxy_cmd.txt", Y_Cmd_Ttx.Text, XY_Cmd_Ttx.Text, "abxy.exe")
                Call VibrateCTRL()
            ElseIf _selectedController.IsLeftStickPressed Then
                LeftStick_Click_Lbl.ForeColor = Color.Red
                If MouseActive_Chk.Checked Then
                    Call ClickMiddle()
                Else
                    ValueLabel7.Text = _selectedController.IsLeftStickPressed
                    Modify_Cmd("abxy_cmd.txt", LS_Click_Cmd_Ttx.Text, XLS_Click_Cmd_Ttx.Text, "abxy.exe")
                    Call VibrateCTRL()
                End If
            ElseIf _selectedController.IsRightStickPressed Then
                ' This input has no mouse-mode branch, so it runs its command in either mode,
                ' which is why its idle colour stays Lime below.
                RightStick_Click_Lbl.ForeColor = Color.Red : ValueLabel7.Text = _selectedController.IsRightStickPressed
                Modify_Cmd("abxy_cmd.txt", RS_Click_Cmd_Ttx.Text, XRS_Click_Cmd_Ttx.Text, "abxy.exe")
                Call VibrateCTRL()
            Else
                If MouseActive_Chk.Checked Then
                    ' In mouse mode only the three inputs that become clicks are shown Fuchsia
                    ' when idle; the rest stay Lime.
                    Bumper_Left_Lbl.ForeColor = Color.Fuchsia : Bumper_Right_Lbl.ForeColor = Color.Fuchsia : LeftStick_Click_Lbl.ForeColor = Color.Fuchsia : Trigger_Left_Lbl.ForeColor = Color.Lime : Trigger_Right_Lbl.ForeColor = Color.Lime : Start_Btn_Lbl.ForeColor = Color.Lime : Back_Btn_Lbl.ForeColor = Color.Lime : Btn_A_Lbl.ForeColor = Color.Lime : Btn_B_Lbl.ForeColor = Color.Lime : Btn_X_Lbl.ForeColor = Color.Lime : Btn_Y_Lbl.ForeColor = Color.Lime : RightStick_Click_Lbl.ForeColor = Color.Lime
                Else
                    Trigger_Left_Lbl.ForeColor = Color.Lime : Trigger_Right_Lbl.ForeColor = Color.Lime : Bumper_Left_Lbl.ForeColor = Color.Lime : Bumper_Right_Lbl.ForeColor = Color.Lime : Start_Btn_Lbl.ForeColor = Color.Lime : Back_Btn_Lbl.ForeColor = Color.Lime : Btn_A_Lbl.ForeColor = Color.Lime : Btn_B_Lbl.ForeColor = Color.Lime : Btn_X_Lbl.ForeColor = Color.Lime : Btn_Y_Lbl.ForeColor = Color.Lime : LeftStick_Click_Lbl.ForeColor = Color.Lime : RightStick_Click_Lbl.ForeColor = Color.Lime
                End If
            End If


        Catch erreur As Exception
            ' Reports the handler name with the exception message and type; a non-numeric speed
            ' text, for example, reaches here through the cursor moves.
            AlertERROR("TimO_Tick()", erreur.Message & "--" & erreur.GetType.ToString)
        End Try
    End Sub

    Private Sub MoveCursorXmoins()
        ' VB's implicit conversion turns the speed text into a number: with X at 400 and "5" in
        ' the box, the cursor goes to 395. Text that is not a number throws, and TimO_Tick catches
        ' it.
        Cursor.Position = New Point(Cursor.Position.X - SpeedMouse_Txt.Text, Cursor.Position.Y)
    End Sub
    Private Sub MoveCursorXplus()
        Cursor.Position = New Point(Cursor.Position.X + SpeedMouse_Txt.Text, Cursor.Position.Y)
    End Sub

    Private Sub MoveCursorYmoins()
        Cursor.Position = New Point(Cursor.Position.X, Cursor.Position.Y + SpeedMouse_Txt.Text)
    End Sub
    Private Sub MoveCursorYplus()
        ' Subtracts the speed, moving the cursor up the screen.
        Cursor.Position = New Point(Cursor.Position.X, Cursor.Position.Y - SpeedMouse_Txt.Text)
    End Sub


    Private Sub ClickLeft()

        Dim Pos As Point
        GetCursorPos(Pos)
        ' Reads the current position and writes it back, so the button events, sent with zero
        ' offsets, land where the cursor already is.
        Cursor.Position = Pos
        ' Left button down then up, sent together, so holding the bumper gives one full click per
        ' tick rather than a drag.
        mouse_event(MOUSEEVENTF_LEFTDOWN, 0, 0, 0, 0)
        mouse_event(MOUSEEVENTF_LEFTUP, 0, 0, 0, 0)
    End Sub
    Private Sub ClickRight()

        Dim Pos As Point
        GetCursorPos(Pos)
        Cursor.Position = Pos
        ' Same pattern as ClickLeft with the right button: one full click per tick while the
        ' bumper is held.
        mouse_event(MOUSEEVENTF_RIGHTDOWN, 0, 0, 0, 0)
        mouse_event(MOUSEEVENTF_RIGHTUP, 0, 0, 0, 0)
    End Sub
    Private Sub ClickMiddle()

        Dim Pos As Point
        GetCursorPos(Pos)
        Cursor.Position = Pos
        mouse_event(MOUSEEVENTF_MIDDLEDOWN, 0, 0, 0, 0)
        mouse_event(MOUSEEVENTF_MIDDLEUP, 0, 0, 0, 0)
    End Sub
    Private Sub SpeedValueMouseUP()
        ' Text += 1 is numeric addition under VB's implicit conversion, not string concatenation:
        ' "5" becomes "6", and each further tick with the stick held right adds one more.
        SpeedMouse_Txt.Text += 1
    End Sub
End Class
