''' <summary>Colour code to value. List index 0 is the empty entry; 黒 is 1 ... 白 10, 金 11.</summary>
Public Class ColourCodeTests

    <Fact>
    Public Sub FourBand_ResistorValue()
        Dim f = OpenMain()
        ' Indices 5, 8, 3 are 4, 7 and a multiplier of 10², so 4700 = 4.7KΩ; index 11 as the third
        ' band is a multiplier of 0.1, giving 4.7Ω.
        Assert.Equal("4.7KΩ", Compute(f, "Cmb_4color", "AR_SUM", "ANS_AR", 5, 8, 3))
        Assert.Equal("4.7Ω", Compute(f, "Cmb_4color", "AR_SUM", "ANS_AR", 5, 8, 11))
        f.Close()
    End Sub

    <Fact>
    Public Sub FourBand_MissingBandShowsMessageAndKeepsResult()
        Dim f = OpenMain()
        Compute(f, "Cmb_4color", "AR_SUM", "ANS_AR", 5, 8, 3)
        ' Only the first picker is cleared: the message appears, but the earlier result is left in
        ' ANS_AR.
        Choose(f, "Cmb_4color", 0)
        Assert.Equal("第１色が選択されていません。", ClickMsg(f, "AR_SUM"))
        Assert.Equal("4.7KΩ", Ctl(Of TextBox)(f, "ANS_AR").Text)
        ' The capacitor button AC_SUM reads the same Cmb_4color pickers and checks the third band
        ' the same way.
        Choose(f, "Cmb_4color", 5, 8, 0)
        Assert.Equal("第３色が選択されていません。", ClickMsg(f, "AC_SUM"))
        f.Close()
    End Sub

    <Fact>
    Public Sub FourBand_CapacitorValue()
        Dim f = OpenMain()
        ' Digits 1, 0 and multiplier 10³ make 10000, which the expected full-width text shows as
        ' 10ｎＦ in the same ANS_AR box.
        Assert.Equal("10ｎＦ", Compute(f, "Cmb_4color", "AC_SUM", "ANS_AR", 2, 1, 4))
        f.Close()
    End Sub

    <Fact>
    Public Sub Tolerance_ColourAndPairCodes()
        Dim f = OpenMain()
        ' Tolerance text updates on selection alone, with no button; each change replaces
        ' ANS_AR_RK, so a RANK1 choice overrides the J±５％ from RANK2.
        Ctl(Of ComboBox)(f, "Cmb_AR_RANK2").SelectedIndex = 0
        Assert.Equal("J±５％", Ctl(Of TextBox)(f, "ANS_AR_RK").Text)
        Ctl(Of ComboBox)(f, "Cmb_AR_RANK1").SelectedIndex = 3
        Assert.Equal("JC", Ctl(Of TextBox)(f, "ANS_AR_RK").Text)
        Ctl(Of ComboBox)(f, "Cmb_AR_RANK1").SelectedIndex = 5
        Assert.Equal("JR", Ctl(Of TextBox)(f, "ANS_AR_RK").Text)
        Ctl(Of ComboBox)(f, "Cmb_AR_RANK1").SelectedIndex = 10
        Assert.Equal("MR", Ctl(Of TextBox)(f, "ANS_AR_RK").Text)
        Ctl(Of ComboBox)(f, "Cmb_AR5_RANK2").SelectedIndex = 3
        Assert.Equal("F±１％", Ctl(Of TextBox)(f, "ANS_AR5_RK").Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub FiveBand_ResistorValueAndMissingMultiplier()
        Dim f = OpenMain()
        Choose(f, "Cmb_5color", 5, 8, 1, 0)
        Assert.Equal("第４色が選択されていません。", ClickMsg(f, "AR5_SUM"))
        Assert.Equal("", Ctl(Of TextBox)(f, "ANS_AR5").Text)
        Assert.Equal("4.7KΩ", Compute(f, "Cmb_5color", "AR5_SUM", "ANS_AR5", 5, 8, 1, 2))
        f.Close()
    End Sub

End Class
