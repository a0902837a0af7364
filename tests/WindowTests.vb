Imports System.IO

Public Class WindowTests

    <Fact>
    Public Sub TheAboutPictureOpensDialog1WhichOkCloses()
        Dim window = NewWindow()
        Try
            Dim shown As Form = Nothing
            ' The handler is registered before the click so it can act on the dialog the click
            ' opens. Its OK press is what closes that dialog.
            OnNextDialog(Sub(f)
                             shown = f
                             ButtonOf(f, "OK").PerformClick()
                         End Sub)
            Click(window.about)
            Assert.IsType(Of VGUI_Generator.Dialog1)(shown)
            ' Joining every control's text lets the check pass whichever control carries the
            ' credit.
            Assert.Contains("LannoZa", String.Join(" ", shown.Controls.Cast(Of Control).Select(Function(c) c.Text)))
            Assert.False(shown.Visible)
        Finally
            window.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub TheHelpTabHoldsTheFrenchHelpText()
        Dim window = NewWindow()
        Try
            ' RichTextBox3 sits inside a container on the help tab, hence the two Parent steps.
            Assert.Same(window.TabPage7, window.RichTextBox3.Parent.Parent)
            Assert.Equal("Aide", window.TabPage7.Text)
            Assert.Contains("Generer VGUI", window.RichTextBox3.Text)
            ' RichTextBox5 holds the French help and RichTextBox6 the English. RichTextBox3 shows
            ' whichever of the two is active.
            Assert.Equal(window.RichTextBox5.Text, window.RichTextBox3.Text)
        Finally
            window.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub TheFlagsSwitchCaptionsAndHelpBetweenFrenchAndEnglish()
        Dim window = NewWindow()
        Try
            Click(window.anglais)
            Assert.Equal("Window", window.TabPage1.Text)
            Assert.Equal("Bright Side", window.Button1.Text)
            Assert.Equal("Generate VGUI", window.save.Text)
            Assert.Equal(window.RichTextBox6.Text, window.RichTextBox3.Text)
            Assert.Contains("Generate VGUI", window.RichTextBox3.Text)
            ' Only the flag for the other language stays visible, so each flag switches in one
            ' direction.
            Assert.True(window.francais.Visible)
            Assert.False(window.anglais.Visible)

            Click(window.francais)
            Assert.Equal("Fenetre", window.TabPage1.Text)
            Assert.Equal("Coté Eclairé", window.Button1.Text)
            Assert.Equal(window.RichTextBox5.Text, window.RichTextBox3.Text)
            Assert.True(window.anglais.Visible)
        Finally
            window.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub OpacityMainColourAndBackgroundChangeTheWindowLook()
        Dim window = NewWindow()
        Try
            Slide(window.meopacity, 100)
            ' A slider position of 100 must give an opacity of 0.5, compared to two decimal
            ' places.
            Assert.Equal(0.5, window.Opacity, 2)

            PickColor(window.ColorDialog1, Color.FromArgb(10, 120, 30))
            Click(window.appcouleur)
            ' ToArgb compares only the colour value, because Color equality also compares names
            ' and known-colour state.
            Assert.Equal(Color.FromArgb(10, 120, 30).ToArgb(), window.BackColor.ToArgb())
            Assert.Equal(Color.FromArgb(10, 120, 30).ToArgb(), window.vglb.ForeColor.ToArgb())
            Assert.Equal(Color.FromArgb(10, 120, 30).ToArgb(), window.fichier.ForeColor.ToArgb())

            ' A real 7 by 5 PNG is written so the loaded background can be told apart by its size.
            Dim picture = Path.GetFullPath("background.png")
            Using image As New Bitmap(7, 5)
                image.Save(picture, Imaging.ImageFormat.Png)
            End Using
            PickFile(picture)
            Click(window.changebg)
            Assert.Equal(New Size(7, 5), window.TabPage6.BackgroundImage.Size)
        Finally
            window.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub FermerAndClosingTheWindowFadeItOut()
        Dim window = NewWindow()
        ' Opacity is read straight after the click and after Close, so the fade must finish before
        ' each call returns.
        Click(window.quitter)
        Assert.True(window.Opacity < 0.05)
        Assert.False(window.Visible)

        window = NewWindow()
        window.Close()
        Assert.True(window.Opacity < 0.05)
    End Sub

    <Fact>
    Public Sub PartnerButtonsAndTheGamePictureRunTheirPrograms()
        Dim window = NewWindow()
        Try
            Click(window.teamesp)
            Click(window.cssbase)
            Click(window.freedesign)
            Click(window.lauchcss)
            ' The four launches are written to launched.log, so the test waits until all four
            ' lines exist. The assertions below match only line endings and ignore line order.
            WaitFor(Function() File.Exists("launched.log") AndAlso File.ReadAllLines("launched.log").Length = 4)
            Dim lines = File.ReadAllLines("launched.log")
            Assert.Contains(lines, Function(l) l.EndsWith("IEXPLORE.EXE http://clan.example/"))
            Assert.Contains(lines, Function(l) l.EndsWith("IEXPLORE.EXE http://www.forum.example/"))
            Assert.Contains(lines, Function(l) l.EndsWith("IEXPLORE.EXE http://www.studio-site.example/"))
            Assert.Contains(lines, Function(l) l.EndsWith("Steam.exe -applaunch 240"))
        Finally
            window.Dispose()
        End Try
    End Sub

End Class
