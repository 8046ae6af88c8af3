''' <summary>
''' A form that converts a typed length between units picked in two lists, and shows the result as
''' text with a unit name. cmd_submit_Click sorts the target unit into a family and sends the source
''' unit to a routine that turns the input into a common unit. Metric targets get meters and
''' imperial or league targets get feet. The to_ routines then scale that value into the target
''' unit, and output() builds the label text. Every step passes its values through the shared
''' private fields, so the order of calls matters, and mem keeps one result that can be recalled or
''' handed back to frm_select.
''' </summary>
Public Class length

    ''' <summary>
    ''' type2 is the target family: 1 metric, 2 imperial, 3 anything else. type3 picks the plural
    ''' suffix in output(): 0 none, 1 "s", 2 "es".
    ''' </summary>
    Private type1 As Integer, type2 As Integer, type3 As Integer
    ''' <summary>
    ''' num holds the source value after the first scaling step, and num2 holds it in meters or
    ''' feet, whichever the chosen to_ routine reads.
    ''' </summary>
    Private answer As Double, input_num As Double, num As Double, num2 As Double
    Private choice1 As String, choice2 As String, answer2 As String, outputformat As String

    ''' <summary>
    ''' mem is the stored result; frm_select receives it when this form returns to the menu.
    ''' </summary>
    Public mem As Double

    Private Sub cmd_menu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_menu.Click
        frm_select.Show()
        ' The value is copied before Me.Close so the stored result outlives this form.
        frm_select.mem = mem
        Me.Close()
    End Sub

    Private Sub cmd_submit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_submit.Click

        ' Both lists need a selection and the text must be numeric, or the label shows "Invalid
        ' Request."
        If lst_1.Text <> "" Then
            If lst_2.Text <> "" Then
                If IsNumeric(txt_num.Text) Then

                    ' Every field is reset so a target unit that matches no case shows 0, not the
                    ' last answer; type3 starts at 1, the "s" suffix.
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

                    ' The target family is set first because the source routines branch on type2.
                    Select Case choice2

                        Case "millimeter", "centimeter", "decimeter", "meter", "dekameter", "hectometer", "kilometer"
                            type2 = 1

                        Case "microinch", "inch", "feet", "yard", "mile"
                            type2 = 2

                        Case Else
                            type2 = 3

                    End Select

                    ' Meter and feet are already the common units, so they skip the scaling step
                    ' and are converted inline; unlisted names, such as leagues, fall to other().
                    Select Case choice1

                        Case "millimeter", "centimeter", "decimeter", "dekameter", "hectometer", "kilometer"
                            type1 = 1
                            Call metric()

                        Case "microinch", "inch", "yard", "mile"
                            type1 = 2
                            Call imperial()

                        Case "meter"

                            If type2 = 1 Then
                                num2 = input_num
                                Call to_metric()
                            End If

                            If type2 = 2 Then
                                ' Feet per meter, for imperial or league targets.
                                num2 = input_num * 3.280839895
                                Call to_imperial()
                            End If

                            If type2 = 3 Then
                                num2 = input_num * 3.280839895
                                Call to_other()
                            End If

                        Case "feet"

                            If type2 = 1 Then
                                ' Meters per foot, for metric targets.
                                num2 = input_num * 0.3048
                                Call to_metric()
                            End If

                            If type2 = 2 Then
                                num2 = input_num
                                Call to_imperial()
                            End If

                            If type2 = 3 Then
                                num2 = input_num
                                Call to_other()
                            End If

                        Case Else
                            type1 = 2
                            Call other()

                    End Select

                    ' Adding to memory is enabled only once a conversion has produced an answer.
                    func_mema.Enabled = True

                Else : Call invalid()

                End If
            Else : Call invalid()

            End If
        Else : Call invalid()

        End If

    End Sub

    ''' <summary>
    ''' Scales a metric source to meters, then to feet if the target is not metric.
    ''' </summary>
    Private Sub metric()

        Select Case choice1

            Case "millimeter"
                num = input_num / 1000

            Case "centimeter"
                num = input_num / 100

            Case "decimeter"
                num = input_num / 10

            Case "dekameter"
                num = input_num * 10

            Case "hectometer"
                num = input_num * 100

            Case "kilometer"
                num = input_num * 1000

        End Select

        If type2 = 1 Then
            num2 = num
            Call to_metric()
        End If

        If type2 = 2 Then
            num2 = num * 3.280839895
            Call to_imperial()
        End If

        If type2 = 3 Then
            num2 = num * 3.280839895
            Call to_other()
        End If

    End Sub

    ''' <summary>
    ''' Scales an imperial source to feet. For example, 12 inch gives num = 1; for a centimeter
    ''' target, num2 = 0.3048 and to_metric gives about 30.48.
    ''' </summary>
    Private Sub imperial()

        Select Case choice1

            Case "microinch"
                ' A microinch is divided down to inches, then to feet.
                num = input_num / 1000000 / 12

            Case "inch"
                num = input_num / 12

            Case "yard"
                num = input_num * 3

            Case "mile"
                num = input_num * 5280

        End Select

        If type2 = 1 Then
            num2 = num * 0.3048
            Call to_metric()
        End If

        If type2 = 2 Then
            num2 = num
            Call to_imperial()
        End If

        If type2 = 3 Then
            num2 = num
            Call to_other()
        End If

    End Sub

    ''' <summary>
    ''' League sources are multiplied into feet, the same unit imperial() produces, so the three
    ''' target branches match.
    ''' </summary>
    Private Sub other()

        Select Case choice1

            Case "league"
                num = input_num * 15840.031824147

            Case "league [nautical]"
                num = input_num * 18228.346456693

        End Select

        If type2 = 1 Then
            num2 = num * 0.3048
            Call to_metric()
        End If

        If type2 = 2 Then
            num2 = num
            Call to_imperial()
        End If

        If type2 = 3 Then
            num2 = num
            Call to_other()
        End If

    End Sub

    ''' <summary>
    ''' Reads num2 as meters. For example, 2 kilometer gives num2 = 2000, and a millimeter target
    ''' gives 2000000.
    ''' </summary>
    Private Sub to_metric()

        Select Case choice2

            Case "millimeter"
                answer = num2 * 1000
                type3 = 1

            Case "centimeter"
                answer = num2 * 100
                type3 = 1

            Case "decimeter"
                answer = num2 * 10
                type3 = 1

            Case "meter"
                answer = num2
                type3 = 1

            Case "dekameter"
                answer = num2 / 10
                type3 = 1

            Case "hectometer"
                answer = num2 / 100
                type3 = 1

            Case "kilometer"
                answer = num2 / 1000
                type3 = 1

        End Select

        Call output()


    End Sub

    ''' <summary>
    ''' Reads num2 as feet. Feet takes no suffix and inch or microinch take "es". For example, 2
    ''' kilometer gives num2 ≈ 6561.68, and mile gives ≈ 1.2427, shown as "miles".
    ''' </summary>
    Private Sub to_imperial()

        Select Case choice2

            Case "microinch"
                answer = 12 * num2 * 1000000
                type3 = 2

            Case "inch"
                answer = num2 * 12
                type3 = 2

            Case "feet"
                answer = num2
                type3 = 0

            Case "yard"
                answer = num2 / 3
                type3 = 1

            Case "mile"
                answer = num2 / 5280
                type3 = 1

        End Select

        Call output()

    End Sub

    ''' <summary>
    ''' Reads num2 as feet and divides by the same factors other() multiplies by, so leagues
    ''' round-trip.
    ''' </summary>
    Private Sub to_other()

        Select Case choice2

            Case "league"
                answer = num2 / 15840.031824147
                type3 = 1

            Case "league [nautical]"
                answer = num2 / 18228.346456693
                type3 = 0

        End Select

        Call output()


    End Sub

    ''' <summary>
    ''' Chooses singular, plural or fractional wording from the answer's size. Cases are tested in
    ''' order, so 0 takes the plural suffix before Is &lt; 1 is reached, while negatives and
    ''' fractions read "of a".
    ''' </summary>
    Private Sub output()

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

        ' Assigning the Double to the String field converts it to its text form before the unit
        ' words are joined.
        answer2 = answer
        outputformat = answer2 & outputformat
        lbl_result.Text = outputformat

    End Sub

    Private Sub invalid()
        lbl_result.Text = "Invalid Request."
    End Sub

    Private Sub func_mema_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles func_mema.Click
        ' Stores the last computed answer, which stays 0 if no case matched.
        mem = answer
    End Sub

    Private Sub func_memr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles func_memr.Click
        ' Recalls the stored value into the input box, ready to be converted again.
        txt_num.Text = mem
    End Sub

    Private Sub cmd_help_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_help.Click
        help.Show()
    End Sub

End Class
