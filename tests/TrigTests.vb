''' <summary>
''' Drives the right-triangle solver opened from the main window, where each side and angle has a
''' check box and a text box. Tick checks a box and optionally types its value, and Boxes joins all
''' five text boxes in a fixed order so a whole state can be compared at once. The tests cover each
''' pairing on a 3-4-5 triangle, radians in and out, the two-tick limit, and the rule that only one
''' angle may be ticked.
''' </summary>
Public Class TrigTests
    Inherits FormTest

    Private ReadOnly trig As Form

    Public Sub New()
        Click(main, "cmd_trig")
        ' This constructor runs after FormTest's, so the main window is already shown when
        ' cmd_trig is clicked.
        trig = Opened("frm_trig")
    End Sub

    Private Sub Tick(box As String, Optional value As String = Nothing)
        Find(Of CheckBox)(trig, "chk_" & box).Checked = True
        If value IsNot Nothing Then Find(Of TextBox)(trig, "txt_" & box).Text = value
    End Sub

    Private Function Boxes() As String
        Return String.Join(" ", From box In {"a", "b", "hypo", "a_ang", "b_ang"} Select Find(Of TextBox)(trig, "txt_" & box).Text)
    End Function

    <Theory>
    <InlineData("a", "3", "hypo", "5")>
    <InlineData("a", "3", "b", "4")>
    <InlineData("b", "4", "hypo", "5")>
    <InlineData("a", "3", "a_ang", "36.86989765")>
    <InlineData("a", "3", "b_ang", "53.13010235")>
    <InlineData("b", "4", "a_ang", "36.86989765")>
    <InlineData("b", "4", "b_ang", "53.13010235")>
    <InlineData("hypo", "5", "a_ang", "36.86989765")>
    <InlineData("hypo", "5", "b_ang", "53.13010235")>
    Public Sub SolvesFromAnyTwo(first As String, firstValue As String, second As String, secondValue As String)
        Tick(first, firstValue)
        Tick(second, secondValue)
        Find(Of ComboBox)(trig, "func_fixed").SelectedItem = "2"
        Click(trig, "cmd_submit")
        ' With 2 places fixed, every pair gives the same answer, and a_ang is the angle opposite
        ' side a, since atan(3/4) = 36.87°.
        Assert.Equal("3 4 5 36.87 53.13", Boxes())
        ' The box of the first given value is expected to be disabled after solving.
        Assert.False(Find(Of TextBox)(trig, "txt_" & first).Enabled)
    End Sub

    <Fact>
    Public Sub RadiansInAndOut()
        Find(Of RadioButton)(trig, "opt_f_rad").Checked = True
        Find(Of RadioButton)(trig, "opt_rad").Checked = True
        Tick("hypo")
        ' π/6 is 30°, so a hypotenuse of 2 gives a = 1, b = √3 ≈ 1.7321 and b_ang = π/3 ≈ 1.0472.
        Tick("a_ang", (Math.PI / 6).ToString())
        Find(Of ComboBox)(trig, "func_fixed").SelectedItem = "4"
        Click(trig, "cmd_submit")
        ' The hypotenuse was ticked but empty at the first submit, and the answer only has to be
        ' right after it is typed and submitted again.
        Find(Of TextBox)(trig, "txt_hypo").Text = "2"
        Click(trig, "cmd_submit")
        Assert.Equal("1 1.7321 2 0.5236 1.0472", Boxes())
    End Sub

    <Fact>
    Public Sub NeedsTwoTicksAndAllowsNoMore()
        Tick("a", "3")
        Click(trig, "cmd_submit")
        ' One value solves nothing: the four empty boxes leave four separator spaces after the 3.
        Assert.Equal("3    ", Boxes())
        Tick("b", "4")
        Tick("hypo")
        ' A third tick is refused while two are checked, yet submitting still fills in the
        ' hypotenuse 5 from the two sides.
        Assert.False(Find(Of CheckBox)(trig, "chk_hypo").Checked)
        Click(trig, "cmd_submit")
        Assert.Equal("5", Find(Of TextBox)(trig, "txt_hypo").Text)
    End Sub

    <Fact>
    Public Sub AnglesShutEachOtherOut()
        Tick("a_ang")
        Tick("b_ang")
        ' The second angle cannot be ticked while the first one is, but a side can still be ticked
        ' and its box is enabled.
        Assert.False(Find(Of CheckBox)(trig, "chk_b_ang").Checked)
        Tick("b", "4")
        Assert.True(Find(Of TextBox)(trig, "txt_b").Enabled)
    End Sub

    <Fact>
    Public Sub ReturnsToMenu()
        Click(trig, "cmd_menu")
        ' The menu button disposes the trig screen and shows a menu form again.
        Assert.True(trig.IsDisposed)
        Assert.True(Opened("frm_select").Visible)
    End Sub
End Class
