<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Keydetect_Frm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Keydetect_Frm))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Shift_Chk = New System.Windows.Forms.CheckBox()
        Me.Ctrl_Chk = New System.Windows.Forms.CheckBox()
        Me.ResetCommand_Lbl = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(29, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(144, 16)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "1) Select option Key"
        '
        'Shift_Chk
        '
        Me.Shift_Chk.AutoSize = True
        Me.Shift_Chk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Shift_Chk.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Shift_Chk.Location = New System.Drawing.Point(179, 24)
        Me.Shift_Chk.Name = "Shift_Chk"
        Me.Shift_Chk.Size = New System.Drawing.Size(55, 20)
        Me.Shift_Chk.TabIndex = 2
        Me.Shift_Chk.Text = "Shift"
        Me.Shift_Chk.UseVisualStyleBackColor = True
        '
        'Ctrl_Chk
        '
        Me.Ctrl_Chk.AutoSize = True
        Me.Ctrl_Chk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Ctrl_Chk.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ctrl_Chk.Location = New System.Drawing.Point(240, 24)
        Me.Ctrl_Chk.Name = "Ctrl_Chk"
        Me.Ctrl_Chk.Size = New System.Drawing.Size(47, 20)
        Me.Ctrl_Chk.TabIndex = 3
        Me.Ctrl_Chk.Text = "Ctrl"
        Me.Ctrl_Chk.UseVisualStyleBackColor = True
        '
        'ResetCommand_Lbl
        '
        Me.ResetCommand_Lbl.AutoSize = True
        Me.ResetCommand_Lbl.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ResetCommand_Lbl.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResetCommand_Lbl.ForeColor = System.Drawing.Color.White
        Me.ResetCommand_Lbl.Location = New System.Drawing.Point(52, 121)
        Me.ResetCommand_Lbl.Name = "ResetCommand_Lbl"
        Me.ResetCommand_Lbl.Size = New System.Drawing.Size(113, 16)
        Me.ResetCommand_Lbl.TabIndex = 4
        Me.ResetCommand_Lbl.Text = "Reset Command"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(29, 121)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(23, 16)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Or"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(29, 57)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(91, 16)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "2) Click here"
        '
        'TextBox1
        '
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1.Location = New System.Drawing.Point(124, 56)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(49, 20)
        Me.TextBox1.TabIndex = 7
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(29, 91)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(179, 16)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "3) And click keyboard key"
        '
        'Keydetect_Frm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(311, 160)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.ResetCommand_Lbl)
        Me.Controls.Add(Me.Ctrl_Chk)
        Me.Controls.Add(Me.Shift_Chk)
        Me.Controls.Add(Me.Label1)
        Me.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Keydetect_Frm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Shift_Chk As System.Windows.Forms.CheckBox
    Friend WithEvents Ctrl_Chk As System.Windows.Forms.CheckBox
    Friend WithEvents ResetCommand_Lbl As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
End Class
