''' <summary>
''' Runs a calculator form. Digit, decimal-point and pi buttons build the number shown in
''' lbl_current. Operator buttons queue numeric codes in func and store the operands in number,
''' using count as the running index and wait to mark a pending operator. The equals button
''' evaluates the queue strictly left to right, writes the history to lbl_old and sets reset so that
''' the next entry starts fresh. number(0) also serves as a one-level undo slot. Other buttons open
''' unit-conversion forms that receive mem, or apply scientific functions whose results pass through
''' fix for rounding.
''' </summary>
Public Class frm_select
    ''' <summary>
    ''' Slot 0 holds the undo value, and also the lone operand when equals is pressed with no
    ''' operator. Slots 1 to count-1 hold operands in entry order.
    ''' </summary>
    Private number(count) As Double
    Private input As Double
    Private result As Double
    Private answer As Double
    Private factorialoutput As Double
    ''' <summary>
    ''' Untyped and starting at 1, it grows by one with each new operator and once more in
    ''' func_solve. Operands are written at count-1.
    ''' </summary>
    Private count = 1
    Private count2 As Integer
    Private n(2) As Integer
    Private r(2) As Integer
    Private factorialcount As Integer
    Private backspace As Integer
    Private formated As Integer
    ''' <summary>
    ''' Holds operator codes 1 to 4 (add, subtract, multiply, divide). func(i) joins the running
    ''' result to number(i+1), so func(0) stays 0 and solve's first pass does nothing.
    ''' </summary>
    Private func(count) As Integer
    Private input2 As String
    Private old As String
    Private funcout As Char
    ''' <summary>
    ''' Turns True when an operator is pressed. The next digit, decimal point or pi commits the
    ''' display as an operand and sets it back to False, and a second operator pressed meanwhile
    ''' replaces the pending one.
    ''' </summary>
    Private wait = False
    Private dec As Boolean
    Private nofix As Boolean
    ''' <summary>
    ''' func_solve sets this. Most buttons then call resetsystem before acting, so a new entry after
    ''' equals starts from 0.
    ''' </summary>
    Private reset As Boolean
    Public ee As Boolean
    ''' <summary>
    ''' Public so that each conversion form can be handed the stored value before this form closes.
    ''' </summary>
    Public mem As Double


    Private Sub cmd_length_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_length.Click
        ' Each conversion button follows the same order: it shows the target form, copies mem into
        ' it, then closes this form.
        length.Show()
        length.mem = mem
        Close()
    End Sub

    Private Sub cmd_temperature_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_temperature.Click
        temperature.Show()
        temperature.mem = mem
        Close()
    End Sub

    Private Sub cmd_weight_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_weight.Click
        weight.Show()
        weight.mem = mem
        Close()
    End Sub

    Private Sub cmd_area_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_area.Click
        area.Show()
        area.mem = mem
        Close()
    End Sub

    Private Sub cmd_volume_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_volume.Click
        volume.Show()
        volume.mem = mem
        Close()
    End Sub

    Private Sub cmd_trig_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_trig.Click
        frm_trig.Show()
        Close()
    End Sub

    Private Sub about_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles about.Click
        frm_about.Show()
    End Sub

    ''' <summary>
    ''' Unlike the digit buttons, pi replaces the display instead of appending, and it is rounded by
    ''' fix like any computed result.
    ''' </summary>
    Private Sub num_pi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles num_pi.Click
        dec = False
        If reset = True Then
            resetsystem()
        End If
        setundo()
        input = Math.PI
        ' Commits the display as the operand for the pending operator and appends it with the
        ' operator's symbol to the lbl_old history.
        If wait = True Then
            number(count - 1) = lbl_current.Text
            lbl_current.Text = 0
            old = number(count - 1)
            Select Case func(count - 1)
                Case 1
                    funcout = "+"
                Case 2
                    funcout = "-"
                Case 3
                    funcout = "*"
                Case 4
                    funcout = "/"
                Case 5
                    funcout = "n"
            End Select
            lbl_old.Text = lbl_old.Text & old & funcout
            wait = False
        End If
        lbl_current.Text = input
        If dec = True Then
            dec = False
        End If
        fix()
    End Sub

    Private Sub func_clear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles func_clear.Click
        resetsystem()
    End Sub

    ''' <summary>
    ''' Blocks leading zeros. With the display at "0" and no decimal point nothing happens, but "0."
    ''' becomes "0.0" and "12" becomes "120".
    ''' </summary>
    Private Sub num_0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles num_0.Click
        If reset = True Then
            resetsystem()
        End If
        If dec = True Then
            input = 0
            setundo()
            runinput()
        Else
            If InStr(1, lbl_current.Text, ".") <> 0 Then
                input = 0
                setundo()
                runinput()
            ElseIf lbl_current.Text <> 0 Then
                input = 0
                setundo()
                runinput()
            End If
        End If
    End Sub

    Private Sub num_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles num_1.Click
        If reset = True Then
            resetsystem()
        End If
        input = 1
        setundo()
        runinput()
    End Sub

    Private Sub num_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles num_2.Click
        If reset = True Then
            resetsystem()
        End If
        input = 2
        setundo()
        runinput()
    End Sub

    Private Sub num_3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles num_3.Click
        If reset = True Then
            resetsystem()
        End If
        input = 3
        setundo()
        runinput()
    End Sub

    Private Sub num_4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles num_4.Click
        If reset = True Then
            resetsystem()
        End If
        input = 4
        setundo()
        runinput()
    End Sub

    Private Sub num_5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles num_5.Click
        If reset = True Then
            resetsystem()
        End If
        input = 5
        setundo()
        runinput()
    End Sub

    Private Sub num_6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles num_6.Click
        If reset = True Then
            resetsystem()
        End If
        input = 6
        setundo()
        runinput()
    End Sub

    Private Sub num_7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles num_7.Click
        If reset = True Then
            resetsystem()
        End If
        input = 7
        setundo()
        runinput()
    End Sub

    Private Sub num_8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles num_8.Click
        If reset = True Then
            resetsystem()
        End If
        input = 8
        setundo()
        runinput()
    End Sub

    Private Sub num_9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles num_9.Click
        If reset = True Then
            resetsystem()
        End If
        input = 9
        setundo()
        runinput()
    End Sub

    Private Sub func_undo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles func_undo.Click
        If reset = True Then
            resetsystem()
        End If
        ' Restores only the last value saved by setundo. After resetsystem it is 0, because the
        ' ReDim clears number(0).
        lbl_current.Text = number(0)
    End Sub

    Private Sub setundo() 'enables undo and stores the current number
        func_undo.Enabled = True
        ' Each editing button calls this before it changes the display, so undo reverts exactly
        ' one step.
        number(0) = lbl_current.Text
    End Sub

    Private Sub func_dec_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles func_dec.Click
        ' A point typed right after an operator must commit the pending operand first, or the
        ' point would be appended to the previous number.
        If wait = True Then
            number(count - 1) = lbl_current.Text
            lbl_current.Text = 0
            old = number(count - 1)
            Select Case func(count - 1)
                Case 1
                    funcout = "+"
                Case 2
                    funcout = "-"
                Case 3
                    funcout = "*"
                Case 4
                    funcout = "/"
            End Select
            lbl_old.Text = lbl_old.Text & old & funcout
            wait = False
        End If
        If reset = True Then
            resetsystem()
        End If
        ' A second point is ignored, so the display never holds two.
        If InStr(1, lbl_current.Text, ".") <> 0 Then
        Else
            setundo()
            lbl_current.Text = lbl_current.Text & "."
        End If
        ' "0." converts to 0, so dec is set here and lets num_0 append zeros after the point.
        If lbl_current.Text = 0 Then
            dec = True
        End If
    End Sub

    Private Sub setcant() 'disables undo
        func_undo.Enabled = False
    End Sub

    Private Sub func_neg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles func_neg.Click
        If reset = True Then
            resetsystem()
        End If
        ' A zero display is left unchanged, so negation never produces "-0".
        If lbl_current.Text <> 0 Then
            setundo()
            lbl_current.Text = lbl_current.Text * -1
        End If
    End Sub

    ''' <summary>
    ''' Applies one typed digit: it commits any pending operand, then places the digit in the
    ''' display.
    ''' </summary>
    Private Sub runinput()
        input2 = input
        If wait = True Then
            number(count - 1) = lbl_current.Text
            lbl_current.Text = 0
            old = number(count - 1)
            Select Case func(count - 1)
                Case 1
                    funcout = "+"
                Case 2
                    funcout = "-"
                Case 3
                    funcout = "*"
                Case 4
                    funcout = "/"
            End Select
            lbl_old.Text = lbl_old.Text & old & funcout
            wait = False
        End If
        ' The digit replaces a 0 or NaN display unless a point is present. For example, "0" with 7
        ' gives "7", "0." with 7 gives "0.7", and "12" with 7 gives "127".
        If lbl_current.Text = 0 Or lbl_current.Text = "NaN" Then
            If InStr(1, lbl_current.Text, ".") <> 0 Then
                lbl_current.Text = lbl_current.Text & input2
            Else
                lbl_current.Text = input
            End If
        Else
            lbl_current.Text = lbl_current.Text & input2
        End If
        If dec = True Then
            dec = False
        End If
    End Sub

    Private Sub func_add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles func_add.Click
        ' A NaN display, such as a square root of a negative number, is replaced by the undo value
        ' so that the queued operand is a number.
        If lbl_current.Text = "NaN" Then
            lbl_current.Text = number(0)
        End If
        If reset = True Then
            resetsystem()
        End If
        ' A repeated operator press overwrites the pending code. For example, 5 then + then -
        ' leaves subtraction queued.
        If wait = True Then
            func(count - 1) = 1
        Else
            func(count) = 1
        End If
        operatorcommon()
        wait = True
    End Sub

    ''' <summary>
    ''' The arrays grow only when no operator is pending, so repeated operator presses add no empty
    ''' slot. Preserve keeps the operands already entered.
    ''' </summary>
    Private Sub operatorcommon()
        If wait = False Then
            count = count + 1
            ReDim Preserve number(count)
            ReDim Preserve func(count)
        End If
    End Sub

    ''' <summary>
    ''' Same flow as func_add_Click with code 2.
    ''' </summary>
    Private Sub func_subt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles func_subt.Click
        If lbl_current.Text = "NaN" Then
            lbl_current.Text = number(0)
        End If
        If reset = True Then
            resetsystem()
        End If
        If wait = True Then
            func(count - 1) = 2
        Else
            func(count) = 2
        End If
        operatorcommon()
        wait = True
    End Sub

    ''' <summary>
    ''' Same flow as func_add_Click with code 3.
    ''' </summary>
    Private Sub func_mult_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles func_mult.Click
        If lbl_current.Text = "NaN" Then
            lbl_current.Text = number(0)
        End If
        If reset = True Then
            resetsystem()
        End If
        If wait = True Then
            func(count - 1) = 3
        Else
            func(count) = 3
        End If
        operatorcommon()
        wait = True
    End Sub

    ''' <summary>
    ''' Same flow as func_add_Click with code 4.
    ''' </summary>
    Private Sub func_divi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles func_divi.Click
        If lbl_current.Text = "NaN" Then
            lbl_current.Text = number(0)
        End If
        If reset = True Then
            resetsystem()
        End If
        If wait = True Then
            func(count - 1) = 4
        Else
            func(count) = 4
        End If
        operatorcommon()
        wait = True
    End Sub

    ''' <summary>
    ''' Evaluates left to right with no precedence. For 2 + 3 * 4, number(1..3) holds 2, 3, 4 and
    ''' func(1..2) holds 1, 3, and the result is (2+3)*4 = 20.
    ''' </summary>
    Private Sub func_solve_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles func_solve.Click
        If reset = True Then
            resetsystem()
        End If
        count = count + 1
        ' count below 3 means no operator was entered, so the display alone becomes the result.
        If count < 3 Then
            number(0) = lbl_current.Text
            result = number(0)
            old = number(0)
        Else
            number(count - 1) = lbl_current.Text
            result = number(1)
            old = number(count - 1)
        End If
        lbl_old.Text = lbl_old.Text & old & "="
        ' count2 is a shared field that factorial also uses as its loop counter.
        For count2 = 1 To count - 1
            Select Case func(count2 - 1)
                Case 1
                    result = result + number(count2)
                Case 2
                    result = result - number(count2)
                Case 3
                    result = result * number(count2)
                Case 4
                    ' Double division by zero does not throw. 5/0 gives Infinity and 0/0 gives
                    ' NaN.
                    result = result / number(count2)
            End Select
        Next count2
        lbl_current.Text = result
        fix()
        ' Saved after rounding, so the Ans button recalls the value exactly as shown.
        answer = lbl_current.Text
        reset = True
    End Sub

    ''' <summary>
    ''' Puts the calculator back to its starting state: one empty operand slot, no pending operator,
    ''' and a "0" display.
    ''' </summary>
    Private Sub resetsystem() '0, false and erase text
        count = 1
        ReDim number(count)
        ReDim func(count)
        input = 0
        input2 = ""
        formated = 0
        wait = False
        lbl_current.Text = 0
        lbl_old.Text = ""
        old = ""
        funcout = ""
        reset = False
        dec = False
    End Sub

    Private Sub func_perc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles func_perc.Click
        If reset = True Then
            resetsystem()
        End If
        ' Scales by one hundredth, so 50 becomes 0.5.
        lbl_current.Text = lbl_current.Text * 0.01
    End Sub

    Private Sub func_inve_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles func_inve.Click
        If reset = True Then
            resetsystem()
        End If
        ' Gives the reciprocal, so 4 becomes 0.25.
        lbl_current.Text = lbl_current.Text ^ -1
        fix()
    End Sub

    Private Sub func_secp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles func_secp.Click
        If reset = True Then
            resetsystem()
        End If
        lbl_current.Text = lbl_current.Text ^ 2
        fix()
    End Sub

    Private Sub func_thip_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles func_thip.Click
        If reset = True Then
            resetsystem()
        End If
        lbl_current.Text = lbl_current.Text ^ 3
        fix()
    End Sub

    ''' <summary>
    ''' The value is stored only when the display is a finite number, so mem never holds NaN or
    ''' Infinity.
    ''' </summary>
    Private Sub func_mema_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles func_mema.Click
        If lbl_current.Text <> "NaN" Then
            If lbl_current.Text <> "Infinity" Then
                mem = lbl_current.Text
            End If
        End If
    End Sub

    ''' <summary>
    ''' Saves the current display for undo before replacing it with mem.
    ''' </summary>
    Private Sub func_memr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles func_memr.Click
        setundo()
        lbl_current.Text = mem
    End Sub

    Private Sub func_memc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles func_memc.Click
        mem = 0
    End Sub

    ''' <summary>
    ''' Removes the last character. Putting 0 back when nothing is left, or no number (a lone minus
    ''' sign, or part of NaN or Infinity), keeps the display a number for the next press.
    ''' </summary>
    Private Sub func_back_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles func_back.Click
        ' Removes the last character. For example, "12.5" becomes "12.", which IsNumeric accepts,
        ' while "-5" becomes "-" and is replaced by 0.
        backspace = Len(lbl_current.Text)
        lbl_current.Text = lbl_current.Text.Remove(backspace - 1, 1)
        backspace = Len(lbl_current.Text)
        If backspace = 0 Or Not IsNumeric(lbl_current.Text) Then
            lbl_current.Text = 0
        End If
    End Sub

    ''' <summary>
    ''' Uses the power one half, so 16 gives 4 and a negative number gives NaN, which the operator
    ''' buttons and func_mema check for.
    ''' </summary>
    Private Sub func_sroot_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles func_sroot.Click
        If reset = True Then
            resetsystem()
        End If
        lbl_current.Text = lbl_current.Text ^ (1 / 2)
        fix()
    End Sub

    Private Sub cmd_help_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_help.Click
        help.Show()
    End Sub

    ''' <summary>
    ''' opt_f_deg scales the input by pi/180 before the call, and opt_t_deg scales the output by
    ''' 180/pi. The two options act independently. None of the trig buttons call resetsystem, so
    ''' they transform a result shown after equals.
    ''' </summary>
    Private Sub func_atan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles func_atan.Click
        setundo()
        If opt_f_deg.Checked = True Then
            lbl_current.Text = lbl_current.Text * (Math.PI / 180)
        End If
        If opt_t_deg.Checked = True Then
            lbl_current.Text = Math.Atan(lbl_current.Text) * (180 / Math.PI)
        Else
            lbl_current.Text = Math.Atan(lbl_current.Text)
        End If
        fix()
    End Sub

    ''' <summary>
    ''' Same input and output scaling as func_atan_Click, using Math.Tan.
    ''' </summary>
    Private Sub func_tan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles func_tan.Click
        setundo()
        If opt_f_deg.Checked = True Then
            lbl_current.Text = lbl_current.Text * (Math.PI / 180)
        End If
        If opt_t_deg.Checked = True Then
            lbl_current.Text = Math.Tan(lbl_current.Text) * (180 / Math.PI)
        Else
            lbl_current.Text = Math.Tan(lbl_current.Text)
        End If
        fix()
    End Sub

    ''' <summary>
    ''' Same input and output scaling as func_atan_Click, using Math.Cos.
    ''' </summary>
    Private Sub func_cos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles func_cos.Click
        setundo()
        If opt_f_deg.Checked = True Then
            lbl_current.Text = lbl_current.Text * (Math.PI / 180)
        End If
        If opt_t_deg.Checked = True Then
            lbl_current.Text = Math.Cos(lbl_current.Text) * (180 / Math.PI)
        Else
            lbl_current.Text = Math.Cos(lbl_current.Text)
        End If
        fix()
    End Sub

    ''' <summary>
    ''' Same input and output scaling as func_atan_Click, using Math.Sin.
    ''' </summary>
    Private Sub func_sin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles func_sin.Click
        setundo()
        If opt_f_deg.Checked = True Then
            lbl_current.Text = lbl_current.Text * (Math.PI / 180)
        End If
        If opt_t_deg.Checked = True Then
            lbl_current.Text = Math.Sin(lbl_current.Text) * (180 / Math.PI)
        Else
            lbl_current.Text = Math.Sin(lbl_current.Text)
        End If
        fix()
    End Sub

    ''' <summary>
    ''' Same scaling as func_atan_Click. For example, with only opt_t_deg checked, 1 gives asin
    ''' 1.5708, shown as 90.
    ''' </summary>
    Private Sub func_asin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles func_asin.Click
        setundo()
        If opt_f_deg.Checked = True Then
            lbl_current.Text = lbl_current.Text * (Math.PI / 180)
        End If
        If opt_t_deg.Checked = True Then
            lbl_current.Text = Math.Asin(lbl_current.Text) * (180 / Math.PI)
        Else
            lbl_current.Text = Math.Asin(lbl_current.Text)
        End If
        fix()
    End Sub

    ''' <summary>
    ''' Same input and output scaling as func_atan_Click, using Math.Acos.
    ''' </summary>
    Private Sub func_acos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles func_acos.Click
        setundo()
        If opt_f_deg.Checked = True Then
            lbl_current.Text = lbl_current.Text * (Math.PI / 180)
        End If
        If opt_t_deg.Checked = True Then
            lbl_current.Text = Math.Acos(lbl_current.Text) * (180 / Math.PI)
        Else
            lbl_current.Text = Math.Acos(lbl_current.Text)
        End If
        fix()
    End Sub

    ''' <summary>
    ''' Leaving func_neg enabled on frm_expo_root tells setexpo to treat the entered value as a
    ''' power, not a root.
    ''' </summary>
    Private Sub func_expo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles func_expo.Click
        frm_expo_root.Show()
        frm_expo_root.Text = "Exponential Value"
        frm_expo_root.func_neg.Enabled = True
    End Sub

    Private Sub func_ee_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles func_ee.Click
        frm_expo_root.Show()
        frm_expo_root.Text = "Custom Notation"
        frm_expo_root.func_neg.Enabled = True
        frm_expo_root.ee = True
    End Sub

    ''' <summary>
    ''' Reads frm_expo_root.expo. A disabled func_neg selects root mode, where 27 with expo 3 gives
    ''' 3. ee True selects scaling, where 2 with expo 3 gives 2 * 10^3 = 2000. Otherwise the value
    ''' is raised to expo, so 2 with expo 3 gives 8. The expo form is closed afterwards and ee is
    ''' cleared for the next use.
    ''' </summary>
    Sub setexpo()
        If frm_expo_root.func_neg.Enabled = False Then 'root
            lbl_current.Text = lbl_current.Text ^ (1 / frm_expo_root.expo)
        ElseIf ee = True Then
            lbl_current.Text = lbl_current.Text * 10 ^ frm_expo_root.expo
        Else
            lbl_current.Text = lbl_current.Text ^ frm_expo_root.expo
        End If
        ee = False
        frm_expo_root.Close()
        fix()
    End Sub

    ''' <summary>
    ''' Rounds the display to the digit count chosen in func_fixed, where "0" to "8" use that count,
    ''' "NoFix" skips rounding and any other text uses 15. Math.Round rounds halves to even, so 2.5
    ''' at 0 digits becomes 2.
    ''' </summary>
    Sub fix()
        Select Case func_fixed.Text
            Case "NoFix" : nofix = True
            Case "0" : formated = 0
            Case "1" : formated = 1
            Case "2" : formated = 2
            Case "3" : formated = 3
            Case "4" : formated = 4
            Case "5" : formated = 5
            Case "6" : formated = 6
            Case "7" : formated = 7
            Case "8" : formated = 8
            Case Else : formated = 15
        End Select
        result = lbl_current.Text
        If Not nofix Then
            lbl_current.Text = Math.Round(result, formated)
        End If
        ' Sets nofix back to False, so each call decides from the current func_fixed text alone.
        nofix = Nothing
    End Sub

    ''' <summary>
    ''' Clears the state first, then shows the last equals result.
    ''' </summary>
    Private Sub func_ans_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles func_ans.Click
        If reset = True Then
            resetsystem()
        End If
        lbl_current.Text = answer
    End Sub

    ''' <summary>
    ''' Negative numbers and any display with a point are ignored. Otherwise the display is replaced
    ''' by its factorial, so 5 gives 120 and 0 gives 1.
    ''' </summary>
    Private Sub func_fact_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles func_fact.Click
        If lbl_current.Text < 0 Then Exit Sub
        If InStr(1, lbl_current.Text, ".") <> 0 Then Exit Sub
        setundo()
        factorialcount = lbl_current.Text
        factorial()
        lbl_current.Text = factorialoutput
        fix()
    End Sub

    ''' <summary>
    ''' Multiplies 1 through factorialcount into a Double, which is 1 when the count is 0. Results
    ''' above 170! exceed the Double range and become Infinity.
    ''' </summary>
    Sub factorial()
        factorialoutput = 1
        For count2 = 1 To factorialcount
            factorialoutput = factorialoutput * count2
        Next count2
    End Sub

    ''' <summary>
    ''' Disabling func_neg on frm_expo_root is the flag that setexpo reads as root mode.
    ''' </summary>
    Private Sub func_root_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles func_root.Click
        If reset = True Then
            resetsystem()
        End If
        frm_expo_root.Show()
        frm_expo_root.Text = "Custom Root"
        frm_expo_root.func_neg.Enabled = False
    End Sub
End Class
