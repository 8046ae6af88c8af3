<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class volume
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(volume))
        Me.cmd_help = New System.Windows.Forms.Button
        Me.func_memr = New System.Windows.Forms.Button
        Me.func_mema = New System.Windows.Forms.Button
        Me.lst_2 = New System.Windows.Forms.ComboBox
        Me.lst_1 = New System.Windows.Forms.ComboBox
        Me.lbl_result = New System.Windows.Forms.Label
        Me.cmd_submit = New System.Windows.Forms.Button
        Me.txt_num = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.cmd_menu = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.opt_t_uk = New System.Windows.Forms.RadioButton
        Me.opt_t_us = New System.Windows.Forms.RadioButton
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.opt_f_uk = New System.Windows.Forms.RadioButton
        Me.opt_f_us = New System.Windows.Forms.RadioButton
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmd_help
        '
        Me.cmd_help.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmd_help.Location = New System.Drawing.Point(21, 10)
        Me.cmd_help.Name = "cmd_help"
        Me.cmd_help.Size = New System.Drawing.Size(41, 36)
        Me.cmd_help.TabIndex = 65
        Me.cmd_help.Text = "Help"
        Me.cmd_help.UseVisualStyleBackColor = True
        '
        'func_memr
        '
        Me.func_memr.Location = New System.Drawing.Point(232, 251)
        Me.func_memr.Name = "func_memr"
        Me.func_memr.Size = New System.Drawing.Size(39, 29)
        Me.func_memr.TabIndex = 64
        Me.func_memr.Text = "M"
        Me.func_memr.UseVisualStyleBackColor = True
        '
        'func_mema
        '
        Me.func_mema.Enabled = False
        Me.func_mema.Location = New System.Drawing.Point(232, 216)
        Me.func_mema.Name = "func_mema"
        Me.func_mema.Size = New System.Drawing.Size(39, 29)
        Me.func_mema.TabIndex = 63
        Me.func_mema.Text = "M+"
        Me.func_mema.UseVisualStyleBackColor = True
        '
        'lst_2
        '
        Me.lst_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lst_2.FormattingEnabled = True
        Me.lst_2.Items.AddRange(New Object() {"teaspoon", "tablespoon", "cup", "fluid ounce", "liquid pint", "dry pint", "liquid quart", "dry quart", "liquid gallon", "dry gallon", "dry bushel", "milliliter", "centiliter", "deciliter", "liter", "dekaliter", "hectoliter", "kiloliter", "cubic inch", "cubic feet", "cubic yard", "cubic mile", "cubic millimeter", "cubic centimeter", "cubic decimeter", "cubic meter", "cubic dekameter", "cubic hectometer", "cubic kilometer"})
        Me.lst_2.Location = New System.Drawing.Point(127, 101)
        Me.lst_2.Name = "lst_2"
        Me.lst_2.Size = New System.Drawing.Size(121, 21)
        Me.lst_2.TabIndex = 62
        '
        'lst_1
        '
        Me.lst_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lst_1.FormattingEnabled = True
        Me.lst_1.Items.AddRange(New Object() {"teaspoon", "tablespoon", "cup", "fluid ounce", "liquid pint", "dry pint", "liquid quart", "dry quart", "liquid gallon", "dry gallon", "dry bushel", "milliliter", "centiliter", "deciliter", "liter", "dekaliter", "hectoliter", "kiloliter", "cubic inch", "cubic feet", "cubic yard", "cubic mile", "cubic millimeter", "cubic centimeter", "cubic decimeter", "cubic meter", "cubic dekameter", "cubic hectometer", "cubic kilometer"})
        Me.lst_1.Location = New System.Drawing.Point(127, 74)
        Me.lst_1.Name = "lst_1"
        Me.lst_1.Size = New System.Drawing.Size(121, 21)
        Me.lst_1.TabIndex = 61
        '
        'lbl_result
        '
        Me.lbl_result.BackColor = System.Drawing.Color.White
        Me.lbl_result.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_result.Location = New System.Drawing.Point(24, 223)
        Me.lbl_result.Name = "lbl_result"
        Me.lbl_result.Size = New System.Drawing.Size(202, 15)
        Me.lbl_result.TabIndex = 60
        '
        'cmd_submit
        '
        Me.cmd_submit.Location = New System.Drawing.Point(74, 178)
        Me.cmd_submit.Name = "cmd_submit"
        Me.cmd_submit.Size = New System.Drawing.Size(141, 30)
        Me.cmd_submit.TabIndex = 59
        Me.cmd_submit.Text = "Convert"
        Me.cmd_submit.UseVisualStyleBackColor = True
        '
        'txt_num
        '
        Me.txt_num.Location = New System.Drawing.Point(71, 74)
        Me.txt_num.Name = "txt_num"
        Me.txt_num.Size = New System.Drawing.Size(50, 20)
        Me.txt_num.TabIndex = 58
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(42, 100)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(23, 13)
        Me.Label3.TabIndex = 57
        Me.Label3.Text = "To:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(18, 76)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(47, 13)
        Me.Label2.TabIndex = 56
        Me.Label2.Text = "Convert:"
        '
        'cmd_menu
        '
        Me.cmd_menu.Location = New System.Drawing.Point(74, 257)
        Me.cmd_menu.Name = "cmd_menu"
        Me.cmd_menu.Size = New System.Drawing.Size(141, 23)
        Me.cmd_menu.TabIndex = 55
        Me.cmd_menu.Text = "Return To Menu"
        Me.cmd_menu.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(115, 14)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(76, 24)
        Me.Label1.TabIndex = 54
        Me.Label1.Text = "Volume"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.opt_t_uk)
        Me.GroupBox1.Controls.Add(Me.opt_t_us)
        Me.GroupBox1.Location = New System.Drawing.Point(148, 128)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(97, 44)
        Me.GroupBox1.TabIndex = 68
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "To"
        '
        'opt_t_uk
        '
        Me.opt_t_uk.AutoSize = True
        Me.opt_t_uk.Location = New System.Drawing.Point(50, 16)
        Me.opt_t_uk.Name = "opt_t_uk"
        Me.opt_t_uk.Size = New System.Drawing.Size(40, 17)
        Me.opt_t_uk.TabIndex = 1
        Me.opt_t_uk.Text = "UK"
        Me.opt_t_uk.UseVisualStyleBackColor = True
        '
        'opt_t_us
        '
        Me.opt_t_us.AutoSize = True
        Me.opt_t_us.Checked = True
        Me.opt_t_us.Location = New System.Drawing.Point(4, 16)
        Me.opt_t_us.Name = "opt_t_us"
        Me.opt_t_us.Size = New System.Drawing.Size(40, 17)
        Me.opt_t_us.TabIndex = 0
        Me.opt_t_us.TabStop = True
        Me.opt_t_us.Text = "US"
        Me.opt_t_us.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.opt_f_uk)
        Me.GroupBox2.Controls.Add(Me.opt_f_us)
        Me.GroupBox2.Location = New System.Drawing.Point(45, 128)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(97, 44)
        Me.GroupBox2.TabIndex = 69
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "From"
        '
        'opt_f_uk
        '
        Me.opt_f_uk.AutoSize = True
        Me.opt_f_uk.Location = New System.Drawing.Point(50, 16)
        Me.opt_f_uk.Name = "opt_f_uk"
        Me.opt_f_uk.Size = New System.Drawing.Size(40, 17)
        Me.opt_f_uk.TabIndex = 1
        Me.opt_f_uk.Text = "UK"
        Me.opt_f_uk.UseVisualStyleBackColor = True
        '
        'opt_f_us
        '
        Me.opt_f_us.AutoSize = True
        Me.opt_f_us.Checked = True
        Me.opt_f_us.Location = New System.Drawing.Point(4, 16)
        Me.opt_f_us.Name = "opt_f_us"
        Me.opt_f_us.Size = New System.Drawing.Size(40, 17)
        Me.opt_f_us.TabIndex = 0
        Me.opt_f_us.TabStop = True
        Me.opt_f_us.Text = "US"
        Me.opt_f_us.UseVisualStyleBackColor = True
        '
        'volume
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(292, 300)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.cmd_help)
        Me.Controls.Add(Me.func_memr)
        Me.Controls.Add(Me.func_mema)
        Me.Controls.Add(Me.lst_2)
        Me.Controls.Add(Me.lst_1)
        Me.Controls.Add(Me.lbl_result)
        Me.Controls.Add(Me.cmd_submit)
        Me.Controls.Add(Me.txt_num)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.cmd_menu)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "volume"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Valrotec Calculator"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cmd_help As System.Windows.Forms.Button
    Friend WithEvents func_memr As System.Windows.Forms.Button
    Friend WithEvents func_mema As System.Windows.Forms.Button
    Friend WithEvents lst_2 As System.Windows.Forms.ComboBox
    Friend WithEvents lst_1 As System.Windows.Forms.ComboBox
    Friend WithEvents lbl_result As System.Windows.Forms.Label
    Friend WithEvents cmd_submit As System.Windows.Forms.Button
    Friend WithEvents txt_num As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cmd_menu As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents opt_t_us As System.Windows.Forms.RadioButton
    Friend WithEvents opt_t_uk As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents opt_f_uk As System.Windows.Forms.RadioButton
    Friend WithEvents opt_f_us As System.Windows.Forms.RadioButton
End Class
