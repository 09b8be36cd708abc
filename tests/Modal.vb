<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Helpers for driving FRMchk_jos as a user would. A message box or dialog is modal, so a timer
''' started before the click finds the new window in Application.OpenForms and closes it.
''' </summary>
Friend Module Modal

    Function Ctl(Of T As Control)(ByVal parent As Control, ByVal name As String) As T
        Return CType(parent.Controls.Find(name, True)(0), T)
    End Function

    Function OpenMain() As CHK_JOS2.FRMchk_jos
        Dim f As New CHK_JOS2.FRMchk_jos()
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    ''' <summary>Chooses list entries by index in the pickers prefix1, prefix2, ...</summary>
    Sub Choose(ByVal f As Form, ByVal prefix As String, ByVal ParamArray indices() As Integer)
        For i As Integer = 0 To indices.Length - 1
            Ctl(Of ComboBox)(f, prefix & (i + 1)).SelectedIndex = indices(i)
        Next
    End Sub

    ''' <summary>
    ''' Chooses the entries, clicks the button with no message box expected, and reads the result box.
    ''' </summary>
    Function Compute(ByVal f As Form, ByVal prefix As String, ByVal button As String, ByVal result As String, ByVal ParamArray indices() As Integer) As String
        Choose(f, prefix, indices)
        Assert.Null(ClickMsg(f, button))
        Return Ctl(Of TextBox)(f, result).Text
    End Function

    ''' <summary>The five band values of a band control, joined with commas.</summary>
    Function Bands(ByVal f As Form, ByVal name As String) As String
        Dim c = Ctl(Of ctrl4color.ctrl4color)(f, name)
        Return String.Join(",", c.MP4color1, c.MP4color2, c.MP4color3, c.MP4color4, c.MP4color5)
    End Function

    ''' <summary>
    ''' Runs act and returns the first window that opened meanwhile, after answer (or Close) has
    ''' closed it; Nothing when none opened.
    ''' </summary>
    Function Watch(ByVal act As Action, Optional ByVal answer As Action(Of Form) = Nothing) As Form
        Dim before As New List(Of Form)(Application.OpenForms.Cast(Of Form)())
        Dim seen As Form = Nothing
        Dim tmr As New Timer With {.Interval = 50}
        AddHandler tmr.Tick, Sub()
                                 If seen IsNot Nothing Then Exit Sub
                                 seen = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(w) w.Visible AndAlso Not before.Contains(w))
                                 If seen Is Nothing Then Exit Sub
                                 If answer Is Nothing Then seen.Close() Else answer(seen)
                             End Sub
        tmr.Start()
        Try
            act()
        Finally
            tmr.Stop()
            tmr.Dispose()
        End Try
        Return seen
    End Function

    ''' <summary>Clicks the button; returns the text of the message box it raised, or Nothing.</summary>
    Function ClickMsg(ByVal f As Form, ByVal button As String) As String
        Dim w As Form = Watch(AddressOf Ctl(Of Button)(f, button).PerformClick)
        If w Is Nothing Then Return Nothing
        Return CStr(w.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(w))
    End Function

End Module
