''' <summary>
''' Converts an area typed in one unit into another unit, with both units picked from two lists, and
''' shows the result followed by the unit name in singular or plural form. Every conversion first
''' takes the square root of the input. It then scales that length into a base length (meters for
''' metric units, feet for imperial units and leagues), scales it again into the target unit, and
''' squares the result, so every factor in the code is a length ratio. The submit handler resets the
''' shared fields, sorts the target unit into a group in type2, and dispatches on the source unit to
''' metric, imperial or other. Each of those calls one of to_metric, to_imperial or to_other, which
''' sets answer and a suffix code in type3 and then calls output. All state passes through the class
''' fields, so these steps must run in this order within one submit. mem keeps a stored answer and
''' is handed to frm_select when the user goes back to the menu.
''' </summary>
Public Class area
    Dim type1 As Integer
    Dim type2 As Integer
    Dim type3 As Integer
    Dim answer As Double
    Dim input_num As Double
    Dim num As Double
    Dim num2 As Double
    Dim choice1 As String
    Dim choice2 As String
    Dim answer2 As String
    Dim outputformat As String
    Public mem As Double

    ''' <summary>
    ''' mem is copied onto the menu form before this form closes, so the stored value survives the
    ''' switch between forms.
    ''' </summary>
    Private Sub cmd_menu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_menu.Click
        frm_select.Show()
        frm_select.mem = mem
        Me.Close()

    End Sub

    ''' <summary>
    ''' Both unit lists must have a choice and the text must pass IsNumeric, and not be negative,
    ''' before it is assigned to a Double; otherwise the label shows "Invalid Request."
    ''' </summary>
    Private Sub cmd_submit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_submit.Click
        If lst_1.Text = "" Then
            invalid()
        ElseIf lst_2.Text = "" Then
            invalid()
        ElseIf IsNumeric(txt_num.Text) = True AndAlso txt_num.Text >= 0 Then
            ' Every field is reset here because the helper methods read values left over from the
            ' previous submit.
            answer = 0
            answer2 = 0
            num = 0
            num2 = 0
            type1 = 0
            type2 = 0
            type3 = 1
            input_num = txt_num.Text
            lbl_result.Text = ""
            choice1 = lst_1.Text
            choice2 = lst_2.Text
            outputformat = ""


            ' The square root turns the area into a side length, which the linear factors below
            ' work on. For example, 4 square meters becomes 2.
            input_num = input_num ^ 0.5


            '------------------------------------------------------

            Select Case choice2
                ' type2 picks the target group: 1 for metric, 2 for imperial, and 3 for anything
                ' else, such as the leagues.
                Case "square millimeter", "square centimeter", "square decimeter", "square meter", "square dekameter", "square hectometer", "square kilometer"
                    type2 = 1
                Case "square microinch", "square inch", "square feet", "square yard", "square mile"
                    type2 = 2

                Case Else
                    type2 = 3
            End Select

            ' Square meter and square feet are the base units, so they have their own cases and
            ' skip the step that scales to the base.
            Select Case choice1
                Case "square millimeter", "square centimeter", "square decimeter", "square dekameter", "square hectometer", "square kilometer"
                    type1 = 1
                    metric()
                Case "square microinch", "square inch", "square yard", "square mile"
                    type1 = 2
                    imperial()
                Case "square meter"
                    If type2 = 1 Then
                        num2 = input_num
                        to_metric()
                    End If
                    If type2 = 2 Then
                        ' Using the example above, 2 m × 3.280839895 gives about 6.5617 ft, which
                        ' output squares to about 43.06 square feet.
                        num2 = input_num * 3.280839895
                        to_imperial()
                    End If
                    If type2 = 3 Then
                        num2 = input_num * 3.280839895
                        to_other()
                    End If
                Case "square feet"
                    If type2 = 1 Then
                        num2 = input_num * 0.3048
                        to_metric()
                    End If
                    If type2 = 2 Then
                        num2 = input_num
                        to_imperial()
                    End If
                    If type2 = 3 Then
                        num2 = input_num
                        to_other()
                    End If
                ' Any unit not listed above, such as the leagues, goes to other(), which scales by
                ' a league length in feet.
                Case Else
                    type1 = 2
                    other()
            End Select
            func_mema.Enabled = True
        Else
            invalid()
        End If
    End Sub

    ''' <summary>
    ''' num holds the side length in meters. The factors are linear: square millimeter divides by
    ''' 1000 because a millimeter is a thousandth of a meter.
    ''' </summary>
    Private Sub metric()
        'changes choice1 to meters
        Select Case choice1
            Case "square millimeter"
                num = input_num / 1000
            Case "square centimeter"
                num = input_num / 100
            Case "square decimeter"
                num = input_num / 10
            Case "square dekameter"
                num = input_num * 10
            Case "square hectometer"
                num = input_num * 100
            Case "square kilometer"
                num = input_num * 1000
        End Select

        'changes meters to choice 2
        If type2 = 1 Then
            num2 = num
            to_metric()
        End If

        If type2 = 2 Then
            num2 = num * 3.280839895
            to_imperial()
        End If

        If type2 = 3 Then
            num2 = num * 3.280839895
            to_other()
        End If
    End Sub

    ''' <summary>
    ''' num holds the side length in feet. A microinch is 1/1,000,000 of an inch and an inch is 1/12
    ''' of a foot, so the side length is divided by both.
    ''' </summary>
    Private Sub imperial()
        'changes choice1 to feet
        Select Case choice1
            Case "square microinch"
                num = input_num / 1000000 / 12
            Case "square inch"
                num = input_num / 12
            Case "square yard"
                num = input_num * 3
            Case "square mile"
                num = input_num * 5280
        End Select

        'changes feet to choice2
        If type2 = 1 Then
            num2 = num * 0.3048
            to_metric()
        End If

        If type2 = 2 Then
            num2 = num
            to_imperial()
        End If

        If type2 = 3 Then
            num2 = num
            to_other()
        End If
    End Sub

    ''' <summary>
    ''' The league factors are in feet, so the results follow the same feet-based branches as
    ''' imperial().
    ''' </summary>
    Private Sub other()
        Select Case choice1
            Case "square league"
                num = input_num * 15840.031824147
            Case "square league [nautical]"
                num = input_num * 18228.346456693
        End Select

        If type2 = 1 Then
            num2 = num * 0.3048
            to_metric()
        End If

        If type2 = 2 Then
            num2 = num
            to_imperial()
        End If

        If type2 = 3 Then
            num2 = num
            to_other()
        End If
    End Sub

    ''' <summary>
    ''' These factors divide or multiply the meter length by the same ratios that metric() applied,
    ''' to reach the target unit.
    ''' </summary>
    Private Sub to_metric()
        Select Case choice2
            Case "square millimeter"
                answer = num2 * 1000
                type3 = 1
            Case "square centimeter"
                answer = num2 * 100
                type3 = 1
            Case "square decimeter"
                answer = num2 * 10
                type3 = 1
            Case "square meter"
                answer = num2
                type3 = 1
            Case "square dekameter"
                answer = num2 / 10
                type3 = 1
            Case "square hectometer"
                answer = num2 / 100
                type3 = 1
            Case "square kilometer"
                answer = num2 / 1000
                type3 = 1
        End Select
        output()
    End Sub

    Private Sub to_imperial()
        Select Case choice2
            Case "square microinch"
                ' type3 selects the plural suffix that output uses: 0 adds none, 1 adds "s" and 2
                ' adds "es".
                answer = 12 * num2 * 1000000
                type3 = 2
            Case "square inch"
                answer = num2 * 12
                type3 = 2
            Case "square feet"
                answer = num2
                type3 = 0
            Case "square yard"
                answer = num2 / 3
                type3 = 1
            Case "square mile"
                answer = num2 / 5280
                type3 = 1
        End Select
        output()
    End Sub

    Private Sub to_other()
        Select Case choice2
            Case "square league"
                answer = num2 / 15840.031824147
                type3 = 1
            Case "square league [nautical]"
                answer = num2 / 18228.346456693
                type3 = 0
        End Select
        output()
    End Sub

    Private Sub output()
        ' Squaring reverses the square root taken in the submit handler, which turns the converted
        ' length back into an area.
        answer = answer ^ 2
        ' A result of exactly 1 takes the singular name. A result below 1 but above 0 reads as "
        ' of a " unit. A result of 0 or above 1 uses the plural suffix from type3.
        Select Case answer
            Case 0
                Select Case type3
                    Case 0
                        outputformat = " " & choice2
                    Case 1
                        outputformat = " " & choice2 & "s"
                    Case 2
                        outputformat = " " & choice2 & "es"
                End Select
            Case 1
                outputformat = " " & choice2
            Case Is < 1
                outputformat = " of a " & choice2
            Case Is > 1
                Select Case type3
                    Case 0
                        outputformat = " " & choice2
                    Case 1
                        outputformat = " " & choice2 & "s"
                    Case 2
                        outputformat = " " & choice2 & "es"
                End Select

        End Select
        ' The string assignment converts the number to text, so the label shows the number
        ' followed by the unit phrase.
        answer2 = answer
        outputformat = answer2 & outputformat
        lbl_result.Text = outputformat
    End Sub

    Private Sub invalid()
        lbl_result.Text = "Invalid Request."
    End Sub

    Private Sub func_mema_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles func_mema.Click
        ' answer already holds the squared area here. The button is only enabled after a valid
        ' submit has set answer.
        mem = answer
    End Sub

    Private Sub func_memr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles func_memr.Click
        ' Recall puts the stored area back in the input box so it can be converted again.
        txt_num.Text = mem
    End Sub

    Private Sub cmd_help_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_help.Click
        help.Show()
    End Sub
End Class
