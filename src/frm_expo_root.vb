''' <summary>
''' A keypad dialog for typing a whole-number exponent. The digit and sign buttons edit the text of
''' lbl_expo, and runinput does the appending. OK copies the shown value into expo, passes the ee
''' flag on to frm_select and then calls frm_select.setexpo. Cancel closes the dialog without
''' touching expo.
''' </summary>
Public Class frm_expo_root
    ''' <summary>
    ''' Holds the digit from the last button pressed, for runinput to read.
    ''' </summary>
    Dim input As Integer
    Dim input2 As String
    Public ee As Boolean 'converts to exponential notaion for frm_select
    Public expo As Double 'stores the exponent

    Private Sub OK_Button_Click(sender As System.Object, e As System.EventArgs) Handles OK_Button.Click
        ' The label text is converted to Double here, so a long exponent does not overflow.
        expo = lbl_expo.Text
        ' The flag goes to frm_select before setexpo runs, so that call can see it.
        If ee = True Then
            frm_select.ee = True
        End If
        frm_select.setexpo()
        ' The flag is cleared so the next OK is plain unless ee is set again.
        ee = False
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub Cancel_Button_Click(sender As System.Object, e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub func_neg_Click(sender As System.Object, e As System.EventArgs) Handles func_neg.Click
        ' Nothing is done while the value is zero.
        If lbl_expo.Text = 0 Then

        Else
            ' The text is multiplied as a number, so "12" becomes "-12" and then "12" again.
            lbl_expo.Text = lbl_expo.Text * -1
        End If
    End Sub

    Private Sub num_0_Click(sender As System.Object, e As System.EventArgs) Handles num_0.Click
        ' A zero on a zero display is ignored, so "00" never appears.
        If lbl_expo.Text = 0 Then

        Else
            input = 0
            runinput()
        End If
    End Sub

    Private Sub num_1_Click(sender As System.Object, e As System.EventArgs) Handles num_1.Click
        input = 1
        runinput()
    End Sub

    Private Sub num_2_Click(sender As System.Object, e As System.EventArgs) Handles num_2.Click
        input = 2
        runinput()
    End Sub

    Private Sub num_3_Click(sender As System.Object, e As System.EventArgs) Handles num_3.Click
        input = 3
        runinput()
    End Sub

    Private Sub num_4_Click(sender As System.Object, e As System.EventArgs) Handles num_4.Click
        input = 4
        runinput()
    End Sub

    Private Sub num_5_Click(sender As System.Object, e As System.EventArgs) Handles num_5.Click
        input = 5
        runinput()
    End Sub

    Private Sub num_6_Click(sender As System.Object, e As System.EventArgs) Handles num_6.Click
        input = 6
        runinput()
    End Sub

    Private Sub num_7_Click(sender As System.Object, e As System.EventArgs) Handles num_7.Click
        input = 7
        runinput()
    End Sub

    Private Sub num_8_Click(sender As System.Object, e As System.EventArgs) Handles num_8.Click
        input = 8
        runinput()
    End Sub

    Private Sub num_9_Click(sender As System.Object, e As System.EventArgs) Handles num_9.Click
        input = 9
        runinput()
    End Sub

    Private Sub runinput()
        ' A String makes + join text; "12" + 3 as an Integer would add to 15, not give "123".
        input2 = input

        If lbl_expo.Text = 0 Or lbl_expo.Text = "NaN" Then 'if there is nothing or error

            ' A zero value with a point, such as "0.", keeps its text, so 5 gives "0.5".
            If InStr(1, lbl_expo.Text, ".") <> 0 Then
                lbl_expo.Text = lbl_expo.Text + input2 'adds what num to display
            Else
                ' A plain "0" or "NaN" is replaced by the digit.
                lbl_expo.Text = input 'sets what was input to display
            End If
        Else 'else if there is a number adds what num was input to the end
            lbl_expo.Text = lbl_expo.Text + input2
        End If
    End Sub

End Class
