' The input rules that the entry windows' fields rest on (src/UtilsModule.vb).
Public Class UtilsModuleTests

    <Fact>
    Public Sub IsDateAcceptsRealDaysOnlyWithLeapYears()
        ' IsDate accepts yyyy-MM-dd only for real calendar days, with the century rule: 2000 is a
        ' leap year and 1900 is not.
        Assert.True(IsDate("2016-02-29"))
        Assert.True(IsDate("2000-02-29"))
        Assert.True(IsDate("2015-12-31"))
        ' An empty string passes, so a date field that is left blank is accepted.
        Assert.True(IsDate(""))
        Assert.False(IsDate("2015-02-29"))
        Assert.False(IsDate("1900-02-29"))
        Assert.False(IsDate("2015-04-31"))
        Assert.False(IsDate("2015-13-01"))
        ' A month or day written with a single digit is rejected.
        Assert.False(IsDate("2015-1-1"))
    End Sub

    <Fact>
    Public Sub IsDate2AlsoTakesYearAndMonth()
        ' IsDate2 also accepts a bare yyyy-MM, but it still rejects a month of 13 and day 31 of a
        ' 30-day month.
        Assert.True(IsDate2("2020-05"))
        Assert.True(IsDate2("2020-05-31"))
        Assert.False(IsDate2("2020-13"))
        Assert.False(IsDate2("2020-06-31"))
    End Sub

    <Fact>
    Public Sub IsEmailNeedsADottedDomain()
        ' The domain needs a dot, and two dots in a row anywhere make the address invalid.
        Assert.True(IsEmail("zhang.san-li@mail.example.cn"))
        Assert.False(IsEmail("zhangsan@localhost"))
        Assert.False(IsEmail("zhang..san@example.cn"))
    End Sub

    <Fact>
    Public Sub IsPhoneNeedsTheAreaCode()
        ' An area code and a hyphen are required, and an extension may follow; "010-123456" fails
        ' with only six digits.
        Assert.True(IsPhone("010-12345678"))
        Assert.True(IsPhone("0755-1234567-123"))
        Assert.False(IsPhone("12345678"))
        Assert.False(IsPhone("010-123456"))
    End Sub

    <Fact>
    Public Sub BSubstringCountsChineseAsTwo()
        ' A Chinese character counts as two units and is dropped when it does not fit whole: "a我"
        ' cut at 2 keeps only "a" (1 + 2 would be 3).
        Assert.Equal("我a", bSubstring("我ab", 3))
        Assert.Equal("a", bSubstring("a我", 2))
        Assert.Equal("", bSubstring("abc", 0))
    End Sub

    <Fact>
    Public Sub CheckInputIsIntegerTakesDigitsUpToMaxLength()
        Dim box As New TextBox()
        ' Handled True means the key is swallowed: a digit passes while the box holds fewer than 3
        ' characters, and a letter or Enter is swallowed.
        Assert.False(Press(Sub(s, e) CheckInputIsInteger(s, e, 3), box, "7"c))
        Assert.True(Press(Sub(s, e) CheckInputIsInteger(s, e, 3), box, "x"c))
        Assert.True(Press(Sub(s, e) CheckInputIsInteger(s, e, 3), box, ChrW(Keys.Return)))
        box.Text = "123"
        Assert.True(Press(Sub(s, e) CheckInputIsInteger(s, e, 3), box, "4"c))
        ' Backspace (8) still passes when the box is full, so the user can delete.
        Assert.False(Press(Sub(s, e) CheckInputIsInteger(s, e, 3), box, ChrW(8)))
    End Sub

    <Fact>
    Public Sub CheckInputIsDecimalLimitsPointSignAndPlaces()
        Dim box As New TextBox()
        box.Text = "12.34"
        box.SelectionStart = 5
        ' With two decimal places allowed, "12.34" takes no third place and no second point.
        Assert.True(Press(Sub(s, e) CheckInputIsDecimal(s, e, 2), box, "5"c))
        Assert.True(Press(Sub(s, e) CheckInputIsDecimal(s, e, 2), box, "."c))
        box.SelectionStart = 1
        ' A minus sign is swallowed anywhere but at position 0.
        Assert.True(Press(Sub(s, e) CheckInputIsDecimal(s, e, 2), box, "-"c))
        box.SelectionStart = 0
        Assert.False(Press(Sub(s, e) CheckInputIsDecimal(s, e, 2), box, "-"c))
        box.Text = "1234567890"
        box.SelectionStart = 10
        ' With ten integer digits present, another digit is swallowed but a decimal point still
        ' passes.
        Assert.True(Press(Sub(s, e) CheckInputIsDecimal(s, e, 2), box, "1"c))
        Assert.False(Press(Sub(s, e) CheckInputIsDecimal(s, e, 2), box, "."c))
    End Sub

    ''' <summary>Runs a KeyPress filter on a key; True when it swallows the key.</summary>
    Private Shared Function Press(filter As Action(Of Object, KeyPressEventArgs), box As TextBox, key As Char) As Boolean
        ' A KeyPress filter rejects a character by setting Handled, which is what this helper
        ' reports back.
        Dim e As New KeyPressEventArgs(key)
        filter(box, e)
        Return e.Handled
    End Function
End Class
