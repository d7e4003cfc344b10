''' <summary>
''' Shows an about box whose title and main label share one text and which closes on the OK button.
''' Four clickable labels act as links: two open web pages and two start a prefilled mail through
''' Send_Mail. All four share one pair of hover handlers that highlight the label under the mouse.
''' </summary>
Public Class Form_About

    Private Sub Form_About_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        ' The title is set first so the label can copy it on the next line.
        Me.Text = AppTitleAndVersion("ZalriVio")
        lbl_About1.Text = Me.Text
    End Sub
    Private Sub Form_About_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown

    End Sub
    Private Sub Form_About_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

    End Sub
    Private Sub Button_OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_OK.Click
        Me.Close()
    End Sub
    Private Sub Label_OpenSite_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_OpenSite.Click
        System.Diagnostics.Process.Start("http://www.maker.example")
    End Sub
    Private Sub Label_OpenSite2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_OpenSite2.Click
        System.Diagnostics.Process.Start("http://partnerblog.example")
    End Sub
    Private Sub Label_SendInfo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_SendInfo.Click
        ' VB strings have no escapes, so this body holds literal backslash-n pairs that Send_Mail
        ' turns into encoded line breaks.
        Send_Mail("engineering@maker.example", "Info on Pribevel Theremin", "Dear Pribevel team,\n\n")
    End Sub
    Private Sub Label_SendInfo2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_SendInfo2.Click
        Send_Mail("partner@mail.example", "Informazioni su ZalriVio", "Per Mario e Luca Rossi,\n\n")
    End Sub
    ''' <summary>
    ''' Encodes only spaces and the literal \n pairs, e.g. "Dear team,\n\n" becomes
    ''' "Dear%20team,%0d%0a%0d%0a"; other characters pass through unchanged.
    ''' </summary>
    Private Sub Send_Mail(ByVal sendto As String, ByVal subject As String, ByVal body As String)
        subject = subject.Replace(" ", "%20")
        body = body.Replace("\n", "%0d%0a")
        body = body.Replace(" ", "%20")
        ' Runs the link through cmd START in a minimized, focused window and returns without
        ' waiting.
        Shell("Cmd /C START MAILTO:" & sendto & """?subject=" & subject & "&body=" & body & """", AppWinStyle.MinimizedFocus, False, -1)
    End Sub
    Private Sub Labels_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label_SendInfo.MouseEnter, Label_SendInfo2.MouseEnter, Label_OpenSite.MouseEnter, Label_OpenSite2.MouseEnter
        ' CType throws if anything but a Label is wired to these handlers.
        Dim L As Label = CType(sender, Label)
        L.BackColor = Color.FromArgb(255, 255, 150)
    End Sub
    Private Sub Labels_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label_SendInfo.MouseLeave, Label_SendInfo2.MouseLeave, Label_OpenSite.MouseLeave, Label_OpenSite2.MouseLeave
        Dim L As Label = CType(sender, Label)
        ' Undoes the MouseEnter highlight, so both handlers must stay attached to the same labels.
        L.BackColor = Color.Transparent
    End Sub
End Class
