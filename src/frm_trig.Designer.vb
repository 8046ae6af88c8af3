<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_trig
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_trig))
        Me.pic_tria = New System.Windows.Forms.PictureBox
        Me.txt_b = New System.Windows.Forms.TextBox
        Me.chk_b = New System.Windows.Forms.CheckBox
        Me.txt_a = New System.Windows.Forms.TextBox
        Me.chk_a = New System.Windows.Forms.CheckBox
        Me.chk_b_ang = New System.Windows.Forms.CheckBox
        Me.txt_b_ang = New System.Windows.Forms.TextBox
        Me.chk_hypo = New System.Windows.Forms.CheckBox
        Me.txt_hypo = New System.Windows.Forms.TextBox
        Me.chk_a_ang = New System.Windows.Forms.CheckBox
        Me.txt_a_ang = New System.Windows.Forms.TextBox
        Me.cmd_submit = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.func_fixed = New System.Windows.Forms.ComboBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.cmd_help = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.opt_f_rad = New System.Windows.Forms.RadioButton
        Me.opt_f_deg = New System.Windows.Forms.RadioButton
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.opt_rad = New System.Windows.Forms.RadioButton
        Me.opt_deg = New System.Windows.Forms.RadioButton
        Me.cmd_menu = New System.Windows.Forms.Button
        CType(Me.pic_tria, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'pic_tria
        '
        Me.pic_tria.Image = CType(resources.GetObject("pic_tria.Image"), System.Drawing.Image)
        Me.pic_tria.Location = New System.Drawing.Point(127, 77)
        Me.pic_tria.Name = "pic_tria"
        Me.pic_tria.Size = New System.Drawing.Size(207, 205)
        Me.pic_tria.TabIndex = 0
        Me.pic_tria.TabStop = False
        '
        'txt_b
        '
        Me.txt_b.Enabled = False
        Me.txt_b.Location = New System.Drawing.Point(197, 288)
        Me.txt_b.Name = "txt_b"
        Me.txt_b.Size = New System.Drawing.Size(86, 20)
        Me.txt_b.TabIndex = 1
        '
        'chk_b
        '
        Me.chk_b.AutoSize = True
        Me.chk_b.Location = New System.Drawing.Point(176, 291)
        Me.chk_b.Name = "chk_b"
        Me.chk_b.Size = New System.Drawing.Size(15, 14)
        Me.chk_b.TabIndex = 2
        Me.chk_b.UseVisualStyleBackColor = True
        '
        'txt_a
        '
        Me.txt_a.Enabled = False
        Me.txt_a.Location = New System.Drawing.Point(35, 159)
        Me.txt_a.Name = "txt_a"
        Me.txt_a.Size = New System.Drawing.Size(86, 20)
        Me.txt_a.TabIndex = 4
        '
        'chk_a
        '
        Me.chk_a.AutoSize = True
        Me.chk_a.Location = New System.Drawing.Point(14, 162)
        Me.chk_a.Name = "chk_a"
        Me.chk_a.Size = New System.Drawing.Size(15, 14)
        Me.chk_a.TabIndex = 5
        Me.chk_a.UseVisualStyleBackColor = True
        '
        'chk_b_ang
        '
        Me.chk_b_ang.AutoSize = True
        Me.chk_b_ang.Location = New System.Drawing.Point(106, 54)
        Me.chk_b_ang.Name = "chk_b_ang"
        Me.chk_b_ang.Size = New System.Drawing.Size(15, 14)
        Me.chk_b_ang.TabIndex = 7
        Me.chk_b_ang.UseVisualStyleBackColor = True
        '
        'txt_b_ang
        '
        Me.txt_b_ang.Enabled = False
        Me.txt_b_ang.Location = New System.Drawing.Point(127, 51)
        Me.txt_b_ang.Name = "txt_b_ang"
        Me.txt_b_ang.Size = New System.Drawing.Size(86, 20)
        Me.txt_b_ang.TabIndex = 6
        '
        'chk_hypo
        '
        Me.chk_hypo.AutoSize = True
        Me.chk_hypo.Location = New System.Drawing.Point(340, 159)
        Me.chk_hypo.Name = "chk_hypo"
        Me.chk_hypo.Size = New System.Drawing.Size(15, 14)
        Me.chk_hypo.TabIndex = 9
        Me.chk_hypo.UseVisualStyleBackColor = True
        '
        'txt_hypo
        '
        Me.txt_hypo.Enabled = False
        Me.txt_hypo.Location = New System.Drawing.Point(361, 156)
        Me.txt_hypo.Name = "txt_hypo"
        Me.txt_hypo.Size = New System.Drawing.Size(86, 20)
        Me.txt_hypo.TabIndex = 8
        '
        'chk_a_ang
        '
        Me.chk_a_ang.AutoSize = True
        Me.chk_a_ang.Location = New System.Drawing.Point(340, 240)
        Me.chk_a_ang.Name = "chk_a_ang"
        Me.chk_a_ang.Size = New System.Drawing.Size(15, 14)
        Me.chk_a_ang.TabIndex = 11
        Me.chk_a_ang.UseVisualStyleBackColor = True
        '
        'txt_a_ang
        '
        Me.txt_a_ang.Enabled = False
        Me.txt_a_ang.Location = New System.Drawing.Point(361, 237)
        Me.txt_a_ang.Name = "txt_a_ang"
        Me.txt_a_ang.Size = New System.Drawing.Size(86, 20)
        Me.txt_a_ang.TabIndex = 10
        '
        'cmd_submit
        '
        Me.cmd_submit.Location = New System.Drawing.Point(165, 314)
        Me.cmd_submit.Name = "cmd_submit"
        Me.cmd_submit.Size = New System.Drawing.Size(141, 30)
        Me.cmd_submit.TabIndex = 60
        Me.cmd_submit.Text = "Calculate"
        Me.cmd_submit.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(403, 95)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(23, 13)
        Me.Label2.TabIndex = 63
        Me.Label2.Text = "Fix:"
        '
        'func_fixed
        '
        Me.func_fixed.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.func_fixed.FormattingEnabled = True
        Me.func_fixed.Items.AddRange(New Object() {"NoFix", "0", "1", "2", "3", "4", "5", "6", "7", "8"})
        Me.func_fixed.Location = New System.Drawing.Point(406, 111)
        Me.func_fixed.Name = "func_fixed"
        Me.func_fixed.Size = New System.Drawing.Size(53, 21)
        Me.func_fixed.TabIndex = 62
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(172, 9)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(122, 24)
        Me.Label4.TabIndex = 66
        Me.Label4.Text = "Trigonometry"
        '
        'cmd_help
        '
        Me.cmd_help.Location = New System.Drawing.Point(12, 12)
        Me.cmd_help.Name = "cmd_help"
        Me.cmd_help.Size = New System.Drawing.Size(41, 36)
        Me.cmd_help.TabIndex = 67
        Me.cmd_help.Text = "Help"
        Me.cmd_help.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.opt_f_rad)
        Me.GroupBox1.Controls.Add(Me.opt_f_deg)
        Me.GroupBox1.Location = New System.Drawing.Point(352, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(107, 36)
        Me.GroupBox1.TabIndex = 68
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "From"
        '
        'opt_f_rad
        '
        Me.opt_f_rad.AutoSize = True
        Me.opt_f_rad.Location = New System.Drawing.Point(57, 13)
        Me.opt_f_rad.Name = "opt_f_rad"
        Me.opt_f_rad.Size = New System.Drawing.Size(45, 17)
        Me.opt_f_rad.TabIndex = 1
        Me.opt_f_rad.Text = "Rad"
        Me.opt_f_rad.UseVisualStyleBackColor = True
        '
        'opt_f_deg
        '
        Me.opt_f_deg.AutoSize = True
        Me.opt_f_deg.Checked = True
        Me.opt_f_deg.Location = New System.Drawing.Point(6, 13)
        Me.opt_f_deg.Name = "opt_f_deg"
        Me.opt_f_deg.Size = New System.Drawing.Size(45, 17)
        Me.opt_f_deg.TabIndex = 0
        Me.opt_f_deg.TabStop = True
        Me.opt_f_deg.Text = "Deg"
        Me.opt_f_deg.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.opt_rad)
        Me.GroupBox2.Controls.Add(Me.opt_deg)
        Me.GroupBox2.Location = New System.Drawing.Point(352, 54)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(107, 38)
        Me.GroupBox2.TabIndex = 69
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "To"
        '
        'opt_rad
        '
        Me.opt_rad.AutoSize = True
        Me.opt_rad.Location = New System.Drawing.Point(57, 15)
        Me.opt_rad.Name = "opt_rad"
        Me.opt_rad.Size = New System.Drawing.Size(45, 17)
        Me.opt_rad.TabIndex = 1
        Me.opt_rad.Text = "Rad"
        Me.opt_rad.UseVisualStyleBackColor = True
        '
        'opt_deg
        '
        Me.opt_deg.AutoSize = True
        Me.opt_deg.Checked = True
        Me.opt_deg.Location = New System.Drawing.Point(6, 15)
        Me.opt_deg.Name = "opt_deg"
        Me.opt_deg.Size = New System.Drawing.Size(45, 17)
        Me.opt_deg.TabIndex = 0
        Me.opt_deg.TabStop = True
        Me.opt_deg.Text = "Deg"
        Me.opt_deg.UseVisualStyleBackColor = True
        '
        'cmd_menu
        '
        Me.cmd_menu.Location = New System.Drawing.Point(165, 350)
        Me.cmd_menu.Name = "cmd_menu"
        Me.cmd_menu.Size = New System.Drawing.Size(141, 23)
        Me.cmd_menu.TabIndex = 70
        Me.cmd_menu.Text = "Return To Menu"
        Me.cmd_menu.UseVisualStyleBackColor = True
        '
        'frm_trig
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(471, 380)
        Me.Controls.Add(Me.cmd_menu)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.cmd_help)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.func_fixed)
        Me.Controls.Add(Me.cmd_submit)
        Me.Controls.Add(Me.chk_a_ang)
        Me.Controls.Add(Me.txt_a_ang)
        Me.Controls.Add(Me.chk_hypo)
        Me.Controls.Add(Me.txt_hypo)
        Me.Controls.Add(Me.chk_b_ang)
        Me.Controls.Add(Me.txt_b_ang)
        Me.Controls.Add(Me.chk_a)
        Me.Controls.Add(Me.txt_a)
        Me.Controls.Add(Me.chk_b)
        Me.Controls.Add(Me.txt_b)
        Me.Controls.Add(Me.pic_tria)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frm_trig"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Valrotec Calculator"
        CType(Me.pic_tria, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents pic_tria As System.Windows.Forms.PictureBox
    Friend WithEvents txt_b As System.Windows.Forms.TextBox
    Friend WithEvents chk_b As System.Windows.Forms.CheckBox
    Friend WithEvents txt_a As System.Windows.Forms.TextBox
    Friend WithEvents chk_a As System.Windows.Forms.CheckBox
    Friend WithEvents chk_b_ang As System.Windows.Forms.CheckBox
    Friend WithEvents txt_b_ang As System.Windows.Forms.TextBox
    Friend WithEvents chk_hypo As System.Windows.Forms.CheckBox
    Friend WithEvents txt_hypo As System.Windows.Forms.TextBox
    Friend WithEvents chk_a_ang As System.Windows.Forms.CheckBox
    Friend WithEvents txt_a_ang As System.Windows.Forms.TextBox
    Friend WithEvents cmd_submit As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents func_fixed As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cmd_help As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents opt_f_rad As System.Windows.Forms.RadioButton
    Friend WithEvents opt_f_deg As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents opt_rad As System.Windows.Forms.RadioButton
    Friend WithEvents opt_deg As System.Windows.Forms.RadioButton
    Friend WithEvents cmd_menu As System.Windows.Forms.Button
End Class
