<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Helpers for driving FRMchk_jos as a user would.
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

End Module
