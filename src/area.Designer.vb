<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class area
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(area))
        Me.cmd_help = New System.Windows.Forms.Button()
        Me.func_memr = New System.Windows.Forms.Button()
        Me.func_mema = New System.Windows.Forms.Button()
        Me.lst_2 = New System.Windows.Forms.ComboBox()
        Me.lst_1 = New System.Windows.Forms.ComboBox()
        Me.lbl_result = New System.Windows.Forms.Label()
        Me.cmd_submit = New System.Windows.Forms.Button()
        Me.txt_num = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cmd_menu = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'cmd_help
        '
        Me.cmd_help.Location = New System.Drawing.Point(21, 10)
        Me.cmd_help.Name = "cmd_help"
        Me.cmd_help.Size = New System.Drawing.Size(41, 36)
        Me.cmd_help.TabIndex = 51
        Me.cmd_help.Text = "Help"
        Me.cmd_help.UseVisualStyleBackColor = True
        '
        'func_memr
        '
        Me.func_memr.Location = New System.Drawing.Point(232, 228)
        Me.func_memr.Name = "func_memr"
        Me.func_memr.Size = New System.Drawing.Size(39, 29)
        Me.func_memr.TabIndex = 50
        Me.func_memr.Text = "M"
        Me.func_memr.UseVisualStyleBackColor = True
        '
        'func_mema
        '
        Me.func_mema.Enabled = False
        Me.func_mema.Location = New System.Drawing.Point(232, 193)
        Me.func_mema.Name = "func_mema"
        Me.func_mema.Size = New System.Drawing.Size(39, 29)
        Me.func_mema.TabIndex = 49
        Me.func_mema.Text = "M+"
        Me.func_mema.UseVisualStyleBackColor = True
        '
        'lst_2
        '
        Me.lst_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lst_2.FormattingEnabled = True
        Me.lst_2.Items.AddRange(New Object() {"square microinch", "square inch", "square feet", "square yard", "square mile", "square league", "square league [nautical]", "square millimeter", "square centimeter", "square decimeter", "square meter", "square dekameter", "square hectometer", "square kilometer"})
        Me.lst_2.Location = New System.Drawing.Point(130, 112)
        Me.lst_2.Name = "lst_2"
        Me.lst_2.Size = New System.Drawing.Size(121, 21)
        Me.lst_2.TabIndex = 48
        '
        'lst_1
        '
        Me.lst_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lst_1.FormattingEnabled = True
        Me.lst_1.Items.AddRange(New Object() {"square microinch", "square inch", "square feet", "square yard", "square mile", "square league", "square league [nautical]", "square millimeter", "square centimeter", "square decimeter", "square meter", "square dekameter", "square hectometer", "square kilometer"})
        Me.lst_1.Location = New System.Drawing.Point(130, 85)
        Me.lst_1.Name = "lst_1"
        Me.lst_1.Size = New System.Drawing.Size(121, 21)
        Me.lst_1.TabIndex = 47
        '
        'lbl_result
        '
        Me.lbl_result.BackColor = System.Drawing.Color.White
        Me.lbl_result.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_result.Location = New System.Drawing.Point(24, 200)
        Me.lbl_result.Name = "lbl_result"
        Me.lbl_result.Size = New System.Drawing.Size(202, 15)
        Me.lbl_result.TabIndex = 46
        '
        'cmd_submit
        '
        Me.cmd_submit.Location = New System.Drawing.Point(74, 155)
        Me.cmd_submit.Name = "cmd_submit"
        Me.cmd_submit.Size = New System.Drawing.Size(141, 30)
        Me.cmd_submit.TabIndex = 45
        Me.cmd_submit.Text = "Convert"
        Me.cmd_submit.UseVisualStyleBackColor = True
        '
        'txt_num
        '
        Me.txt_num.Location = New System.Drawing.Point(74, 85)
        Me.txt_num.Name = "txt_num"
        Me.txt_num.Size = New System.Drawing.Size(50, 20)
        Me.txt_num.TabIndex = 44
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(45, 111)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(23, 13)
        Me.Label3.TabIndex = 43
        Me.Label3.Text = "To:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(21, 87)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(47, 13)
        Me.Label2.TabIndex = 42
        Me.Label2.Text = "Convert:"
        '
        'cmd_menu
        '
        Me.cmd_menu.Location = New System.Drawing.Point(74, 234)
        Me.cmd_menu.Name = "cmd_menu"
        Me.cmd_menu.Size = New System.Drawing.Size(141, 23)
        Me.cmd_menu.TabIndex = 41
        Me.cmd_menu.Text = "Return To Menu"
        Me.cmd_menu.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(126, 14)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(50, 24)
        Me.Label1.TabIndex = 40
        Me.Label1.Text = "Area"
        '
        'area
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(292, 266)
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
        Me.Name = "area"
        Me.Text = "Valrotec Calculator"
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
End Class
