''' <summary>
''' Converts a temperature typed into txt_num between Celsius, Fahrenheit, Rankine, Reaumur and
''' Kelvin, with the source unit chosen in lst_1 and the target in lst_2. The submit handler
''' validates the input, stores both units in shared fields and encodes the target as type1. It then
''' calls one routine per source unit, which sets answer and calls output to fill lbl_result. The
''' mem field carries a saved result between this form and frm_select.
''' </summary>
Public Class temperature
    Private type1 As Integer
    Private answer, input_num As Double
    Private choice1, choice2, outputformat, answer2 As String
    ''' <summary>
    ''' Public so frm_select can set it when it opens this form and receive it back; holds the
    ''' result saved with memory-add.
    ''' </summary>
    Public mem As Double

    Private Sub cmd_menu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_menu.Click
        frm_select.Show()
        ' mem is copied after Show, so frm_select has the current saved value before this form
        ' closes.
        frm_select.mem = mem
        Close()
    End Sub
    Private Sub cmd_submit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_submit.Click
        ' Both unit lists need a selection, and the text must be numeric; otherwise the invalid
        ' message replaces the result.
        If lst_1.Text = "" Then
            invalid()
        ElseIf lst_2.Text = "" Then
            invalid()
        Else
            If IsNumeric(txt_num.Text) = True Then
                answer = 0
                answer2 = 0
                type1 = 0
                input_num = txt_num.Text
                lbl_result.Text = ""
                choice1 = lst_1.Text
                choice2 = lst_2.Text
                outputformat = ""
                ' When both units match, the source routine below has no Case for its own unit, so
                ' answer stays equal to input_num and output runs again with the same value.
                If choice1 = choice2 Then
                    answer = input_num
                    output()
                End If
                ' type1 encodes the target unit, from 1 for Celsius to 5 for Kelvin, and each
                ' source routine picks its formula from it.
                Select Case choice2
                    Case "Celsius"
                        type1 = 1
                    Case "Fahrenheit"
                        type1 = 2
                    Case "Rankine"
                        type1 = 3
                    Case "Reaumur"
                        type1 = 4
                    Case "Kelvin"
                        type1 = 5
                End Select
                Select Case choice1
                    Case "Celsius"
                        celsius()
                    Case "Fahrenheit"
                        fahrenheit()
                    Case "Rankine"
                        rankine()
                    Case "Reaumur"
                        reaumur()
                    Case "Kelvin"
                        kelvin()
                End Select
                ' Memory-add becomes usable once a numeric conversion has run.
                func_mema.Enabled = True
            Else
                invalid()
            End If
        End If
    End Sub
    Private Sub celsius()
        Select Case type1
            Case 2 'fahrenheit
                ' Example: 100 Celsius gives 100*9/5+32 = 212 Fahrenheit.
                answer = ((input_num) * (9) / (5) + (32))
            Case 3 'rankine
                answer = ((input_num) * (9) / (5) + (491.67))
            Case 4 'reaumur
                answer = ((input_num) * (4) / 5)
            Case 5 'kelvin
                answer = ((input_num) + (273.15))
        End Select
        output()
    End Sub
    Private Sub fahrenheit()
        Select Case type1
            Case 1
                answer = ((input_num) - (32)) * ((5) / (9))
            Case 3
                answer = ((input_num) + (459.67))
            Case 4
                answer = ((input_num) - (32)) * ((4) / (9))
            Case 5
                ' Goes through Rankine first: 32 Fahrenheit gives (32+459.67)*5/9 = 273.15 Kelvin.
                answer = ((input_num) + (459.67)) * ((5) / (9))
        End Select
        output()
    End Sub
    Private Sub rankine()
        Select Case type1
            Case 1
                answer = ((input_num) * ((5) / (9))) - (273.15)
            Case 2
                answer = ((input_num) - (459.67))
            Case 4
                ' Converts Rankine to Celsius, then scales by 4/5: 491.67 gives 0 Celsius and so 0
                ' Reaumur.
                answer = ((((input_num) * ((5) / (9))) - (273.15)) * ((4) / (5)))
            Case 5
                answer = ((input_num) * ((5) / (9)))
        End Select
        output()
    End Sub
    Private Sub reaumur()
        Select Case type1
            Case 1
                answer = ((input_num) * ((5) / 4))
            Case 2
                answer = ((input_num) * ((9) / (4)) + (32))
            Case 3
                answer = ((input_num) * ((9) / (4)) + (491.67))
            Case 5
                ' 80 Reaumur gives 80*5/4 = 100, then +273.15 = 373.15 Kelvin.
                answer = ((input_num) * ((5) / (4)) + (273.15))
        End Select
        output()
    End Sub
    Private Sub kelvin()
        Select Case type1
            Case 1
                answer = ((input_num) - (273.15))
            Case 2
                answer = ((input_num) * ((9) / (5)) - (459.67))
            Case 3
                answer = ((input_num) * (9) / (5))
            Case 4
                answer = ((((input_num) - (273.15)) * ((4) / (5))))
        End Select
        output()
    End Sub
    Private Sub output()
        ' Exactly 1 or -1 reads "degree", larger magnitudes read "degrees", and anything strictly
        ' between -1 and 1, including 0, reads "of a degree", e.g. "0.5 of a degree Celsius".
        Select Case answer
            Case 1, -1
                outputformat = " degree " + choice2
            Case Is > 1, Is < -1
                outputformat = " degrees " + choice2
            Case Is < 1
                outputformat = " of a degree " + choice2
        End Select
        ' answer2 is a String, so the Double becomes text before the unit wording is appended.
        answer2 = answer
        outputformat = answer2 + outputformat
        lbl_result.Text = outputformat
    End Sub
    Private Sub invalid()
        lbl_result.Text = "Invalid Request."
    End Sub
    Private Sub func_mema_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles func_mema.Click
        mem = answer
    End Sub
    Private Sub func_memr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles func_memr.Click
        ' The recalled value is written as text, so the next submit converts it.
        txt_num.Text = mem
    End Sub
    Private Sub cmd_help_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_help.Click
        help.Show()
    End Sub
End Class
