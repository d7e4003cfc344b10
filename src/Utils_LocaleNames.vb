''' <summary>
''' Loads a language text file picked from Language and applies its entries to the UI. Lines whose
''' name starts with Msg_ overwrite the message strings at the end of the module. Every other line
''' is stored as a name/text pair in ls, with row 0 holding the control name and row 1 the text, and
''' the array grows by one column per entry. SetLocales must read the file before renaming, because
''' RenameControls, RenameToolStripItems and RenameMenuStripItems only look up names in ls; after
''' renaming, ls is emptied.
''' </summary>
Module Utils_LocaleNames

    Friend Language As String = "English"


    ''' <summary>
    ''' Starts as 2 rows by 0 columns, so GetLength(1) is 0 and every rename loop runs zero times
    ''' when no file was read.
    ''' </summary>
    Private ls(,) As String = New String(1, -1) {}      'it seems this simplified initialization is allowed with RedimPreserve

    Friend Sub SetLocales()

        ReadLocaleFile()

        RenameControls(Form_Main)
        RenameControls(Form_About)

        ' Upper bounds of -1 give a 0 by 0 array and copy nothing, which frees the pairs; a later
        ' ReadLocaleFile can still grow it because the copy bounds use Math.Min.
        Utils_LocaleNames.RedimPreserve_2D_Array(ls, -1, -1)
    End Sub

    Private Sub ReadLocaleFile()

        ' The first three letters are uppercased, so "English" gives "ENG" and "Japanese" gives
        ' "JAP", which is then mapped to "JPN".
        Dim LocaleThreeLetters As String = Left(Language, 3).ToUpper.Replace("JAP", "JPN") ' abbreviations pt-br ?
        Dim LocaleFile As String = PlatformAdjustedFileName(Application.StartupPath & "\Docs\Language_" & LocaleThreeLetters & ".txt", "")


        If Not My.Computer.FileSystem.FileExists(LocaleFile) Then
            LocaleFile = PlatformAdjustedFileName(Application.StartupPath & "\Docs\Language_ENG.txt", "") 'fall back on English UI, if required
        End If
        If My.Computer.FileSystem.FileExists(LocaleFile) Then
            Dim sr As System.IO.StreamReader
            Dim Lls As Integer = -1
            sr = New System.IO.StreamReader(LocaleFile, System.Text.Encoding.Default)
            While Not sr.EndOfStream
                Dim s As String = sr.ReadLine
                ' Tabs become spaces before trimming, so tab-separated lines are read the same way
                ' as space-separated ones.
                s = Trim(s.Replace(Chr(9), " "))
                Dim pName As String = ExtractParamName(s)
                ' An entry is kept only when both the name and the remaining line are longer than
                ' one character, which skips blank lines.
                If pName.Length > 1 And s.Length > 1 Then
                    If pName.StartsWith("Msg_") Then
                        AddMessage(pName, s)
                    Else
                        ' Lls is the index of the last stored pair; for the third pair it becomes
                        ' 2 and ls is resized to 2 by 3, keeping the first two pairs.
                        Lls += 1
                        Utils_LocaleNames.RedimPreserve_2D_Array(ls, 1, Lls)
                        ls(0, Lls) = pName              'controlname
                        ls(1, Lls) = s                  'replacement text
                    End If
                End If


            End While
            sr.Close()
        End If

    End Sub

    Private Sub RenameControls(ByVal container As Control)
        Dim Lls0 As Integer = 0
        Dim Lls1 As Integer = ls.GetLength(1) - 1
        For ii As Integer = Lls0 To Lls1
            If container.Name = ls(0, ii) Then
                container.Text = ls(1, ii)
                'Exit Sub  can not exit neither from here nor below, because container may have children to analyze
            End If
        Next
        ' now go thru all children of the container
        Dim ctr As Control
        ' ToolStrip and MenuStrip items are not in Controls, so their items are renamed through
        ' the separate routines below.
        For Each ctr In container.Controls
            Dim jj As Integer
            For jj = Lls0 To Lls1
                If ctr.Name = ls(0, jj) Then
                    ctr.Text = ls(1, jj)
                    'Exit For  can not exit neither from here nor below, because ctr may have children to analyze
                End If
                If TypeOf ctr Is ToolStrip Then
                    RenameToolStripItems(CType(ctr, ToolStrip))
                End If
                If TypeOf ctr Is MenuStrip Then
                    RenameMenuStripItems(CType(ctr, MenuStrip))
                End If
            Next
            ' Recursing into each child reaches controls nested in panels or group boxes at any
            ' depth.
            If container.HasChildren Then
                RenameControls(ctr)
            End If
        Next
    End Sub

    Private Sub RenameToolStripItems(ByRef ts As ToolStrip)
        Dim LLS0 As Integer = 0
        Dim LLS1 As Integer = ls.GetLength(1) - 1
        For iLLS As Integer = LLS0 To LLS1
            For ii As Integer = 0 To ts.Items.Count - 1
                If ts.Items.Item(ii).Name = ls(0, iLLS) Then
                    ' Matched items get a leading space before the translated text.
                    ts.Items.Item(ii).Text = " " & ls(1, iLLS)
                End If
            Next
        Next
    End Sub

    Private Sub RenameMenuStripItems(ByRef ms As MenuStrip)
        Dim LLS0 As Integer = 0
        Dim LLS1 As Integer = ls.GetLength(1) - 1
        For iLLS As Integer = LLS0 To LLS1
            For iMS As Integer = 0 To ms.Items.Count - 1
                If ms.Items.Item(iMS).Name = ls(0, iLLS) Then
                    ms.Items.Item(iMS).Text = " " & ls(1, iLLS)
                End If
                ' Only the top-level menu items and the drop-down items directly under them are
                ' renamed; deeper submenus are not visited.
                Dim itms As ToolStripMenuItem = CType(ms.Items.Item(iMS), ToolStripMenuItem)
                For iDDI As Integer = 0 To itms.DropDownItems.Count - 1
                    If itms.DropDownItems.Item(iDDI).Name = ls(0, iLLS) Then
                        itms.DropDownItems.Item(iDDI).Text = " " & ls(1, iLLS)
                    End If
                Next
            Next
        Next
    End Sub

    Friend Sub RedimPreserve_2D_Array(ByRef ar As String(,), ByVal rowUpperIdx As Integer, ByVal colUpperIdx As Integer)
        Dim copyRows As Integer
        Dim copyCols As Integer
        ' An upper bound of -1 makes that dimension empty.
        Dim ar2(rowUpperIdx, colUpperIdx) As String
        ' Only the overlap of the old and new sizes is copied, so a growing array keeps all its
        ' old cells and a shrinking one drops the extra cells.
        copyRows = Math.Min(rowUpperIdx + 1, ar.GetLength(0))
        copyCols = Math.Min(colUpperIdx + 1, ar.GetLength(1))
        For i As Integer = 0 To copyRows - 1
            For j As Integer = 0 To copyCols - 1
                ar2(i, j) = ar(i, j)
            Next
        Next
        ar = ar2
    End Sub

    ''' <summary>
    ''' These English defaults stay in use unless the language file has a matching Msg_ line.
    ''' </summary>
    Friend Msg_AcquInterrupted As String = " Acquisition manually interrupted"
    Friend Msg_OutputFileError As String = "Can not write the output SAF file"
    Friend Msg_Time As String = "Time (sec)"
    Friend Msg_Samples As String = "Samples"
    Friend Msg_Frequency As String = "Frequency (hz)"
    Friend Msg_OperationZeroSetting As String = "ZERO SETTING"
    Friend Msg_OperationAcquisition As String = "ACQUISITION"

    Private Sub AddMessage(ByVal s0 As String, ByVal s1 As String)
        Select Case s0
            Case "Msg_AcquInterrupted" : Msg_AcquInterrupted = s1
            ' The file key differs from the field name, so a line named Msg_OutputFileError would
            ' be ignored, like any other unknown Msg_ name.
            Case "Msg_CanNotOpenOutputFile" : Msg_OutputFileError = s1
            Case "Msg_Time" : Msg_Time = s1
            Case "Msg_Samples" : Msg_Samples = s1
            Case "Msg_Frequency" : Msg_Frequency = s1
            Case "Msg_OperationZeroSetting" : Msg_OperationZeroSetting = s1
            Case "Msg_OperationAcquisition" : Msg_OperationAcquisition = s1
        End Select
    End Sub

End Module
