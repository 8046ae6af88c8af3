<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class temperature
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(temperature))
        Me.cmd_menu = New System.Windows.Forms.Button
        Me.lbl_result = New System.Windows.Forms.Label
        Me.cmd_submit = New System.Windows.Forms.Button
        Me.txt_num = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.lst_1 = New System.Windows.Forms.ComboBox
        Me.lst_2 = New System.Windows.Forms.ComboBox
        Me.func_memr = New System.Windows.Forms.Button
        Me.func_mema = New System.Windows.Forms.Button
        Me.cmd_help = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'cmd_menu
        '
        Me.cmd_menu.Location = New System.Drawing.Point(63, 233)
        Me.cmd_menu.Name = "cmd_menu"
        Me.cmd_menu.Size = New System.Drawing.Size(141, 23)
        Me.cmd_menu.TabIndex = 0
        Me.cmd_menu.Text = "Return To Menu"
        Me.cmd_menu.UseVisualStyleBackColor = True
        '
        'lbl_result
        '
        Me.lbl_result.BackColor = System.Drawing.Color.White
        Me.lbl_result.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_result.Location = New System.Drawing.Point(13, 194)
        Me.lbl_result.Name = "lbl_result"
        Me.lbl_result.Size = New System.Drawing.Size(204, 15)
        Me.lbl_result.TabIndex = 16
        '
        'cmd_submit
        '
        Me.cmd_submit.Location = New System.Drawing.Point(63, 154)
        Me.cmd_submit.Name = "cmd_submit"
        Me.cmd_submit.Size = New System.Drawing.Size(141, 30)
        Me.cmd_submit.TabIndex = 15
        Me.cmd_submit.Text = "Convert"
        Me.cmd_submit.UseVisualStyleBackColor = True
        '
        'txt_num
        '
        Me.txt_num.Location = New System.Drawing.Point(63, 82)
        Me.txt_num.Name = "txt_num"
        Me.txt_num.Size = New System.Drawing.Size(50, 20)
        Me.txt_num.TabIndex = 14
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(34, 110)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(23, 13)
        Me.Label3.TabIndex = 13
        Me.Label3.Text = "To:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(10, 86)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(47, 13)
        Me.Label2.TabIndex = 12
        Me.Label2.Text = "Convert:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(72, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(119, 24)
        Me.Label1.TabIndex = 9
        Me.Label1.Text = "Temperature"
        '
        'lst_1
        '
        Me.lst_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lst_1.FormattingEnabled = True
        Me.lst_1.Items.AddRange(New Object() {"Celsius", "Fahrenheit", "Rankine", "Reaumur", "Kelvin"})
        Me.lst_1.Location = New System.Drawing.Point(120, 82)
        Me.lst_1.Name = "lst_1"
        Me.lst_1.Size = New System.Drawing.Size(121, 21)
        Me.lst_1.TabIndex = 17
        '
        'lst_2
        '
        Me.lst_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lst_2.FormattingEnabled = True
        Me.lst_2.Items.AddRange(New Object() {"Celsius", "Fahrenheit", "Rankine", "Reaumur", "Kelvin"})
        Me.lst_2.Location = New System.Drawing.Point(120, 110)
        Me.lst_2.Name = "lst_2"
        Me.lst_2.Size = New System.Drawing.Size(121, 21)
        Me.lst_2.TabIndex = 18
        '
        'func_memr
        '
        Me.func_memr.Location = New System.Drawing.Point(223, 227)
        Me.func_memr.Name = "func_memr"
        Me.func_memr.Size = New System.Drawing.Size(39, 29)
        Me.func_memr.TabIndex = 40
        Me.func_memr.Text = "M"
        Me.func_memr.UseVisualStyleBackColor = True
        '
        'func_mema
        '
        Me.func_mema.Enabled = False
        Me.func_mema.Location = New System.Drawing.Point(223, 192)
        Me.func_mema.Name = "func_mema"
        Me.func_mema.Size = New System.Drawing.Size(39, 29)
        Me.func_mema.TabIndex = 39
        Me.func_mema.Text = "M+"
        Me.func_mema.UseVisualStyleBackColor = True
        '
        'cmd_help
        '
        Me.cmd_help.Location = New System.Drawing.Point(12, 9)
        Me.cmd_help.Name = "cmd_help"
        Me.cmd_help.Size = New System.Drawing.Size(41, 36)
        Me.cmd_help.TabIndex = 41
        Me.cmd_help.Text = "Help"
        Me.cmd_help.UseVisualStyleBackColor = True
        '
        'temperature
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(274, 268)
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
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cmd_menu)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "temperature"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Valrotec Calculator"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cmd_menu As System.Windows.Forms.Button
    Friend WithEvents lbl_result As System.Windows.Forms.Label
    Friend WithEvents cmd_submit As System.Windows.Forms.Button
    Friend WithEvents txt_num As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lst_1 As System.Windows.Forms.ComboBox
    Friend WithEvents lst_2 As System.Windows.Forms.ComboBox
    Friend WithEvents func_memr As System.Windows.Forms.Button
    Friend WithEvents func_mema As System.Windows.Forms.Button
    Friend WithEvents cmd_help As System.Windows.Forms.Button
End Class
