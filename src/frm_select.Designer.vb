<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_select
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_select))
        Me.cmd_length = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.cmd_temperature = New System.Windows.Forms.Button
        Me.cmd_weight = New System.Windows.Forms.Button
        Me.num_1 = New System.Windows.Forms.Button
        Me.num_2 = New System.Windows.Forms.Button
        Me.num_4 = New System.Windows.Forms.Button
        Me.num_3 = New System.Windows.Forms.Button
        Me.func_divi = New System.Windows.Forms.Button
        Me.func_mult = New System.Windows.Forms.Button
        Me.func_subt = New System.Windows.Forms.Button
        Me.func_add = New System.Windows.Forms.Button
        Me.func_solve = New System.Windows.Forms.Button
        Me.func_neg = New System.Windows.Forms.Button
        Me.func_dec = New System.Windows.Forms.Button
        Me.num_0 = New System.Windows.Forms.Button
        Me.num_9 = New System.Windows.Forms.Button
        Me.num_8 = New System.Windows.Forms.Button
        Me.num_6 = New System.Windows.Forms.Button
        Me.num_5 = New System.Windows.Forms.Button
        Me.num_7 = New System.Windows.Forms.Button
        Me.lbl_old = New System.Windows.Forms.Label
        Me.lbl_current = New System.Windows.Forms.Label
        Me.num_pi = New System.Windows.Forms.Button
        Me.func_perc = New System.Windows.Forms.Button
        Me.func_clear = New System.Windows.Forms.Button
        Me.func_undo = New System.Windows.Forms.Button
        Me.func_fixed = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.func_inve = New System.Windows.Forms.Button
        Me.func_secp = New System.Windows.Forms.Button
        Me.func_thip = New System.Windows.Forms.Button
        Me.func_mema = New System.Windows.Forms.Button
        Me.func_memr = New System.Windows.Forms.Button
        Me.func_memc = New System.Windows.Forms.Button
        Me.func_back = New System.Windows.Forms.Button
        Me.about = New System.Windows.Forms.Button
        Me.cmd_help = New System.Windows.Forms.Button
        Me.func_sroot = New System.Windows.Forms.Button
        Me.grp_conv = New System.Windows.Forms.GroupBox
        Me.cmd_volume = New System.Windows.Forms.Button
        Me.cmd_area = New System.Windows.Forms.Button
        Me.func_asin = New System.Windows.Forms.Button
        Me.func_tan = New System.Windows.Forms.Button
        Me.func_cos = New System.Windows.Forms.Button
        Me.func_sin = New System.Windows.Forms.Button
        Me.func_atan = New System.Windows.Forms.Button
        Me.func_acos = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.opt_f_rad = New System.Windows.Forms.RadioButton
        Me.opt_f_deg = New System.Windows.Forms.RadioButton
        Me.func_expo = New System.Windows.Forms.Button
        Me.func_ee = New System.Windows.Forms.Button
        Me.func_ans = New System.Windows.Forms.Button
        Me.func_fact = New System.Windows.Forms.Button
        Me.func_root = New System.Windows.Forms.Button
        Me.cmd_trig = New System.Windows.Forms.Button
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.opt_t_rad = New System.Windows.Forms.RadioButton
        Me.opt_t_deg = New System.Windows.Forms.RadioButton
        Me.grp_conv.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmd_length
        '
        Me.cmd_length.Location = New System.Drawing.Point(6, 55)
        Me.cmd_length.Name = "cmd_length"
        Me.cmd_length.Size = New System.Drawing.Size(120, 30)
        Me.cmd_length.TabIndex = 0
        Me.cmd_length.Text = "Length/Distance"
        Me.cmd_length.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(178, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(164, 24)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Valrotec Calculator"
        '
        'cmd_temperature
        '
        Me.cmd_temperature.Location = New System.Drawing.Point(132, 19)
        Me.cmd_temperature.Name = "cmd_temperature"
        Me.cmd_temperature.Size = New System.Drawing.Size(120, 30)
        Me.cmd_temperature.TabIndex = 2
        Me.cmd_temperature.Text = "Temperature"
        Me.cmd_temperature.UseVisualStyleBackColor = True
        '
        'cmd_weight
        '
        Me.cmd_weight.Location = New System.Drawing.Point(6, 19)
        Me.cmd_weight.Name = "cmd_weight"
        Me.cmd_weight.Size = New System.Drawing.Size(120, 30)
        Me.cmd_weight.TabIndex = 3
        Me.cmd_weight.Text = "Weight/Mass"
        Me.cmd_weight.UseVisualStyleBackColor = True
        '
        'num_1
        '
        Me.num_1.Location = New System.Drawing.Point(274, 176)
        Me.num_1.Name = "num_1"
        Me.num_1.Size = New System.Drawing.Size(39, 37)
        Me.num_1.TabIndex = 5
        Me.num_1.Text = "1"
        Me.num_1.UseVisualStyleBackColor = True
        '
        'num_2
        '
        Me.num_2.Location = New System.Drawing.Point(319, 176)
        Me.num_2.Name = "num_2"
        Me.num_2.Size = New System.Drawing.Size(39, 37)
        Me.num_2.TabIndex = 6
        Me.num_2.Text = "2"
        Me.num_2.UseVisualStyleBackColor = True
        '
        'num_4
        '
        Me.num_4.Location = New System.Drawing.Point(274, 133)
        Me.num_4.Name = "num_4"
        Me.num_4.Size = New System.Drawing.Size(39, 37)
        Me.num_4.TabIndex = 7
        Me.num_4.Text = "4"
        Me.num_4.UseVisualStyleBackColor = True
        '
        'num_3
        '
        Me.num_3.Location = New System.Drawing.Point(364, 176)
        Me.num_3.Name = "num_3"
        Me.num_3.Size = New System.Drawing.Size(39, 37)
        Me.num_3.TabIndex = 8
        Me.num_3.Text = "3"
        Me.num_3.UseVisualStyleBackColor = True
        '
        'func_divi
        '
        Me.func_divi.Location = New System.Drawing.Point(454, 90)
        Me.func_divi.Name = "func_divi"
        Me.func_divi.Size = New System.Drawing.Size(39, 37)
        Me.func_divi.TabIndex = 9
        Me.func_divi.Text = "/"
        Me.func_divi.UseVisualStyleBackColor = True
        '
        'func_mult
        '
        Me.func_mult.Location = New System.Drawing.Point(409, 90)
        Me.func_mult.Name = "func_mult"
        Me.func_mult.Size = New System.Drawing.Size(39, 37)
        Me.func_mult.TabIndex = 10
        Me.func_mult.Text = "*"
        Me.func_mult.UseVisualStyleBackColor = True
        '
        'func_subt
        '
        Me.func_subt.Location = New System.Drawing.Point(409, 133)
        Me.func_subt.Name = "func_subt"
        Me.func_subt.Size = New System.Drawing.Size(39, 37)
        Me.func_subt.TabIndex = 11
        Me.func_subt.Text = "-"
        Me.func_subt.UseVisualStyleBackColor = True
        '
        'func_add
        '
        Me.func_add.Location = New System.Drawing.Point(409, 176)
        Me.func_add.Name = "func_add"
        Me.func_add.Size = New System.Drawing.Size(39, 37)
        Me.func_add.TabIndex = 12
        Me.func_add.Text = "+"
        Me.func_add.UseVisualStyleBackColor = True
        '
        'func_solve
        '
        Me.func_solve.Location = New System.Drawing.Point(409, 219)
        Me.func_solve.Name = "func_solve"
        Me.func_solve.Size = New System.Drawing.Size(39, 37)
        Me.func_solve.TabIndex = 13
        Me.func_solve.Text = "="
        Me.func_solve.UseVisualStyleBackColor = True
        '
        'func_neg
        '
        Me.func_neg.Location = New System.Drawing.Point(364, 219)
        Me.func_neg.Name = "func_neg"
        Me.func_neg.Size = New System.Drawing.Size(39, 37)
        Me.func_neg.TabIndex = 14
        Me.func_neg.Text = "(-)"
        Me.func_neg.UseVisualStyleBackColor = True
        '
        'func_dec
        '
        Me.func_dec.Location = New System.Drawing.Point(319, 219)
        Me.func_dec.Name = "func_dec"
        Me.func_dec.Size = New System.Drawing.Size(39, 37)
        Me.func_dec.TabIndex = 15
        Me.func_dec.Text = "."
        Me.func_dec.UseVisualStyleBackColor = True
        '
        'num_0
        '
        Me.num_0.Location = New System.Drawing.Point(274, 219)
        Me.num_0.Name = "num_0"
        Me.num_0.Size = New System.Drawing.Size(39, 37)
        Me.num_0.TabIndex = 16
        Me.num_0.Text = "0"
        Me.num_0.UseVisualStyleBackColor = True
        '
        'num_9
        '
        Me.num_9.Location = New System.Drawing.Point(364, 90)
        Me.num_9.Name = "num_9"
        Me.num_9.Size = New System.Drawing.Size(39, 37)
        Me.num_9.TabIndex = 17
        Me.num_9.Text = "9"
        Me.num_9.UseVisualStyleBackColor = True
        '
        'num_8
        '
        Me.num_8.Location = New System.Drawing.Point(319, 90)
        Me.num_8.Name = "num_8"
        Me.num_8.Size = New System.Drawing.Size(39, 37)
        Me.num_8.TabIndex = 18
        Me.num_8.Text = "8"
        Me.num_8.UseVisualStyleBackColor = True
        '
        'num_6
        '
        Me.num_6.Location = New System.Drawing.Point(364, 133)
        Me.num_6.Name = "num_6"
        Me.num_6.Size = New System.Drawing.Size(39, 37)
        Me.num_6.TabIndex = 19
        Me.num_6.Text = "6"
        Me.num_6.UseVisualStyleBackColor = True
        '
        'num_5
        '
        Me.num_5.Location = New System.Drawing.Point(319, 133)
        Me.num_5.Name = "num_5"
        Me.num_5.Size = New System.Drawing.Size(39, 37)
        Me.num_5.TabIndex = 20
        Me.num_5.Text = "5"
        Me.num_5.UseVisualStyleBackColor = True
        '
        'num_7
        '
        Me.num_7.Location = New System.Drawing.Point(274, 90)
        Me.num_7.Name = "num_7"
        Me.num_7.Size = New System.Drawing.Size(39, 37)
        Me.num_7.TabIndex = 21
        Me.num_7.Text = "7"
        Me.num_7.UseVisualStyleBackColor = True
        '
        'lbl_old
        '
        Me.lbl_old.BackColor = System.Drawing.Color.White
        Me.lbl_old.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_old.Location = New System.Drawing.Point(182, 46)
        Me.lbl_old.Name = "lbl_old"
        Me.lbl_old.Size = New System.Drawing.Size(219, 15)
        Me.lbl_old.TabIndex = 22
        Me.lbl_old.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_current
        '
        Me.lbl_current.BackColor = System.Drawing.Color.White
        Me.lbl_current.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_current.Location = New System.Drawing.Point(182, 61)
        Me.lbl_current.Name = "lbl_current"
        Me.lbl_current.Size = New System.Drawing.Size(219, 15)
        Me.lbl_current.TabIndex = 23
        Me.lbl_current.Text = "0"
        Me.lbl_current.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'num_pi
        '
        Me.num_pi.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.num_pi.Location = New System.Drawing.Point(454, 133)
        Me.num_pi.Name = "num_pi"
        Me.num_pi.Size = New System.Drawing.Size(39, 37)
        Me.num_pi.TabIndex = 24
        Me.num_pi.Text = "π"
        Me.num_pi.UseVisualStyleBackColor = True
        '
        'func_perc
        '
        Me.func_perc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.func_perc.Location = New System.Drawing.Point(454, 176)
        Me.func_perc.Name = "func_perc"
        Me.func_perc.Size = New System.Drawing.Size(39, 37)
        Me.func_perc.TabIndex = 25
        Me.func_perc.Text = "%"
        Me.func_perc.UseVisualStyleBackColor = True
        '
        'func_clear
        '
        Me.func_clear.Location = New System.Drawing.Point(452, 62)
        Me.func_clear.Name = "func_clear"
        Me.func_clear.Size = New System.Drawing.Size(41, 22)
        Me.func_clear.TabIndex = 27
        Me.func_clear.Text = "Clear"
        Me.func_clear.UseVisualStyleBackColor = True
        '
        'func_undo
        '
        Me.func_undo.Location = New System.Drawing.Point(452, 34)
        Me.func_undo.Name = "func_undo"
        Me.func_undo.Size = New System.Drawing.Size(41, 22)
        Me.func_undo.TabIndex = 28
        Me.func_undo.Text = "Undo"
        Me.func_undo.UseVisualStyleBackColor = True
        '
        'func_fixed
        '
        Me.func_fixed.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.func_fixed.FormattingEnabled = True
        Me.func_fixed.Items.AddRange(New Object() {"NoFix", "0", "1", "2", "3", "4", "5", "6", "7", "8"})
        Me.func_fixed.Location = New System.Drawing.Point(457, 235)
        Me.func_fixed.Name = "func_fixed"
        Me.func_fixed.Size = New System.Drawing.Size(53, 21)
        Me.func_fixed.TabIndex = 29
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(454, 219)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(23, 13)
        Me.Label2.TabIndex = 30
        Me.Label2.Text = "Fix:"
        '
        'func_inve
        '
        Me.func_inve.Location = New System.Drawing.Point(216, 90)
        Me.func_inve.Name = "func_inve"
        Me.func_inve.Size = New System.Drawing.Size(39, 37)
        Me.func_inve.TabIndex = 31
        Me.func_inve.Text = "x^-1"
        Me.func_inve.UseVisualStyleBackColor = True
        '
        'func_secp
        '
        Me.func_secp.Location = New System.Drawing.Point(216, 133)
        Me.func_secp.Name = "func_secp"
        Me.func_secp.Size = New System.Drawing.Size(39, 37)
        Me.func_secp.TabIndex = 32
        Me.func_secp.Text = "x^2"
        Me.func_secp.UseVisualStyleBackColor = True
        '
        'func_thip
        '
        Me.func_thip.Location = New System.Drawing.Point(216, 176)
        Me.func_thip.Name = "func_thip"
        Me.func_thip.Size = New System.Drawing.Size(39, 37)
        Me.func_thip.TabIndex = 33
        Me.func_thip.Text = "x^3"
        Me.func_thip.UseVisualStyleBackColor = True
        '
        'func_mema
        '
        Me.func_mema.Location = New System.Drawing.Point(12, 90)
        Me.func_mema.Name = "func_mema"
        Me.func_mema.Size = New System.Drawing.Size(39, 37)
        Me.func_mema.TabIndex = 34
        Me.func_mema.Text = "M+"
        Me.func_mema.UseVisualStyleBackColor = True
        '
        'func_memr
        '
        Me.func_memr.Location = New System.Drawing.Point(12, 133)
        Me.func_memr.Name = "func_memr"
        Me.func_memr.Size = New System.Drawing.Size(39, 37)
        Me.func_memr.TabIndex = 35
        Me.func_memr.Text = "M"
        Me.func_memr.UseVisualStyleBackColor = True
        '
        'func_memc
        '
        Me.func_memc.Location = New System.Drawing.Point(12, 176)
        Me.func_memc.Name = "func_memc"
        Me.func_memc.Size = New System.Drawing.Size(39, 37)
        Me.func_memc.TabIndex = 36
        Me.func_memc.Text = "M-"
        Me.func_memc.UseVisualStyleBackColor = True
        '
        'func_back
        '
        Me.func_back.Location = New System.Drawing.Point(407, 35)
        Me.func_back.Name = "func_back"
        Me.func_back.Size = New System.Drawing.Size(39, 49)
        Me.func_back.TabIndex = 37
        Me.func_back.Text = "Del"
        Me.func_back.UseVisualStyleBackColor = True
        '
        'about
        '
        Me.about.Location = New System.Drawing.Point(12, 53)
        Me.about.Name = "about"
        Me.about.Size = New System.Drawing.Size(46, 20)
        Me.about.TabIndex = 4
        Me.about.Text = "About"
        Me.about.UseVisualStyleBackColor = True
        '
        'cmd_help
        '
        Me.cmd_help.Location = New System.Drawing.Point(12, 10)
        Me.cmd_help.Name = "cmd_help"
        Me.cmd_help.Size = New System.Drawing.Size(39, 37)
        Me.cmd_help.TabIndex = 1
        Me.cmd_help.Text = "Help"
        Me.cmd_help.UseVisualStyleBackColor = True
        '
        'func_sroot
        '
        Me.func_sroot.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.func_sroot.Location = New System.Drawing.Point(171, 134)
        Me.func_sroot.Name = "func_sroot"
        Me.func_sroot.Size = New System.Drawing.Size(39, 37)
        Me.func_sroot.TabIndex = 39
        Me.func_sroot.Text = "√"
        Me.func_sroot.UseVisualStyleBackColor = True
        '
        'grp_conv
        '
        Me.grp_conv.Controls.Add(Me.cmd_volume)
        Me.grp_conv.Controls.Add(Me.cmd_area)
        Me.grp_conv.Controls.Add(Me.cmd_length)
        Me.grp_conv.Controls.Add(Me.cmd_temperature)
        Me.grp_conv.Controls.Add(Me.cmd_weight)
        Me.grp_conv.Location = New System.Drawing.Point(12, 262)
        Me.grp_conv.Name = "grp_conv"
        Me.grp_conv.Size = New System.Drawing.Size(490, 102)
        Me.grp_conv.TabIndex = 40
        Me.grp_conv.TabStop = False
        Me.grp_conv.Text = "Conversion"
        '
        'cmd_volume
        '
        Me.cmd_volume.Location = New System.Drawing.Point(258, 19)
        Me.cmd_volume.Name = "cmd_volume"
        Me.cmd_volume.Size = New System.Drawing.Size(120, 30)
        Me.cmd_volume.TabIndex = 5
        Me.cmd_volume.Text = "Volume"
        Me.cmd_volume.UseVisualStyleBackColor = True
        '
        'cmd_area
        '
        Me.cmd_area.Location = New System.Drawing.Point(132, 55)
        Me.cmd_area.Name = "cmd_area"
        Me.cmd_area.Size = New System.Drawing.Size(120, 30)
        Me.cmd_area.TabIndex = 4
        Me.cmd_area.Text = "Area"
        Me.cmd_area.UseVisualStyleBackColor = True
        '
        'func_asin
        '
        Me.func_asin.Location = New System.Drawing.Point(114, 90)
        Me.func_asin.Name = "func_asin"
        Me.func_asin.Size = New System.Drawing.Size(39, 37)
        Me.func_asin.TabIndex = 41
        Me.func_asin.Text = "sin-1"
        Me.func_asin.UseVisualStyleBackColor = True
        '
        'func_tan
        '
        Me.func_tan.Location = New System.Drawing.Point(69, 176)
        Me.func_tan.Name = "func_tan"
        Me.func_tan.Size = New System.Drawing.Size(39, 37)
        Me.func_tan.TabIndex = 42
        Me.func_tan.Text = "tan"
        Me.func_tan.UseVisualStyleBackColor = True
        '
        'func_cos
        '
        Me.func_cos.Location = New System.Drawing.Point(69, 133)
        Me.func_cos.Name = "func_cos"
        Me.func_cos.Size = New System.Drawing.Size(39, 37)
        Me.func_cos.TabIndex = 43
        Me.func_cos.Text = "cos"
        Me.func_cos.UseVisualStyleBackColor = True
        '
        'func_sin
        '
        Me.func_sin.Location = New System.Drawing.Point(69, 90)
        Me.func_sin.Name = "func_sin"
        Me.func_sin.Size = New System.Drawing.Size(39, 37)
        Me.func_sin.TabIndex = 44
        Me.func_sin.Text = "sin"
        Me.func_sin.UseVisualStyleBackColor = True
        '
        'func_atan
        '
        Me.func_atan.Location = New System.Drawing.Point(114, 176)
        Me.func_atan.Name = "func_atan"
        Me.func_atan.Size = New System.Drawing.Size(39, 37)
        Me.func_atan.TabIndex = 45
        Me.func_atan.Text = "tan-1"
        Me.func_atan.UseVisualStyleBackColor = True
        '
        'func_acos
        '
        Me.func_acos.Location = New System.Drawing.Point(114, 133)
        Me.func_acos.Name = "func_acos"
        Me.func_acos.Size = New System.Drawing.Size(39, 37)
        Me.func_acos.TabIndex = 46
        Me.func_acos.Text = "cos -1"
        Me.func_acos.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.opt_f_rad)
        Me.GroupBox1.Controls.Add(Me.opt_f_deg)
        Me.GroupBox1.Location = New System.Drawing.Point(64, 9)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(107, 38)
        Me.GroupBox1.TabIndex = 47
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "From"
        '
        'opt_f_rad
        '
        Me.opt_f_rad.AutoSize = True
        Me.opt_f_rad.Location = New System.Drawing.Point(57, 15)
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
        Me.opt_f_deg.Location = New System.Drawing.Point(6, 15)
        Me.opt_f_deg.Name = "opt_f_deg"
        Me.opt_f_deg.Size = New System.Drawing.Size(45, 17)
        Me.opt_f_deg.TabIndex = 0
        Me.opt_f_deg.TabStop = True
        Me.opt_f_deg.Text = "Deg"
        Me.opt_f_deg.UseVisualStyleBackColor = True
        '
        'func_expo
        '
        Me.func_expo.Location = New System.Drawing.Point(216, 219)
        Me.func_expo.Name = "func_expo"
        Me.func_expo.Size = New System.Drawing.Size(39, 37)
        Me.func_expo.TabIndex = 48
        Me.func_expo.Text = "x^y"
        Me.func_expo.UseVisualStyleBackColor = True
        '
        'func_ee
        '
        Me.func_ee.Location = New System.Drawing.Point(171, 219)
        Me.func_ee.Name = "func_ee"
        Me.func_ee.Size = New System.Drawing.Size(39, 37)
        Me.func_ee.TabIndex = 49
        Me.func_ee.Text = "EE"
        Me.func_ee.UseVisualStyleBackColor = True
        '
        'func_ans
        '
        Me.func_ans.Location = New System.Drawing.Point(12, 219)
        Me.func_ans.Name = "func_ans"
        Me.func_ans.Size = New System.Drawing.Size(39, 37)
        Me.func_ans.TabIndex = 50
        Me.func_ans.Text = "Ans"
        Me.func_ans.UseVisualStyleBackColor = True
        '
        'func_fact
        '
        Me.func_fact.Location = New System.Drawing.Point(171, 89)
        Me.func_fact.Name = "func_fact"
        Me.func_fact.Size = New System.Drawing.Size(39, 37)
        Me.func_fact.TabIndex = 51
        Me.func_fact.Text = "!"
        Me.func_fact.UseVisualStyleBackColor = True
        '
        'func_root
        '
        Me.func_root.Location = New System.Drawing.Point(171, 177)
        Me.func_root.Name = "func_root"
        Me.func_root.Size = New System.Drawing.Size(39, 37)
        Me.func_root.TabIndex = 52
        Me.func_root.Text = "x√"
        Me.func_root.UseVisualStyleBackColor = True
        '
        'cmd_trig
        '
        Me.cmd_trig.Location = New System.Drawing.Point(69, 219)
        Me.cmd_trig.Name = "cmd_trig"
        Me.cmd_trig.Size = New System.Drawing.Size(84, 37)
        Me.cmd_trig.TabIndex = 53
        Me.cmd_trig.Text = "Trigonometry"
        Me.cmd_trig.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.opt_t_rad)
        Me.GroupBox2.Controls.Add(Me.opt_t_deg)
        Me.GroupBox2.Location = New System.Drawing.Point(64, 47)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(107, 38)
        Me.GroupBox2.TabIndex = 54
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "To"
        '
        'opt_t_rad
        '
        Me.opt_t_rad.AutoSize = True
        Me.opt_t_rad.Location = New System.Drawing.Point(57, 15)
        Me.opt_t_rad.Name = "opt_t_rad"
        Me.opt_t_rad.Size = New System.Drawing.Size(45, 17)
        Me.opt_t_rad.TabIndex = 1
        Me.opt_t_rad.Text = "Rad"
        Me.opt_t_rad.UseVisualStyleBackColor = True
        '
        'opt_t_deg
        '
        Me.opt_t_deg.AutoSize = True
        Me.opt_t_deg.Checked = True
        Me.opt_t_deg.Location = New System.Drawing.Point(6, 15)
        Me.opt_t_deg.Name = "opt_t_deg"
        Me.opt_t_deg.Size = New System.Drawing.Size(45, 17)
        Me.opt_t_deg.TabIndex = 0
        Me.opt_t_deg.TabStop = True
        Me.opt_t_deg.Text = "Deg"
        Me.opt_t_deg.UseVisualStyleBackColor = True
        '
        'frm_select
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(520, 376)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.cmd_trig)
        Me.Controls.Add(Me.func_root)
        Me.Controls.Add(Me.func_fact)
        Me.Controls.Add(Me.func_ans)
        Me.Controls.Add(Me.func_ee)
        Me.Controls.Add(Me.func_expo)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.func_acos)
        Me.Controls.Add(Me.func_atan)
        Me.Controls.Add(Me.func_sin)
        Me.Controls.Add(Me.func_cos)
        Me.Controls.Add(Me.func_tan)
        Me.Controls.Add(Me.func_asin)
        Me.Controls.Add(Me.grp_conv)
        Me.Controls.Add(Me.func_sroot)
        Me.Controls.Add(Me.cmd_help)
        Me.Controls.Add(Me.func_back)
        Me.Controls.Add(Me.func_memc)
        Me.Controls.Add(Me.func_memr)
        Me.Controls.Add(Me.func_mema)
        Me.Controls.Add(Me.func_thip)
        Me.Controls.Add(Me.func_secp)
        Me.Controls.Add(Me.func_inve)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.func_fixed)
        Me.Controls.Add(Me.func_undo)
        Me.Controls.Add(Me.func_clear)
        Me.Controls.Add(Me.func_perc)
        Me.Controls.Add(Me.num_pi)
        Me.Controls.Add(Me.lbl_current)
        Me.Controls.Add(Me.lbl_old)
        Me.Controls.Add(Me.num_7)
        Me.Controls.Add(Me.num_5)
        Me.Controls.Add(Me.num_6)
        Me.Controls.Add(Me.num_8)
        Me.Controls.Add(Me.num_9)
        Me.Controls.Add(Me.num_0)
        Me.Controls.Add(Me.func_dec)
        Me.Controls.Add(Me.func_neg)
        Me.Controls.Add(Me.func_solve)
        Me.Controls.Add(Me.func_add)
        Me.Controls.Add(Me.func_subt)
        Me.Controls.Add(Me.func_mult)
        Me.Controls.Add(Me.func_divi)
        Me.Controls.Add(Me.num_3)
        Me.Controls.Add(Me.num_4)
        Me.Controls.Add(Me.num_2)
        Me.Controls.Add(Me.num_1)
        Me.Controls.Add(Me.about)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frm_select"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Valrotec Calculator"
        Me.grp_conv.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cmd_length As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmd_temperature As System.Windows.Forms.Button
    Friend WithEvents cmd_weight As System.Windows.Forms.Button
    Friend WithEvents num_1 As System.Windows.Forms.Button
    Friend WithEvents num_2 As System.Windows.Forms.Button
    Friend WithEvents num_4 As System.Windows.Forms.Button
    Friend WithEvents num_3 As System.Windows.Forms.Button
    Friend WithEvents func_divi As System.Windows.Forms.Button
    Friend WithEvents func_mult As System.Windows.Forms.Button
    Friend WithEvents func_subt As System.Windows.Forms.Button
    Friend WithEvents func_add As System.Windows.Forms.Button
    Friend WithEvents func_solve As System.Windows.Forms.Button
    Friend WithEvents func_neg As System.Windows.Forms.Button
    Friend WithEvents func_dec As System.Windows.Forms.Button
    Friend WithEvents num_0 As System.Windows.Forms.Button
    Friend WithEvents num_9 As System.Windows.Forms.Button
    Friend WithEvents num_8 As System.Windows.Forms.Button
    Friend WithEvents num_6 As System.Windows.Forms.Button
    Friend WithEvents num_5 As System.Windows.Forms.Button
    Friend WithEvents num_7 As System.Windows.Forms.Button
    Friend WithEvents lbl_old As System.Windows.Forms.Label
    Friend WithEvents lbl_current As System.Windows.Forms.Label
    Friend WithEvents num_pi As System.Windows.Forms.Button
    Friend WithEvents func_perc As System.Windows.Forms.Button
    Friend WithEvents func_clear As System.Windows.Forms.Button
    Friend WithEvents func_undo As System.Windows.Forms.Button
    Friend WithEvents func_fixed As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents func_inve As System.Windows.Forms.Button
    Friend WithEvents func_secp As System.Windows.Forms.Button
    Friend WithEvents func_thip As System.Windows.Forms.Button
    Friend WithEvents func_mema As System.Windows.Forms.Button
    Friend WithEvents func_memr As System.Windows.Forms.Button
    Friend WithEvents func_memc As System.Windows.Forms.Button
    Friend WithEvents func_back As System.Windows.Forms.Button
    Friend WithEvents about As System.Windows.Forms.Button
    Friend WithEvents cmd_help As System.Windows.Forms.Button
    Friend WithEvents func_sroot As System.Windows.Forms.Button
    Friend WithEvents grp_conv As System.Windows.Forms.GroupBox
    Friend WithEvents func_asin As System.Windows.Forms.Button
    Friend WithEvents func_tan As System.Windows.Forms.Button
    Friend WithEvents func_cos As System.Windows.Forms.Button
    Friend WithEvents func_sin As System.Windows.Forms.Button
    Friend WithEvents func_atan As System.Windows.Forms.Button
    Friend WithEvents func_acos As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents opt_f_rad As System.Windows.Forms.RadioButton
    Friend WithEvents opt_f_deg As System.Windows.Forms.RadioButton
    Friend WithEvents func_expo As System.Windows.Forms.Button
    Friend WithEvents func_ee As System.Windows.Forms.Button
    Friend WithEvents func_ans As System.Windows.Forms.Button
    Friend WithEvents func_fact As System.Windows.Forms.Button
    Friend WithEvents func_root As System.Windows.Forms.Button
    Friend WithEvents cmd_area As System.Windows.Forms.Button
    Friend WithEvents cmd_volume As System.Windows.Forms.Button
    Friend WithEvents cmd_trig As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents opt_t_rad As System.Windows.Forms.RadioButton
    Friend WithEvents opt_t_deg As System.Windows.Forms.RadioButton

End Class
