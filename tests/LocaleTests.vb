Imports System.IO

''' <summary>
''' SetLocales on the default instances of Form_Main and Form_About, with language files that the
''' tests write into Docs/ beside the program and remove after, and RedimPreserve_2D_Array.
''' </summary>
Public Class LocaleTests

    Private ReadOnly Docs As String = Path.Combine(Application.StartupPath, "Docs")

    ''' <summary>Runs SetLocales for a language on new default instances, with one file written, if named.</summary>
    Private Sub SetLocalesWith(ByVal language As String, ByVal fileName As String, ByVal ParamArray lines() As String)
        ' A file name of Nothing writes no file, which tests the fallbacks.
        Dim file As String = If(fileName Is Nothing, Nothing, Path.Combine(Docs, fileName))
        If file IsNot Nothing Then System.IO.File.WriteAllLines(file, lines)
        ' Setting a My.Forms default instance to Nothing disposes it. The next access then builds
        ' a fresh form, so no text from an earlier test remains.
        My.Forms.Form_Main = Nothing
        My.Forms.Form_About = Nothing
        Utils_LocaleNames.Language = language
        Try
            Utils_LocaleNames.SetLocales()
        Finally
            ' The language is restored and the file is removed even if SetLocales throws, so later
            ' tests see the shipped setup.
            Utils_LocaleNames.Language = "English"
            If file IsNot Nothing Then System.IO.File.Delete(file)
        End Try
    End Sub

    <Fact>
    Public Sub SetLocales_RenamesControlsAndItemsAndSetsMessages()
        ' Each line is a name, a tab, then the text. The extra tab on lbl_About3 is skipped,
        ' Button_OK keeps "OK" despite its line, and the Msg_ name fills a message string.
        SetLocalesWith("Testish", "Language_TES.txt",
                       "Label5" & vbTab & "Test system",
                       "lbl_About3" & vbTab & vbTab & "Test group text",
                       "MenuItem_About" & vbTab & "Test about",
                       "Msg_CanNotOpenOutputFile" & vbTab & "Test output error",
                       "Button_OK" & vbTab & "X")
        Assert.Equal("Test system", My.Forms.Form_About.Label5.Text)
        Assert.Equal("Test group text", My.Forms.Form_About.lbl_About3.Text)
        Assert.Equal(" Test about", My.Forms.Form_Main.MenuItem_About.Text)
        Assert.Equal("Test output error", Utils_LocaleNames.Msg_OutputFileError)
        Assert.Equal("OK", My.Forms.Form_About.Button_OK.Text)
    End Sub

    <Fact>
    Public Sub SetLocales_PicksTheFileOfTheLanguage_ElseEnglish_ElseKeepsTheBuiltInTexts()
        SetLocalesWith("Japanese", "Language_JPN.txt", "MenuItem_About" & vbTab & "Japanese about")
        Assert.Equal(" Japanese about", My.Forms.Form_Main.MenuItem_About.Text)

        ' With no file for the language, Language_ENG.txt is read, and it adds the leading space.
        SetLocalesWith("Klingon", Nothing)
        Assert.Equal(" About", My.Forms.Form_Main.MenuItem_About.Text)

        ' Without the English file, the built-in designer text stays, with no space added.
        Dim english As String = Path.Combine(Docs, "Language_ENG.txt")
        File.Move(english, english & ".away")
        Try
            SetLocalesWith("Klingon", Nothing)
        Finally
            File.Move(english & ".away", english)
        End Try
        Assert.Equal("About", My.Forms.Form_Main.MenuItem_About.Text)
    End Sub

    <Fact>
    Public Sub RedimPreserve_2D_Array_KeepsTheOverlappingCells()
        Dim ar(,) As String = {{"a", "b"}, {"c", "d"}}
        ' The arguments are upper bounds, so 2, 2 gives 3 by 3. Cells that overlap the old array
        ' keep their values, and new cells are Nothing.
        Utils_LocaleNames.RedimPreserve_2D_Array(ar, 2, 2)
        Assert.Equal(New String(,) {{"a", "b", Nothing}, {"c", "d", Nothing}, {Nothing, Nothing, Nothing}}, ar)
        ' Shrinking to bounds 0, 1 drops the second row and keeps "a" and "b".
        Utils_LocaleNames.RedimPreserve_2D_Array(ar, 0, 1)
        Assert.Equal(New String(,) {{"a", "b"}}, ar)
    End Sub

End Class
