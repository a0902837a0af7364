''' <summary>
''' Checks how Form1's preview controls react to hovering, clicking and switching language, by
''' comparing each preview's colour with the swatch that holds it. Hovering is simulated by raising
''' OnMouseEnter and OnMouseLeave through Drive's reflection helper. For the radio and check
''' buttons, distinct colours are picked first so that selected and unselected states can be told
''' apart. Captions are checked before and after clicking anglais. The clicks that follow show that
''' each caption depends on both the control's current state and the chosen language.
''' </summary>
Public Class PreviewTests

    <Fact>
    Public Sub MenuAndListLabelsTakeTheirHoverColours()
        Dim window = NewWindow()
        Try
            For Each label In {window.texte16, window.texte12}
                Raise(label, "OnMouseEnter")
                ' Entering a label gives it PictureBox72's colour, and leaving gives it
                ' PictureBox71's, so leaving undoes entering.
                Assert.Equal(window.PictureBox72.BackColor, label.ForeColor)
                Raise(label, "OnMouseLeave")
                Assert.Equal(window.PictureBox71.BackColor, label.ForeColor)
            Next
            Raise(window.texte24, "OnMouseEnter")
            Assert.Equal(window.PictureBox18.BackColor, window.texte24.ForeColor)
            Raise(window.texte24, "OnMouseLeave")
            Assert.Equal(window.PictureBox17.BackColor, window.texte24.ForeColor)
        Finally
            window.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub RadioAndCheckButtonsTakeTheirCaptionsAndColoursInBothLanguages()
        Dim window = NewWindow()
        Try
            ' Red is picked through Button52 and blue through Button53, so the two radio colours
            ' compared below cannot match by chance.
            PickColor(window.ColorDialog1, Color.FromArgb(200, 0, 0))
            Click(window.Button52)
            PickColor(window.ColorDialog1, Color.FromArgb(0, 0, 200))
            Click(window.Button53)

            Click(window.boutonradio2)
            Assert.False(window.boutonradio1.Checked)
            Assert.Equal("Bouton Radio selection", window.boutonradio2.Text)
            Assert.Equal("Bouton Radio", window.boutonradio1.Text)
            Assert.Equal(window.PictureBox53.BackColor, window.boutonradio2.ForeColor)
            Assert.Equal(window.PictureBox52.BackColor, window.boutonradio1.ForeColor)

            ' Clicking boutoncocher1 gives it PictureBox12's colour; after the language switch, a
            ' second click gives the unchecked caption and PictureBox11's colour.
            Click(window.boutoncocher1)
            Assert.Equal("Bouton cocher", window.boutoncocher1.Text)
            Assert.Equal(window.PictureBox12.BackColor, window.boutoncocher1.ForeColor)

            ' Switching language rewrites the captions for their current state at once, without
            ' another click.
            Click(window.anglais)
            Assert.Equal("Checked Button", window.boutoncocher1.Text)
            Assert.Equal("Selected Radio Button", window.boutonradio2.Text)
            Click(window.boutoncocher1)
            Assert.Equal("Unchecked Button", window.boutoncocher1.Text)
            Assert.Equal(window.PictureBox11.BackColor, window.boutoncocher1.ForeColor)
            Click(window.boutonradio1)
            Assert.Equal("Selected Radio Button", window.boutonradio1.Text)
            Assert.Equal("Radio Button", window.boutonradio2.Text)
        Finally
            window.Dispose()
        End Try
    End Sub

End Class
