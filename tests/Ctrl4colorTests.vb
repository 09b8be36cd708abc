''' <summary>The band control on its own, shown on a form so that Visible reports what is seen.</summary>
Public Class Ctrl4colorTests

    ''' <summary>
    ''' Visible only reads True once the control's form is shown, so the control goes on a shown
    ''' host form, which each test closes through FindForm.
    ''' </summary>
    Private Shared Function Shown() As ctrl4color.ctrl4color
        Dim host As New Form()
        Dim c As New ctrl4color.ctrl4color()
        host.Controls.Add(c)
        host.Show()
        Return c
    End Function

    <Fact>
    Public Sub Band_ValueSetsStripeColourAndName()
        Dim c = Shown()
        ' Band values are colour digits (2 is red, named 赤), not list indices; -99, which
        ' conversion writes for unused bands, gives a MistyRose stripe and an empty name.
        c.MP4color1 = 2
        Assert.Equal(Color.Red, Ctl(Of PictureBox)(c, "PIC4_color1").BackColor)
        Assert.Equal("赤", Ctl(Of Label)(c, "labColor1").Text)
        c.MP4color1 = -99
        Assert.Equal(Color.MistyRose, Ctl(Of PictureBox)(c, "PIC4_color1").BackColor)
        Assert.Equal("", Ctl(Of Label)(c, "labColor1").Text)
        c.FindForm().Close()
    End Sub

    <Fact>
    Public Sub Mode_HidesFifthBandAndNamesTheFixedBand()
        Dim c = Shown()
        c.MPSETUMEI = True
        Assert.True(Ctl(Of PictureBox)(c, "PIC4_color5").Visible)
        Assert.StartsWith("第5色", Ctl(Of Label)(c, "lbltyui").Text)
        ' Leaving five-band mode hides the fifth stripe and name, and lbltyui then names the
        ' fourth band; turning names back on does not reshow labColor5.
        c.MP5colorMODE = False
        Assert.False(Ctl(Of PictureBox)(c, "PIC4_color5").Visible)
        Assert.False(Ctl(Of Label)(c, "labColor5").Visible)
        c.MPdispMOJI = True
        Assert.False(Ctl(Of Label)(c, "labColor5").Visible)
        Assert.StartsWith("第4色", Ctl(Of Label)(c, "lbltyui").Text)
        Assert.True(Ctl(Of Label)(c, "lbltyui").Visible)
        c.MPSETUMEI = False
        Assert.False(Ctl(Of Label)(c, "lbltyui").Visible)
        c.FindForm().Close()
    End Sub

    <Fact>
    Public Sub DisplayNames_OffHidesNamesAndNarrows()
        Dim c = Shown()
        Assert.True(Ctl(Of Label)(c, "labColor1").Visible)
        ' Hiding the names also narrows the control to 95 pixels.
        c.MPdispMOJI = False
        Assert.False(Ctl(Of Label)(c, "labColor1").Visible)
        Assert.Equal(95, c.Width)
        c.FindForm().Close()
    End Sub

End Class
