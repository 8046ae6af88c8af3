''' <summary>
''' Drives the five unit-converter screens opened from the main window by typing an amount, picking
''' two units and reading the result label. Open clicks a main-window button and returns the form
''' named after that button, so cmd_length leads to the form named length. The tests cover rejected
''' input, the wording of results for singular, plural and fractional amounts, and US versus UK
''' gallons. They also check how a stored memory value passes from the main window into a converter
''' and back out through the menu.
''' </summary>
Public Class ConverterTests
    Inherits FormTest

    Private Function Open(button As String) As Form
        Click(main, button)
        ' Substring(4) drops the "cmd_" prefix, and Opened requires exactly one visible form with
        ' that name, so the test fails if the click opened none or more than one.
        Return Opened(button.Substring(4))
    End Function

    ''' <summary>Types the amount, picks the units (Nothing leaves one unpicked) and presses Convert.</summary>
    Private Shared Function Convert(converter As Form, amount As String, fromUnit As String, toUnit As String) As String
        Find(Of TextBox)(converter, "txt_num").Text = amount
        ' Setting SelectedItem to Nothing clears the selection, which is how the invalid-request
        ' rows leave a unit unpicked.
        Find(Of ComboBox)(converter, "lst_1").SelectedItem = fromUnit
        Find(Of ComboBox)(converter, "lst_2").SelectedItem = toUnit
        Click(converter, "cmd_submit")
        ' PerformClick runs the click handler synchronously, so the label already holds the answer
        ' when it is read here.
        Return Find(Of Label)(converter, "lbl_result").Text
    End Function

    <Theory>
    <InlineData("cmd_length", "feet")>
    <InlineData("cmd_temperature", "Kelvin")>
    <InlineData("cmd_weight", "gram")>
    <InlineData("cmd_area", "square meter")>
    <InlineData("cmd_volume", "liter")>
    Public Sub InvalidRequests(button As String, unit As String)
        Dim converter = Open(button)
        ' Using the same unit on both sides rules out the units as the cause, so the empty and
        ' non-numeric amounts must be rejected for the amount alone.
        Assert.Equal("Invalid Request.", Convert(converter, "", unit, unit))
        Assert.Equal("Invalid Request.", Convert(converter, "abc", unit, unit))
        Assert.Equal("Invalid Request.", Convert(converter, "1", Nothing, unit))
        Assert.Equal("Invalid Request.", Convert(converter, "1", unit, Nothing))
        ' After only rejected requests, the memory-add key must still be disabled.
        Assert.False(Find(Of Button)(converter, "func_mema").Enabled)
    End Sub

    <Theory>
    <InlineData("cmd_length", "meter", "kilometer", "0.007")>
    <InlineData("cmd_temperature", "Celsius", "Kelvin", "280.15")>
    <InlineData("cmd_weight", "gram", "kilogram", "0.007")>
    <InlineData("cmd_area", "square meter", "square dekameter", "0.07")>
    <InlineData("cmd_volume", "liter", "kiloliter", "0.007")>
    Public Sub MemoryTravelsWithTheConverter(button As String, fromUnit As String, toUnit As String, result As String)
        ' A 7 is stored with memory-add and the display is cleared, so the converter can get 7
        ' only from the shared memory.
        Keys("7")
        Click(main, "func_mema", "func_clear")
        Dim converter = Open(button)
        ' The main window stops being visible once a converter opens.
        Assert.False(main.Visible)
        Click(converter, "func_memr")
        Assert.Equal("7", Find(Of TextBox)(converter, "txt_num").Text)
        ' For example, 7 meters is 0.007 kilometer and 7 Celsius is 280.15 Kelvin.
        Convert(converter, "7", fromUnit, toUnit)
        ' Memory-add stores the converted result, and the menu button disposes the converter and
        ' shows a menu form again.
        Click(converter, "func_mema", "cmd_menu")
        Assert.True(converter.IsDisposed)
        ' The menu is looked up again through Opened rather than the main field, because the shown
        ' menu must be a form other than the disposed main window.
        Dim menu = Opened("frm_select")
        Click(menu, "func_memr")
        ' Recalling memory on the new menu must show the converter's result, so the memory
        ' outlives both forms.
        Assert.Equal(result, Find(Of Label)(menu, "lbl_current").Text)
    End Sub

    <Theory>
    <InlineData("cmd_length", "2", "kilometer", "feet", "6561.67979 feet")>
    <InlineData("cmd_temperature", "100", "Celsius", "Fahrenheit", "212 degrees Fahrenheit")>
    <InlineData("cmd_weight", "2", "kilogram", "ounce", "70.547936 ounces")>
    <InlineData("cmd_area", "4", "square feet", "square meter", "0.37161216 of a square meter")>
    <InlineData("cmd_volume", "2", "liquid gallon", "liter", "7.57082360349466 liters")>
    <InlineData("cmd_length", "1", "meter", "meter", "1 meter")>
    <InlineData("cmd_length", "0", "meter", "meter", "0 meters")>
    <InlineData("cmd_length", "0.5", "meter", "meter", "0.5 of a meter")>
    <InlineData("cmd_length", "2", "feet", "inch", "24 inches")>
    <InlineData("cmd_length", "1", "league [nautical]", "league [nautical]", "1 league [nautical]")>
    <InlineData("cmd_length", "3", "mile", "yard", "5280 yards")>
    <InlineData("cmd_length", "12000000", "microinch", "centimeter", "30.48 centimeters")>
    <InlineData("cmd_length", "1", "league", "meter", "4828.04170000001 meters")>
    <InlineData("cmd_temperature", "-1", "Kelvin", "Kelvin", "-1 degree Kelvin")>
    <InlineData("cmd_temperature", "0.5", "Kelvin", "Kelvin", "0.5 of a degree Kelvin")>
    <InlineData("cmd_temperature", "32", "Fahrenheit", "Kelvin", "273.15 degrees Kelvin")>
    <InlineData("cmd_temperature", "671.67", "Rankine", "Kelvin", "373.15 degrees Kelvin")>
    <InlineData("cmd_temperature", "80", "Reaumur", "Celsius", "100 degrees Celsius")>
    <InlineData("cmd_temperature", "373.15", "Kelvin", "Reaumur", "80 degrees Reaumur")>
    <InlineData("cmd_weight", "7000", "grain", "pound", "1 pound")>
    <InlineData("cmd_weight", "16", "ounce", "gram", "453.59237 grams")>
    <InlineData("cmd_weight", "1", "pound", "dram", "256 drams")>
    <InlineData("cmd_area", "9", "square yard", "square feet", "81 square feet")>
    <InlineData("cmd_area", "1", "square kilometer", "square meter", "1000000 square meters")>
    <InlineData("cmd_volume", "3", "cubic yard", "cubic inch", "139968 cubic inches")>
    <InlineData("cmd_volume", "1", "cubic meter", "liter", "1000 liters")>
    <InlineData("cmd_volume", "500", "cubic decimeter", "kiloliter", "0.5 of a kiloliter")>
    <InlineData("cmd_volume", "1", "cubic feet", "cubic feet", "1 cubic feet")>
    Public Sub Converts(button As String, amount As String, fromUnit As String, toUnit As String, result As String)
        ' Results carry no rounding, so floating error shows, as in 1 league giving
        ' 4828.04170000001 meters. Amounts of 1 and -1 take the singular unit, 0 and amounts above
        ' 1 take the plural, and 0.5 reads "of a"; feet keeps one form either way.
        Assert.Equal(result, Convert(Open(button), amount, fromUnit, toUnit))
    End Sub

    <Theory>
    <InlineData("liquid gallon", "liter", False, True, "7.57082360349466 liters")>
    <InlineData("liquid gallon", "liter", True, False, "9.09218377014171 liters")>
    <InlineData("liter", "liquid gallon", True, False, "0.528344102239234 of a liquid gallon")>
    <InlineData("liter", "liquid gallon", False, True, "0.439938314174402 of a liquid gallon")>
    Public Sub VolumeUsOrUk(fromUnit As String, toUnit As String, fromUk As Boolean, toUk As Boolean, result As String)
        ' The from side and the to side each pick their own gallon. 2 US gallons are
        ' 7.57082360349466 liters and 2 UK gallons are 9.09218377014171 liters, while 2 liters are
        ' 0.528344102239234 of a US gallon and 0.439938314174402 of a UK gallon.
        Dim volume = Open("cmd_volume")
        Find(Of RadioButton)(volume, If(fromUk, "opt_f_uk", "opt_f_us")).Checked = True
        Find(Of RadioButton)(volume, If(toUk, "opt_t_uk", "opt_t_us")).Checked = True
        Assert.Equal(result, Convert(volume, "2", fromUnit, toUnit))
    End Sub
End Class
