<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each test starts with every form of the program closed and the main window open, reached through
''' the program's own default instances, and drives the forms by clicking and typing as a user does.
''' </summary>
Public MustInherit Class FormTest
    Protected ReadOnly main As Calculator.frm_select

    Protected Sub New()
        CloseAll()
        main = Forms.frm_select
        main.Show()
    End Sub

    Public Shared Sub CloseAll()
        For Each open As Form In Application.OpenForms.Cast(Of Form).ToArray()
            open.Dispose()
        Next
    End Sub

    Public Shared Function Find(Of T As Control)(form As Form, name As String) As T
        Return CType(form.Controls.Find(name, True).Single(), T)
    End Function

    Public Shared Sub Click(form As Form, ParamArray names() As String)
        For Each name In names
            Find(Of Button)(form, name).PerformClick()
        Next
    End Sub

    ''' <summary>The open form with this name, as the program showed it.</summary>
    Public Shared Function Opened(name As String) As Form
        Return Application.OpenForms.Cast(Of Form).Single(Function(f) f.Name = name AndAlso f.Visible)
    End Function

    ''' <summary>Presses the main window's keys for digits and . + - * / =.</summary>
    Protected Sub Keys(typed As String)
        For Each c In typed
            If Char.IsDigit(c) Then
                Click(main, "num_" & c)
            Else
                Click(main, "func_" & "dec add subt mult divi solve".Split()(".+-*/=".IndexOf(c)))
            End If
        Next
    End Sub

    Protected ReadOnly Property Display As String
        Get
            Return main.lbl_current.Text
        End Get
    End Property
End Class
