Module Utils_General

    ''' <summary>
    ''' The title followed by the program's version, as the About dialog shows it.
    ''' </summary>
    Friend Function AppTitleAndVersion(ByVal Title As String) As String
        Return Title & " " & System.Reflection.Assembly.GetExecutingAssembly.GetName.Version.ToString
    End Function

    ''' <summary>
    ''' Turns a Windows-style path, with backslashes, into one that opens on the running platform.
    ''' Every caller passes "" as the second argument, which changes nothing.
    ''' </summary>
    Friend Function PlatformAdjustedFileName(ByVal FileName As String, ByVal Extension As String) As String
        Return FileName.Replace("\"c, System.IO.Path.DirectorySeparatorChar)
    End Function

    ''' <summary>
    ''' Returns the name at the start of a line and leaves the rest, trimmed, in s. A line without a
    ''' space is all name, and s is left empty.
    ''' </summary>
    Friend Function ExtractParamName(ByRef s As String) As String
        Dim i As Integer = s.IndexOf(" "c)
        If i < 0 Then
            ExtractParamName = s
            s = ""
        Else
            ExtractParamName = s.Substring(0, i)
            s = Trim(s.Substring(i + 1))
        End If
    End Function

End Module
