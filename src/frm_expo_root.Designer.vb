<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_expo_root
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_expo_root))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.num_7 = New System.Windows.Forms.Button()
        Me.num_5 = New System.Windows.Forms.Button()
        Me.num_6 = New System.Windows.Forms.Button()
        Me.num_8 = New System.Windows.Forms.Button()
        Me.num_9 = New System.Windows.Forms.Button()
        Me.num_0 = New System.Windows.Forms.Button()
        Me.func_neg = New System.Windows.Forms.Button()
        Me.num_3 = New System.Windows.Forms.Button()
        Me.num_4 = New System.Windows.Forms.Button()
        Me.num_2 = New System.Windows.Forms.Button()
        Me.num_1 = New System.Windows.Forms.Button()
        Me.lbl_expo = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 1, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(8, 209)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(146, 29)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.Location = New System.Drawing.Point(3, 3)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(67, 23)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "OK"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(76, 3)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(67, 23)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "Cancel"
        '
        'num_7
        '
        Me.num_7.Location = New System.Drawing.Point(12, 36)
        Me.num_7.Name = "num_7"
        Me.num_7.Size = New System.Drawing.Size(39, 37)
        Me.num_7.TabIndex = 33
        Me.num_7.Text = "7"
        Me.num_7.UseVisualStyleBackColor = True
        '
        'num_5
        '
        Me.num_5.Location = New System.Drawing.Point(57, 79)
        Me.num_5.Name = "num_5"
        Me.num_5.Size = New System.Drawing.Size(39, 37)
        Me.num_5.TabIndex = 32
        Me.num_5.Text = "5"
        Me.num_5.UseVisualStyleBackColor = True
        '
        'num_6
        '
        Me.num_6.Location = New System.Drawing.Point(102, 79)
        Me.num_6.Name = "num_6"
        Me.num_6.Size = New System.Drawing.Size(39, 37)
        Me.num_6.TabIndex = 31
        Me.num_6.Text = "6"
        Me.num_6.UseVisualStyleBackColor = True
        '
        'num_8
        '
        Me.num_8.Location = New System.Drawing.Point(57, 36)
        Me.num_8.Name = "num_8"
        Me.num_8.Size = New System.Drawing.Size(39, 37)
        Me.num_8.TabIndex = 30
        Me.num_8.Text = "8"
        Me.num_8.UseVisualStyleBackColor = True
        '
        'num_9
        '
        Me.num_9.Location = New System.Drawing.Point(102, 36)
        Me.num_9.Name = "num_9"
        Me.num_9.Size = New System.Drawing.Size(39, 37)
        Me.num_9.TabIndex = 29
        Me.num_9.Text = "9"
        Me.num_9.UseVisualStyleBackColor = True
        '
        'num_0
        '
        Me.num_0.Location = New System.Drawing.Point(12, 165)
        Me.num_0.Name = "num_0"
        Me.num_0.Size = New System.Drawing.Size(84, 37)
        Me.num_0.TabIndex = 28
        Me.num_0.Text = "0"
        Me.num_0.UseVisualStyleBackColor = True
        '
        'func_neg
        '
        Me.func_neg.Location = New System.Drawing.Point(102, 165)
        Me.func_neg.Name = "func_neg"
        Me.func_neg.Size = New System.Drawing.Size(39, 37)
        Me.func_neg.TabIndex = 26
        Me.func_neg.Text = "(-)"
        Me.func_neg.UseVisualStyleBackColor = True
        '
        'num_3
        '
        Me.num_3.Location = New System.Drawing.Point(102, 122)
        Me.num_3.Name = "num_3"
        Me.num_3.Size = New System.Drawing.Size(39, 37)
        Me.num_3.TabIndex = 25
        Me.num_3.Text = "3"
        Me.num_3.UseVisualStyleBackColor = True
        '
        'num_4
        '
        Me.num_4.Location = New System.Drawing.Point(12, 79)
        Me.num_4.Name = "num_4"
        Me.num_4.Size = New System.Drawing.Size(39, 37)
        Me.num_4.TabIndex = 24
        Me.num_4.Text = "4"
        Me.num_4.UseVisualStyleBackColor = True
        '
        'num_2
        '
        Me.num_2.Location = New System.Drawing.Point(57, 122)
        Me.num_2.Name = "num_2"
        Me.num_2.Size = New System.Drawing.Size(39, 37)
        Me.num_2.TabIndex = 23
        Me.num_2.Text = "2"
        Me.num_2.UseVisualStyleBackColor = True
        '
        'num_1
        '
        Me.num_1.Location = New System.Drawing.Point(12, 122)
        Me.num_1.Name = "num_1"
        Me.num_1.Size = New System.Drawing.Size(39, 37)
        Me.num_1.TabIndex = 22
        Me.num_1.Text = "1"
        Me.num_1.UseVisualStyleBackColor = True
        '
        'lbl_expo
        '
        Me.lbl_expo.BackColor = System.Drawing.Color.White
        Me.lbl_expo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_expo.Location = New System.Drawing.Point(12, 9)
        Me.lbl_expo.Name = "lbl_expo"
        Me.lbl_expo.Size = New System.Drawing.Size(129, 15)
        Me.lbl_expo.TabIndex = 34
        Me.lbl_expo.Text = "0"
        Me.lbl_expo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'frm_expo_root
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(169, 250)
        Me.Controls.Add(Me.lbl_expo)
        Me.Controls.Add(Me.num_7)
        Me.Controls.Add(Me.num_5)
        Me.Controls.Add(Me.num_6)
        Me.Controls.Add(Me.num_8)
        Me.Controls.Add(Me.num_9)
        Me.Controls.Add(Me.num_0)
        Me.Controls.Add(Me.func_neg)
        Me.Controls.Add(Me.num_3)
        Me.Controls.Add(Me.num_4)
        Me.Controls.Add(Me.num_2)
        Me.Controls.Add(Me.num_1)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frm_expo_root"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents num_7 As System.Windows.Forms.Button
    Friend WithEvents num_5 As System.Windows.Forms.Button
    Friend WithEvents num_6 As System.Windows.Forms.Button
    Friend WithEvents num_8 As System.Windows.Forms.Button
    Friend WithEvents num_9 As System.Windows.Forms.Button
    Friend WithEvents num_0 As System.Windows.Forms.Button
    Friend WithEvents func_neg As System.Windows.Forms.Button
    Friend WithEvents num_3 As System.Windows.Forms.Button
    Friend WithEvents num_4 As System.Windows.Forms.Button
    Friend WithEvents num_2 As System.Windows.Forms.Button
    Friend WithEvents num_1 As System.Windows.Forms.Button
    Friend WithEvents lbl_expo As System.Windows.Forms.Label
End Class
