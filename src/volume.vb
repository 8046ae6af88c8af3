''' <summary>
''' Converts a number typed by the user from the unit picked in lst_1 to the unit picked in lst_2
''' and shows the result as text in lbl_result. cmd_submit_Click checks the input, resets shared
''' fields, sorts the target unit into a family and sends the source unit to a routine that brings
''' the value to a base unit. That routine hands the base value to a target routine that scales it
''' and calls output. The routines share their state only through class fields, so they run in a
''' fixed order within one submit. A memory value is kept in mem and passed on to frm_select when
''' the menu is opened.
''' </summary>
Public Class volume
    ''' <summary>
    ''' type1 and type2 are the source and target unit families: 1 cubic metric, 2 US cubic, 3
    ''' anything else, 4 litre based. style encodes the four option-button states, and type3 picks
    ''' the plural suffix for output.
    ''' </summary>
    Dim type1, type2, style, type3 As Integer
    ''' <summary>
    ''' input_num is the typed value, num the source value in its family's base unit, num2 the value
    ''' in the target family's base unit, and answer the final result.
    ''' </summary>
    Dim answer, input_num, num, num2 As Decimal
    Dim choice1, choice2, answer2, outputformat As String
    ''' <summary>
    ''' mem is a Double, so answer is converted when it is stored here. It is handed to frm_select
    ''' when returning to the menu.
    ''' </summary>
    Public mem As Double

    ''' <summary>
    ''' Copies mem onto frm_select after showing it and before closing this form, so the memory
    ''' value carries over.
    ''' </summary>
    Private Sub cmd_menu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_menu.Click
        frm_select.Show()
        frm_select.mem = mem
        Me.Close()
    End Sub

    ''' <summary>
    ''' Drives one whole conversion. Both list boxes must have a selection and the text must pass
    ''' IsNumeric, otherwise only the invalid message is shown.
    ''' </summary>
    Private Sub cmd_submit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_submit.Click

        If lst_1.Text <> "" Then
            If lst_2.Text <> "" Then
                If IsNumeric(txt_num.Text) = True Then
                    ' Resets every field used in the chain. type3 starts at 1, so a target routine
                    ' that never sets it, such as to_other, gets the plural "s" suffix.
                    answer = Nothing
                    answer2 = 0
                    num = Nothing
                    num2 = Nothing
                    type1 = 0
                    type2 = 0
                    type3 = 1
                    ' CDec runs only after IsNumeric has accepted the text. A number outside the
                    ' Decimal range still fails here.
                    input_num = CDec(txt_num.Text)
                    lbl_result.Text = ""
                    choice1 = lst_1.Text
                    choice2 = lst_2.Text
                    outputformat = ""
                    ' style is 1 when both US options are checked, 2 when only opt_f_us is
                    ' checked, 3 when opt_f_us is unchecked and opt_t_uk is checked, and 4 when
                    ' neither is checked. other reads it for the source side and to_other for the
                    ' target side.
                    If opt_f_us.Checked = True Then
                        style = 1
                        If opt_t_us.Checked = True Then
                            style = 1
                        Else
                            style = 2
                        End If
                    Else
                        If opt_t_uk.Checked = True Then
                            style = 3
                        Else
                            style = 4
                        End If
                    End If

                    ' type2 must be set before the source routine runs, because each source
                    ' routine branches on it. Any unit not listed falls to family 3 and is handled
                    ' by to_other.
                    Select Case choice2
                        Case "cubic inch", "cubic feet", "cubic yard", "cubic mile"
                            type2 = 2
                        Case "cubic millimeter", "cubic centimeter", "cubic decimeter", "cubic meter", "cubic dekameter", "cubic hectometer", "cubic kilometer"
                            type2 = 1
                        Case "milliliter", "centiliter", "deciliter", "liter", "dekaliter", "hectoliter", "kiloliter"
                            type2 = 4
                        Case Else
                            type2 = 3
                    End Select
                    ' The base units cubic meter, liter and cubic feet are converted inline
                    ' because they need no scaling to their own base. Every other unit goes
                    ' through its family's routine.
                    Select Case choice1
                        Case "cubic inch", "cubic yard", "cubic mile"
                            type1 = 2
                            Call us()
                        Case "cubic millimeter", "cubic centimeter", "cubic decimeter", "cubic dekameter", "cubic hectometer", "cubic kilometer"
                            type1 = 1
                            Call metric_meter()
                        Case "milliliter", "centiliter", "deciliter", "dekaliter", "hectoliter", "kiloliter"
                            type1 = 4
                            Call metric_liter()
                        ' The cubic meter value is already in the metric base. The US and other
                        ' families use cubic feet as their base (about 35.3146667 per cubic
                        ' meter), and the litre family uses litres, so dividing by 0.001 gives
                        ' 1000 per cubic meter.
                        Case "cubic meter"
                            If type2 = 1 Then
                                num2 = input_num
                                Call to_metric_meter()
                            End If
                            If type2 = 2 Then
                                num2 = input_num * 35.3146667
                                Call to_us()
                            End If
                            If type2 = 3 Then
                                num2 = input_num * 35.3146667
                                Call to_other()
                            End If
                            If type2 = 4 Then
                                num2 = input_num / 0.001
                                Call to_metric_liter()
                            End If
                        ' For a target in the US or other families, litres become cubic feet. For
                        ' example, 2 liter becomes 2 × 0.0353146667 = 0.0706293334 cubic feet.
                        Case "liter"
                            If type2 = 1 Then
                                num2 = input_num * 0.001
                                Call to_metric_meter()
                            End If
                            If type2 = 2 Then
                                num2 = input_num * 0.0353146667
                                Call to_us()
                            End If
                            If type2 = 3 Then
                                num2 = input_num * 0.0353146667
                                Call to_other()
                            End If
                            If type2 = 4 Then
                                num2 = input_num
                                Call to_metric_liter()
                            End If
                        ' Cubic feet is already the base of families 2 and 3, so num2 is passed
                        ' through unchanged for those targets.
                        Case "cubic feet"
                            If type2 = 1 Then
                                num2 = input_num / 35.3146667
                                Call to_metric_meter()
                            End If
                            If type2 = 2 Then
                                num2 = input_num
                                Call to_us()
                            End If
                            If type2 = 3 Then
                                num2 = input_num
                                Call to_other()
                            End If
                            If type2 = 4 Then
                                num2 = input_num / 0.0353146667
                                Call to_metric_liter()
                            End If
                        ' Any unrecognised source unit is treated as a customary unit and handled
                        ' by other, which sets num only for the units it lists.
                        Case Else
                            type1 = 2
                            Call other()
                    End Select
                    ' Storing to memory is possible only after a conversion has run, because only
                    ' then does answer hold a result.
                    func_mema.Enabled = True
                Else
                    Call invalid()
                End If
            Else
                Call invalid()
            End If
        Else
            Call invalid()
        End If

    End Sub
    ''' <summary>
    ''' Scales the source to cubic meters by powers of 1000. For example, 5 cubic centimeter becomes
    ''' 5 / 1000000 = 0.000005 m³, and a liter target then gives 0.005 liter.
    ''' </summary>
    Private Sub metric_meter()
        Select Case choice1
            Case "cubic millimeter" : num = input_num / 1000000000.0
            Case "cubic centimeter" : num = input_num / 1000000.0
            Case "cubic decimeter" : num = input_num / 1000.0
            Case "cubic dekameter" : num = input_num * 1000.0
            Case "cubic hectometer" : num = input_num * 1000000.0
            Case "cubic kilometer" : num = input_num * 1000000000.0
        End Select
        ' Only one of these four branches matches, because type2 holds a single family.
        If type2 = 1 Then
            num2 = num
            Call to_metric_meter()
        End If
        If type2 = 2 Then
            num2 = num * 35.3146667
            Call to_us()
        End If
        If type2 = 3 Then
            num2 = num * 35.3146667
            Call to_other()
        End If
        If type2 = 4 Then
            num2 = num * 1000
            Call to_metric_liter()
        End If
    End Sub
    ''' <summary>
    ''' Scales the source to litres by powers of ten. For example, 250 milliliter becomes 0.25
    ''' liter, which goes on as 0.00025 m³ for a cubic metric target.
    ''' </summary>
    Private Sub metric_liter()
        Select Case choice1
            Case "milliliter" : num = input_num / 1000
            Case "centiliter" : num = input_num / 100
            Case "deciliter" : num = input_num / 10
            Case "dekaliter" : num = input_num * 10
            Case "hectoliter" : num = input_num * 100
            Case "kiloliter" : num = input_num * 1000
        End Select
        If type2 = 1 Then
            num2 = num * 0.001
            Call to_metric_meter()
        End If
        If type2 = 2 Then
            num2 = num * 0.0353146667
            Call to_us()
        End If
        If type2 = 3 Then
            num2 = num * 0.0353146667
            Call to_other()
        End If
        If type2 = 4 Then
            num2 = num
            Call to_metric_liter()
        End If
    End Sub
    ''' <summary>
    ''' Brings the source to cubic feet. For example, 2 cubic yard becomes 54 cubic feet, and a
    ''' cubic meter target then gives 54 / 35.3146667 ≈ 1.529 m³.
    ''' </summary>
    Private Sub us()
        Select Case choice1
            Case "cubic inch" : num = input_num / 1728
            Case "cubic yard" : num = input_num * 27
            Case "cubic mile" : num = input_num * 147197952000
        End Select
        If type2 = 1 Then
            num2 = num / 35.3146667
            Call to_metric_meter()
        End If
        If type2 = 2 Then
            num2 = num
            Call to_us()
        End If
        If type2 = 3 Then
            num2 = num
            Call to_other()
        End If
        If type2 = 4 Then
            num2 = num / 0.0353146667
            Call to_metric_liter()
        End If
    End Sub
    ''' <summary>
    ''' Divides by each unit's count per cubic foot to reach cubic feet. For example, 100 teaspoon
    ''' becomes about 0.0174 cubic feet.
    ''' </summary>
    Private Sub other()
        Select Case choice1
            Case "teaspoon" : num = input_num / 5745.03894
            Case "tablespoon" : num = input_num / 1915.01298
            Case "cup" : num = input_num / 119.688311
            Case "fluid ounce"
                ' Styles 1 and 2 (opt_f_us checked) use the first constant, and styles 3 and 4 use
                ' the second. Teaspoon, tablespoon and cup have only one constant.
                If style = 1 Or style = 2 Then
                    num = input_num / 957.506489
                Else
                    num = input_num / 996.613262
                End If
            Case "liquid pint"
                If style = 1 Or style = 2 Then
                    num = input_num / 59.8441556
                Else
                    num = input_num / 49.8306631
                End If
            Case "dry pint"
                If style = 1 Or style = 2 Then
                    num = input_num / 51.4280904
                Else
                    num = input_num / 49.8306631
                End If
            Case "liquid quart"
                If style = 1 Or style = 2 Then
                    num = input_num / 29.9220778
                Else
                    num = input_num / 24.9153315
                End If
            Case "dry quart"
                If style = 1 Or style = 2 Then
                    num = input_num / 25.7140452
                Else
                    num = input_num / 24.9153315
                End If
            Case "liquid gallon"
                If style = 1 Or style = 2 Then
                    num = input_num / 7.48051945
                Else
                    num = input_num / 6.22883288
                End If
            Case "dry gallon"
                If style = 1 Or style = 2 Then
                    num = input_num / 6.42851132
                Else
                    num = input_num / 6.22883288
                End If
            Case "dry bushel"
                If style = 1 Or style = 2 Then
                    num = input_num / 0.803563913
                Else
                    num = input_num / 0.778604111
                End If
        End Select
        ' Uses the same conversion factors from cubic feet as the us routine, since num is in
        ' cubic feet here too.
        If type2 = 1 Then
            num2 = num / 35.3146667
            Call to_metric_meter()
        End If
        If type2 = 2 Then
            num2 = num
            Call to_us()
        End If
        If type2 = 3 Then
            num2 = num
            Call to_other()
        End If
        If type2 = 4 Then
            num2 = num / 0.0353146667
            Call to_metric_liter()
        End If
    End Sub
    ''' <summary>
    ''' Scales cubic meters to the chosen metric unit. All of these plurals are made with "s", so
    ''' type3 is 1.
    ''' </summary>
    Private Sub to_metric_meter()
        Select Case choice2
            Case "cubic millimeter" : answer = num2 * 1000000000.0 : type3 = 1
            Case "cubic centimeter" : answer = num2 * 1000000.0 : type3 = 1
            Case "cubic decimeter" : answer = num2 * 1000.0 : type3 = 1
            Case "cubic meter" : answer = num2 : type3 = 1
            Case "cubic dekameter" : answer = num2 / 1000.0 : type3 = 1
            Case "cubic hectometer" : answer = num2 / 1000000.0 : type3 = 1
            Case "cubic kilometer" : answer = num2 / 1000000000.0 : type3 = 1
        End Select
        Call output()
    End Sub
    ''' <summary>
    ''' Scales litres to the chosen litre unit. For example, num2 = 0.25 with a milliliter target
    ''' gives 250.
    ''' </summary>
    Private Sub to_metric_liter()
        Select Case choice2
            Case "milliliter" : answer = num2 * 1000 : type3 = 1
            Case "centiliter" : answer = num2 * 100 : type3 = 1
            Case "deciliter" : answer = num2 * 10 : type3 = 1
            Case "liter" : answer = num2 : type3 = 1
            Case "dekaliter" : answer = num2 / 10 : type3 = 1
            Case "hectoliter" : answer = num2 / 100 : type3 = 1
            Case "kiloliter" : answer = num2 / 1000 : type3 = 1
        End Select
        Call output()
    End Sub
    ''' <summary>
    ''' Converts cubic feet to the target. "cubic inch" takes the "es" suffix and "cubic feet" takes
    ''' none, which is why type3 differs per case.
    ''' </summary>
    Private Sub to_us()
        Select Case choice2
            Case "cubic inch" : answer = num2 * 1728 : type3 = 2
            Case "cubic feet" : answer = num2 : type3 = 0
            Case "cubic yard" : answer = num2 / 27 : type3 = 1
            Case "cubic mile" : answer = num2 / 147197952000 : type3 = 1
        End Select
        Call output()
    End Sub
    ''' <summary>
    ''' Multiplies cubic feet by the target's count per cubic foot. If choice2 matches no case,
    ''' answer keeps the 0 it was reset to in cmd_submit_Click.
    ''' </summary>
    Private Sub to_other()
        Select Case choice2
            Case "teaspoon" : answer = num2 * 5745.03894
            Case "tablespoon" : answer = num2 * 1915.01298
            Case "cup" : answer = num2 * 119.688311
            Case "fluid ounce"
                ' Styles 1 and 4 use the first constant and styles 2 and 3 the second, so the
                ' source and target sides can each pick a different constant set.
                If style = 1 Or style = 4 Then
                    answer = num2 * 957.506489
                Else
                    answer = num2 * 996.613262
                End If
            Case "liquid pint"
                If style = 1 Or style = 4 Then
                    answer = num2 * 59.8441556
                Else
                    answer = num2 * 49.8306631
                End If
            Case "dry pint"
                If style = 1 Or style = 4 Then
                    answer = num2 * 51.4280904
                Else
                    answer = num2 * 49.8306631
                End If
            Case "liquid quart"
                If style = 1 Or style = 4 Then
                    answer = num2 * 29.9220778
                Else
                    answer = num2 * 24.9153315
                End If
            Case "dry quart"
                If style = 1 Or style = 4 Then
                    answer = num2 * 25.7140452
                Else
                    answer = num2 * 24.9153315
                End If
            Case "liquid gallon"
                If style = 1 Or style = 4 Then
                    answer = num2 * 7.48051945
                Else
                    answer = num2 * 6.22883288
                End If
            Case "dry gallon"
                If style = 1 Or style = 4 Then
                    answer = num2 * 6.42851132
                Else
                    answer = num2 * 6.22883288
                End If
            Case "dry bushel"
                If style = 1 Or style = 4 Then
                    answer = num2 * 0.803563913
                Else
                    answer = num2 * 0.778604111
                End If
        End Select
        Call output()
    End Sub
    ''' <summary>
    ''' Builds the label text from answer, choice2 and type3. For example, answer 3 with choice2
    ''' "cubic inch" and type3 2 gives "3 cubic inches".
    ''' </summary>
    Private Sub output()
        ' Case 0 must come before Is < 1 because zero also satisfies that test. Exactly 1 is
        ' singular, and any other value below 1, negatives included, reads as " of a ".
        Select Case answer
            Case 0
                Select Case type3
                    Case 0
                        outputformat = " " + choice2
                    Case 1
                        outputformat = " " + choice2 + "s"
                    Case 2
                        outputformat = " " + choice2 + "es"
                End Select
            Case 1
                outputformat = " " + choice2
            Case Is < 1
                outputformat = " of a " + choice2
            Case Is > 1
                Select Case type3
                    Case 0
                        outputformat = " " + choice2
                    Case 1
                        outputformat = " " + choice2 + "s"
                    Case 2
                        outputformat = " " + choice2 + "es"
                End Select
        End Select
        ' answer2 is the text form of answer, and it leads the unit phrase built above.
        answer2 = CStr(answer)
        outputformat = answer2 + outputformat
        lbl_result.Text = outputformat
    End Sub
    ''' <summary>
    ''' Replaces any earlier result with a fixed message, and leaves func_mema as it was.
    ''' </summary>
    Private Sub invalid()
        lbl_result.Text = "Invalid Request."
    End Sub
    ''' <summary>
    ''' Stores the most recent result. answer is reset on every valid submit, so this is the value
    ''' from the last conversion.
    ''' </summary>
    Private Sub func_mema_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles func_mema.Click
        mem = CDbl(answer)
    End Sub

    ''' <summary>
    ''' Puts the stored value back into the input box as text, where the next submit reads it again.
    ''' </summary>
    Private Sub func_memr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles func_memr.Click
        txt_num.Text = CStr(mem)
    End Sub

    Private Sub cmd_help_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_help.Click
        help.Show()
    End Sub
End Class
