''' <summary>
''' Checks the main window at start (title with version, fourth chip digit shown only in four-digit
''' mode), the version-info menu item's dialog and the exit item.
''' </summary>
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

    <Fact>
    Public Sub Menu_VersionInfoOpensDialogAndExitClosesWindow()
        Dim f = OpenMain()
        Dim menu = Ctl(Of MenuStrip)(f, "MenuStrip1")
        Dim verInfo = CType(menu.Items("verStripMenuItem"), ToolStripMenuItem).DropDownItems("MENU_VERinfo")
        Dim shown As String = Nothing
        ' The answer runs while the dialog is modal, reading labVER and pressing BTN_OK, so Watch
        ' returns the dialog already hidden.
        Dim dialog = Watch(AddressOf verInfo.PerformClick,
                           Sub(w)
                               shown = Ctl(Of Label)(w, "labVER").Text
                               Ctl(Of Button)(w, "BTN_OK").PerformClick()
                           End Sub)
        Assert.Equal("frmVER_F", dialog.Name)
        Assert.Equal("Version 1.0.0.0", shown)
        Assert.False(dialog.Visible)
        ' Exit disposes the main window, so no Close is needed afterwards.
        menu.Items("ENDStripMenuItem").PerformClick()
        Assert.True(f.IsDisposed)
    End Sub

End Class
