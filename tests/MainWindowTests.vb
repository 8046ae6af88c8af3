''' <summary>
''' Drives the main calculator window by pressing its buttons, then checks the display label and the
''' upper label that holds the chain typed so far. Operators are applied strictly left to right
''' without precedence. The tests also cover editing the current entry, one-key functions, trig in
''' degrees or radians, the exponent dialog, and the memory and answer keys.
''' </summary>
Public Class MainWindowTests
    Inherits FormTest

    <Theory>
    <InlineData("3+4*2=", "14", "3+4*2=")>
    <InlineData("9-3/2=", "3", "9-3/2=")>
    <InlineData("3+*2=", "6", "3*2=")>
    <InlineData("7=", "7", "7=")>
    Public Sub ChainIsWorkedLeftToRight(typed As String, result As String, upper As String)
        ' 3+4*2 is worked as (3+4)*2 = 14, not 11, and 9-3/2 as (9-3)/2 = 3. An operator pressed
        ' straight after another replaces it, so 3+*2 shows as 3*2 and gives 6.
        Keys(typed)
        Assert.Equal(result, Display)
        Assert.Equal(upper, main.lbl_old.Text)
    End Sub

    <Fact>
    Public Sub KeyAfterEqualsStartsANewChain()
        ' A digit pressed after = starts a fresh entry of 5 and empties the upper line, instead of
        ' appending to the old result.
        Keys("3+4=5")
        Assert.Equal("5", Display)
        Assert.Equal("", main.lbl_old.Text)
    End Sub

    <Fact>
    Public Sub NaNIsNotCarriedIntoTheChain()
        Keys("2")
        Click(main, "func_neg", "func_sroot")
        Assert.Equal("NaN", Display)
        ' The square root of -2 shows NaN, and the expected 3 equals 2+1, so NaN is not used as
        ' the left operand.
        Keys("+1=")
        Assert.Equal("3", Display)
    End Sub

    <Fact>
    Public Sub EntryIsEdited()
        Keys("1.05")
        Assert.Equal("1.05", Display)
        Click(main, "func_neg")
        Assert.Equal("-1.05", Display)
        Click(main, "func_back")
        Assert.Equal("-1.0", Display)
        ' Undo gives 1.05, the entry from before both the sign change and the backspace.
        Click(main, "func_undo")
        Assert.Equal("1.05", Display)
        Click(main, "func_clear")
        Assert.Equal("0", Display)
    End Sub

    <Fact>
    Public Sub EntryRules()
        ' Leading zeros are dropped, so 005 shows 5, and a leading point gains a zero, so .05
        ' shows 0.05.
        Keys("005")
        Assert.Equal("5", Display)
        Click(main, "func_clear")
        Keys(".05")
        Assert.Equal("0.05", Display)
        ' Four backspaces on 0.05 end at 0, not at an empty display.
        Click(main, "func_back", "func_back", "func_back", "func_back")
        Assert.Equal("0", Display)
        Click(main, "func_neg")
        Assert.Equal("0", Display)
        Keys("5")
        ' Backspace on -5 removes the digit and the lone minus together, leaving 0.
        Click(main, "func_neg", "func_back")
        Assert.Equal("0", Display)
    End Sub

    <Theory>
    <InlineData("5", "func_fact", "120")>
    <InlineData("9", "func_sroot", "3")>
    <InlineData("3", "func_secp", "9")>
    <InlineData("2", "func_thip", "8")>
    <InlineData("4", "func_inve", "0.25")>
    <InlineData("25", "func_perc", "0.25")>
    <InlineData("7", "num_pi", "3.14159265358979")>
    Public Sub OneKeyFunctionsActOnTheDisplay(typed As String, key As String, result As String)
        ' Each key acts on the shown value at once: 5! = 120, √9 = 3, 3² = 9, 2³ = 8, 1/4 = 0.25
        ' and 25 percent = 0.25. Pi replaces the typed 7 rather than combining with it.
        Keys(typed)
        Click(main, key)
        Assert.Equal(result, Display)
    End Sub

    <Theory>
    <InlineData("-3")>
    <InlineData("2.5")>
    Public Sub FactorialLeavesNegativesAndFractionsAlone(typed As String)
        ' The digits are typed and then negated to build -3, and the factorial key must leave both
        ' -3 and 2.5 unchanged.
        Keys(typed.TrimStart("-"c))
        If typed.StartsWith("-") Then Click(main, "func_neg")
        Click(main, "func_fact")
        Assert.Equal(typed, Display)
    End Sub

    <Theory>
    <InlineData("2", "3.14")>
    <InlineData("NoFix", "3.14159265358979")>
    Public Sub FixRoundsTheResult(fix As String, result As String)
        ' func_fixed lists decimal places: 2 rounds pi to 3.14, while NoFix keeps
        ' 3.14159265358979.
        main.func_fixed.SelectedItem = fix
        Click(main, "num_pi")
        Assert.Equal(result, Display)
    End Sub

    <Theory>
    <InlineData("func_sin", "30", False, True, "0.5")>
    <InlineData("func_sin", "0", True, True, "0")>
    <InlineData("func_cos", "0", True, True, "1")>
    <InlineData("func_tan", "0", True, True, "0")>
    <InlineData("func_asin", "1", True, True, "1.5707963267949")>
    <InlineData("func_acos", "1", True, True, "0")>
    <InlineData("func_atan", "1", True, True, "0.785398163397448")>
    <InlineData("func_asin", "1", True, False, "90")>
    <InlineData("func_sin", "30", False, False, "28.6478897565412")>
    Public Sub TrigKeys(key As String, typed As String, fromRad As Boolean, toRad As Boolean, result As String)
        ' Both settings are set explicitly, so no row depends on what the previous test left.
        main.opt_f_rad.Checked = fromRad
        main.opt_f_deg.Checked = Not fromRad
        main.opt_t_rad.Checked = toRad
        main.opt_t_deg.Checked = Not toRad
        Keys(typed)
        Click(main, key)
        ' The output setting converts every result, sine included, so sin of 30 degrees is 0.5 and
        ' with degrees out it becomes 0.5 × 180/π = 28.6478897565412.
        Assert.Equal(result, Display)
    End Sub

    <Theory>
    <InlineData("2", "func_expo", "3", "8")>
    <InlineData("27", "func_root", "3", "3")>
    <InlineData("2", "func_ee", "3", "2000")>
    <InlineData("1", "func_expo", "10000000000", "1")>
    Public Sub ExponentDialog(typed As String, key As String, exponent As String, result As String)
        Keys(typed)
        Click(main, key)
        Dim dialog = Opened("frm_expo_root")
        ' Each digit of the exponent is one click on the dialog's own keys. Expo gives 2³ = 8,
        ' root gives the cube root of 27 = 3, and EE gives 2 × 10³ = 2000.
        Click(dialog, (From digit In exponent Select "num_" & digit).ToArray())
        Click(dialog, "OK_Button")
        Assert.Equal(result, Display)
        ' OK applies the value and disposes the dialog.
        Assert.True(dialog.IsDisposed)
    End Sub

    <Fact>
    Public Sub ExponentDialogSignAndCancel()
        Keys("2")
        Click(main, "func_expo")
        ' The expected 2^-10 = 0.0009765625 shows that the exponent ends as -10, so the sign press
        ' made before any digit does not count.
        Click(Opened("frm_expo_root"), "func_neg", "num_0", "num_1", "num_0", "func_neg", "OK_Button")
        Assert.Equal("0.0009765625", Display)
        Click(main, "func_expo")
        ' Cancel throws away the typed 2 and leaves the display as it was.
        Click(Opened("frm_expo_root"), "num_2", "Cancel_Button")
        Assert.Equal("0.0009765625", Display)
    End Sub

    <Fact>
    Public Sub NotationIsClearedAfterUse()
        Keys("2")
        Click(main, "func_ee")
        Click(Opened("frm_expo_root"), "num_3", "OK_Button")
        ' Squaring the 2000 that EE produced gives 4000000, so the earlier ×10³ is not applied a
        ' second time.
        Click(main, "func_expo")
        Click(Opened("frm_expo_root"), "num_2", "OK_Button")
        Assert.Equal("4000000", Display)
    End Sub

    <Fact>
    Public Sub MemoryAndAns()
        Keys("6*7=")
        Click(main, "func_mema", "func_clear")
        ' mem is read straight from the main form, and holds 42 from 6*7=.
        Assert.Equal(42.0, main.mem)
        Click(main, "func_memr")
        Assert.Equal("42", Display)
        ' Ans brings back the last result, 42, whatever the memory holds.
        Click(main, "func_clear", "func_ans")
        Assert.Equal("42", Display)
        Click(main, "func_memc", "func_memr")
        Assert.Equal("0", Display)
    End Sub

    <Fact>
    Public Sub MemoryKeepsNoInfinity()
        Keys("5")
        ' The inverse of the cleared 0 shows Infinity, and memory-add must then keep the stored 5.
        Click(main, "func_mema", "func_clear", "func_inve", "func_mema")
        Assert.Equal("Infinity", Display)
        Assert.Equal(5.0, main.mem)
    End Sub
End Class
