Imports System.IO

Public Class ProjectFileTests

    ''' <summary>
    ''' Each call yields a unique temporary path ending in .gui, so tests never share a project
    ''' file.
    ''' </summary>
    Private Shared Function NewProjectPath() As String
        Return Path.Combine(Path.GetTempPath(), "vgui-" & Guid.NewGuid().ToString("N") & ".gui")
    End Function

    ''' <summary>
    ''' Finds controls named prefix1 to prefixcount anywhere in the window's control tree and takes
    ''' the first match for each; a missing name throws, because index 0 is read from an empty
    ''' array.
    ''' </summary>
    Private Shared Function Controls(Of T As Control)(window As Form, prefix As String, count As Integer) As T()
        Return Enumerable.Range(1, count).Select(Function(n) CType(window.Controls.Find(prefix & n, True)(0), T)).ToArray()
    End Function

    <Fact>
    Public Sub SaveWritesThe309LinesInTheOrderThatOpenReads()
        Dim window = NewWindow()
        Try
            ' Button1 and TrackBar1 give known values to the first two text boxes and to
            ' PictureBox1, which are checked below.
            PickColor(window.ColorDialog1, Color.FromArgb(1, 2, 3))
            Click(window.Button1)
            Slide(window.TrackBar1, 50)
            PickColor(window.ColorDialog1, Color.FromArgb(4, 5, 6))
            Click(window.Button75)
            window.ComboBox1.SelectedItem = "0.5"
            window.ComboBox2.SelectedItem = "0.9"
            window.tb2font9.Text = "800"

            Dim project = NewProjectPath()
            PickFile(project)
            ' ReadMessage is queued after PickFile, so the file dialog is answered first and the
            ' message box second, matching the order in which they open.
            Dim message = ReadMessage()
            Click(window.saveall)
            Assert.Equal(" Le VGUI   '" & project & "'  à été sauvegardé avec succès", message())
            Assert.Equal("VGUI Generator  -  " & project, window.Text)

            Dim lines = File.ReadAllLines(project)
            ' The project file holds 150 text box entries, then 75 slider values, then 75 swatch
            ' ARGB integers, then 9 settings: 150 + 75 + 75 + 9 = 309.
            Assert.Equal(309, lines.Length)
            Dim texts = Controls(Of TextBox)(window, "TextBox", 150)
            Assert.Equal(texts.Select(Function(t) t.Text), lines.Take(150))
            ' TextBox1 holds the RGB text and TextBox2 the alpha text, so the text boxes alternate
            ' colour and alpha for each swatch.
            Assert.Equal("""1 2 3 ", lines(0))
            Assert.Equal("50""", lines(1))
            Assert.Equal(Controls(Of TrackBar)(window, "TrackBar", 75).Select(Function(t) t.Value.ToString()), lines.Skip(150).Take(75))
            Assert.Equal(Controls(Of PictureBox)(window, "PictureBox", 75).Select(Function(p) p.BackColor.ToArgb().ToString()), lines.Skip(225).Take(75))
            ' The first swatch is stored as the signed ARGB integer of alpha 50 from TrackBar1
            ' combined with RGB 1, 2, 3.
            Assert.Equal(Color.FromArgb(50, 1, 2, 3).ToArgb().ToString(), lines(225))
            ' The last nine entries are two transition times, three font names, two sizes and two
            ' weights; the fonts left untouched keep UiBold, Verdana, Lucida Console, 16, 10 and
            ' 0.
            Assert.Equal({"0.5", "0.9", "UiBold", "Verdana", "Lucida Console", "16", "10", "800", "0"}, lines.Skip(300))
        Finally
            window.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub OpenBringsEveryFieldSliderSwatchListAndFontBackAndRecoloursThePreview()
        Dim project = NewProjectPath()
        ' Swatch n gets alpha n+100 and RGB n, 2n, 3n; for n=75 this gives 175, 75, 150, 225,
        ' which stays within 0 to 255.
        Dim colours = Enumerable.Range(1, 75).Select(Function(n) Color.FromArgb(n + 100, n, 2 * n, 3 * n)).ToArray()
        Dim lines As New List(Of String)
        For n = 1 To 75
            ' Each swatch contributes its RGB text and then its alpha text, the same pairing that
            ' save writes.
            lines.Add("""" & n & " " & 2 * n & " " & 3 * n & " ")
            lines.Add(n + 100 & """")
        Next
        ' The slider values 101 to 175 equal each swatch's alpha.
        lines.AddRange(Enumerable.Range(1, 75).Select(Function(n) (n + 100).ToString()))
        lines.AddRange(colours.Select(Function(c) c.ToArgb().ToString()))
        lines.AddRange({"0.8", "0.1", "Tahoma", "Arial", "Courier New", "24", "30", "500", "900"})
        File.WriteAllLines(project, lines)

        Dim window = NewWindow()
        Try
            PickFile(project)
            Dim message = ReadMessage()
            Click(window.openall)
            Assert.Equal(" Le VGUI   '" & project & "'  à été chargé avec succès", message())
            Assert.Equal("VGUI Generator  -  " & project, window.Text)

            Assert.Equal(lines.Take(150), Controls(Of TextBox)(window, "TextBox", 150).Select(Function(t) t.Text))
            Assert.Equal(Enumerable.Range(101, 75), Controls(Of TrackBar)(window, "TrackBar", 75).Select(Function(t) t.Value))
            Assert.Equal(colours, Controls(Of PictureBox)(window, "PictureBox", 75).Select(Function(p) p.BackColor))
            Assert.Equal("0.8", window.ComboBox1.SelectedItem)
            Assert.Equal("0.1", window.ComboBox2.SelectedItem)
            ' The names are read in the order tbfont3, tb2font3, tb3font3, followed by the two
            ' sizes and then the two weights.
            Assert.Equal({"Tahoma", "Arial", "Courier New", "24", "30", "500", "900"},
                         {window.tbfont3.Text, window.tb2font3.Text, window.tb3font3.Text, window.tb2font7.Text, window.tb3font7.Text, window.tb2font9.Text, window.tb3font9.Text})
            ' The size sliders follow the size boxes that were opened from the file.
            Assert.Equal(24, window.tb2font07.Value)
            Assert.Equal(30, window.tb3font07.Value)

            ' The array is zero-based, so colours(21) is PictureBox22's colour; each preview is
            ' recoloured from its own swatch.
            Assert.Equal(colours(21), window.fenetre1.BackColor)
            Assert.Equal(colours(20), window.fenetre2.BackColor)
            Assert.Equal(colours(44), window.fenetre9.BackColor)
            Assert.Equal(colours(52), window.boutonradio1.ForeColor)
            Assert.Equal(colours(51), window.boutonradio2.ForeColor)
            Assert.Equal(colours(10), window.boutoncocher1.ForeColor)
            Assert.Equal(colours(70), window.texte16.ForeColor)
            Assert.Equal(colours(57), window.fenetre15.BackColor)
        Finally
            window.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub ACancelledDialogWritesOrReadsNothing()
        Dim window = NewWindow()
        Try
            Dim before = window.TextBox1.Text
            PickFile(Nothing)
            Click(window.saveall)
            ' FreshFolder made the working folder current, so a cancelled save must leave no .gui
            ' file there and must keep the untitled caption.
            Assert.Empty(Directory.GetFiles(".", "*.gui"))
            Assert.Equal("VGUI Generator  - Sans titre", window.Text)

            PickFile(Nothing)
            Click(window.openall)
            ' A cancelled open leaves TextBox1 and the title as they were.
            Assert.Equal(before, window.TextBox1.Text)
            Assert.Equal("VGUI Generator  - Sans titre", window.Text)
        Finally
            window.Dispose()
        End Try
    End Sub

End Class
