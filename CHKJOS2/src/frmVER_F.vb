''' <summary>
''' Version dialog: on load, labVER shows "Version " plus the application's assembly version, and
''' BTN_OK closes the window.
''' </summary>
Public Class frmVER_F

    Private Sub frmVER_F_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        labVER.Text = "Version " + My.Application.Info.Version.ToString
    End Sub

    Private Sub BTN_OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_OK.Click
        Me.Close()
    End Sub

End Class
