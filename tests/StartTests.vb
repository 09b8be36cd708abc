Public Class StartTests

    <Fact>
    Public Sub Start_ShowsTitleAndHidesFourthDigitIn3DigitMode()
        Dim f = OpenMain()
        Assert.Equal("抵抗値読取 .net 1.0.0.0", f.Text)
        Assert.False(Ctl(Of ComboBox)(f, "Cmb_4chip4").Visible)
        Assert.False(Ctl(Of Label)(f, "Labcip4").Visible)
        Ctl(Of ComboBox)(f, "cmb_cipMODE").SelectedIndex = 1
        Assert.True(Ctl(Of ComboBox)(f, "Cmb_4chip4").Visible)
        Assert.True(Ctl(Of Label)(f, "Labcip4").Visible)
        f.Close()
    End Sub

End Class
