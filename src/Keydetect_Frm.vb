''' <summary>
''' Captures one keyboard key and a Shift, Ctrl or neither choice, and writes them into a pair of
''' text boxes on Main_Frm chosen by Main_Frm.SenderName. A key press in TextBox1 stores the key's
''' numeric code in the *_Cmd_Ttx box and a modifier letter from VerifyOptKey in the matching
''' X-prefixed box. The reset label stores "0" and "n" in the same pair instead. Both paths close
''' the form afterwards, so each opening sets at most one binding. SenderName must already hold a
''' label name when input arrives. Exceptions are passed to Main_Frm.AlertERROR with the method name
''' and exception type.
''' </summary>
Public Class Keydetect_Frm

    ''' <summary>
    ''' Places the dialog 160 pixels right of and 110 pixels below Main_Frm's top-left corner, so it
    ''' opens over the main window. For example, Main_Frm at (100, 50) puts this form at (260, 160).
    ''' </summary>
    Private Sub Keydetect_Frm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Me.Location = New Point(Main_Frm.Location.X + 160, Main_Frm.Location.Y + 110)

        Catch ex As Exception
            ' The first argument names the method and the form; the second joins the exception
            ' message and its type name with "--", for example "Object reference not
            ' set...--System.NullReferenceException".
            Main_Frm.AlertERROR("Keydetect_Frm_Load()Keydetect_Frm", ex.Message & "--" & ex.GetType.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Holds "s", "c" or "n" and is set only by VerifyOptKey.
    ''' </summary>
    Private OptKeyVal As String

    ''' <summary>
    ''' Despite its name, this handles TextBox1.KeyDown, so it runs only while TextBox1 has focus.
    ''' Every key counts, including Shift or Ctrl pressed alone, because no key is filtered before
    ''' the write and close.
    ''' </summary>
    Private Sub Keydetect_Frm_KeyDown(sender As Object, e As KeyEventArgs) Handles TextBox1.KeyDown
        Try
            ' Each case follows the same order: write the key, call VerifyOptKey, then copy
            ' OptKeyVal. OptKeyVal changes only in that call, so reading it first would give the
            ' previous binding's letter, or Nothing on the first use. A SenderName that matches no
            ' case writes nothing, but the form still closes.
            Select Case Main_Frm.SenderName

                Case "LeftStick_Up_Lbl"
                    ' KeyValue is an Integer, and assigning it to Text converts it implicitly to
                    ' its decimal string. For example, pressing A stores "65", Enter stores "13",
                    ' and Shift alone stores "16".
                    Main_Frm.LS_Up_Cmd_Ttx.Text = e.KeyValue
                    VerifyOptKey()
                    Main_Frm.XLS_Up_Cmd_Ttx.Text = OptKeyVal
                Case "LeftStick_Down_Lbl"
                    Main_Frm.LS_Down_Cmd_Ttx.Text = e.KeyValue
                    VerifyOptKey()
                    Main_Frm.XLS_Down_Cmd_Ttx.Text = OptKeyVal
                Case "LeftStick_Left_Lbl"
                    Main_Frm.LS_Left_Cmd_Ttx.Text = e.KeyValue
                    VerifyOptKey()
                    Main_Frm.XLS_Left_Cmd_Ttx.Text = OptKeyVal
                Case "LeftStick_Right_Lbl"
                    Main_Frm.LS_Right_Cmd_Ttx.Text = e.KeyValue
                    VerifyOptKey()
                    Main_Frm.XLS_Right_Cmd_Ttx.Text = OptKeyVal
                Case "LeftStick_Click_Lbl"
                    Main_Frm.LS_Click_Cmd_Ttx.Text = e.KeyValue
                    VerifyOptKey()
                    Main_Frm.XLS_Click_Cmd_Ttx.Text = OptKeyVal

                ' The right stick, D-pad, trigger, bumper, Back, Start and face-button cases
                ' repeat the left-stick pattern. Each label name maps to one *_Cmd_Ttx box and the
                ' X-prefixed box with the same stem. Adding a control needs a case both here and
                ' in ResetCommand_Lbl_Click.
                Case "RightStick_Up_Lbl"
                    Main_Frm.RS_Up_Cmd_Ttx.Text = e.KeyValue
                    VerifyOptKey()
                    Main_Frm.XRS_Up_Cmd_Ttx.Text = OptKeyVal
                Case "RightStick_Down_Lbl"
                    Main_Frm.RS_Down_Cmd_Ttx.Text = e.KeyValue
                    VerifyOptKey()
                    Main_Frm.XRS_Down_Cmd_Ttx.Text = OptKeyVal
                Case "RightStick_Left_Lbl"
                    Main_Frm.RS_Left_Cmd_Ttx.Text = e.KeyValue
                    VerifyOptKey()
                    Main_Frm.XRS_Left_Cmd_Ttx.Text = OptKeyVal
                Case "RightStick_Right_Lbl"
                    Main_Frm.RS_Right_Cmd_Ttx.Text = e.KeyValue
                    VerifyOptKey()
                    Main_Frm.XRS_Right_Cmd_Ttx.Text = OptKeyVal
                Case "RightStick_Click_Lbl"
                    Main_Frm.RS_Click_Cmd_Ttx.Text = e.KeyValue
                    VerifyOptKey()
                    Main_Frm.XRS_Click_Cmd_Ttx.Text = OptKeyVal

                Case "Dpad_Up_Lbl"
                    Main_Frm.DP_Up_Cmd_Ttx.Text = e.KeyValue
                    VerifyOptKey()
                    Main_Frm.XDP_Up_Cmd_Ttx.Text = OptKeyVal
                Case "Dpad_Down_Lbl"
                    Main_Frm.DP_Down_Cmd_Ttx.Text = e.KeyValue
                    VerifyOptKey()
                    Main_Frm.XDP_Down_Cmd_Ttx.Text = OptKeyVal
                Case "Dpad_Left_Lbl"
                    Main_Frm.DP_Left_Cmd_Ttx.Text = e.KeyValue
                    VerifyOptKey()
                    Main_Frm.XDP_Left_Cmd_Ttx.Text = OptKeyVal
                Case "Dpad_Right_Lbl"
                    Main_Frm.DP_Right_Cmd_Ttx.Text = e.KeyValue
                    VerifyOptKey()
                    Main_Frm.XDP_Right_Cmd_Ttx.Text = OptKeyVal

                Case "Trigger_Left_Lbl"
                    Main_Frm.TG_Left_Cmd_Ttx.Text = e.KeyValue
                    VerifyOptKey()
                    Main_Frm.XTG_Left_Cmd_Ttx.Text = OptKeyVal
                Case "Trigger_Right_Lbl"
                    Main_Frm.TG_Right_Cmd_Ttx.Text = e.KeyValue
                    VerifyOptKey()
                    Main_Frm.XTG_Right_Cmd_Ttx.Text = OptKeyVal

                Case "Bumper_Left_Lbl"
                    Main_Frm.BP_Left_Cmd_Ttx.Text = e.KeyValue
                    VerifyOptKey()
                    Main_Frm.XBP_Left_Cmd_Ttx.Text = OptKeyVal
                Case "Bumper_Right_Lbl"
                    Main_Frm.BP_Right_Cmd_Ttx.Text = e.KeyValue
                    VerifyOptKey()
                    Main_Frm.XBP_Right_Cmd_Ttx.Text = OptKeyVal

                Case "Back_Btn_Lbl"
                    Main_Frm.BB_Cmd_Ttx.Text = e.KeyValue
                    VerifyOptKey()
                    Main_Frm.XBB_Cmd_Ttx.Text = OptKeyVal
                Case "Start_Btn_Lbl"
                    Main_Frm.SB_Cmd_Ttx.Text = e.KeyValue
                    VerifyOptKey()
                    Main_Frm.XSB_Cmd_Ttx.Text = OptKeyVal

                Case "Btn_A_Lbl"
                    Main_Frm.A_Cmd_Ttx.Text = e.KeyValue
                    VerifyOptKey()
                    Main_Frm.XA_Cmd_Ttx.Text = OptKeyVal
                Case "Btn_B_Lbl"
                    Main_Frm.B_Cmd_Ttx.Text = e.KeyValue
                    VerifyOptKey()
                    Main_Frm.XB_Cmd_Ttx.Text = OptKeyVal
                Case "Btn_X_Lbl"
                    Main_Frm.X_Cmd_Ttx.Text = e.KeyValue
                    VerifyOptKey()
                    Main_Frm.XX_Cmd_Ttx.Text = OptKeyVal
                Case "Btn_Y_Lbl"
                    Main_Frm.Y_Cmd_Ttx.Text = e.KeyValue
                    VerifyOptKey()
                    Main_Frm.XY_Cmd_Ttx.Text = OptKeyVal

            End Select

            ' Closing here ends the dialog after the first key press, whether or not a case
            ' matched, so a single KeyDown is the whole capture.
            Me.Close()

        Catch ex As Exception
            Main_Frm.AlertERROR("Keydetect_Frm_KeyDown()Keydetect_Frm", ex.Message & "--" & ex.GetType.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Checks Shift before Ctrl, so if both boxes are checked the result is "s". When neither is
    ''' checked it falls back to "n". The click handlers below only clear the other box, so the
    ''' Shift-first order decides any case where both end up checked by another route.
    ''' </summary>
    Private Sub VerifyOptKey()
        If Shift_Chk.Checked = True Then
            OptKeyVal = "s"
        ElseIf Ctrl_Chk.Checked = True Then
            OptKeyVal = "c"
        Else
            OptKeyVal = "n"
        End If
    End Sub

    ''' <summary>
    ''' A CheckBox Click fires after its Checked state has toggled. Clearing Ctrl here keeps the two
    ''' boxes exclusive when the user clicks them, but it never forces Shift on, so both can still
    ''' be unchecked, which gives "n".
    ''' </summary>
    Private Sub Shift_Chk_Click(sender As Object, e As EventArgs) Handles Shift_Chk.Click
        Ctrl_Chk.Checked = False
    End Sub

    ''' <summary>
    ''' Mirrors Shift_Chk_Click: checking Ctrl by click unchecks Shift, so VerifyOptKey then returns
    ''' "c".
    ''' </summary>
    Private Sub Ctrl_Chk_Click(sender As Object, e As EventArgs) Handles Ctrl_Chk.Click
        Shift_Chk.Checked = False
    End Sub

    ''' <summary>
    ''' Reset always stores key "0" and option "n", whatever the check boxes show. The VerifyOptKey
    ''' result is not read here.
    ''' </summary>
    Private Sub ResetCommand_Lbl_Click(sender As Object, e As EventArgs) Handles ResetCommand_Lbl.Click
        Try
            ' Uses the same label names and target boxes as the KeyDown handler. The two lists
            ' must stay in step, or a control could be bound but not reset, or the reverse.
            Select Case Main_Frm.SenderName

                Case "LeftStick_Up_Lbl"
                    ' "0" is written as a literal string rather than taken from a key press.
                    ' Whatever reads these boxes gets "0" here, where a captured key would give a
                    ' number such as "65".
                    Main_Frm.LS_Up_Cmd_Ttx.Text = "0"
                    VerifyOptKey()
                    Main_Frm.XLS_Up_Cmd_Ttx.Text = "n"
                Case "LeftStick_Down_Lbl"
                    Main_Frm.LS_Down_Cmd_Ttx.Text = "0"
                    VerifyOptKey()
                    Main_Frm.XLS_Down_Cmd_Ttx.Text = "n"
                Case "LeftStick_Left_Lbl"
                    Main_Frm.LS_Left_Cmd_Ttx.Text = "0"
                    VerifyOptKey()
                    Main_Frm.XLS_Left_Cmd_Ttx.Text = "n"
                Case "LeftStick_Right_Lbl"
                    Main_Frm.LS_Right_Cmd_Ttx.Text = "0"
                    VerifyOptKey()
                    Main_Frm.XLS_Right_Cmd_Ttx.Text = "n"
                Case "LeftStick_Click_Lbl"
                    Main_Frm.LS_Click_Cmd_Ttx.Text = "0"
                    VerifyOptKey()
                    Main_Frm.XLS_Click_Cmd_Ttx.Text = "n"

                Case "RightStick_Up_Lbl"
                    Main_Frm.RS_Up_Cmd_Ttx.Text = "0"
                    VerifyOptKey()
                    Main_Frm.XRS_Up_Cmd_Ttx.Text = "n"
                Case "RightStick_Down_Lbl"
                    Main_Frm.RS_Down_Cmd_Ttx.Text = "0"
                    VerifyOptKey()
                    Main_Frm.XRS_Down_Cmd_Ttx.Text = "n"
                Case "RightStick_Left_Lbl"
                    Main_Frm.RS_Left_Cmd_Ttx.Text = "0"
                    VerifyOptKey()
                    Main_Frm.XRS_Left_Cmd_Ttx.Text = "n"
                Case "RightStick_Right_Lbl"
                    Main_Frm.RS_Right_Cmd_Ttx.Text = "0"
                    VerifyOptKey()
                    Main_Frm.XRS_Right_Cmd_Ttx.Text = "n"
                Case "RightStick_Click_Lbl"
                    Main_Frm.RS_Click_Cmd_Ttx.Text = "0"
                    VerifyOptKey()
                    Main_Frm.XRS_Click_Cmd_Ttx.Text = "n"

                Case "Dpad_Up_Lbl"
                    Main_Frm.DP_Up_Cmd_Ttx.Text = "0"
                    VerifyOptKey()
                    Main_Frm.XDP_Up_Cmd_Ttx.Text = "n"
                Case "Dpad_Down_Lbl"
                    Main_Frm.DP_Down_Cmd_Ttx.Text = "0"
                    VerifyOptKey()
                    Main_Frm.XDP_Down_Cmd_Ttx.Text = "n"
                Case "Dpad_Left_Lbl"
                    Main_Frm.DP_Left_Cmd_Ttx.Text = "0"
                    VerifyOptKey()
                    Main_Frm.XDP_Left_Cmd_Ttx.Text = "n"
                Case "Dpad_Right_Lbl"
                    Main_Frm.DP_Right_Cmd_Ttx.Text = "0"
                    VerifyOptKey()
                    Main_Frm.XDP_Right_Cmd_Ttx.Text = "n"

                Case "Trigger_Left_Lbl"
                    Main_Frm.TG_Left_Cmd_Ttx.Text = "0"
                    VerifyOptKey()
                    Main_Frm.XTG_Left_Cmd_Ttx.Text = "n"
                Case "Trigger_Right_Lbl"
                    Main_Frm.TG_Right_Cmd_Ttx.Text = "0"
                    VerifyOptKey()
                    Main_Frm.XTG_Right_Cmd_Ttx.Text = "n"

                Case "Bumper_Left_Lbl"
                    Main_Frm.BP_Left_Cmd_Ttx.Text = "0"
                    VerifyOptKey()
                    Main_Frm.XBP_Left_Cmd_Ttx.Text = "n"
                Case "Bumper_Right_Lbl"
                    Main_Frm.BP_Right_Cmd_Ttx.Text = "0"
                    VerifyOptKey()
                    Main_Frm.XBP_Right_Cmd_Ttx.Text = "n"

                Case "Back_Btn_Lbl"
                    Main_Frm.BB_Cmd_Ttx.Text = "0"
                    VerifyOptKey()
                    Main_Frm.XBB_Cmd_Ttx.Text = "n"
                Case "Start_Btn_Lbl"
                    Main_Frm.SB_Cmd_Ttx.Text = "0"
                    VerifyOptKey()
                    Main_Frm.XSB_Cmd_Ttx.Text = "n"

                Case "Btn_A_Lbl"
                    Main_Frm.A_Cmd_Ttx.Text = "0"
                    VerifyOptKey()
                    Main_Frm.XA_Cmd_Ttx.Text = "n"
                Case "Btn_B_Lbl"
                    Main_Frm.B_Cmd_Ttx.Text = "0"
                    VerifyOptKey()
                    Main_Frm.XB_Cmd_Ttx.Text = "n"
                Case "Btn_X_Lbl"
                    Main_Frm.X_Cmd_Ttx.Text = "0"
                    VerifyOptKey()
                    Main_Frm.XX_Cmd_Ttx.Text = "n"
                Case "Btn_Y_Lbl"
                    Main_Frm.Y_Cmd_Ttx.Text = "0"
                    VerifyOptKey()
                    Main_Frm.XY_Cmd_Ttx.Text = "n"

            End Select

            ' As with a key press, the form closes after a reset even when SenderName matched no
            ' case.
            Me.Close()

        Catch ex As Exception
            ' The tag names this handler so an error report can be told apart from one raised in
            ' Load or KeyDown.
            Main_Frm.AlertERROR("ResetCommand_Lbl_Click()Keydetect_Frm", ex.Message & "--" & ex.GetType.ToString)
        End Try
    End Sub


End Class
