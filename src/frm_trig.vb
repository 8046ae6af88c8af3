''' <summary>
''' Right-triangle solver. Angle A is opposite side a and angle B is opposite side b, as the atan(a
''' / b) formulas show. All the work is done in degrees, and angles are turned into radians only
''' around Math.Sin and Math.Tan.
''' </summary>
Public Class frm_trig

    ''' <summary>
    ''' Number of ticked inputs, kept between 0 and 2 by the CheckedChanged handlers.
    ''' </summary>
    Dim checksum As Integer
    ''' <summary>
    ''' Decimal places passed to Math.Round, set from func_fixed on each calculation.
    ''' </summary>
    Dim formated As Integer
    Dim temp As Double

    ''' <summary>
    ''' Setting Checked = False inside this handler raises it again. When the count reaches 3, that
    ''' second pass runs the Else branch and brings it back to 2, so the count stays equal to the
    ''' boxes ticked. The two angles shut each other out because two angles fix no side length.
    ''' </summary>
    Private Sub chk_b_ang_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_b_ang.CheckedChanged
        'check if the other angle is checked already
        If chk_a_ang.Checked = True Then
            'if so dont allow to change check
            chk_b_ang.Checked = False
        Else
            'check if either are actived 
            If chk_b_ang.Checked = True Then
                'add up checksum
                checksum = checksum + 1
                'check if checksum is already same for both start variables
                If checksum > 2 Then
                    'if so refuse to change check status
                    chk_b_ang.Checked = False
                Else
                    'unlock the value so it can be entered
                    txt_b_ang.Enabled = True
                End If
            Else
                'take the checksum away
                checksum = checksum - 1
                'lock the value again
                txt_b_ang.Enabled = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same counting as the angle handlers, without the shut-out rule.
    ''' </summary>
    Private Sub chk_a_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_a.CheckedChanged
        ' check if its ticked
        If chk_a.Checked = True Then
            'add up checksum by 1
            checksum = checksum + 1
            ' check if checksum is same for both then in that case its going over
            If checksum > 2 Then
                'if it is uncheck the option
                chk_a.Checked = False
            Else
                'unlock the value so you can calculate it
                txt_a.Enabled = True
            End If
        Else
            'take the checksum so you can add it up again if you need to
            checksum = checksum - 1
            ' lock the value again as you dont want to calculate this
            txt_a.Enabled = False
        End If

    End Sub

    Private Sub chk_hypo_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_hypo.CheckedChanged
        'check if its ticked
        If chk_hypo.Checked = True Then
            'add up checksum by 1
            checksum = checksum + 1
            ' check if checksum is same for both then in that case its going over
            If checksum > 2 Then
                'if it is uncheck the option
                chk_hypo.Checked = False
            Else
                'unlock the value so you can calculate it
                txt_hypo.Enabled = True
            End If
        Else
            'take the checksum so you can add it up again if you need to
            checksum = checksum - 1
            ' lock the value again as you dont want to calculate this
            txt_hypo.Enabled = False
        End If
    End Sub

    Private Sub chk_b_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_b.CheckedChanged
        ' check if its ticked
        If chk_b.Checked = True Then
            'add up checksum by 1
            checksum = checksum + 1
            ' check if checksum is same for both then in that case its going over
            If checksum > 2 Then
                'if it is uncheck the option
                chk_b.Checked = False
            Else
                'unlock the value so you can calculate it
                txt_b.Enabled = True
            End If
        Else
            'take the checksum so you can add it up again if you need to
            checksum = checksum - 1
            ' lock the value again as you dont want to calculate this
            txt_b.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Mirror of the angle B handler, so only one angle can ever be ticked.
    ''' </summary>
    Private Sub chk_a_ang_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_a_ang.CheckedChanged
        'check if the other angle is checked already
        If chk_b_ang.Checked = True Then
            'if so dont allow to change check
            chk_a_ang.Checked = False
        Else
            'check if either are actived 
            If chk_a_ang.Checked = True Then
                'add up checksum
                checksum = checksum + 1
                'check if checksum is already same for both start variables
                If checksum > 2 Then
                    'if so refuse to change check status
                    chk_a_ang.Checked = False
                Else
                    'unlock the value so it can be entered
                    txt_a_ang.Enabled = True
                End If
            Else
                'take the checksum away
                checksum = checksum - 1
                'lock the value again
                txt_a_ang.Enabled = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Starts the count at zero each time the form is shown, matching the unticked boxes from the
    ''' designer.
    ''' </summary>
    Private Sub frm_trig_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        'make sure checksum is on zero
        checksum = 0
    End Sub


    ''' <summary>
    ''' Needs exactly two ticked values, each a number. Otherwise nothing is changed, and the ticks
    ''' and count stay as they were.
    ''' </summary>
    Private Sub cmd_submit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_submit.Click
        ' check if the value checksum is below 2
        If checksum < 2 Then
            'do nothing
            Exit Sub
        ElseIf (chk_a.Checked And Not IsNumeric(txt_a.Text)) Or (chk_b.Checked And Not IsNumeric(txt_b.Text)) Or
            (chk_hypo.Checked And Not IsNumeric(txt_hypo.Text)) Or (chk_a_ang.Checked And Not IsNumeric(txt_a_ang.Text)) Or
            (chk_b_ang.Checked And Not IsNumeric(txt_b_ang.Text)) Then
            ' a ticked box is empty or not a number, so do nothing before any box is rewritten
            Exit Sub
        Else
            ' check if the entered angles should be converted from radians to degrees
            Dim func_fixed_check As String
            ' Radian input is rewritten into the boxes as degrees, so every block below can assume
            ' degrees.
            If opt_f_rad.Checked = True Then
                If chk_a_ang.Checked = True Then
                    txt_a_ang.Text = txt_a_ang.Text * (180 / Math.PI)
                End If
                If chk_b_ang.Checked = True Then
                    txt_b_ang.Text = txt_b_ang.Text * (180 / Math.PI)
                End If
            End If
            'start monster calcualtions
            'this calculates hypotenusi using the 2 side attached to it
            If chk_a.Checked = True And chk_b.Checked = True Then
                'Do the hypo
                txt_hypo.Text = ((txt_a.Text ^ 2) + (txt_b.Text ^ 2)) ^ 0.5
                'in this case its opposite / adjacent to get the angle of A
                txt_a_ang.Text = Math.Atan((txt_a.Text / txt_b.Text)) * (180 / Math.PI)
                'in this case its opposite / adjacent to get the angle of B
                txt_b_ang.Text = Math.Atan((txt_b.Text / txt_a.Text)) * (180 / Math.PI)
            End If
            ' Since exactly two inputs are ticked and the angle pair is refused, only one of the
            ' blocks from here down runs. Example: a = 3, hypo = 5 gives b = 4, angle A = 36.87
            ' and angle B = 53.13. If a is larger than hypo, the root of a negative gives NaN.
            If chk_a.Checked = True And chk_hypo.Checked = True Then
                ' do the other side
                txt_b.Text = ((txt_hypo.Text ^ 2) - (txt_a.Text ^ 2)) ^ 0.5
                'in this case its opposite / adjacent to get the angle of A
                txt_a_ang.Text = Math.Atan((txt_a.Text / txt_b.Text)) * (180 / Math.PI)
                'in this case its opposite / adjacent to get the angle of B
                txt_b_ang.Text = Math.Atan((txt_b.Text / txt_a.Text)) * (180 / Math.PI)
            End If
            ' B is 90 minus A, and b = a * tan(B) because tan B = b / a. Example: a = 3, A = 36.87
            ' gives B = 53.13, b = 4 and hypo = 5.
            If chk_a.Checked = True And chk_a_ang.Checked = True Then
                'find x gonna use tan because it makes life easier us the angle and the other side answer
                txt_b_ang.Text = 90 - txt_a_ang.Text
                ' Math.Tan takes radians, so the box holds radians until the line after the
                ' tangent.
                txt_b_ang.Text = txt_b_ang.Text * (Math.PI / 180)
                txt_b.Text = Math.Tan(txt_b_ang.Text) * txt_a.Text
                ' bit iffy on this but its to get x in deg to print to user
                txt_b_ang.Text = txt_b_ang.Text * (180 / Math.PI)
                'do hyp
                txt_hypo.Text = ((txt_a.Text ^ 2) + (txt_b.Text ^ 2)) ^ 0.5
            End If
            ' Here B is given, so b = a * tan(B) directly. Example: a = 3, B = 53.13 gives b = 4.
            If chk_a.Checked = True And chk_b_ang.Checked = True Then
                'find y gonna use tan because it makes life easier us the angle and the other side answer
                txt_a_ang.Text = 90 - txt_b_ang.Text
                txt_b_ang.Text = txt_b_ang.Text * (Math.PI / 180)
                txt_b.Text = Math.Tan(txt_b_ang.Text) * txt_a.Text
                ' bit iffy on this but its to get x in deg to print to user
                txt_b_ang.Text = txt_b_ang.Text * (180 / Math.PI)
                'do hyp
                txt_hypo.Text = ((txt_a.Text ^ 2) + (txt_b.Text ^ 2)) ^ 0.5
            End If
            If chk_b.Checked = True And chk_hypo.Checked = True Then
                'da a 
                txt_a.Text = ((txt_hypo.Text ^ 2) - (txt_b.Text ^ 2)) ^ 0.5
                'in this case its opposite / adjacent to get the angle of A
                txt_a_ang.Text = Math.Atan((txt_a.Text / txt_b.Text)) * (180 / Math.PI)
                'in this case its opposite / adjacent to get the angle of B
                txt_b_ang.Text = Math.Atan((txt_b.Text / txt_a.Text)) * (180 / Math.PI)
            End If
            ' a = b * tan(A) because tan A = a / b. Example: b = 4, A = 36.87 gives a = 3.
            If chk_b.Checked = True And chk_a_ang.Checked = True Then
                'calculate y using tan same as before
                txt_b_ang.Text = 90 - txt_a_ang.Text
                txt_a_ang.Text = txt_a_ang.Text * (Math.PI / 180)
                txt_a.Text = Math.Tan(txt_a_ang.Text) * txt_b.Text
                txt_a_ang.Text = txt_a_ang.Text * (180 / Math.PI)
                'find hypo
                txt_hypo.Text = ((txt_a.Text ^ 2) + (txt_b.Text ^ 2)) ^ 0.5
            End If
            If chk_b.Checked = True And chk_b_ang.Checked = True Then
                'calculate y using tan same as before
                txt_a_ang.Text = 90 - txt_b_ang.Text
                txt_a_ang.Text = txt_a_ang.Text * (Math.PI / 180)
                txt_a.Text = Math.Tan(txt_a_ang.Text) * txt_b.Text
                txt_a_ang.Text = txt_a_ang.Text * (180 / Math.PI)
                'find hypo
                txt_hypo.Text = ((txt_a.Text ^ 2) + (txt_b.Text ^ 2)) ^ 0.5
            End If
            ' a = hypo * sin(A), then b = a * tan(B). Example: hypo = 5, A = 36.87 gives a = 3 and
            ' b = 4.
            If chk_hypo.Checked = True And chk_a_ang.Checked = True Then
                'work out other angle using 90 - answer
                txt_b_ang.Text = 90 - txt_a_ang.Text
                'convert it to radians to times something
                txt_a_ang.Text = txt_a_ang.Text * (Math.PI / 180)
                ' sin it * hypo to get other side
                txt_a.Text = Math.Sin(txt_a_ang.Text) * txt_hypo.Text
                'convert back to degrees and the other angle to radians
                txt_a_ang.Text = txt_a_ang.Text * (180 / Math.PI)
                ' B was stored in degrees above and needs radians for Math.Tan.
                txt_b_ang.Text = txt_b_ang.Text * (Math.PI / 180)
                ' do b using tan * a
                txt_b.Text = Math.Tan(txt_b_ang.Text) * txt_a.Text
                'convert it back to degrees
                txt_b_ang.Text = txt_b_ang.Text * (180 / Math.PI)
            End If
            If chk_hypo.Checked = True And chk_b_ang.Checked = True Then
                'work out other angle using 90 - answer
                txt_a_ang.Text = 90 - txt_b_ang.Text
                'convert it to radians to times something
                txt_a_ang.Text = txt_a_ang.Text * (Math.PI / 180)
                ' sin it * hypo to get other side
                txt_a.Text = Math.Sin(txt_a_ang.Text) * txt_hypo.Text
                'convert back to degrees and the other angle to radians
                txt_a_ang.Text = txt_a_ang.Text * (180 / Math.PI)
                txt_b_ang.Text = txt_b_ang.Text * (Math.PI / 180)
                ' do b using tan * a
                txt_b.Text = Math.Tan(txt_b_ang.Text) * txt_a.Text
                'convert it back to degrees
                txt_b_ang.Text = txt_b_ang.Text * (180 / Math.PI)
            End If
            func_fixed_check = func_fixed.Text
            'do formating method
            If func_fixed_check = "No fix" Then
                formated = 0
            ElseIf func_fixed_check = "0" Then
                formated = 0
            ElseIf func_fixed_check = "1" Then
                formated = 1
            ElseIf func_fixed_check = "2" Then
                formated = 2
            ElseIf func_fixed_check = "3" Then
                formated = 3
            ElseIf func_fixed_check = "4" Then
                formated = 4
            ElseIf func_fixed_check = "5" Then
                formated = 5
            ElseIf func_fixed_check = "6" Then
                formated = 6
            ElseIf func_fixed_check = "7" Then
                formated = 7
            ElseIf func_fixed_check = "8" Then
                formated = 8
            Else
                ' Reached by NoFix or by no selection. 15 is the most digits Math.Round accepts
                ' for a Double, and NoFix skips rounding below anyway.
                formated = 15
            End If
            ' This runs before rounding, so the chosen digits apply to the radian values.
            If opt_rad.Checked = True Then
                ' convert deg answer to rad
                txt_a_ang.Text = txt_a_ang.Text * (Math.PI / 180)
                'convert the other angle to radians too
                txt_b_ang.Text = txt_b_ang.Text * (Math.PI / 180)
            End If
            'output to user
            If func_fixed.Text <> "NoFix" Then
                temp = txt_a.Text
                ' Math.Round rounds halves to even, so 2.5 at 0 digits gives 2.
                txt_a.Text = Math.Round(temp, formated)
                temp = txt_b.Text
                txt_b.Text = Math.Round(temp, formated)
                temp = txt_hypo.Text
                txt_hypo.Text = Math.Round(temp, formated)
                temp = txt_a_ang.Text
                txt_a_ang.Text = Math.Round(temp, formated)
                temp = txt_b_ang.Text
                txt_b_ang.Text = Math.Round(temp, formated)
            End If
            'clear all fixes
            chk_a.Checked = False
            ' Like the line above, each untick raises its handler, which locks the box and lowers
            ' the count. The results stay shown in the locked boxes, and the count is zeroed
            ' after.
            chk_b.Checked = False
            chk_hypo.Checked = False
            chk_a_ang.Checked = False
            chk_b_ang.Checked = False
            'cleans all the variables for the next calculation
            checksum = 0
            formated = 0
            temp = 0
            Exit Sub
        End If
    End Sub

    Private Sub cmd_help_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_help.Click
        help.Show()
    End Sub

    Private Sub cmd_menu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_menu.Click
        frm_select.Show()
        Me.Close()
    End Sub
End Class
