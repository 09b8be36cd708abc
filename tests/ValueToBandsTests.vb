''' <summary>Value to colour bands. Unit list index 0 is Ω, 1 is KΩ.</summary>
Public Class ValueToBandsTests

    ''' <summary>
    ''' Types the value into txt4color or txt5color, picks the unit, clicks AC_COLOR4 or AC_COLOR5
    ''' expecting no message box, and returns the five bands of uCtrl4color or uCtrl5color.
    ''' </summary>
    Private Shared Function Convert(ByVal f As Form, ByVal mode As Integer, ByVal value As String, ByVal unit As Integer) As String
        Ctl(Of TextBox)(f, "txt" & mode & "color").Text = value
        Ctl(Of ComboBox)(f, "cmbRtani" & mode).SelectedIndex = unit
        Assert.Null(ClickMsg(f, "AC_COLOR" & mode))
        Return Bands(f, "uCtrl" & mode & "color")
    End Function

    <Fact>
    Public Sub FourBand_DigitsAndMultiplier()
        Dim f = OpenMain()
        ' 470 Ω is digits 4, 7 with multiplier 10¹; 4.7 KΩ = 4700 gives 10², and 4.7 Ω gives -1 (×
        ' 0.1); four-band mode leaves band four 99 and band five -99.
        Assert.Equal("4,7,1,99,-99", Convert(f, 4, "470", 0))
        Assert.Equal("4,7,2,99,-99", Convert(f, 4, "4.7", 1))
        Assert.Equal("4,7,-1,99,-99", Convert(f, 4, "4.7", 0))
        ' Values with fewer digits than bands are padded to two digits.
        Assert.Equal("4,7,0,99,-99", Convert(f, 4, "47", 0))
        Assert.Equal("0,1,0,99,-99", Convert(f, 4, "1", 0))
        f.Close()
    End Sub

    <Fact>
    Public Sub FourBand_BadInputShowsMessage()
        Dim f = OpenMain()
        Convert(f, 4, "470", 0)
        Ctl(Of TextBox)(f, "txt4color").Text = ""
        Assert.Equal("抵抗値が入力されていません。", ClickMsg(f, "AC_COLOR4"))
        Ctl(Of TextBox)(f, "txt4color").Text = "abc"
        Assert.Equal("数字以外文字が入力されています。", ClickMsg(f, "AC_COLOR4"))
        Assert.Equal("4,7,1,99,-99", Bands(f, "uCtrl4color"))
        ' Blank and non-numeric input leave the bands untouched, but 4.75 needs three digits where
        ' four-band mode has two, and it resets all five bands to -99.
        Ctl(Of TextBox)(f, "txt4color").Text = "4.75"
        Assert.Equal("変換できない値です。", ClickMsg(f, "AC_COLOR4"))
        Assert.Equal("-99,-99,-99,-99,-99", Bands(f, "uCtrl4color"))
        f.Close()
    End Sub

    <Fact>
    Public Sub FiveBand_DigitsAndMultiplier()
        Dim f = OpenMain()
        ' Five-band mode uses three digits with the multiplier in band four: 4.7 is 047 × 10⁻¹ and
        ' 4700 is 470 × 10¹, while band five stays 99.
        Assert.Equal("0,4,7,-1,99", Convert(f, 5, "4.7", 0))
        Assert.Equal("4,7,0,1,99", Convert(f, 5, "4700", 0))
        Assert.Equal("0,4,7,0,99", Convert(f, 5, "47", 0))
        ' A digit the three bands cannot hold is rejected, not dropped.
        Ctl(Of TextBox)(f, "txt5color").Text = "12.34"
        Assert.Equal("変換できない値です。", ClickMsg(f, "AC_COLOR5"))
        Assert.Equal("-99,-99,-99,-99,-99", Bands(f, "uCtrl5color"))
        f.Close()
    End Sub

End Class
