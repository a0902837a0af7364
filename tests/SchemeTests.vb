Imports System.IO

Public Class SchemeTests

    ''' <summary>
    ''' Save with no log in place writes the chosen folder as the log's first line and only reports
    ''' that generation can start. No scheme file is written at this step. Modify path then replaces
    ''' that first line with a newly picked folder, and the label follows it.
    ''' </summary>
    <Fact>
    Public Sub GenerateWithNoLogAndModifyPathChooseTheFolderThatTheLogKeeps()
        Dim window = NewWindow()
        Try
            Dim folder = NewOutputFolder()
            PickFolder(window.FolderBrowserDialog1, folder)
            ' ReadMessage is called before the click and its result is invoked after it, so the
            ' text read back is the one that click produced.
            Dim message = ReadMessage()
            Click(window.save)
            Assert.Equal(" Vous pouvez Generer votre VGUI", message())
            Assert.Equal(folder, File.ReadAllLines(LogFile())(0))
            Assert.Equal("Dossier :   " & folder, window.fichier.Text)
            Assert.False(File.Exists(Path.Combine(folder, "SourceScheme.res")))

            Dim other = NewOutputFolder()
            PickFolder(window.FolderBrowserDialog1, other)
            Click(window.modifpath)
            Assert.Equal(other, File.ReadAllLines(LogFile())(0))
            Assert.Equal("Dossier :   " & other, window.fichier.Text)
        Finally
            window.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub AnEmptyFolderChoiceWarnsAndKeepsNoLog()
        Dim window = NewWindow()
        Try
            PickFolder(window.FolderBrowserDialog1, Nothing)
            Dim message = ReadMessage()
            Click(window.save)
            Assert.Equal("  Vous devez choisir un dossier !", message())
            Assert.False(File.Exists(LogFile()))
        Finally
            window.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub GenerateWritesTheSchemeIntoTheLoggedFolder()
        Dim folder = NewOutputFolder()
        ' Passing the folder to NewWindow gives the window a kept folder, as the label check in
        ' StartTests shows. Save here therefore writes the scheme instead of asking for a folder.
        Dim window = NewWindow(folder)
        Try
            ' Button4 applies the picked colour to button text. The colour 255 128 0 appears in
            ' the file as 255 128 0 255, with full alpha added.
            PickColor(window.ColorDialog1, Color.FromArgb(255, 128, 0))
            Click(window.Button4)
            Click(window.save)
            ' Generation reports its progress through the bar, so the file is read only once the
            ' bar reaches 100.
            WaitFor(Function() window.ProgressBar1.Value = 100)
            Assert.Equal("100%", window.pgrbarlb.Text)

            Dim scheme = File.ReadAllText(Path.Combine(folder, "SourceScheme.res"))
            Assert.Contains("//       This Software was created by LannoZa          //", scheme)
            Assert.Contains("Button.TextColor				""255 128 0 255""", scheme)
            Assert.Contains("""name""		""" & window.tb3font3.Text & """", scheme)
            Assert.Contains("""name""		""" & window.tb2font3.Text & """", scheme)
            ' Cuts the BaseSettings block at the first line feed followed by a tab and a brace,
            ' which is the block's closing brace one indent in.
            Dim settings = scheme.Substring(scheme.IndexOf("BaseSettings")).Split({vbLf & vbTab & "}"}, StringSplitOptions.None)(0)
            ' Skip(2) drops the BaseSettings header and its opening brace. Carriage returns are
            ' trimmed so the regex end anchor still matches on CRLF lines.
            For Each line In settings.Split(ChrW(10)).Skip(2).Select(Function(l) l.TrimEnd(ChrW(13)))
                If line = "" OrElse line.Contains("//") Then Continue For
                ' Each setting is two tabs, a name, whitespace and a value. The value is a bare
                ' number, or a quoted RGBA quad, word, decimal or number. An empty quoted value is
                ' accepted only after a name ending in Icon.
                Assert.Matches("^\t\t\S+\s+(\d+|""(\d+ \d+ \d+ \d+|[A-Za-z]+|\d\.\d+|\d+)""|(?<=Icon\s+)"""")$", line)
            Next
            ' Equal brace counts and a closing brace at the end are a coarse check that no block
            ' is left open.
            Assert.Equal(scheme.Count(Function(c) c = "{"c), scheme.Count(Function(c) c = "}"c))
            Assert.EndsWith("}", scheme.TrimEnd())
        Finally
            window.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub FindSaysWhetherASchemeIsInTheCurrentFolder()
        Dim window = NewWindow()
        Try
            Dim message = ReadMessage()
            Click(window.existence)
            Assert.Equal(" Aucun VGUI n'existe dans le dossier courant ", message())

            ' Find checks the process's current folder, so writing SourceScheme.res with a
            ' relative path flips its answer.
            File.WriteAllText("SourceScheme.res", "Scheme")
            message = ReadMessage()
            Click(window.existence)
            Assert.Equal(" Un VGUI existe déjà dans le dossier courant ", message())
        Finally
            window.Dispose()
        End Try
    End Sub

End Class
