''' <summary>
''' Converts a weight typed into txt_num from the unit chosen in lst_1 to the unit chosen in lst_2,
''' and shows the result as a phrase in lbl_result. The submit handler validates the input and
''' classifies the target unit. It then routes the source unit through metric, imperial or other,
''' which reduce it to grams or pounds and pass that base amount in num2 to to_metric, to_imperial
''' or to_other. Those set answer and call output to build the text. The fields carry state between
''' these steps, and mem holds one stored result that goes to frm_select when returning to the menu.
''' </summary>
Public Class weight
    'local modifier variables
    Dim type1, type2, type3 As Integer
    Dim answer, input_num, num As Double
    Dim num2 As Double
    Dim choice1, choice2, answer2, outputformat As String
    ''' <summary>
    ''' Stored result, written by the memory plus button and recalled into the input box; it is
    ''' copied into frm_select.mem before this form closes so it survives navigation.
    ''' </summary>
    Public mem As Double

    'displays main menu
    Private Sub cmd_menu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_menu.Click
        frm_select.Show()
        ' The value is handed over before Me.Close, so the menu form keeps the memory after this
        ' form is gone.
        frm_select.mem = mem
        Me.Close()
    End Sub

    'primary calculation function
    Private Sub cmd_submit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_submit.Click
        ' Each of the three checks falls through to invalid, so a calculation runs only when both
        ' units are chosen and the amount is numeric.
        If lst_1.Text <> "" Then
            If lst_2.Text <> "" Then
                If IsNumeric(txt_num.Text) Then
                    'preset values
                    answer = 0
                    answer2 = 0
                    num = 0
                    num2 = 0
                    type1 = 0
                    type2 = 0
                    ' A type3 of 1 selects the plain "s" plural in output, and every target unit
                    ' branch also sets it to 1.
                    type3 = 1

                    'read inputs
                    input_num = txt_num.Text
                    lbl_result.Text = ""
                    choice1 = lst_1.Text
                    choice2 = lst_2.Text
                    outputformat = ""

                    'switch case determines which unit of measurement to calculate to
                    Select Case choice2

                        ' type2 names the target family: 1 is metric (reached from grams), 2 is
                        ' imperial (reached from pounds), and 3 is any other unit (also reached
                        ' from pounds).
                        Case "microgram", "milligram", "centigram", "decigram", "gram", "dekagram", "hectogram", "kilogram", "metric ton"
                            type2 = 1
                        Case "ounce", "pound", "short hundredweight", "short ton"
                            type2 = 2
                        Case Else
                            type2 = 3
                    End Select

                    'switch case determines which unit of measurement to calculate from
                    Select Case choice1
                        ' Gram is absent here because it is already the metric base unit and is
                        ' handled directly below, with no scaling step.
                        Case "microgram", "milligram", "centigram", "decigram", "dekagram", "hectogram", "kilogram", "metric ton"
                            type1 = 1
                            metric()
                        Case "ounce", "short hundredweight", "short ton"
                            type1 = 2
                            imperial()
                        Case "gram"
                            If type2 = 1 Then
                                num2 = input_num
                                to_metric()
                            End If
                            If type2 = 2 Then
                                ' 0.002204623 is the pounds-per-gram factor, used whenever a gram
                                ' amount must reach the pound-based imperial or other families.
                                num2 = input_num * 0.002204623
                                to_imperial()
                            End If
                            If type2 = 3 Then
                                num2 = input_num * 0.002204623
                                to_other()
                            End If
                        ' Pound is the base for both the imperial and other families, so only a
                        ' metric target needs the 453.59237 grams-per-pound factor.
                        Case "pound"
                            If type2 = 1 Then
                                num2 = input_num * 453.59237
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
                        ' Any unlisted source name goes to other; a name that other does not
                        ' recognise either leaves num at its reset value of 0, which gives an
                        ' answer of 0.
                        Case Else
                            type1 = 2
                            other()
                    End Select

                    'enables memory plus function (found below) after a successful calculation
                    func_mema.Enabled = True
                Else
                    invalid()
                End If
            Else
                invalid()
            End If
        Else
            invalid()
        End If
    End Sub

    'converts metric units to grams
    Private Sub metric()
        ' Scales the source amount to grams, then converts grams to the target family. Example: 2
        ' kilogram to ounce gives num 2000, then num2 = 2000 × 0.002204623 = 4.409246 pounds, and
        ' to_imperial yields 70.547936.
        Select Case choice1
            Case "microgram"
                num = input_num / 1000000
            Case "milligram"
                num = input_num / 1000
            Case "centigram"
                num = input_num / 100
            Case "decigram"
                num = input_num / 10
            Case "dekagram"
                num = input_num * 10
            Case "hectogram"
                num = input_num * 100
            Case "kilogram"
                num = input_num * 1000
            Case "metric ton"
                num = input_num * 1000000
        End Select

        'further converts to pounds
        If type2 = 1 Then
            num2 = num
            to_metric()
        End If

        If type2 = 2 Then
            num2 = num * 0.002204623
            to_imperial()
        End If

        If type2 = 3 Then
            num2 = num * 0.002204623
            to_other()
        End If
    End Sub

    'converts imperial units to pounds
    Private Sub imperial()
        ' Scales to pounds using 16 ounces per pound, 100 pounds per short hundredweight and 2000
        ' pounds per short ton. The pound total then goes on unchanged, or is multiplied by
        ' 453.59237 for a metric target.
        Select Case choice1
            Case "ounce"
                num = input_num / 16
            Case "short hundredweight"
                num = input_num * 100
            Case "short ton"
                num = input_num * 2000
        End Select

        'further conversion
        If type2 = 1 Then
            num2 = num * 453.59237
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

    'converts other units to pounds
    Private Sub other()
        ' Scales to pounds using 7000 grains, 256 drams, 112 pounds per long hundredweight and
        ' 2240 pounds per long ton; for example, 14000 grains gives num 2.
        Select Case choice1
            Case "grain"
                num = input_num / 7000
            Case "dram"
                num = input_num / 256
            Case "long hundredweight"
                num = input_num * 112
            Case "long ton"
                num = input_num * 2240
        End Select

        'further conversion
        If type2 = 1 Then
            num2 = num * 453.59237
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

    'converts grams to metric units
    Private Sub to_metric()
        ' Expects num2 in grams and multiplies or divides by the target unit's size in grams, so
        ' 2500 grams to kilogram gives 2.5.
        Select Case choice2
            Case "microgram"
                answer = num2 * 1000000
                type3 = 1
            Case "milligram"
                answer = num2 * 1000
                type3 = 1
            Case "centigram"
                answer = num2 * 100
                type3 = 1
            Case "decigram"
                answer = num2 * 10
                type3 = 1
            Case "gram"
                answer = num2
                type3 = 1
            Case "dekagram"
                answer = num2 / 10
                type3 = 1
            Case "hectogram"
                answer = num2 / 100
                type3 = 1
            Case "kilogram"
                answer = num2 / 1000
                type3 = 1
            Case "metric ton"
                answer = num2 / 1000000
                type3 = 1
        End Select
        output()
    End Sub

    'converts pounds to imperial units
    Private Sub to_imperial()
        ' Expects num2 in pounds, so 1000 pounds to short ton gives 0.5.
        Select Case choice2
            Case "ounce"
                answer = num2 * 16
                type3 = 1
            Case "pound"
                answer = num2
                type3 = 1
            Case "short hundredweight"
                answer = num2 / 100
                type3 = 1
            Case "short ton"
                answer = num2 / 2000
                type3 = 1
        End Select
        output()
    End Sub

    'converts pounds to units of other type
    Private Sub to_other()
        ' Expects num2 in pounds and applies the per-pound factors used in other, in reverse, so 2
        ' pounds to grain gives 14000.
        Select Case choice2
            Case "grain"
                answer = num2 * 7000
                type3 = 1
            Case "dram"
                answer = num2 * 256
                type3 = 1
            Case "long hundredweight"
                answer = num2 / 112
                type3 = 1
            Case "long ton"
                answer = num2 / 2240
                type3 = 1
        End Select
        output()
    End Sub

    'formats output
    'logic failed to work in normal order due to occasional grammatical errors
    Private Sub output()
        ' Picks the unit wording from the numeric answer. Exactly 1 takes the bare name, and
        ' values below 1 become "of a" plus the name. A value of 0 or above 1 takes a plural
        ' suffix chosen by type3: 0 adds nothing, 1 adds "s" and 2 adds "es". Example: 0.5 short
        ' ton reads "0.5 of a short ton".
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

        ' Assigning through the String field answer2 turns the number into text, so the + joins
        ' the number and the suffix as strings rather than adding them.
        answer2 = answer
        outputformat = answer2 + outputformat
        lbl_result.Text = outputformat
    End Sub

    'message returned during invalid query
    Private Sub invalid()
        lbl_result.Text = "Invalid Request."
    End Sub

    'adds result to memory
    Private Sub func_mema_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles func_mema.Click
        ' Stores the raw numeric answer, not the formatted text; the button is enabled only after
        ' a submit passes all three checks.
        mem = answer
    End Sub

    'displays memory
    Private Sub func_memr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles func_memr.Click
        ' The recalled value replaces whatever is in the input box, ready to be converted again.
        txt_num.Text = mem
    End Sub

    'open help document
    Private Sub cmd_help_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_help.Click
        ' Show opens the help form without blocking, so this form stays usable while help is open.
        help.Show()
    End Sub
End Class
