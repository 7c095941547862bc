Partial Class Main_Frm
    Inherits System.Windows.Forms.Form

    Friend WithEvents XRS_Click_Cmd_Ttx As System.Windows.Forms.Label
    Friend WithEvents XRS_Right_Cmd_Ttx As System.Windows.Forms.Label
    Friend WithEvents XRS_Left_Cmd_Ttx As System.Windows.Forms.Label
    Friend WithEvents XRS_Down_Cmd_Ttx As System.Windows.Forms.Label
    Friend WithEvents XRS_Up_Cmd_Ttx As System.Windows.Forms.Label
    Friend WithEvents XLS_Right_Cmd_Ttx As System.Windows.Forms.Label
    Friend WithEvents XLS_Click_Cmd_Ttx As System.Windows.Forms.Label
    Friend WithEvents XLS_Left_Cmd_Ttx As System.Windows.Forms.Label
    Friend WithEvents XLS_Down_Cmd_Ttx As System.Windows.Forms.Label
    Friend WithEvents XLS_Up_Cmd_Ttx As System.Windows.Forms.Label
    Friend WithEvents XConfig_Lst As System.Windows.Forms.ListBox
    Friend WithEvents ErrorsLog_Mnu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CursorPosition_Lbl As System.Windows.Forms.Label
    Friend WithEvents MouseActive_Chk As System.Windows.Forms.CheckBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents SpeedMouse_Txt As System.Windows.Forms.TextBox
    Friend WithEvents Update_Mnu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
End Class
