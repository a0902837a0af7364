Imports System.IO

Public Class FontTests

    ''' <summary>
    ''' Font equality compares family, size, style and unit, so each preview must receive this font
    ''' unchanged for the checks below to pass.
    ''' </summary>
    Private Shared ReadOnly Chosen As New Font(FontFamily.GenericSerif, 14, FontStyle.Italic)

    <Fact>
    Public Sub MenuButtonFontReachesItsNameThePreviewsAndDefautPutsVerdanaBack()
        Dim window = NewWindow()
        Try
            ' As with colours, the answer is queued first and the click on tb2font opens the font
            ' dialog.
            PickFont(window.FontDialog1, Chosen)
            Click(window.tb2font)
            Assert.Equal(Chosen.Name, window.tb2font3.Text)
            Assert.Equal(Chosen, window.tb2font4.Font)
            Assert.Equal(Chosen, window.texte16.Font)
            Assert.Equal(Chosen, window.texte12.Font)

            ' After a size change, tb2font4 is expected to be bold even though the chosen font was
            ' italic, so resizing does not simply keep the chosen style.
            Slide(window.tb2font07, 22)
            Assert.Equal("22", window.tb2font7.Text)
            Assert.Equal(22, window.texte16.Font.Size)
            Assert.True(window.tb2font4.Font.Bold)
            ' Typing 18 resizes texte16, but typing 0 leaves it at 18, so a zero size is not
            ' applied.
            window.tb2font7.Text = "18"
            Assert.Equal(18, window.texte16.Font.Size)
            window.tb2font7.Text = "0"
            Assert.Equal(18, window.texte16.Font.Size)

            ' tb2font5 puts back the Verdana family while keeping the current size of 22 and the
            ' bold style.
            Click(window.tb2font5)
            Assert.Equal("Verdana", window.tb2font3.Text)
            Assert.Equal(New Font("Verdana", 22, FontStyle.Bold), window.texte12.Font)
        Finally
            window.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub NetGraphAndTitleBarFontsReachTheirNamesAndPreviews()
        Dim window = NewWindow()
        Try
            PickFont(window.FontDialog1, Chosen)
            Click(window.tb3font)
            Assert.Equal(Chosen.Name, window.tb3font3.Text)
            Assert.Equal(Chosen, window.tb3font4.Font)
            ' tb3font07 drives tb3font7 and tb3font4 as the menu slider does its own pair;
            ' tb3font5 resets the family to Lucida Console.
            Slide(window.tb3font07, 12)
            Assert.Equal("12", window.tb3font7.Text)
            Assert.Equal(12, window.tb3font4.Font.Size)
            Click(window.tb3font5)
            Assert.Equal("Lucida Console", window.tb3font3.Text)

            PickFont(window.FontDialog1, Chosen)
            Click(window.tbfont)
            Assert.Equal(Chosen.Name, window.tbfont3.Text)
            Assert.Equal(Chosen, window.tbfont4.Font)
            ' tbfont5 resets the title bar font name to UiBold.
            Click(window.tbfont5)
            Assert.Equal("UiBold", window.tbfont3.Text)
        Finally
            window.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub FontsChosenInTheListWithEachFontButtonInTurnLeaveTheEarlierPreviewsPainting()
        Dim window = NewWindow()
        Try
            ' PickNextFamily selects the next entry in the dialog's own family list, so each
            ' button receives a font built by the dialog rather than one passed in.
            For Each fontButton In {window.tb2font, window.tb3font, window.tbfont}
                PickNextFamily()
                Click(fontButton)
            Next
            For Each preview In {window.tb2font4, window.texte16, window.texte12, window.tb3font4}
                ' Painting each earlier preview into a bitmap must not throw, so fonts handed to
                ' earlier previews must stay usable after later buttons pick theirs.
                preview.DrawToBitmap(New Bitmap(preview.Width, preview.Height), preview.ClientRectangle)
            Next
        Finally
            window.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub SizeAndWeightBoxesClearWhatIsNotANumberAndNetGraphSizeResetsAbove40()
        Dim window = NewWindow()
        Try
            ' Each size or weight box clears a text that is not a number and keeps one that is.
            For Each sizeOrWeight In {window.tb2font7, window.tb2font9, window.tb3font7, window.tb3font9}
                sizeOrWeight.Text = "12a"
                Assert.Equal("", sizeOrWeight.Text)
                sizeOrWeight.Text = "12"
                Assert.Equal("12", sizeOrWeight.Text)
            Next
            ' tb3font7 turns 41 and 0 into 1 but keeps 40, so its accepted range is 1 to 40.
            window.tb3font7.Text = "41"
            Assert.Equal("1", window.tb3font7.Text)
            window.tb3font7.Text = "0"
            Assert.Equal("1", window.tb3font7.Text)
            window.tb3font7.Text = "40"
            Assert.Equal("40", window.tb3font7.Text)
        Finally
            window.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub TheGeneratedSchemeCarriesTheChosenFonts()
        Dim folder = NewOutputFolder()
        Dim window = NewWindow(folder)
        Try
            PickFont(window.FontDialog1, Chosen)
            Click(window.tbfont)
            ' Sizes 20 and 12, with weights 800 and 500, should reach the MenuLarge and
            ' DefaultFixedOutline blocks.
            Slide(window.tb2font07, 20)
            window.tb2font9.Text = "800"
            Slide(window.tb3font07, 12)
            window.tb3font9.Text = "500"
            Click(window.save)
            Dim scheme = File.ReadAllText(Path.Combine(folder, "SourceScheme.res"))
            Assert.Contains("FrameTitleBar.Font				""" & Chosen.Name & """", scheme)
            ' The regex allows any whitespace between tokens, so it checks only the order of name,
            ' tall and weight inside the first "1" block.
            Assert.Matches("""DefaultFixedOutline""\s*\{\s*""1""\s*\{\s*""name""\s*""Lucida Console""\s*""tall""\s*""12""\s*""weight""\s*""500""", scheme)
            Assert.Matches("""MenuLarge""\s*\{\s*""1""\s*\{\s*""name""\s*""Verdana""\s*""tall""\s*""20""\s*""weight""\s*""800""", scheme)
        Finally
            window.Dispose()
        End Try
    End Sub

End Class
