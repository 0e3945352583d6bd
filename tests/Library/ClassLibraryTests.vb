Imports Class_Library

''' <summary>The shared helpers every part uses for dates and money.</summary>
Public Class ClassLibraryTests

    <Fact>
    Public Sub ShamsiAndGregorianDatesConvertBothWays()
        ' Nowruz 1402 fell on 21 March 2023; 1 January 2023 was 11 Dey 1401.
        Assert.Equal("1402/01/01", clsDate.MiToSh(2023, 3, 21))
        ' MiToSh takes year, month and day and returns "yyyy/MM/dd" with zero-padded month and
        ' day.
        Assert.Equal("1401/10/11", clsDate.MiToSh(2023, 1, 1))
        Assert.Equal(New Date(2023, 3, 21), clsDate.ShToMi("1402/01/01"))
        ' The last day of the year must convert as well.
        Assert.Equal(New Date(2024, 3, 19), clsDate.ShToMi("1402/12/29"))
    End Sub

    <Fact>
    Public Sub DateIsSpelledInPersianWords()
        ' The expected text is the day in words, the month name from GetMonthName, a space, then
        ' the year in words; it uses the letters ي and ك, so the strings must match those exact
        ' code points.
        Assert.Equal("پانزده" & clsDate.GetMonthName("01") & " " & "يك هزار و چهارصد و دو", clsDate.Date2Str("1402/01/15"))
    End Sub

    <Fact>
    Public Sub MoneyTextAndNumbersConvertBothWays()
        Assert.Equal("1,234,567.5", Functions.Float2Money(1234567.5))
        ' Int2Money rounds: 1234567.9 becomes 1,234,568.
        Assert.Equal("1,234,568", Functions.Int2Money(1234567.9))
        Assert.Equal(1234567.5, Functions.Money2Float("1,234,567.5"))
        ' Money2Int drops the fraction toward zero: "-1,500.75" gives -1500.
        Assert.Equal(-1500L, Functions.Money2Int("-1,500.75"))
        Assert.Equal(0.0, Functions.Money2Float(""))
        ' SetCode left-pads 42 with zeros to four digits.
        Assert.Equal("0042", Functions.SetCode(42, 4))
    End Sub

    <Fact>
    Public Sub PasswordsSurviveEncryption()
        Dim stored As String = Functions.Encrypt("رمز 1")
        Assert.NotEqual("رمز 1", stored)
        Assert.Equal("رمز 1", Functions.Decrypt(stored))
        ' Blank passwords built for different names encrypt differently.
        Assert.NotEqual(Functions.Encrypt(Functions.BlankPass("a")), Functions.Encrypt(Functions.BlankPass("b")))
    End Sub

End Class
