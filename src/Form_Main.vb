Public Class Form_Main

    Private Sub Form_Main_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        SetLocales()
    End Sub
    Private Sub MenuItem_About_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem_About.Click
        ' The default instance, so the texts that SetLocales gave it show.
        Form_About.ShowDialog(Me)
    End Sub
End Class
