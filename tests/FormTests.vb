Imports System.IO
Imports System.Reflection

''' <summary>
''' Form_Main and Form_About as the program joins them: its start, the About dialog from the menu,
''' and the link labels, reached through their event handlers.
''' </summary>
Public Class FormTests

    ''' <summary>
    ''' Non-public instance members: the protected On* event raisers of Control and the generated
    ''' members of My.MyApplication are only reachable with these flags.
    ''' </summary>
    Private Const Hidden As BindingFlags = BindingFlags.Instance Or BindingFlags.NonPublic

    ''' <summary>
    ''' Calls a protected Control method such as OnClick with EventArgs.Empty, so the control's
    ''' handlers run as if the user had acted.
    ''' </summary>
    Private Shared Sub Raise(ByVal target As Control, ByVal onEvent As String)
        GetType(Control).GetMethod(onEvent, Hidden).Invoke(target, New Object() {EventArgs.Empty})
    End Sub

    <Fact>
    Public Sub Start_MainFormIsTheDefaultInstance_AndItsLoadAppliesTheLanguageFile()
        ' OnCreateMainForm sets MainForm the way the application framework does at start-up,
        ' without starting a message loop.
        GetType(My.MyApplication).GetMethod("OnCreateMainForm", Hidden).Invoke(My.Application, Nothing)
        Dim mainForm As Form = GetType(My.MyApplication).GetProperty("MainForm", Hidden).GetValue(My.Application)
        ' The main form must be the My.Forms default instance, because SetLocales writes its texts
        ' to the default instances.
        Assert.Same(My.Forms.Form_Main, mainForm)
        ' Show raises Load, whose handler runs SetLocales with the language file found beside the
        ' program.
        mainForm.Show()
        Assert.Equal(" About", My.Forms.Form_Main.MenuItem_About.Text)
        mainForm.Close()
    End Sub

    <Fact>
    Public Sub AboutMenuItem_ShowsTheModalDialogWithTitleAndVersion_AndOkClosesIt()
        Dim mainForm As Form_Main = My.Forms.Form_Main, about As Form_About = My.Forms.Form_About
        Dim modal, closedByOk As Boolean, owner As Form = Nothing, caption As String = "", title As String = ""
        ' ShowDialog blocks until the dialog closes, so the checks are taken here, in Shown, while
        ' the dialog is still up and modal.
        Dim onShown As EventHandler = Sub(sender, e)
                                          modal = about.Modal : owner = about.Owner
                                          caption = about.Text : title = about.lbl_About1.Text
                                          about.Button_OK.PerformClick()
                                          ' closedByOk is true only if the OK click itself hid the
                                          ' dialog. Otherwise the dialog is closed by hand so that
                                          ' ShowDialog returns and the test cannot hang.
                                          closedByOk = Not about.Visible
                                          If about.Visible Then about.Close()
                                      End Sub
        AddHandler about.Shown, onShown
        Try
            mainForm.Show()
            mainForm.MenuItem_About.PerformClick()
        Finally
            ' The default instance outlives this test, so the handler is taken off even when the
            ' click throws.
            RemoveHandler about.Shown, onShown
            mainForm.Close()
        End Try
        ' The same title and assembly version that AppTitleAndVersion joins with a space.
        Dim expected As String = "ZalriVio " & GetType(Form_About).Assembly.GetName.Version.ToString
        Assert.True(modal)
        Assert.Same(mainForm, owner)
        Assert.Equal(expected, caption)
        Assert.Equal(expected, title)
        Assert.True(closedByOk)
    End Sub

    <Fact>
    Public Sub SendInfoClick_HandsTheMailtoAddressToCmdStart()
        Dim log As String = Path.GetTempFileName()
        Environment.SetEnvironmentVariable("CMD_START_LOG", log)
        Try
            Raise(New Form_About().Label_SendInfo, "OnClick")
            ' The test polls the log every 100 ms until it ends in a line feed, for at most ten
            ' seconds.
            Dim deadline As Date = Now.AddSeconds(10)
            While Not File.ReadAllText(log).EndsWith(vbLf) AndAlso Now < deadline
                Threading.Thread.Sleep(100)
            End While
            ' The subject and body are percent-encoded; %0d%0a twice puts two CR LF line breaks in
            ' the body.
            Assert.Equal("MAILTO:engineering@maker.example?subject=Info%20on%20Pribevel%20Theremin&body=Dear%20Pribevel%20team,%0d%0a%0d%0a" & vbLf, File.ReadAllText(log))
        Finally
            ' The variable is cleared so that later starts in this process are not logged.
            Environment.SetEnvironmentVariable("CMD_START_LOG", Nothing)
            File.Delete(log)
        End Try
    End Sub

    <Fact>
    Public Sub LinkLabel_TurnsLightYellowWhileTheMouseIsOverIt()
        Dim link As Label = New Form_About().Label_OpenSite2
        Raise(link, "OnMouseEnter")
        Assert.Equal(Color.FromArgb(255, 255, 150), link.BackColor)
        Raise(link, "OnMouseLeave")
        Assert.Equal(Color.Transparent, link.BackColor)
    End Sub

End Class
