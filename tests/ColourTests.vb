Imports System.IO

Public Class ColourTests

    <Fact>
    Public Sub AColourButtonSetsItsSwatchValueBoxAndPreview()
        Dim window = NewWindow()
        Try
            ' PickColor only queues the answer, and the Click below opens the dialog; Drive's
            ' timer then sets the colour and presses OK while the dialog is modal.
            PickColor(window.ColorDialog1, Color.FromArgb(30, 60, 90))
            Click(window.Button21)
            ' The value box is expected to hold a quote, then each channel followed by a space, so
            ' 30, 60, 90 gives "30 60 90 ".
            Assert.Equal("""30 60 90 ", window.TextBox41.Text)
            ' The swatch is expected to carry alpha 128 with the picked RGB, so the whole Color is
            ' compared here rather than only its ARGB value.
            Assert.Equal(Color.FromArgb(128, 30, 60, 90), window.PictureBox21.BackColor)
            ' The previews are compared through ToArgb because Color equality also weighs how a
            ' colour was made, not only its channels.
            Assert.Equal(Color.FromArgb(30, 60, 90).ToArgb(), window.fenetre2.BackColor.ToArgb())
            Assert.Equal(Color.FromArgb(30, 60, 90).ToArgb(), window.boutoncocher1.BackColor.ToArgb())

            PickColor(window.ColorDialog1, Color.FromArgb(250, 5, 5))
            Click(window.Button17)
            Assert.Equal("""250 5 5 ", window.TextBox33.Text)
            Assert.Equal(Color.FromArgb(250, 5, 5).ToArgb(), window.PictureBox17.BackColor.ToArgb())
            ' texte24's fore colour follows PictureBox17, the same pairing that PreviewTests
            ' checks when the mouse leaves texte24.
            Assert.Equal(Color.FromArgb(250, 5, 5).ToArgb(), window.texte24.ForeColor.ToArgb())
        Finally
            window.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub ACancelledColourDialogKeepsTheSwatchAlphaAndThePreviewOpaque()
        Dim window = NewWindow()
        Try
            ' Moving TrackBar41 first gives the swatch an alpha that the check on texte13 can tell
            ' apart from an opaque one.
            Slide(window.TrackBar41, 100)
            Dim swatch = window.PictureBox41.BackColor
            OnNextDialog(Sub(f) ButtonOf(f, "Cancel").PerformClick())
            Click(window.Button41)
            Assert.Equal(swatch, window.PictureBox41.BackColor)
            ' Color.FromArgb(255, swatch) keeps the swatch's RGB at full alpha, so the preview is
            ' expected opaque while the swatch stays translucent.
            Assert.Equal(Color.FromArgb(255, swatch).ToArgb(), window.texte13.BackColor.ToArgb())
        Finally
            window.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub AnOpacitySliderSetsTheAlphaBoxTheBandLabelAndTheSwatchAlpha()
        Dim window = NewWindow()
        Try
            ' Each pair holds a slider value and its expected band; 19 and 20, and 174 and 175,
            ' sit either side of a band edge.
            For Each band In {(19, "Invisible"), (20, "Transparent"), (174, "Transparent"), (175, "Opaque")}
                Slide(window.TrackBar1, band.Item1)
                ' The alpha box holds the number followed by a quote, so 20 gives 20".
                Assert.Equal(band.Item1 & """", window.TextBox2.Text)
                Assert.Equal(band.Item2, window.Label1.Text)
                ' PictureBox1 is expected at RGB 200, 200, 200 with the slider's value as its
                ' alpha.
                Assert.Equal(Color.FromArgb(band.Item1, 200, 200, 200), window.PictureBox1.BackColor)
            Next
        Finally
            window.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub TheTransitionTimesChosenInTheListsAreWrittenQuoted()
        Dim folder = NewOutputFolder()
        Dim window = NewWindow(folder)
        Try
            Assert.Equal("0.3", window.ComboBox1.SelectedItem)
            window.ComboBox1.SelectedItem = "0.7"
            window.ComboBox2.SelectedItem = "1.0"
            ' NewWindow(folder) wrote folder into the log, and save writes SourceScheme.res there.
            Click(window.save)
            Dim scheme = File.ReadAllText(Path.Combine(folder, "SourceScheme.res"))
            ' The key is separated from its value by the tabs in the literal, and the value is
            ' wrapped in double quotes.
            Assert.Contains("Frame.FocusTransitionEffectTime	""0.7""", scheme)
            Assert.Contains("Frame.TransitionEffectTime		""1.0""", scheme)
        Finally
            window.Dispose()
        End Try
    End Sub

End Class
