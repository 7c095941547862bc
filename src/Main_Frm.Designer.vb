Partial Class Main_Frm
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Main_Frm))
        Me.Start_Btn_Lbl = New System.Windows.Forms.Label()
        Me.Back_Btn_Lbl = New System.Windows.Forms.Label()
        Me.RightStick_Click_Lbl = New System.Windows.Forms.Label()
        Me.LeftStick_Click_Lbl = New System.Windows.Forms.Label()
        Me.SB_Cmd_Ttx = New System.Windows.Forms.Label()
        Me.BB_Cmd_Ttx = New System.Windows.Forms.Label()
        Me.Y_Cmd_Ttx = New System.Windows.Forms.Label()
        Me.X_Cmd_Ttx = New System.Windows.Forms.Label()
        Me.B_Cmd_Ttx = New System.Windows.Forms.Label()
        Me.A_Cmd_Ttx = New System.Windows.Forms.Label()
        Me.BP_Right_Cmd_Ttx = New System.Windows.Forms.Label()
        Me.BP_Left_Cmd_Ttx = New System.Windows.Forms.Label()
        Me.TG_Right_Cmd_Ttx = New System.Windows.Forms.Label()
        Me.TG_Left_Cmd_Ttx = New System.Windows.Forms.Label()
        Me.DP_Right_Cmd_Ttx = New System.Windows.Forms.Label()
        Me.DP_Left_Cmd_Ttx = New System.Windows.Forms.Label()
        Me.DP_Down_Cmd_Ttx = New System.Windows.Forms.Label()
        Me.DP_Up_Cmd_Ttx = New System.Windows.Forms.Label()
        Me.RS_Click_Cmd_Ttx = New System.Windows.Forms.Label()
        Me.RS_Right_Cmd_Ttx = New System.Windows.Forms.Label()
        Me.RS_Left_Cmd_Ttx = New System.Windows.Forms.Label()
        Me.RS_Down_Cmd_Ttx = New System.Windows.Forms.Label()
        Me.RS_Up_Cmd_Ttx = New System.Windows.Forms.Label()
        Me.LS_Right_Cmd_Ttx = New System.Windows.Forms.Label()
        Me.LS_Click_Cmd_Ttx = New System.Windows.Forms.Label()
        Me.LS_Left_Cmd_Ttx = New System.Windows.Forms.Label()
        Me.LS_Down_Cmd_Ttx = New System.Windows.Forms.Label()
        Me.LS_Up_Cmd_Ttx = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Trigger_Val_Txt = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Dpad_Val_Txt = New System.Windows.Forms.TextBox()
        Me.Buttons_Val_Txt = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Bumper_Val_Txt = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.ABXY_Val_Txt = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Handle_Txt = New System.Windows.Forms.TextBox()
        Me.Stick_Left_Val_Txt = New System.Windows.Forms.TextBox()
        Me.Stick_Right_Val_Txt = New System.Windows.Forms.TextBox()
        Me.Bumper_Right_Lbl = New System.Windows.Forms.Label()
        Me.Bumper_Left_Lbl = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Trigger_Right_Lbl = New System.Windows.Forms.Label()
        Me.Dpad_Down_Lbl = New System.Windows.Forms.Label()
        Me.Dpad_Right_Lbl = New System.Windows.Forms.Label()
        Me.Dpad_Up_Lbl = New System.Windows.Forms.Label()
        Me.RightStick_Right_Lbl = New System.Windows.Forms.Label()
        Me.RightStick_Left_Lbl = New System.Windows.Forms.Label()
        Me.RightStick_Up_Lbl = New System.Windows.Forms.Label()
        Me.RightStick_Down_Lbl = New System.Windows.Forms.Label()
        Me.LeftStick_Right_Lbl = New System.Windows.Forms.Label()
        Me.LeftStick_Left_Lbl = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Trigger_Left_Lbl = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Btn_Y_Lbl = New System.Windows.Forms.Label()
        Me.Btn_X_Lbl = New System.Windows.Forms.Label()
        Me.Btn_B_Lbl = New System.Windows.Forms.Label()
        Me.Btn_A_Lbl = New System.Windows.Forms.Label()
        Me.LeftStick_Up_Lbl = New System.Windows.Forms.Label()
        Me.Dpad_Left_Lbl = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.LeftStick_Down_Lbl = New System.Windows.Forms.Label()
        Me.ValueLabel8 = New System.Windows.Forms.Label()
        Me.ValueLabel7 = New System.Windows.Forms.Label()
        Me.ValueLabel6 = New System.Windows.Forms.Label()
        Me.ValueLabel5 = New System.Windows.Forms.Label()
        Me.ValueLabel4 = New System.Windows.Forms.Label()
        Me.ValueLabel3 = New System.Windows.Forms.Label()
        Me.ValueLabel2 = New System.Windows.Forms.Label()
        Me.ValueLabel1 = New System.Windows.Forms.Label()
        Me.Tools_Tools = New System.Windows.Forms.ToolStrip()
        Me.Main_Mnu = New System.Windows.Forms.ToolStripDropDownButton()
        Me.ErrorsLog_Mnu = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.Quit_Mnu = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.Config_Mnu = New System.Windows.Forms.ToolStripDropDownButton()
        Me.OpenConfig_Mnu = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ConfigNew_Mnu = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.SaveConfig_Mnu = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.ModifyFileValue_Mnu = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.Vibrate_Mnu = New System.Windows.Forms.ToolStripButton()
        Me.RefreshTimer = New System.Windows.Forms.Timer(Me.components)
        Me.Config_Lst = New System.Windows.Forms.ListBox()
        Me.XSB_Cmd_Ttx = New System.Windows.Forms.Label()
        Me.XBB_Cmd_Ttx = New System.Windows.Forms.Label()
        Me.XY_Cmd_Ttx = New System.Windows.Forms.Label()
        Me.XX_Cmd_Ttx = New System.Windows.Forms.Label()
        Me.XB_Cmd_Ttx = New System.Windows.Forms.Label()
        Me.XA_Cmd_Ttx = New System.Windows.Forms.Label()
        Me.XBP_Right_Cmd_Ttx = New System.Windows.Forms.Label()
        Me.XBP_Left_Cmd_Ttx = New System.Windows.Forms.Label()
        Me.XTG_Right_Cmd_Ttx = New System.Windows.Forms.Label()
        Me.XTG_Left_Cmd_Ttx = New System.Windows.Forms.Label()
        Me.XDP_Right_Cmd_Ttx = New System.Windows.Forms.Label()
        Me.XDP_Left_Cmd_Ttx = New System.Windows.Forms.Label()
        Me.XDP_Down_Cmd_Ttx = New System.Windows.Forms.Label()
        Me.XDP_Up_Cmd_Ttx = New System.Windows.Forms.Label()
        Me.XRS_Click_Cmd_Ttx = New System.Windows.Forms.Label()
        Me.XRS_Right_Cmd_Ttx = New System.Windows.Forms.Label()
        Me.XRS_Left_Cmd_Ttx = New System.Windows.Forms.Label()
        Me.XRS_Down_Cmd_Ttx = New System.Windows.Forms.Label()
        Me.XRS_Up_Cmd_Ttx = New System.Windows.Forms.Label()
        Me.XLS_Right_Cmd_Ttx = New System.Windows.Forms.Label()
        Me.XLS_Click_Cmd_Ttx = New System.Windows.Forms.Label()
        Me.XLS_Left_Cmd_Ttx = New System.Windows.Forms.Label()
        Me.XLS_Down_Cmd_Ttx = New System.Windows.Forms.Label()
        Me.XLS_Up_Cmd_Ttx = New System.Windows.Forms.Label()
        Me.XConfig_Lst = New System.Windows.Forms.ListBox()
        Me.CursorPosition_Lbl = New System.Windows.Forms.Label()
        Me.MouseActive_Chk = New System.Windows.Forms.CheckBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.SpeedMouse_Txt = New System.Windows.Forms.TextBox()
        Me.Update_Mnu = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.Tools_Tools.SuspendLayout()
        Me.SuspendLayout()
        '
        'Start_Btn_Lbl
        '
        Me.Start_Btn_Lbl.AutoSize = True
        Me.Start_Btn_Lbl.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Start_Btn_Lbl.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Start_Btn_Lbl.ForeColor = System.Drawing.Color.Lime
        Me.Start_Btn_Lbl.Location = New System.Drawing.Point(268, 211)
        Me.Start_Btn_Lbl.Name = "Start_Btn_Lbl"
        Me.Start_Btn_Lbl.Size = New System.Drawing.Size(17, 16)
        Me.Start_Btn_Lbl.TabIndex = 163
        Me.Start_Btn_Lbl.Text = "█"
        '
        'Back_Btn_Lbl
        '
        Me.Back_Btn_Lbl.AutoSize = True
        Me.Back_Btn_Lbl.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Back_Btn_Lbl.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Back_Btn_Lbl.ForeColor = System.Drawing.Color.Lime
        Me.Back_Btn_Lbl.Location = New System.Drawing.Point(224, 211)
        Me.Back_Btn_Lbl.Name = "Back_Btn_Lbl"
        Me.Back_Btn_Lbl.Size = New System.Drawing.Size(17, 16)
        Me.Back_Btn_Lbl.TabIndex = 162
        Me.Back_Btn_Lbl.Text = "█"
        '
        'RightStick_Click_Lbl
        '
        Me.RightStick_Click_Lbl.AutoSize = True
        Me.RightStick_Click_Lbl.BackColor = System.Drawing.Color.Black
        Me.RightStick_Click_Lbl.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RightStick_Click_Lbl.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RightStick_Click_Lbl.ForeColor = System.Drawing.Color.Lime
        Me.RightStick_Click_Lbl.Location = New System.Drawing.Point(148, 91)
        Me.RightStick_Click_Lbl.Name = "RightStick_Click_Lbl"
        Me.RightStick_Click_Lbl.Size = New System.Drawing.Size(28, 40)
        Me.RightStick_Click_Lbl.TabIndex = 161
        Me.RightStick_Click_Lbl.Text = "●"
        Me.RightStick_Click_Lbl.UseCompatibleTextRendering = True
        '
        'LeftStick_Click_Lbl
        '
        Me.LeftStick_Click_Lbl.AutoSize = True
        Me.LeftStick_Click_Lbl.BackColor = System.Drawing.Color.Black
        Me.LeftStick_Click_Lbl.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LeftStick_Click_Lbl.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LeftStick_Click_Lbl.ForeColor = System.Drawing.Color.Lime
        Me.LeftStick_Click_Lbl.Location = New System.Drawing.Point(41, 92)
        Me.LeftStick_Click_Lbl.Name = "LeftStick_Click_Lbl"
        Me.LeftStick_Click_Lbl.Size = New System.Drawing.Size(28, 40)
        Me.LeftStick_Click_Lbl.TabIndex = 160
        Me.LeftStick_Click_Lbl.Text = "●"
        Me.LeftStick_Click_Lbl.UseCompatibleTextRendering = True
        '
        'SB_Cmd_Ttx
        '
        Me.SB_Cmd_Ttx.AutoSize = True
        Me.SB_Cmd_Ttx.ForeColor = System.Drawing.Color.LightSteelBlue
        Me.SB_Cmd_Ttx.Location = New System.Drawing.Point(428, 298)
        Me.SB_Cmd_Ttx.Name = "SB_Cmd_Ttx"
        Me.SB_Cmd_Ttx.Size = New System.Drawing.Size(13, 13)
        Me.SB_Cmd_Ttx.TabIndex = 159
        Me.SB_Cmd_Ttx.Text = "0"
        '
        'BB_Cmd_Ttx
        '
        Me.BB_Cmd_Ttx.AutoSize = True
        Me.BB_Cmd_Ttx.ForeColor = System.Drawing.Color.LightSteelBlue
        Me.BB_Cmd_Ttx.Location = New System.Drawing.Point(391, 298)
        Me.BB_Cmd_Ttx.Name = "BB_Cmd_Ttx"
        Me.BB_Cmd_Ttx.Size = New System.Drawing.Size(13, 13)
        Me.BB_Cmd_Ttx.TabIndex = 158
        Me.BB_Cmd_Ttx.Text = "0"
        '
        'Y_Cmd_Ttx
        '
        Me.Y_Cmd_Ttx.AutoSize = True
        Me.Y_Cmd_Ttx.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Y_Cmd_Ttx.Location = New System.Drawing.Point(354, 298)
        Me.Y_Cmd_Ttx.Name = "Y_Cmd_Ttx"
        Me.Y_Cmd_Ttx.Size = New System.Drawing.Size(13, 13)
        Me.Y_Cmd_Ttx.TabIndex = 157
        Me.Y_Cmd_Ttx.Text = "0"
        '
        'X_Cmd_Ttx
        '
        Me.X_Cmd_Ttx.AutoSize = True
        Me.X_Cmd_Ttx.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.X_Cmd_Ttx.Location = New System.Drawing.Point(317, 298)
        Me.X_Cmd_Ttx.Name = "X_Cmd_Ttx"
        Me.X_Cmd_Ttx.Size = New System.Drawing.Size(13, 13)
        Me.X_Cmd_Ttx.TabIndex = 156
        Me.X_Cmd_Ttx.Text = "0"
        '
        'B_Cmd_Ttx
        '
        Me.B_Cmd_Ttx.AutoSize = True
        Me.B_Cmd_Ttx.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.B_Cmd_Ttx.Location = New System.Drawing.Point(280, 298)
        Me.B_Cmd_Ttx.Name = "B_Cmd_Ttx"
        Me.B_Cmd_Ttx.Size = New System.Drawing.Size(13, 13)
        Me.B_Cmd_Ttx.TabIndex = 155
        Me.B_Cmd_Ttx.Text = "0"
        '
        'A_Cmd_Ttx
        '
        Me.A_Cmd_Ttx.AutoSize = True
        Me.A_Cmd_Ttx.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.A_Cmd_Ttx.Location = New System.Drawing.Point(243, 298)
        Me.A_Cmd_Ttx.Name = "A_Cmd_Ttx"
        Me.A_Cmd_Ttx.Size = New System.Drawing.Size(13, 13)
        Me.A_Cmd_Ttx.TabIndex = 154
        Me.A_Cmd_Ttx.Text = "0"
        '
        'BP_Right_Cmd_Ttx
        '
        Me.BP_Right_Cmd_Ttx.AutoSize = True
        Me.BP_Right_Cmd_Ttx.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BP_Right_Cmd_Ttx.Location = New System.Drawing.Point(206, 298)
        Me.BP_Right_Cmd_Ttx.Name = "BP_Right_Cmd_Ttx"
        Me.BP_Right_Cmd_Ttx.Size = New System.Drawing.Size(13, 13)
        Me.BP_Right_Cmd_Ttx.TabIndex = 153
        Me.BP_Right_Cmd_Ttx.Text = "0"
        '
        'BP_Left_Cmd_Ttx
        '
        Me.BP_Left_Cmd_Ttx.AutoSize = True
        Me.BP_Left_Cmd_Ttx.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BP_Left_Cmd_Ttx.Location = New System.Drawing.Point(170, 298)
        Me.BP_Left_Cmd_Ttx.Name = "BP_Left_Cmd_Ttx"
        Me.BP_Left_Cmd_Ttx.Size = New System.Drawing.Size(13, 13)
        Me.BP_Left_Cmd_Ttx.TabIndex = 152
        Me.BP_Left_Cmd_Ttx.Text = "0"
        '
        'TG_Right_Cmd_Ttx
        '
        Me.TG_Right_Cmd_Ttx.AutoSize = True
        Me.TG_Right_Cmd_Ttx.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TG_Right_Cmd_Ttx.Location = New System.Drawing.Point(132, 298)
        Me.TG_Right_Cmd_Ttx.Name = "TG_Right_Cmd_Ttx"
        Me.TG_Right_Cmd_Ttx.Size = New System.Drawing.Size(13, 13)
        Me.TG_Right_Cmd_Ttx.TabIndex = 151
        Me.TG_Right_Cmd_Ttx.Text = "0"
        '
        'TG_Left_Cmd_Ttx
        '
        Me.TG_Left_Cmd_Ttx.AutoSize = True
        Me.TG_Left_Cmd_Ttx.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TG_Left_Cmd_Ttx.Location = New System.Drawing.Point(95, 298)
        Me.TG_Left_Cmd_Ttx.Name = "TG_Left_Cmd_Ttx"
        Me.TG_Left_Cmd_Ttx.Size = New System.Drawing.Size(13, 13)
        Me.TG_Left_Cmd_Ttx.TabIndex = 150
        Me.TG_Left_Cmd_Ttx.Text = "0"
        '
        'DP_Right_Cmd_Ttx
        '
        Me.DP_Right_Cmd_Ttx.AutoSize = True
        Me.DP_Right_Cmd_Ttx.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.DP_Right_Cmd_Ttx.Location = New System.Drawing.Point(58, 298)
        Me.DP_Right_Cmd_Ttx.Name = "DP_Right_Cmd_Ttx"
        Me.DP_Right_Cmd_Ttx.Size = New System.Drawing.Size(13, 13)
        Me.DP_Right_Cmd_Ttx.TabIndex = 149
        Me.DP_Right_Cmd_Ttx.Text = "0"
        '
        'DP_Left_Cmd_Ttx
        '
        Me.DP_Left_Cmd_Ttx.AutoSize = True
        Me.DP_Left_Cmd_Ttx.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.DP_Left_Cmd_Ttx.Location = New System.Drawing.Point(21, 298)
        Me.DP_Left_Cmd_Ttx.Name = "DP_Left_Cmd_Ttx"
        Me.DP_Left_Cmd_Ttx.Size = New System.Drawing.Size(13, 13)
        Me.DP_Left_Cmd_Ttx.TabIndex = 148
        Me.DP_Left_Cmd_Ttx.Text = "0"
        '
        'DP_Down_Cmd_Ttx
        '
        Me.DP_Down_Cmd_Ttx.AutoSize = True
        Me.DP_Down_Cmd_Ttx.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.DP_Down_Cmd_Ttx.Location = New System.Drawing.Point(428, 280)
        Me.DP_Down_Cmd_Ttx.Name = "DP_Down_Cmd_Ttx"
        Me.DP_Down_Cmd_Ttx.Size = New System.Drawing.Size(13, 13)
        Me.DP_Down_Cmd_Ttx.TabIndex = 147
        Me.DP_Down_Cmd_Ttx.Text = "0"
        '
        'DP_Up_Cmd_Ttx
        '
        Me.DP_Up_Cmd_Ttx.AutoSize = True
        Me.DP_Up_Cmd_Ttx.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.DP_Up_Cmd_Ttx.Location = New System.Drawing.Point(391, 280)
        Me.DP_Up_Cmd_Ttx.Name = "DP_Up_Cmd_Ttx"
        Me.DP_Up_Cmd_Ttx.Size = New System.Drawing.Size(13, 13)
        Me.DP_Up_Cmd_Ttx.TabIndex = 146
        Me.DP_Up_Cmd_Ttx.Text = "0"
        '
        'RS_Click_Cmd_Ttx
        '
        Me.RS_Click_Cmd_Ttx.AutoSize = True
        Me.RS_Click_Cmd_Ttx.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RS_Click_Cmd_Ttx.Location = New System.Drawing.Point(354, 280)
        Me.RS_Click_Cmd_Ttx.Name = "RS_Click_Cmd_Ttx"
        Me.RS_Click_Cmd_Ttx.Size = New System.Drawing.Size(13, 13)
        Me.RS_Click_Cmd_Ttx.TabIndex = 145
        Me.RS_Click_Cmd_Ttx.Text = "0"
        '
        'RS_Right_Cmd_Ttx
        '
        Me.RS_Right_Cmd_Ttx.AutoSize = True
        Me.RS_Right_Cmd_Ttx.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RS_Right_Cmd_Ttx.Location = New System.Drawing.Point(317, 280)
        Me.RS_Right_Cmd_Ttx.Name = "RS_Right_Cmd_Ttx"
        Me.RS_Right_Cmd_Ttx.Size = New System.Drawing.Size(13, 13)
        Me.RS_Right_Cmd_Ttx.TabIndex = 144
        Me.RS_Right_Cmd_Ttx.Text = "0"
        '
        'RS_Left_Cmd_Ttx
        '
        Me.RS_Left_Cmd_Ttx.AutoSize = True
        Me.RS_Left_Cmd_Ttx.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RS_Left_Cmd_Ttx.Location = New System.Drawing.Point(280, 280)
        Me.RS_Left_Cmd_Ttx.Name = "RS_Left_Cmd_Ttx"
        Me.RS_Left_Cmd_Ttx.Size = New System.Drawing.Size(13, 13)
        Me.RS_Left_Cmd_Ttx.TabIndex = 143
        Me.RS_Left_Cmd_Ttx.Text = "0"
        '
        'RS_Down_Cmd_Ttx
        '
        Me.RS_Down_Cmd_Ttx.AutoSize = True
        Me.RS_Down_Cmd_Ttx.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RS_Down_Cmd_Ttx.Location = New System.Drawing.Point(243, 280)
        Me.RS_Down_Cmd_Ttx.Name = "RS_Down_Cmd_Ttx"
        Me.RS_Down_Cmd_Ttx.Size = New System.Drawing.Size(13, 13)
        Me.RS_Down_Cmd_Ttx.TabIndex = 142
        Me.RS_Down_Cmd_Ttx.Text = "0"
        '
        'RS_Up_Cmd_Ttx
        '
        Me.RS_Up_Cmd_Ttx.AutoSize = True
        Me.RS_Up_Cmd_Ttx.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RS_Up_Cmd_Ttx.Location = New System.Drawing.Point(206, 280)
        Me.RS_Up_Cmd_Ttx.Name = "RS_Up_Cmd_Ttx"
        Me.RS_Up_Cmd_Ttx.Size = New System.Drawing.Size(13, 13)
        Me.RS_Up_Cmd_Ttx.TabIndex = 141
        Me.RS_Up_Cmd_Ttx.Text = "0"
        '
        'LS_Right_Cmd_Ttx
        '
        Me.LS_Right_Cmd_Ttx.AutoSize = True
        Me.LS_Right_Cmd_Ttx.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LS_Right_Cmd_Ttx.Location = New System.Drawing.Point(132, 280)
        Me.LS_Right_Cmd_Ttx.Name = "LS_Right_Cmd_Ttx"
        Me.LS_Right_Cmd_Ttx.Size = New System.Drawing.Size(13, 13)
        Me.LS_Right_Cmd_Ttx.TabIndex = 140
        Me.LS_Right_Cmd_Ttx.Text = "0"
        '
        'LS_Click_Cmd_Ttx
        '
        Me.LS_Click_Cmd_Ttx.AutoSize = True
        Me.LS_Click_Cmd_Ttx.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LS_Click_Cmd_Ttx.Location = New System.Drawing.Point(169, 280)
        Me.LS_Click_Cmd_Ttx.Name = "LS_Click_Cmd_Ttx"
        Me.LS_Click_Cmd_Ttx.Size = New System.Drawing.Size(13, 13)
        Me.LS_Click_Cmd_Ttx.TabIndex = 139
        Me.LS_Click_Cmd_Ttx.Text = "0"
        '
        'LS_Left_Cmd_Ttx
        '
        Me.LS_Left_Cmd_Ttx.AutoSize = True
        Me.LS_Left_Cmd_Ttx.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LS_Left_Cmd_Ttx.Location = New System.Drawing.Point(95, 280)
        Me.LS_Left_Cmd_Ttx.Name = "LS_Left_Cmd_Ttx"
        Me.LS_Left_Cmd_Ttx.Size = New System.Drawing.Size(13, 13)
        Me.LS_Left_Cmd_Ttx.TabIndex = 138
        Me.LS_Left_Cmd_Ttx.Text = "0"
        '
        'LS_Down_Cmd_Ttx
        '
        Me.LS_Down_Cmd_Ttx.AutoSize = True
        Me.LS_Down_Cmd_Ttx.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LS_Down_Cmd_Ttx.Location = New System.Drawing.Point(58, 280)
        Me.LS_Down_Cmd_Ttx.Name = "LS_Down_Cmd_Ttx"
        Me.LS_Down_Cmd_Ttx.Size = New System.Drawing.Size(13, 13)
        Me.LS_Down_Cmd_Ttx.TabIndex = 137
        Me.LS_Down_Cmd_Ttx.Text = "0"
        '
        'LS_Up_Cmd_Ttx
        '
        Me.LS_Up_Cmd_Ttx.AutoSize = True
        Me.LS_Up_Cmd_Ttx.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LS_Up_Cmd_Ttx.Location = New System.Drawing.Point(21, 280)
        Me.LS_Up_Cmd_Ttx.Name = "LS_Up_Cmd_Ttx"
        Me.LS_Up_Cmd_Ttx.Size = New System.Drawing.Size(13, 13)
        Me.LS_Up_Cmd_Ttx.TabIndex = 136
        Me.LS_Up_Cmd_Ttx.Text = "0"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label15.Location = New System.Drawing.Point(480, 332)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(59, 16)
        Me.Label15.TabIndex = 135
        Me.Label15.Text = "Trigger"
        '
        'Trigger_Val_Txt
        '
        Me.Trigger_Val_Txt.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Trigger_Val_Txt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Trigger_Val_Txt.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Trigger_Val_Txt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Trigger_Val_Txt.Location = New System.Drawing.Point(580, 329)
        Me.Trigger_Val_Txt.Name = "Trigger_Val_Txt"
        Me.Trigger_Val_Txt.Size = New System.Drawing.Size(44, 22)
        Me.Trigger_Val_Txt.TabIndex = 134
        Me.Trigger_Val_Txt.Text = "500"
        Me.Trigger_Val_Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label14.Location = New System.Drawing.Point(480, 300)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(52, 16)
        Me.Label14.TabIndex = 133
        Me.Label14.Text = "D-Pad"
        '
        'Dpad_Val_Txt
        '
        Me.Dpad_Val_Txt.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Dpad_Val_Txt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Dpad_Val_Txt.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dpad_Val_Txt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Dpad_Val_Txt.Location = New System.Drawing.Point(580, 297)
        Me.Dpad_Val_Txt.Name = "Dpad_Val_Txt"
        Me.Dpad_Val_Txt.Size = New System.Drawing.Size(44, 22)
        Me.Dpad_Val_Txt.TabIndex = 132
        Me.Dpad_Val_Txt.Text = "500"
        Me.Dpad_Val_Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Buttons_Val_Txt
        '
        Me.Buttons_Val_Txt.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Buttons_Val_Txt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Buttons_Val_Txt.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Buttons_Val_Txt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Buttons_Val_Txt.Location = New System.Drawing.Point(580, 265)
        Me.Buttons_Val_Txt.Name = "Buttons_Val_Txt"
        Me.Buttons_Val_Txt.Size = New System.Drawing.Size(44, 22)
        Me.Buttons_Val_Txt.TabIndex = 131
        Me.Buttons_Val_Txt.Text = "500"
        Me.Buttons_Val_Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label13.Location = New System.Drawing.Point(480, 268)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(59, 16)
        Me.Label13.TabIndex = 130
        Me.Label13.Text = "Buttons"
        '
        'Bumper_Val_Txt
        '
        Me.Bumper_Val_Txt.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Bumper_Val_Txt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Bumper_Val_Txt.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bumper_Val_Txt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Bumper_Val_Txt.Location = New System.Drawing.Point(580, 234)
        Me.Bumper_Val_Txt.Name = "Bumper_Val_Txt"
        Me.Bumper_Val_Txt.Size = New System.Drawing.Size(44, 22)
        Me.Bumper_Val_Txt.TabIndex = 129
        Me.Bumper_Val_Txt.Text = "500"
        Me.Bumper_Val_Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label12.Location = New System.Drawing.Point(480, 237)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(61, 16)
        Me.Label12.TabIndex = 128
        Me.Label12.Text = "Bumper"
        '
        'ABXY_Val_Txt
        '
        Me.ABXY_Val_Txt.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ABXY_Val_Txt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ABXY_Val_Txt.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ABXY_Val_Txt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ABXY_Val_Txt.Location = New System.Drawing.Point(580, 202)
        Me.ABXY_Val_Txt.Name = "ABXY_Val_Txt"
        Me.ABXY_Val_Txt.Size = New System.Drawing.Size(44, 22)
        Me.ABXY_Val_Txt.TabIndex = 127
        Me.ABXY_Val_Txt.Text = "500"
        Me.ABXY_Val_Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label11.Location = New System.Drawing.Point(480, 205)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(59, 16)
        Me.Label11.TabIndex = 126
        Me.Label11.Text = "A B X Y"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label10.Location = New System.Drawing.Point(480, 173)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(82, 16)
        Me.Label10.TabIndex = 125
        Me.Label10.Text = "Stick Right"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(480, 140)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(71, 16)
        Me.Label9.TabIndex = 124
        Me.Label9.Text = "Stick Left"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Label8.Location = New System.Drawing.Point(481, 105)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(151, 16)
        Me.Label8.TabIndex = 123
        Me.Label8.Text = "Value Keypress (ms)"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Label7.Location = New System.Drawing.Point(495, 38)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(116, 16)
        Me.Label7.TabIndex = 122
        Me.Label7.Text = "Handle Window"
        '
        'Handle_Txt
        '
        Me.Handle_Txt.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Handle_Txt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Handle_Txt.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Handle_Txt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Handle_Txt.Location = New System.Drawing.Point(483, 65)
        Me.Handle_Txt.Name = "Handle_Txt"
        Me.Handle_Txt.Size = New System.Drawing.Size(141, 22)
        Me.Handle_Txt.TabIndex = 121
        Me.Handle_Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Stick_Left_Val_Txt
        '
        Me.Stick_Left_Val_Txt.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Stick_Left_Val_Txt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Stick_Left_Val_Txt.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Stick_Left_Val_Txt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Stick_Left_Val_Txt.Location = New System.Drawing.Point(580, 137)
        Me.Stick_Left_Val_Txt.Name = "Stick_Left_Val_Txt"
        Me.Stick_Left_Val_Txt.Size = New System.Drawing.Size(44, 22)
        Me.Stick_Left_Val_Txt.TabIndex = 120
        Me.Stick_Left_Val_Txt.Text = "500"
        Me.Stick_Left_Val_Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Stick_Right_Val_Txt
        '
        Me.Stick_Right_Val_Txt.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Stick_Right_Val_Txt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Stick_Right_Val_Txt.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Stick_Right_Val_Txt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Stick_Right_Val_Txt.Location = New System.Drawing.Point(580, 170)
        Me.Stick_Right_Val_Txt.Name = "Stick_Right_Val_Txt"
        Me.Stick_Right_Val_Txt.Size = New System.Drawing.Size(44, 22)
        Me.Stick_Right_Val_Txt.TabIndex = 119
        Me.Stick_Right_Val_Txt.Text = "500"
        Me.Stick_Right_Val_Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Bumper_Right_Lbl
        '
        Me.Bumper_Right_Lbl.AutoSize = True
        Me.Bumper_Right_Lbl.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Bumper_Right_Lbl.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bumper_Right_Lbl.ForeColor = System.Drawing.Color.Lime
        Me.Bumper_Right_Lbl.Location = New System.Drawing.Point(167, 211)
        Me.Bumper_Right_Lbl.Name = "Bumper_Right_Lbl"
        Me.Bumper_Right_Lbl.Size = New System.Drawing.Size(17, 16)
        Me.Bumper_Right_Lbl.TabIndex = 118
        Me.Bumper_Right_Lbl.Text = "█"
        '
        'Bumper_Left_Lbl
        '
        Me.Bumper_Left_Lbl.AutoSize = True
        Me.Bumper_Left_Lbl.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Bumper_Left_Lbl.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bumper_Left_Lbl.ForeColor = System.Drawing.Color.Lime
        Me.Bumper_Left_Lbl.Location = New System.Drawing.Point(123, 211)
        Me.Bumper_Left_Lbl.Name = "Bumper_Left_Lbl"
        Me.Bumper_Left_Lbl.Size = New System.Drawing.Size(17, 16)
        Me.Bumper_Left_Lbl.TabIndex = 117
        Me.Bumper_Left_Lbl.Text = "█"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Yellow
        Me.Label6.Location = New System.Drawing.Point(123, 170)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(61, 16)
        Me.Label6.TabIndex = 116
        Me.Label6.Text = "Bumper"
        '
        'Trigger_Right_Lbl
        '
        Me.Trigger_Right_Lbl.AutoSize = True
        Me.Trigger_Right_Lbl.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Trigger_Right_Lbl.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Trigger_Right_Lbl.ForeColor = System.Drawing.Color.Lime
        Me.Trigger_Right_Lbl.Location = New System.Drawing.Point(68, 211)
        Me.Trigger_Right_Lbl.Name = "Trigger_Right_Lbl"
        Me.Trigger_Right_Lbl.Size = New System.Drawing.Size(17, 16)
        Me.Trigger_Right_Lbl.TabIndex = 115
        Me.Trigger_Right_Lbl.Text = "█"
        '
        'Dpad_Down_Lbl
        '
        Me.Dpad_Down_Lbl.AutoSize = True
        Me.Dpad_Down_Lbl.BackColor = System.Drawing.Color.Black
        Me.Dpad_Down_Lbl.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Dpad_Down_Lbl.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dpad_Down_Lbl.ForeColor = System.Drawing.Color.Lime
        Me.Dpad_Down_Lbl.Location = New System.Drawing.Point(252, 128)
        Me.Dpad_Down_Lbl.Name = "Dpad_Down_Lbl"
        Me.Dpad_Down_Lbl.Size = New System.Drawing.Size(17, 16)
        Me.Dpad_Down_Lbl.TabIndex = 114
        Me.Dpad_Down_Lbl.Text = "▀"
        '
        'Dpad_Right_Lbl
        '
        Me.Dpad_Right_Lbl.AutoSize = True
        Me.Dpad_Right_Lbl.BackColor = System.Drawing.Color.Black
        Me.Dpad_Right_Lbl.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Dpad_Right_Lbl.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dpad_Right_Lbl.ForeColor = System.Drawing.Color.Lime
        Me.Dpad_Right_Lbl.Location = New System.Drawing.Point(278, 105)
        Me.Dpad_Right_Lbl.Name = "Dpad_Right_Lbl"
        Me.Dpad_Right_Lbl.Size = New System.Drawing.Size(17, 16)
        Me.Dpad_Right_Lbl.TabIndex = 113
        Me.Dpad_Right_Lbl.Text = "▀"
        '
        'Dpad_Up_Lbl
        '
        Me.Dpad_Up_Lbl.AutoSize = True
        Me.Dpad_Up_Lbl.BackColor = System.Drawing.Color.Black
        Me.Dpad_Up_Lbl.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Dpad_Up_Lbl.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dpad_Up_Lbl.ForeColor = System.Drawing.Color.Lime
        Me.Dpad_Up_Lbl.Location = New System.Drawing.Point(252, 82)
        Me.Dpad_Up_Lbl.Name = "Dpad_Up_Lbl"
        Me.Dpad_Up_Lbl.Size = New System.Drawing.Size(17, 16)
        Me.Dpad_Up_Lbl.TabIndex = 112
        Me.Dpad_Up_Lbl.Text = "▀"
        '
        'RightStick_Right_Lbl
        '
        Me.RightStick_Right_Lbl.AutoSize = True
        Me.RightStick_Right_Lbl.BackColor = System.Drawing.Color.Black
        Me.RightStick_Right_Lbl.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RightStick_Right_Lbl.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RightStick_Right_Lbl.ForeColor = System.Drawing.Color.Lime
        Me.RightStick_Right_Lbl.Location = New System.Drawing.Point(178, 100)
        Me.RightStick_Right_Lbl.Name = "RightStick_Right_Lbl"
        Me.RightStick_Right_Lbl.Size = New System.Drawing.Size(24, 18)
        Me.RightStick_Right_Lbl.TabIndex = 111
        Me.RightStick_Right_Lbl.Text = "►"
        '
        'RightStick_Left_Lbl
        '
        Me.RightStick_Left_Lbl.AutoSize = True
        Me.RightStick_Left_Lbl.BackColor = System.Drawing.Color.Black
        Me.RightStick_Left_Lbl.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RightStick_Left_Lbl.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RightStick_Left_Lbl.ForeColor = System.Drawing.Color.Lime
        Me.RightStick_Left_Lbl.Location = New System.Drawing.Point(123, 100)
        Me.RightStick_Left_Lbl.Name = "RightStick_Left_Lbl"
        Me.RightStick_Left_Lbl.Size = New System.Drawing.Size(24, 18)
        Me.RightStick_Left_Lbl.TabIndex = 110
        Me.RightStick_Left_Lbl.Text = "◄"
        '
        'RightStick_Up_Lbl
        '
        Me.RightStick_Up_Lbl.AutoSize = True
        Me.RightStick_Up_Lbl.BackColor = System.Drawing.Color.Black
        Me.RightStick_Up_Lbl.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RightStick_Up_Lbl.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RightStick_Up_Lbl.ForeColor = System.Drawing.Color.Lime
        Me.RightStick_Up_Lbl.Location = New System.Drawing.Point(151, 75)
        Me.RightStick_Up_Lbl.Name = "RightStick_Up_Lbl"
        Me.RightStick_Up_Lbl.Size = New System.Drawing.Size(24, 18)
        Me.RightStick_Up_Lbl.TabIndex = 109
        Me.RightStick_Up_Lbl.Text = "▲"
        '
        'RightStick_Down_Lbl
        '
        Me.RightStick_Down_Lbl.AutoSize = True
        Me.RightStick_Down_Lbl.BackColor = System.Drawing.Color.Black
        Me.RightStick_Down_Lbl.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RightStick_Down_Lbl.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RightStick_Down_Lbl.ForeColor = System.Drawing.Color.Lime
        Me.RightStick_Down_Lbl.Location = New System.Drawing.Point(151, 126)
        Me.RightStick_Down_Lbl.Name = "RightStick_Down_Lbl"
        Me.RightStick_Down_Lbl.Size = New System.Drawing.Size(24, 18)
        Me.RightStick_Down_Lbl.TabIndex = 108
        Me.RightStick_Down_Lbl.Text = "▼"
        '
        'LeftStick_Right_Lbl
        '
        Me.LeftStick_Right_Lbl.AutoSize = True
        Me.LeftStick_Right_Lbl.BackColor = System.Drawing.Color.Black
        Me.LeftStick_Right_Lbl.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LeftStick_Right_Lbl.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LeftStick_Right_Lbl.ForeColor = System.Drawing.Color.Lime
        Me.LeftStick_Right_Lbl.Location = New System.Drawing.Point(72, 100)
        Me.LeftStick_Right_Lbl.Name = "LeftStick_Right_Lbl"
        Me.LeftStick_Right_Lbl.Size = New System.Drawing.Size(24, 18)
        Me.LeftStick_Right_Lbl.TabIndex = 107
        Me.LeftStick_Right_Lbl.Text = "►"
        '
        'LeftStick_Left_Lbl
        '
        Me.LeftStick_Left_Lbl.AutoSize = True
        Me.LeftStick_Left_Lbl.BackColor = System.Drawing.Color.Black
        Me.LeftStick_Left_Lbl.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LeftStick_Left_Lbl.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LeftStick_Left_Lbl.ForeColor = System.Drawing.Color.Lime
        Me.LeftStick_Left_Lbl.Location = New System.Drawing.Point(17, 100)
        Me.LeftStick_Left_Lbl.Name = "LeftStick_Left_Lbl"
        Me.LeftStick_Left_Lbl.Size = New System.Drawing.Size(24, 18)
        Me.LeftStick_Left_Lbl.TabIndex = 106
        Me.LeftStick_Left_Lbl.Text = "◄"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Yellow
        Me.Label2.Location = New System.Drawing.Point(224, 170)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(59, 16)
        Me.Label2.TabIndex = 105
        Me.Label2.Text = "Buttons"
        '
        'Trigger_Left_Lbl
        '
        Me.Trigger_Left_Lbl.AutoSize = True
        Me.Trigger_Left_Lbl.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Trigger_Left_Lbl.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Trigger_Left_Lbl.ForeColor = System.Drawing.Color.Lime
        Me.Trigger_Left_Lbl.Location = New System.Drawing.Point(23, 211)
        Me.Trigger_Left_Lbl.Name = "Trigger_Left_Lbl"
        Me.Trigger_Left_Lbl.Size = New System.Drawing.Size(17, 16)
        Me.Trigger_Left_Lbl.TabIndex = 104
        Me.Trigger_Left_Lbl.Text = "█"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Yellow
        Me.Label1.Location = New System.Drawing.Point(22, 170)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(59, 16)
        Me.Label1.TabIndex = 103
        Me.Label1.Text = "Trigger"
        '
        'Btn_Y_Lbl
        '
        Me.Btn_Y_Lbl.AutoSize = True
        Me.Btn_Y_Lbl.BackColor = System.Drawing.Color.Transparent
        Me.Btn_Y_Lbl.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Y_Lbl.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Y_Lbl.ForeColor = System.Drawing.Color.Lime
        Me.Btn_Y_Lbl.Location = New System.Drawing.Point(366, 133)
        Me.Btn_Y_Lbl.Name = "Btn_Y_Lbl"
        Me.Btn_Y_Lbl.Size = New System.Drawing.Size(40, 40)
        Me.Btn_Y_Lbl.TabIndex = 102
        Me.Btn_Y_Lbl.Text = "Y"
        '
        'Btn_X_Lbl
        '
        Me.Btn_X_Lbl.AutoSize = True
        Me.Btn_X_Lbl.BackColor = System.Drawing.Color.Transparent
        Me.Btn_X_Lbl.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_X_Lbl.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_X_Lbl.ForeColor = System.Drawing.Color.Lime
        Me.Btn_X_Lbl.Location = New System.Drawing.Point(320, 171)
        Me.Btn_X_Lbl.Name = "Btn_X_Lbl"
        Me.Btn_X_Lbl.Size = New System.Drawing.Size(40, 40)
        Me.Btn_X_Lbl.TabIndex = 101
        Me.Btn_X_Lbl.Text = "X"
        '
        'Btn_B_Lbl
        '
        Me.Btn_B_Lbl.AutoSize = True
        Me.Btn_B_Lbl.BackColor = System.Drawing.Color.Transparent
        Me.Btn_B_Lbl.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_B_Lbl.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_B_Lbl.ForeColor = System.Drawing.Color.Lime
        Me.Btn_B_Lbl.Location = New System.Drawing.Point(412, 171)
        Me.Btn_B_Lbl.Name = "Btn_B_Lbl"
        Me.Btn_B_Lbl.Size = New System.Drawing.Size(40, 40)
        Me.Btn_B_Lbl.TabIndex = 100
        Me.Btn_B_Lbl.Text = "B"
        '
        'Btn_A_Lbl
        '
        Me.Btn_A_Lbl.AutoSize = True
        Me.Btn_A_Lbl.BackColor = System.Drawing.Color.Transparent
        Me.Btn_A_Lbl.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_A_Lbl.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_A_Lbl.ForeColor = System.Drawing.Color.Lime
        Me.Btn_A_Lbl.Location = New System.Drawing.Point(366, 220)
        Me.Btn_A_Lbl.Name = "Btn_A_Lbl"
        Me.Btn_A_Lbl.Size = New System.Drawing.Size(40, 40)
        Me.Btn_A_Lbl.TabIndex = 99
        Me.Btn_A_Lbl.Text = "A"
        '
        'LeftStick_Up_Lbl
        '
        Me.LeftStick_Up_Lbl.AutoSize = True
        Me.LeftStick_Up_Lbl.BackColor = System.Drawing.Color.Black
        Me.LeftStick_Up_Lbl.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LeftStick_Up_Lbl.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LeftStick_Up_Lbl.ForeColor = System.Drawing.Color.Lime
        Me.LeftStick_Up_Lbl.Location = New System.Drawing.Point(45, 75)
        Me.LeftStick_Up_Lbl.Name = "LeftStick_Up_Lbl"
        Me.LeftStick_Up_Lbl.Size = New System.Drawing.Size(24, 18)
        Me.LeftStick_Up_Lbl.TabIndex = 98
        Me.LeftStick_Up_Lbl.Text = "▲"
        '
        'Dpad_Left_Lbl
        '
        Me.Dpad_Left_Lbl.AutoSize = True
        Me.Dpad_Left_Lbl.BackColor = System.Drawing.Color.Black
        Me.Dpad_Left_Lbl.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Dpad_Left_Lbl.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dpad_Left_Lbl.ForeColor = System.Drawing.Color.Lime
        Me.Dpad_Left_Lbl.Location = New System.Drawing.Point(224, 105)
        Me.Dpad_Left_Lbl.Name = "Dpad_Left_Lbl"
        Me.Dpad_Left_Lbl.Size = New System.Drawing.Size(17, 16)
        Me.Dpad_Left_Lbl.TabIndex = 97
        Me.Dpad_Left_Lbl.Text = "▀"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Yellow
        Me.Label5.Location = New System.Drawing.Point(235, 38)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(51, 16)
        Me.Label5.TabIndex = 96
        Me.Label5.Text = "D-pad"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Yellow
        Me.Label4.Location = New System.Drawing.Point(22, 38)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(69, 16)
        Me.Label4.TabIndex = 95
        Me.Label4.Text = "Left stick"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Yellow
        Me.Label3.Location = New System.Drawing.Point(122, 38)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(80, 16)
        Me.Label3.TabIndex = 94
        Me.Label3.Text = "Right stick"
        '
        'LeftStick_Down_Lbl
        '
        Me.LeftStick_Down_Lbl.AutoSize = True
        Me.LeftStick_Down_Lbl.BackColor = System.Drawing.Color.Black
        Me.LeftStick_Down_Lbl.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LeftStick_Down_Lbl.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LeftStick_Down_Lbl.ForeColor = System.Drawing.Color.Lime
        Me.LeftStick_Down_Lbl.Location = New System.Drawing.Point(45, 126)
        Me.LeftStick_Down_Lbl.Name = "LeftStick_Down_Lbl"
        Me.LeftStick_Down_Lbl.Size = New System.Drawing.Size(24, 18)
        Me.LeftStick_Down_Lbl.TabIndex = 93
        Me.LeftStick_Down_Lbl.Text = "▼"
        '
        'ValueLabel8
        '
        Me.ValueLabel8.AutoSize = True
        Me.ValueLabel8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ValueLabel8.Location = New System.Drawing.Point(245, 248)
        Me.ValueLabel8.Name = "ValueLabel8"
        Me.ValueLabel8.Size = New System.Drawing.Size(37, 13)
        Me.ValueLabel8.TabIndex = 91
        Me.ValueLabel8.Text = "65537"
        '
        'ValueLabel7
        '
        Me.ValueLabel7.AutoSize = True
        Me.ValueLabel7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ValueLabel7.Location = New System.Drawing.Point(174, 248)
        Me.ValueLabel7.Name = "ValueLabel7"
        Me.ValueLabel7.Size = New System.Drawing.Size(37, 13)
        Me.ValueLabel7.TabIndex = 90
        Me.ValueLabel7.Text = "65537"
        '
        'ValueLabel6
        '
        Me.ValueLabel6.AutoSize = True
        Me.ValueLabel6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ValueLabel6.Location = New System.Drawing.Point(100, 248)
        Me.ValueLabel6.Name = "ValueLabel6"
        Me.ValueLabel6.Size = New System.Drawing.Size(37, 13)
        Me.ValueLabel6.TabIndex = 89
        Me.ValueLabel6.Text = "65537"
        '
        'ValueLabel5
        '
        Me.ValueLabel5.AutoSize = True
        Me.ValueLabel5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ValueLabel5.Location = New System.Drawing.Point(24, 248)
        Me.ValueLabel5.Name = "ValueLabel5"
        Me.ValueLabel5.Size = New System.Drawing.Size(37, 13)
        Me.ValueLabel5.TabIndex = 88
        Me.ValueLabel5.Text = "65537"
        '
        'ValueLabel4
        '
        Me.ValueLabel4.AutoSize = True
        Me.ValueLabel4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ValueLabel4.Location = New System.Drawing.Point(179, 135)
        Me.ValueLabel4.Name = "ValueLabel4"
        Me.ValueLabel4.Size = New System.Drawing.Size(37, 13)
        Me.ValueLabel4.TabIndex = 87
        Me.ValueLabel4.Text = "65537"
        '
        'ValueLabel3
        '
        Me.ValueLabel3.AutoSize = True
        Me.ValueLabel3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ValueLabel3.Location = New System.Drawing.Point(111, 76)
        Me.ValueLabel3.Name = "ValueLabel3"
        Me.ValueLabel3.Size = New System.Drawing.Size(37, 13)
        Me.ValueLabel3.TabIndex = 86
        Me.ValueLabel3.Text = "65537"
        '
        'ValueLabel2
        '
        Me.ValueLabel2.AutoSize = True
        Me.ValueLabel2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ValueLabel2.Location = New System.Drawing.Point(70, 135)
        Me.ValueLabel2.Name = "ValueLabel2"
        Me.ValueLabel2.Size = New System.Drawing.Size(37, 13)
        Me.ValueLabel2.TabIndex = 85
        Me.ValueLabel2.Text = "65537"
        '
        'ValueLabel1
        '
        Me.ValueLabel1.AutoSize = True
        Me.ValueLabel1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ValueLabel1.Location = New System.Drawing.Point(5, 76)
        Me.ValueLabel1.Name = "ValueLabel1"
        Me.ValueLabel1.Size = New System.Drawing.Size(37, 13)
        Me.ValueLabel1.TabIndex = 84
        Me.ValueLabel1.Text = "65537"
        '
        'Tools_Tools
        '
        Me.Tools_Tools.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Tools_Tools.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.Tools_Tools.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Main_Mnu, Me.ToolStripSeparator1, Me.Config_Mnu, Me.ToolStripSeparator4, Me.ModifyFileValue_Mnu, Me.ToolStripSeparator5, Me.Vibrate_Mnu})
        Me.Tools_Tools.Location = New System.Drawing.Point(0, 0)
        Me.Tools_Tools.Name = "Tools_Tools"
        Me.Tools_Tools.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.Tools_Tools.Size = New System.Drawing.Size(644, 25)
        Me.Tools_Tools.TabIndex = 164
        Me.Tools_Tools.Text = "ToolStrip1"
        '
        'Main_Mnu
        '
        Me.Main_Mnu.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.Main_Mnu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ErrorsLog_Mnu, Me.ToolStripSeparator6, Me.Update_Mnu, Me.ToolStripSeparator7, Me.Quit_Mnu})
        Me.Main_Mnu.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Main_Mnu.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Main_Mnu.Image = CType(resources.GetObject("Main_Mnu.Image"), System.Drawing.Image)
        Me.Main_Mnu.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Main_Mnu.Name = "Main_Mnu"
        Me.Main_Mnu.Size = New System.Drawing.Size(56, 22)
        Me.Main_Mnu.Text = "Menu"
        '
        'ErrorsLog_Mnu
        '
        Me.ErrorsLog_Mnu.Name = "ErrorsLog_Mnu"
        Me.ErrorsLog_Mnu.Size = New System.Drawing.Size(180, 22)
        Me.ErrorsLog_Mnu.Text = "Errors Log"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(177, 6)
        '
        'Quit_Mnu
        '
        Me.Quit_Mnu.Name = "Quit_Mnu"
        Me.Quit_Mnu.Size = New System.Drawing.Size(180, 22)
        Me.Quit_Mnu.Text = "Quit"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'Config_Mnu
        '
        Me.Config_Mnu.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.Config_Mnu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OpenConfig_Mnu, Me.ToolStripSeparator2, Me.ConfigNew_Mnu, Me.ToolStripSeparator3, Me.SaveConfig_Mnu})
        Me.Config_Mnu.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Config_Mnu.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Config_Mnu.Image = CType(resources.GetObject("Config_Mnu.Image"), System.Drawing.Image)
        Me.Config_Mnu.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Config_Mnu.Name = "Config_Mnu"
        Me.Config_Mnu.Size = New System.Drawing.Size(69, 22)
        Me.Config_Mnu.Text = "Configs"
        '
        'OpenConfig_Mnu
        '
        Me.OpenConfig_Mnu.Name = "OpenConfig_Mnu"
        Me.OpenConfig_Mnu.Size = New System.Drawing.Size(201, 22)
        Me.OpenConfig_Mnu.Text = "Open Config"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(198, 6)
        '
        'ConfigNew_Mnu
        '
        Me.ConfigNew_Mnu.Name = "ConfigNew_Mnu"
        Me.ConfigNew_Mnu.Size = New System.Drawing.Size(201, 22)
        Me.ConfigNew_Mnu.Text = "Config New (reset)"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(198, 6)
        '
        'SaveConfig_Mnu
        '
        Me.SaveConfig_Mnu.Name = "SaveConfig_Mnu"
        Me.SaveConfig_Mnu.Size = New System.Drawing.Size(201, 22)
        Me.SaveConfig_Mnu.Text = "Save Config"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 25)
        '
        'ModifyFileValue_Mnu
        '
        Me.ModifyFileValue_Mnu.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ModifyFileValue_Mnu.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ModifyFileValue_Mnu.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.ModifyFileValue_Mnu.Image = CType(resources.GetObject("ModifyFileValue_Mnu.Image"), System.Drawing.Image)
        Me.ModifyFileValue_Mnu.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ModifyFileValue_Mnu.Name = "ModifyFileValue_Mnu"
        Me.ModifyFileValue_Mnu.Size = New System.Drawing.Size(95, 22)
        Me.ModifyFileValue_Mnu.Text = "Modify Value"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(6, 25)
        '
        'Vibrate_Mnu
        '
        Me.Vibrate_Mnu.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.Vibrate_Mnu.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vibrate_Mnu.ForeColor = System.Drawing.Color.Lime
        Me.Vibrate_Mnu.Image = CType(resources.GetObject("Vibrate_Mnu.Image"), System.Drawing.Image)
        Me.Vibrate_Mnu.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Vibrate_Mnu.Name = "Vibrate_Mnu"
        Me.Vibrate_Mnu.Size = New System.Drawing.Size(84, 22)
        Me.Vibrate_Mnu.Text = "Vibrate Off"
        '
        'RefreshTimer
        '
        Me.RefreshTimer.Enabled = True
        '
        'Config_Lst
        '
        Me.Config_Lst.FormattingEnabled = True
        Me.Config_Lst.Location = New System.Drawing.Point(155, 395)
        Me.Config_Lst.Name = "Config_Lst"
        Me.Config_Lst.Size = New System.Drawing.Size(21, 17)
        Me.Config_Lst.TabIndex = 165
        Me.Config_Lst.Visible = False
        '
        'XSB_Cmd_Ttx
        '
        Me.XSB_Cmd_Ttx.AutoSize = True
        Me.XSB_Cmd_Ttx.ForeColor = System.Drawing.Color.Gray
        Me.XSB_Cmd_Ttx.Location = New System.Drawing.Point(429, 343)
        Me.XSB_Cmd_Ttx.Name = "XSB_Cmd_Ttx"
        Me.XSB_Cmd_Ttx.Size = New System.Drawing.Size(13, 13)
        Me.XSB_Cmd_Ttx.TabIndex = 207
        Me.XSB_Cmd_Ttx.Text = "n"
        '
        'XBB_Cmd_Ttx
        '
        Me.XBB_Cmd_Ttx.AutoSize = True
        Me.XBB_Cmd_Ttx.ForeColor = System.Drawing.Color.Gray
        Me.XBB_Cmd_Ttx.Location = New System.Drawing.Point(392, 343)
        Me.XBB_Cmd_Ttx.Name = "XBB_Cmd_Ttx"
        Me.XBB_Cmd_Ttx.Size = New System.Drawing.Size(13, 13)
        Me.XBB_Cmd_Ttx.TabIndex = 206
        Me.XBB_Cmd_Ttx.Text = "n"
        '
        'XY_Cmd_Ttx
        '
        Me.XY_Cmd_Ttx.AutoSize = True
        Me.XY_Cmd_Ttx.ForeColor = System.Drawing.Color.Gray
        Me.XY_Cmd_Ttx.Location = New System.Drawing.Point(355, 343)
        Me.XY_Cmd_Ttx.Name = "XY_Cmd_Ttx"
        Me.XY_Cmd_Ttx.Size = New System.Drawing.Size(13, 13)
        Me.XY_Cmd_Ttx.TabIndex = 205
        Me.XY_Cmd_Ttx.Text = "n"
        '
        'XX_Cmd_Ttx
        '
        Me.XX_Cmd_Ttx.AutoSize = True
        Me.XX_Cmd_Ttx.ForeColor = System.Drawing.Color.Gray
        Me.XX_Cmd_Ttx.Location = New System.Drawing.Point(318, 343)
        Me.XX_Cmd_Ttx.Name = "XX_Cmd_Ttx"
        Me.XX_Cmd_Ttx.Size = New System.Drawing.Size(13, 13)
        Me.XX_Cmd_Ttx.TabIndex = 204
        Me.XX_Cmd_Ttx.Text = "n"
        '
        'XB_Cmd_Ttx
        '
        Me.XB_Cmd_Ttx.AutoSize = True
        Me.XB_Cmd_Ttx.ForeColor = System.Drawing.Color.Gray
        Me.XB_Cmd_Ttx.Location = New System.Drawing.Point(281, 343)
        Me.XB_Cmd_Ttx.Name = "XB_Cmd_Ttx"
        Me.XB_Cmd_Ttx.Size = New System.Drawing.Size(13, 13)
        Me.XB_Cmd_Ttx.TabIndex = 203
        Me.XB_Cmd_Ttx.Text = "n"
        '
        'XA_Cmd_Ttx
        '
        Me.XA_Cmd_Ttx.AutoSize = True
        Me.XA_Cmd_Ttx.ForeColor = System.Drawing.Color.Gray
        Me.XA_Cmd_Ttx.Location = New System.Drawing.Point(244, 343)
        Me.XA_Cmd_Ttx.Name = "XA_Cmd_Ttx"
        Me.XA_Cmd_Ttx.Size = New System.Drawing.Size(13, 13)
        Me.XA_Cmd_Ttx.TabIndex = 202
        Me.XA_Cmd_Ttx.Text = "n"
        '
        'XBP_Right_Cmd_Ttx
        '
        Me.XBP_Right_Cmd_Ttx.AutoSize = True
        Me.XBP_Right_Cmd_Ttx.ForeColor = System.Drawing.Color.Gray
        Me.XBP_Right_Cmd_Ttx.Location = New System.Drawing.Point(207, 343)
        Me.XBP_Right_Cmd_Ttx.Name = "XBP_Right_Cmd_Ttx"
        Me.XBP_Right_Cmd_Ttx.Size = New System.Drawing.Size(13, 13)
        Me.XBP_Right_Cmd_Ttx.TabIndex = 201
        Me.XBP_Right_Cmd_Ttx.Text = "n"
        '
        'XBP_Left_Cmd_Ttx
        '
        Me.XBP_Left_Cmd_Ttx.AutoSize = True
        Me.XBP_Left_Cmd_Ttx.ForeColor = System.Drawing.Color.Gray
        Me.XBP_Left_Cmd_Ttx.Location = New System.Drawing.Point(171, 343)
        Me.XBP_Left_Cmd_Ttx.Name = "XBP_Left_Cmd_Ttx"
        Me.XBP_Left_Cmd_Ttx.Size = New System.Drawing.Size(13, 13)
        Me.XBP_Left_Cmd_Ttx.TabIndex = 200
        Me.XBP_Left_Cmd_Ttx.Text = "n"
        '
        'XTG_Right_Cmd_Ttx
        '
        Me.XTG_Right_Cmd_Ttx.AutoSize = True
        Me.XTG_Right_Cmd_Ttx.ForeColor = System.Drawing.Color.Gray
        Me.XTG_Right_Cmd_Ttx.Location = New System.Drawing.Point(133, 343)
        Me.XTG_Right_Cmd_Ttx.Name = "XTG_Right_Cmd_Ttx"
        Me.XTG_Right_Cmd_Ttx.Size = New System.Drawing.Size(13, 13)
        Me.XTG_Right_Cmd_Ttx.TabIndex = 199
        Me.XTG_Right_Cmd_Ttx.Text = "n"
        '
        'XTG_Left_Cmd_Ttx
        '
        Me.XTG_Left_Cmd_Ttx.AutoSize = True
        Me.XTG_Left_Cmd_Ttx.ForeColor = System.Drawing.Color.Gray
        Me.XTG_Left_Cmd_Ttx.Location = New System.Drawing.Point(96, 343)
        Me.XTG_Left_Cmd_Ttx.Name = "XTG_Left_Cmd_Ttx"
        Me.XTG_Left_Cmd_Ttx.Size = New System.Drawing.Size(13, 13)
        Me.XTG_Left_Cmd_Ttx.TabIndex = 198
        Me.XTG_Left_Cmd_Ttx.Text = "n"
        '
        'XDP_Right_Cmd_Ttx
        '
        Me.XDP_Right_Cmd_Ttx.AutoSize = True
        Me.XDP_Right_Cmd_Ttx.ForeColor = System.Drawing.Color.Gray
        Me.XDP_Right_Cmd_Ttx.Location = New System.Drawing.Point(59, 343)
        Me.XDP_Right_Cmd_Ttx.Name = "XDP_Right_Cmd_Ttx"
        Me.XDP_Right_Cmd_Ttx.Size = New System.Drawing.Size(13, 13)
        Me.XDP_Right_Cmd_Ttx.TabIndex = 197
        Me.XDP_Right_Cmd_Ttx.Text = "n"
        '
        'XDP_Left_Cmd_Ttx
        '
        Me.XDP_Left_Cmd_Ttx.AutoSize = True
        Me.XDP_Left_Cmd_Ttx.ForeColor = System.Drawing.Color.Gray
        Me.XDP_Left_Cmd_Ttx.Location = New System.Drawing.Point(22, 343)
        Me.XDP_Left_Cmd_Ttx.Name = "XDP_Left_Cmd_Ttx"
        Me.XDP_Left_Cmd_Ttx.Size = New System.Drawing.Size(13, 13)
        Me.XDP_Left_Cmd_Ttx.TabIndex = 196
        Me.XDP_Left_Cmd_Ttx.Text = "n"
        '
        'XDP_Down_Cmd_Ttx
        '
        Me.XDP_Down_Cmd_Ttx.AutoSize = True
        Me.XDP_Down_Cmd_Ttx.ForeColor = System.Drawing.Color.Gray
        Me.XDP_Down_Cmd_Ttx.Location = New System.Drawing.Point(429, 325)
        Me.XDP_Down_Cmd_Ttx.Name = "XDP_Down_Cmd_Ttx"
        Me.XDP_Down_Cmd_Ttx.Size = New System.Drawing.Size(13, 13)
        Me.XDP_Down_Cmd_Ttx.TabIndex = 195
        Me.XDP_Down_Cmd_Ttx.Text = "n"
        '
        'XDP_Up_Cmd_Ttx
        '
        Me.XDP_Up_Cmd_Ttx.AutoSize = True
        Me.XDP_Up_Cmd_Ttx.ForeColor = System.Drawing.Color.Gray
        Me.XDP_Up_Cmd_Ttx.Location = New System.Drawing.Point(392, 325)
        Me.XDP_Up_Cmd_Ttx.Name = "XDP_Up_Cmd_Ttx"
        Me.XDP_Up_Cmd_Ttx.Size = New System.Drawing.Size(13, 13)
        Me.XDP_Up_Cmd_Ttx.TabIndex = 194
        Me.XDP_Up_Cmd_Ttx.Text = "n"
        '
        'XRS_Click_Cmd_Ttx
        '
        Me.XRS_Click_Cmd_Ttx.AutoSize = True
        Me.XRS_Click_Cmd_Ttx.ForeColor = System.Drawing.Color.Gray
        Me.XRS_Click_Cmd_Ttx.Location = New System.Drawing.Point(355, 325)
        Me.XRS_Click_Cmd_Ttx.Name = "XRS_Click_Cmd_Ttx"
        Me.XRS_Click_Cmd_Ttx.Size = New System.Drawing.Size(13, 13)
        Me.XRS_Click_Cmd_Ttx.TabIndex = 193
        Me.XRS_Click_Cmd_Ttx.Text = "n"
        '
        'XRS_Right_Cmd_Ttx
        '
        Me.XRS_Right_Cmd_Ttx.AutoSize = True
        Me.XRS_Right_Cmd_Ttx.ForeColor = System.Drawing.Color.Gray
        Me.XRS_Right_Cmd_Ttx.Location = New System.Drawing.Point(318, 325)
        Me.XRS_Right_Cmd_Ttx.Name = "XRS_Right_Cmd_Ttx"
        Me.XRS_Right_Cmd_Ttx.Size = New System.Drawing.Size(13, 13)
        Me.XRS_Right_Cmd_Ttx.TabIndex = 192
        Me.XRS_Right_Cmd_Ttx.Text = "n"
        '
        'XRS_Left_Cmd_Ttx
        '
        Me.XRS_Left_Cmd_Ttx.AutoSize = True
        Me.XRS_Left_Cmd_Ttx.ForeColor = System.Drawing.Color.Gray
        Me.XRS_Left_Cmd_Ttx.Location = New System.Drawing.Point(281, 325)
        Me.XRS_Left_Cmd_Ttx.Name = "XRS_Left_Cmd_Ttx"
        Me.XRS_Left_Cmd_Ttx.Size = New System.Drawing.Size(13, 13)
        Me.XRS_Left_Cmd_Ttx.TabIndex = 191
        Me.XRS_Left_Cmd_Ttx.Text = "n"
        '
        'XRS_Down_Cmd_Ttx
        '
        Me.XRS_Down_Cmd_Ttx.AutoSize = True
        Me.XRS_Down_Cmd_Ttx.ForeColor = System.Drawing.Color.Gray
        Me.XRS_Down_Cmd_Ttx.Location = New System.Drawing.Point(244, 325)
        Me.XRS_Down_Cmd_Ttx.Name = "XRS_Down_Cmd_Ttx"
        Me.XRS_Down_Cmd_Ttx.Size = New System.Drawing.Size(13, 13)
        Me.XRS_Down_Cmd_Ttx.TabIndex = 190
        Me.XRS_Down_Cmd_Ttx.Text = "n"
        '
        'XRS_Up_Cmd_Ttx
        '
        Me.XRS_Up_Cmd_Ttx.AutoSize = True
        Me.XRS_Up_Cmd_Ttx.ForeColor = System.Drawing.Color.Gray
        Me.XRS_Up_Cmd_Ttx.Location = New System.Drawing.Point(207, 325)
        Me.XRS_Up_Cmd_Ttx.Name = "XRS_Up_Cmd_Ttx"
        Me.XRS_Up_Cmd_Ttx.Size = New System.Drawing.Size(13, 13)
        Me.XRS_Up_Cmd_Ttx.TabIndex = 189
        Me.XRS_Up_Cmd_Ttx.Text = "n"
        '
        'XLS_Right_Cmd_Ttx
        '
        Me.XLS_Right_Cmd_Ttx.AutoSize = True
        Me.XLS_Right_Cmd_Ttx.ForeColor = System.Drawing.Color.Gray
        Me.XLS_Right_Cmd_Ttx.Location = New System.Drawing.Point(133, 325)
        Me.XLS_Right_Cmd_Ttx.Name = "XLS_Right_Cmd_Ttx"
        Me.XLS_Right_Cmd_Ttx.Size = New System.Drawing.Size(13, 13)
        Me.XLS_Right_Cmd_Ttx.TabIndex = 188
        Me.XLS_Right_Cmd_Ttx.Text = "n"
        '
        'XLS_Click_Cmd_Ttx
        '
        Me.XLS_Click_Cmd_Ttx.AutoSize = True
        Me.XLS_Click_Cmd_Ttx.ForeColor = System.Drawing.Color.Gray
        Me.XLS_Click_Cmd_Ttx.Location = New System.Drawing.Point(170, 325)
        Me.XLS_Click_Cmd_Ttx.Name = "XLS_Click_Cmd_Ttx"
        Me.XLS_Click_Cmd_Ttx.Size = New System.Drawing.Size(13, 13)
        Me.XLS_Click_Cmd_Ttx.TabIndex = 187
        Me.XLS_Click_Cmd_Ttx.Text = "n"
        '
        'XLS_Left_Cmd_Ttx
        '
        Me.XLS_Left_Cmd_Ttx.AutoSize = True
        Me.XLS_Left_Cmd_Ttx.ForeColor = System.Drawing.Color.Gray
        Me.XLS_Left_Cmd_Ttx.Location = New System.Drawing.Point(96, 325)
        Me.XLS_Left_Cmd_Ttx.Name = "XLS_Left_Cmd_Ttx"
        Me.XLS_Left_Cmd_Ttx.Size = New System.Drawing.Size(13, 13)
        Me.XLS_Left_Cmd_Ttx.TabIndex = 186
        Me.XLS_Left_Cmd_Ttx.Text = "n"
        '
        'XLS_Down_Cmd_Ttx
        '
        Me.XLS_Down_Cmd_Ttx.AutoSize = True
        Me.XLS_Down_Cmd_Ttx.ForeColor = System.Drawing.Color.Gray
        Me.XLS_Down_Cmd_Ttx.Location = New System.Drawing.Point(59, 325)
        Me.XLS_Down_Cmd_Ttx.Name = "XLS_Down_Cmd_Ttx"
        Me.XLS_Down_Cmd_Ttx.Size = New System.Drawing.Size(13, 13)
        Me.XLS_Down_Cmd_Ttx.TabIndex = 185
        Me.XLS_Down_Cmd_Ttx.Text = "n"
        '
        'XLS_Up_Cmd_Ttx
        '
        Me.XLS_Up_Cmd_Ttx.AutoSize = True
        Me.XLS_Up_Cmd_Ttx.ForeColor = System.Drawing.Color.Gray
        Me.XLS_Up_Cmd_Ttx.Location = New System.Drawing.Point(22, 325)
        Me.XLS_Up_Cmd_Ttx.Name = "XLS_Up_Cmd_Ttx"
        Me.XLS_Up_Cmd_Ttx.Size = New System.Drawing.Size(13, 13)
        Me.XLS_Up_Cmd_Ttx.TabIndex = 184
        Me.XLS_Up_Cmd_Ttx.Text = "n"
        '
        'XConfig_Lst
        '
        Me.XConfig_Lst.FormattingEnabled = True
        Me.XConfig_Lst.Location = New System.Drawing.Point(196, 395)
        Me.XConfig_Lst.Name = "XConfig_Lst"
        Me.XConfig_Lst.Size = New System.Drawing.Size(38, 17)
        Me.XConfig_Lst.TabIndex = 208
        Me.XConfig_Lst.Visible = False
        '
        'CursorPosition_Lbl
        '
        Me.CursorPosition_Lbl.AutoSize = True
        Me.CursorPosition_Lbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CursorPosition_Lbl.ForeColor = System.Drawing.Color.Fuchsia
        Me.CursorPosition_Lbl.Location = New System.Drawing.Point(325, 61)
        Me.CursorPosition_Lbl.Name = "CursorPosition_Lbl"
        Me.CursorPosition_Lbl.Size = New System.Drawing.Size(13, 13)
        Me.CursorPosition_Lbl.TabIndex = 209
        Me.CursorPosition_Lbl.Text = "0"
        '
        'MouseActive_Chk
        '
        Me.MouseActive_Chk.AutoSize = True
        Me.MouseActive_Chk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MouseActive_Chk.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MouseActive_Chk.ForeColor = System.Drawing.Color.Fuchsia
        Me.MouseActive_Chk.Location = New System.Drawing.Point(320, 36)
        Me.MouseActive_Chk.Name = "MouseActive_Chk"
        Me.MouseActive_Chk.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.MouseActive_Chk.Size = New System.Drawing.Size(116, 20)
        Me.MouseActive_Chk.TabIndex = 210
        Me.MouseActive_Chk.Text = "Mouse active"
        Me.MouseActive_Chk.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MouseActive_Chk.UseVisualStyleBackColor = True
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label16.Location = New System.Drawing.Point(323, 91)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(54, 16)
        Me.Label16.TabIndex = 212
        Me.Label16.Text = "Speed"
        '
        'SpeedMouse_Txt
        '
        Me.SpeedMouse_Txt.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.SpeedMouse_Txt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SpeedMouse_Txt.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpeedMouse_Txt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SpeedMouse_Txt.Location = New System.Drawing.Point(383, 88)
        Me.SpeedMouse_Txt.Name = "SpeedMouse_Txt"
        Me.SpeedMouse_Txt.Size = New System.Drawing.Size(53, 22)
        Me.SpeedMouse_Txt.TabIndex = 211
        Me.SpeedMouse_Txt.Text = "10"
        Me.SpeedMouse_Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Update_Mnu
        '
        Me.Update_Mnu.Name = "Update_Mnu"
        Me.Update_Mnu.Size = New System.Drawing.Size(180, 22)
        Me.Update_Mnu.Text = "Update"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(177, 6)
        '
        'Main_Frm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(644, 367)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.SpeedMouse_Txt)
        Me.Controls.Add(Me.MouseActive_Chk)
        Me.Controls.Add(Me.CursorPosition_Lbl)
        Me.Controls.Add(Me.XConfig_Lst)
        Me.Controls.Add(Me.XSB_Cmd_Ttx)
        Me.Controls.Add(Me.XBB_Cmd_Ttx)
        Me.Controls.Add(Me.XY_Cmd_Ttx)
        Me.Controls.Add(Me.XX_Cmd_Ttx)
        Me.Controls.Add(Me.XB_Cmd_Ttx)
        Me.Controls.Add(Me.XA_Cmd_Ttx)
        Me.Controls.Add(Me.XBP_Right_Cmd_Ttx)
        Me.Controls.Add(Me.XBP_Left_Cmd_Ttx)
        Me.Controls.Add(Me.XTG_Right_Cmd_Ttx)
        Me.Controls.Add(Me.XTG_Left_Cmd_Ttx)
        Me.Controls.Add(Me.XDP_Right_Cmd_Ttx)
        Me.Controls.Add(Me.XDP_Left_Cmd_Ttx)
        Me.Controls.Add(Me.XDP_Down_Cmd_Ttx)
        Me.Controls.Add(Me.XDP_Up_Cmd_Ttx)
        Me.Controls.Add(Me.XRS_Click_Cmd_Ttx)
        Me.Controls.Add(Me.XRS_Right_Cmd_Ttx)
        Me.Controls.Add(Me.XRS_Left_Cmd_Ttx)
        Me.Controls.Add(Me.XRS_Down_Cmd_Ttx)
        Me.Controls.Add(Me.XRS_Up_Cmd_Ttx)
        Me.Controls.Add(Me.XLS_Right_Cmd_Ttx)
        Me.Controls.Add(Me.XLS_Click_Cmd_Ttx)
        Me.Controls.Add(Me.XLS_Left_Cmd_Ttx)
        Me.Controls.Add(Me.XLS_Down_Cmd_Ttx)
        Me.Controls.Add(Me.XLS_Up_Cmd_Ttx)
        Me.Controls.Add(Me.Config_Lst)
        Me.Controls.Add(Me.Tools_Tools)
        Me.Controls.Add(Me.Start_Btn_Lbl)
        Me.Controls.Add(Me.Back_Btn_Lbl)
        Me.Controls.Add(Me.RightStick_Click_Lbl)
        Me.Controls.Add(Me.LeftStick_Click_Lbl)
        Me.Controls.Add(Me.SB_Cmd_Ttx)
        Me.Controls.Add(Me.BB_Cmd_Ttx)
        Me.Controls.Add(Me.Y_Cmd_Ttx)
        Me.Controls.Add(Me.X_Cmd_Ttx)
        Me.Controls.Add(Me.B_Cmd_Ttx)
        Me.Controls.Add(Me.A_Cmd_Ttx)
        Me.Controls.Add(Me.BP_Right_Cmd_Ttx)
        Me.Controls.Add(Me.BP_Left_Cmd_Ttx)
        Me.Controls.Add(Me.TG_Right_Cmd_Ttx)
        Me.Controls.Add(Me.TG_Left_Cmd_Ttx)
        Me.Controls.Add(Me.DP_Right_Cmd_Ttx)
        Me.Controls.Add(Me.DP_Left_Cmd_Ttx)
        Me.Controls.Add(Me.DP_Down_Cmd_Ttx)
        Me.Controls.Add(Me.DP_Up_Cmd_Ttx)
        Me.Controls.Add(Me.RS_Click_Cmd_Ttx)
        Me.Controls.Add(Me.RS_Right_Cmd_Ttx)
        Me.Controls.Add(Me.RS_Left_Cmd_Ttx)
        Me.Controls.Add(Me.RS_Down_Cmd_Ttx)
        Me.Controls.Add(Me.RS_Up_Cmd_Ttx)
        Me.Controls.Add(Me.LS_Right_Cmd_Ttx)
        Me.Controls.Add(Me.LS_Click_Cmd_Ttx)
        Me.Controls.Add(Me.LS_Left_Cmd_Ttx)
        Me.Controls.Add(Me.LS_Down_Cmd_Ttx)
        Me.Controls.Add(Me.LS_Up_Cmd_Ttx)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Trigger_Val_Txt)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Dpad_Val_Txt)
        Me.Controls.Add(Me.Buttons_Val_Txt)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Bumper_Val_Txt)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.ABXY_Val_Txt)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Handle_Txt)
        Me.Controls.Add(Me.Stick_Left_Val_Txt)
        Me.Controls.Add(Me.Stick_Right_Val_Txt)
        Me.Controls.Add(Me.Bumper_Right_Lbl)
        Me.Controls.Add(Me.Bumper_Left_Lbl)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Trigger_Right_Lbl)
        Me.Controls.Add(Me.Dpad_Down_Lbl)
        Me.Controls.Add(Me.Dpad_Right_Lbl)
        Me.Controls.Add(Me.Dpad_Up_Lbl)
        Me.Controls.Add(Me.RightStick_Right_Lbl)
        Me.Controls.Add(Me.RightStick_Left_Lbl)
        Me.Controls.Add(Me.RightStick_Up_Lbl)
        Me.Controls.Add(Me.RightStick_Down_Lbl)
        Me.Controls.Add(Me.LeftStick_Right_Lbl)
        Me.Controls.Add(Me.LeftStick_Left_Lbl)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Trigger_Left_Lbl)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Btn_Y_Lbl)
        Me.Controls.Add(Me.Btn_X_Lbl)
        Me.Controls.Add(Me.Btn_B_Lbl)
        Me.Controls.Add(Me.Btn_A_Lbl)
        Me.Controls.Add(Me.LeftStick_Up_Lbl)
        Me.Controls.Add(Me.Dpad_Left_Lbl)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.LeftStick_Down_Lbl)
        Me.Controls.Add(Me.ValueLabel8)
        Me.Controls.Add(Me.ValueLabel7)
        Me.Controls.Add(Me.ValueLabel6)
        Me.Controls.Add(Me.ValueLabel5)
        Me.Controls.Add(Me.ValueLabel4)
        Me.Controls.Add(Me.ValueLabel3)
        Me.Controls.Add(Me.ValueLabel2)
        Me.Controls.Add(Me.ValueLabel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Main_Frm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "360Control"
        Me.Tools_Tools.ResumeLayout(False)
        Me.Tools_Tools.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
