''' <summary>Chip markings. List index 0 is empty; digit d is d + 1, R is 11, L is 12.</summary>
Public Class ChipTests

    ''' <summary>
    ''' Fills Cmb_4chip1, Cmb_4chip2, ... in order with the given list indices, clicks CR4_SUM
    ''' expecting no message box, and returns the ANS_CR4 text.
    ''' </summary>
    Private Shared Function Read(ByVal f As Form, ByVal ParamArray indices() As Integer) As String
        Return Compute(f, "Cmb_4chip", "CR4_SUM", "ANS_CR4", indices)
    End Function

    <Fact>
    Public Sub ThreeDigits_ExponentAndDecimalPoint()
        Dim f = OpenMain()
        ' Indices 5, 8, 3 are digits 4, 7, 2, so 47 × 10² = 4.7KΩ; R or L in the middle marks the
        ' decimal point instead, with L giving MΩ.
        Assert.Equal("4.7KΩ", Read(f, 5, 8, 3))
        Assert.Equal("4.7Ω", Read(f, 5, 11, 8))
        Assert.Equal("4.7MΩ", Read(f, 5, 12, 8))
        f.Close()
    End Sub

    <Fact>
    Public Sub ThreeDigits_RAndLTogetherOrEmptyDigitShowMessage()
        Dim f = OpenMain()
        Read(f, 5, 8, 3)
        Choose(f, "Cmb_4chip", 11, 8, 12)
        ' Indices 11, 8, 12 are R, 7, L; unlike the colour tests, the earlier 4.7KΩ is cleared
        ' when this message shows.
        Assert.Equal("RまたはLが複数選択済みです、一つのみ選択可能です", ClickMsg(f, "CR4_SUM"))
        Assert.Equal("", Ctl(Of TextBox)(f, "ANS_CR4").Text)
        Choose(f, "Cmb_4chip", 5, 0, 3)
        Assert.Equal("選択していない桁があります", ClickMsg(f, "CR4_SUM"))
        f.Close()
    End Sub

    <Fact>
    Public Sub FourDigits_ExponentAndDecimalPoint()
        Dim f = OpenMain()
        Ctl(Of ComboBox)(f, "cmb_cipMODE").SelectedIndex = 1
        ' Digits 4, 7, 0, 1 read as 470 × 10¹ = 4.7KΩ, and 1R00 reads as 1Ω.
        Assert.Equal("4.7KΩ", Read(f, 5, 8, 1, 2))
        Assert.Equal("1Ω", Read(f, 2, 11, 1, 1))
        Choose(f, "Cmb_4chip", 5, 8, 1, 0)
        Assert.Equal("選択していない桁があります", ClickMsg(f, "CR4_SUM"))
        f.Close()
    End Sub

End Class
