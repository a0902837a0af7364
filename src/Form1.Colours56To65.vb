' Pairs a colour-picking button with an opacity slider for each swatch numbered 56 to 65, using
' each PictureBox's BackColor as the single record of that swatch's RGB and alpha. A button click
' opens the shared ColorDialog1 and stores the picked RGB in the swatch. For some swatches it also
' copies the colour to another control, and it writes the components into a text box. A slider
' scroll writes its value into a text box, labels the opacity level, and rebuilds the swatch
' colour with the new alpha. Both kinds of handler pass the colour through the shared color_r,
' color_g and color_b text boxes, so those show the components of whichever swatch was handled
' last. Whichever handler runs, a swatch's alpha comes from its own TrackBar.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    Private Sub TrackBar56_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar56.Scroll
        ' Shows the raw slider value followed by a literal double-quote character, so a value of
        ' 120 displays as 120 and a quote mark.
        TextBox112.Text = TrackBar56.Value.ToString + """"
        ' Three bands: below 20 reads Invisible, 20 to 174 reads Transparent, and 175 and above
        ' reads Opaque. The inner test overwrites the outer label, so a value of 10 first sets
        ' Transparent and then Invisible.
        If TrackBar56.Value < 175 Then
            Label56.Text = "Transparent"
            If TrackBar56.Value < 20 Then
                Label56.Text = "Invisible"
            End If
        End If
        ' The > 174 test is the exact complement of < 175, so exactly one of the two outer
        ' branches runs for every integer slider value.
        If TrackBar56.Value > 174 Then
            Label56.Text = "Opaque"
        End If

        ' The R, G and B bytes are turned into text here and turned back into integers by the
        ' FromArgb call below through Visual Basic's implicit string conversion, so each box must
        ' hold a number from 0 to 255 at that point.
        color_r.Text = PictureBox56.BackColor.R
        color_g.Text = PictureBox56.BackColor.G
        color_b.Text = PictureBox56.BackColor.B

        ' Color.FromArgb throws ArgumentException if alpha is outside 0 to 255, so the slider's
        ' range must stay within that span. Because RGB is read from the swatch before it is
        ' overwritten, only the alpha byte changes: RGB 10 20 30 at slider value 180 becomes ARGB
        ' 180, 10, 20, 30.
        PictureBox56.BackColor = Color.FromArgb(TrackBar56.Value, color_r.Text, color_g.Text, color_b.Text)
    End Sub

    ''' <summary>
    ''' Seeds the dialog with swatch 57's colour as it is, including its current alpha, whereas
    ''' swatches 58 to 62 and 65 seed an opaque copy.
    ''' </summary>
    Private Sub Button57_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button57.Click
        ColorDialog1.FullOpen = True
        ColorDialog1.Color = PictureBox57.BackColor
        ' The ShowDialog result is not examined, so on cancel ColorDialog1.Color still holds the
        ' value assigned just above and the swatch keeps its RGB.
        Me.ColorDialog1.ShowDialog()
        ' This assignment is temporary: the swatch gets its final ARGB at the end of the handler,
        ' once the slider's alpha is merged in.
        PictureBox57.BackColor = ColorDialog1.Color

        ' Picking 255, 128, 0 writes a leading double quote, then 255 128 0, each number followed
        ' by a space.
        TextBox113.Text = """" & ColorDialog1.Color.R & " " & ColorDialog1.Color.G & " " & ColorDialog1.Color.B & " "

        color_r.Text = PictureBox57.BackColor.R
        color_g.Text = PictureBox57.BackColor.G
        color_b.Text = PictureBox57.BackColor.B

        ' Alpha comes from TrackBar57 here as well, so whichever handler runs last, the swatch
        ' ends up with the slider's alpha.
        PictureBox57.BackColor = Color.FromArgb(TrackBar57.Value, color_r.Text, color_g.Text, color_b.Text)

    End Sub

    ''' <summary>
    ''' Same banding and alpha rebuild as TrackBar56_Scroll, applied to swatch 57 and TextBox114.
    ''' </summary>
    Private Sub TrackBar57_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar57.Scroll
        TextBox114.Text = TrackBar57.Value.ToString + """"
        If TrackBar57.Value < 175 Then
            Label57.Text = "Transparent"
            If TrackBar57.Value < 20 Then
                Label57.Text = "Invisible"
            End If
        End If
        If TrackBar57.Value > 174 Then
            Label57.Text = "Opaque"
        End If

        color_r.Text = PictureBox57.BackColor.R
        color_g.Text = PictureBox57.BackColor.G
        color_b.Text = PictureBox57.BackColor.B

        PictureBox57.BackColor = Color.FromArgb(TrackBar57.Value, color_r.Text, color_g.Text, color_b.Text)
    End Sub

    Private Sub Button58_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button58.Click
        ColorDialog1.FullOpen = True
        ' Color.FromArgb(255, colour) copies the swatch's RGB with alpha forced to 255, so the
        ' dialog opens on the fully opaque version of a possibly semi-transparent swatch.
        ColorDialog1.Color = Color.FromArgb(255, PictureBox58.BackColor)
        Me.ColorDialog1.ShowDialog()
        PictureBox58.BackColor = ColorDialog1.Color

        ' fenetre15 receives the dialog colour before the slider alpha is merged, so it gets the
        ' picked colour as the dialog returned it rather than the swatch's final ARGB.
        fenetre15.BackColor = ColorDialog1.Color

        TextBox115.Text = """" & ColorDialog1.Color.R & " " & ColorDialog1.Color.G & " " & ColorDialog1.Color.B & " "
        color_r.Text = PictureBox58.BackColor.R
        color_g.Text = PictureBox58.BackColor.G
        color_b.Text = PictureBox58.BackColor.B

        ' This runs after fenetre15 was set, so the alpha change affects only PictureBox58.
        PictureBox58.BackColor = Color.FromArgb(TrackBar58.Value, color_r.Text, color_g.Text, color_b.Text)

    End Sub

    Private Sub TrackBar58_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar58.Scroll
        TextBox116.Text = TrackBar58.Value.ToString + """"
        If TrackBar58.Value < 175 Then
            Label58.Text = "Transparent"
            If TrackBar58.Value < 20 Then
                Label58.Text = "Invisible"
            End If
        End If
        If TrackBar58.Value > 174 Then
            Label58.Text = "Opaque"
        End If

        color_r.Text = PictureBox58.BackColor.R
        color_g.Text = PictureBox58.BackColor.G
        color_b.Text = PictureBox58.BackColor.B

        PictureBox58.BackColor = Color.FromArgb(TrackBar58.Value, color_r.Text, color_g.Text, color_b.Text)
    End Sub

    Private Sub Button59_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button59.Click
        ColorDialog1.FullOpen = True
        ColorDialog1.Color = Color.FromArgb(255, PictureBox59.BackColor)
        Me.ColorDialog1.ShowDialog()
        PictureBox59.BackColor = ColorDialog1.Color

        ' Same ordering as Button58: fenetre10 takes the dialog colour directly, and only
        ' PictureBox59 gets TrackBar59's alpha.
        fenetre10.BackColor = ColorDialog1.Color

        TextBox117.Text = """" & ColorDialog1.Color.R & " " & ColorDialog1.Color.G & " " & ColorDialog1.Color.B & " "
        color_r.Text = PictureBox59.BackColor.R
        color_g.Text = PictureBox59.BackColor.G
        color_b.Text = PictureBox59.BackColor.B

        PictureBox59.BackColor = Color.FromArgb(TrackBar59.Value, color_r.Text, color_g.Text, color_b.Text)
    End Sub

    Private Sub TrackBar59_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar59.Scroll
        TextBox118.Text = TrackBar59.Value.ToString + """"
        If TrackBar59.Value < 175 Then
            Label59.Text = "Transparent"
            If TrackBar59.Value < 20 Then
                Label59.Text = "Invisible"
            End If
        End If
        If TrackBar59.Value > 174 Then
            Label59.Text = "Opaque"
        End If

        color_r.Text = PictureBox59.BackColor.R
        color_g.Text = PictureBox59.BackColor.G
        color_b.Text = PictureBox59.BackColor.B

        ' Scrolling rewrites only PictureBox59, so fenetre10 keeps whatever colour the last click
        ' gave it.
        PictureBox59.BackColor = Color.FromArgb(TrackBar59.Value, color_r.Text, color_g.Text, color_b.Text)

    End Sub

    Private Sub Button60_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button60.Click
        ColorDialog1.FullOpen = True
        ColorDialog1.Color = Color.FromArgb(255, PictureBox60.BackColor)
        Me.ColorDialog1.ShowDialog()
        PictureBox60.BackColor = ColorDialog1.Color

        ' The picked colour becomes texte3's foreground, while Button61 sets the background of the
        ' same control, so swatches 60 and 61 together drive texte3's text and background colours.
        texte3.ForeColor = ColorDialog1.Color

        TextBox119.Text = """" & ColorDialog1.Color.R & " " & ColorDialog1.Color.G & " " & ColorDialog1.Color.B & " "
        color_r.Text = PictureBox60.BackColor.R
        color_g.Text = PictureBox60.BackColor.G
        color_b.Text = PictureBox60.BackColor.B

        PictureBox60.BackColor = Color.FromArgb(TrackBar60.Value, color_r.Text, color_g.Text, color_b.Text)
    End Sub

    Private Sub TrackBar60_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar60.Scroll
        TextBox120.Text = TrackBar60.Value.ToString + """"
        If TrackBar60.Value < 175 Then
            Label60.Text = "Transparent"
            If TrackBar60.Value < 20 Then
                Label60.Text = "Invisible"
            End If
        End If
        If TrackBar60.Value > 174 Then
            Label60.Text = "Opaque"
        End If

        color_r.Text = PictureBox60.BackColor.R
        color_g.Text = PictureBox60.BackColor.G
        color_b.Text = PictureBox60.BackColor.B

        ' TrackBar60 alters only PictureBox60, and texte3.ForeColor is untouched by scrolling.
        PictureBox60.BackColor = Color.FromArgb(TrackBar60.Value, color_r.Text, color_g.Text, color_b.Text)
    End Sub

    Private Sub Button61_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button61.Click
        ColorDialog1.FullOpen = True
        ColorDialog1.Color = Color.FromArgb(255, PictureBox61.BackColor)
        Me.ColorDialog1.ShowDialog()
        PictureBox61.BackColor = ColorDialog1.Color

        ' texte3.BackColor receives the dialog colour, independent of TrackBar61's alpha.
        texte3.BackColor = ColorDialog1.Color

        TextBox121.Text = """" & ColorDialog1.Color.R & " " & ColorDialog1.Color.G & " " & ColorDialog1.Color.B & " "
        color_r.Text = PictureBox61.BackColor.R
        color_g.Text = PictureBox61.BackColor.G
        color_b.Text = PictureBox61.BackColor.B

        PictureBox61.BackColor = Color.FromArgb(TrackBar61.Value, color_r.Text, color_g.Text, color_b.Text)
    End Sub

    Private Sub TrackBar61_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar61.Scroll
        TextBox122.Text = TrackBar61.Value.ToString + """"
        If TrackBar61.Value < 175 Then
            Label61.Text = "Transparent"
            If TrackBar61.Value < 20 Then
                Label61.Text = "Invisible"
            End If
        End If
        If TrackBar61.Value > 174 Then
            Label61.Text = "Opaque"
        End If

        color_r.Text = PictureBox61.BackColor.R
        color_g.Text = PictureBox61.BackColor.G
        color_b.Text = PictureBox61.BackColor.B

        ' Scrolling leaves texte3.BackColor as it was, since only PictureBox61 is rewritten.
        PictureBox61.BackColor = Color.FromArgb(TrackBar61.Value, color_r.Text, color_g.Text, color_b.Text)

    End Sub

    Private Sub Button62_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button62.Click
        ColorDialog1.FullOpen = True
        ColorDialog1.Color = Color.FromArgb(255, PictureBox62.BackColor)
        Me.ColorDialog1.ShowDialog()
        PictureBox62.BackColor = ColorDialog1.Color

        ' texte9.BackColor gets the dialog colour directly, and TrackBar62 never changes it.
        texte9.BackColor = ColorDialog1.Color

        TextBox123.Text = """" & ColorDialog1.Color.R & " " & ColorDialog1.Color.G & " " & ColorDialog1.Color.B & " "
        color_r.Text = PictureBox62.BackColor.R
        color_g.Text = PictureBox62.BackColor.G
        color_b.Text = PictureBox62.BackColor.B

        PictureBox62.BackColor = Color.FromArgb(TrackBar62.Value, color_r.Text, color_g.Text, color_b.Text)
    End Sub

    Private Sub TrackBar62_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar62.Scroll
        TextBox124.Text = TrackBar62.Value.ToString + """"
        If TrackBar62.Value < 175 Then
            Label62.Text = "Transparent"
            If TrackBar62.Value < 20 Then
                Label62.Text = "Invisible"
            End If
        End If
        If TrackBar62.Value > 174 Then
            Label62.Text = "Opaque"
        End If

        color_r.Text = PictureBox62.BackColor.R
        color_g.Text = PictureBox62.BackColor.G
        color_b.Text = PictureBox62.BackColor.B

        PictureBox62.BackColor = Color.FromArgb(TrackBar62.Value, color_r.Text, color_g.Text, color_b.Text)
    End Sub

    Private Sub Button63_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button63.Click
        ColorDialog1.FullOpen = True
        ' Swatch 63 is seeded with its current ARGB and copies its choice to no other control, so
        ' the choice shows only in PictureBox63 and TextBox125.
        ColorDialog1.Color = PictureBox63.BackColor
        Me.ColorDialog1.ShowDialog()
        PictureBox63.BackColor = ColorDialog1.Color

        TextBox125.Text = """" & ColorDialog1.Color.R & " " & ColorDialog1.Color.G & " " & ColorDialog1.Color.B & " "
        color_r.Text = PictureBox63.BackColor.R
        color_g.Text = PictureBox63.BackColor.G
        color_b.Text = PictureBox63.BackColor.B

        PictureBox63.BackColor = Color.FromArgb(TrackBar63.Value, color_r.Text, color_g.Text, color_b.Text)
    End Sub

    Private Sub TrackBar63_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar63.Scroll
        TextBox126.Text = TrackBar63.Value.ToString + """"
        If TrackBar63.Value < 175 Then
            Label63.Text = "Transparent"
            If TrackBar63.Value < 20 Then
                Label63.Text = "Invisible"
            End If
        End If
        If TrackBar63.Value > 174 Then
            Label63.Text = "Opaque"
        End If

        color_r.Text = PictureBox63.BackColor.R
        color_g.Text = PictureBox63.BackColor.G
        color_b.Text = PictureBox63.BackColor.B

        PictureBox63.BackColor = Color.FromArgb(TrackBar63.Value, color_r.Text, color_g.Text, color_b.Text)
    End Sub

    Private Sub Button64_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button64.Click
        ColorDialog1.FullOpen = True
        ' Same pattern as Button63 for swatch 64: no linked control, and the dialog is seeded
        ' without forcing alpha.
        ColorDialog1.Color = PictureBox64.BackColor
        Me.ColorDialog1.ShowDialog()
        PictureBox64.BackColor = ColorDialog1.Color

        TextBox127.Text = """" & ColorDialog1.Color.R & " " & ColorDialog1.Color.G & " " & ColorDialog1.Color.B & " "
        color_r.Text = PictureBox64.BackColor.R
        color_g.Text = PictureBox64.BackColor.G
        color_b.Text = PictureBox64.BackColor.B

        PictureBox64.BackColor = Color.FromArgb(TrackBar64.Value, color_r.Text, color_g.Text, color_b.Text)
    End Sub

    Private Sub TrackBar64_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar64.Scroll
        ' Text box numbers follow the swatch number: slider n writes TextBox(2n) and button n
        ' writes TextBox(2n-1), so TrackBar64 writes TextBox128 and Button64 writes TextBox127.
        TextBox128.Text = TrackBar64.Value.ToString + """"

        If TrackBar64.Value < 175 Then
            Label64.Text = "Transparent"
            If TrackBar64.Value < 20 Then
                Label64.Text = "Invisible"
            End If
        End If
        If TrackBar64.Value > 174 Then
            Label64.Text = "Opaque"
        End If

        color_r.Text = PictureBox64.BackColor.R
        color_g.Text = PictureBox64.BackColor.G
        color_b.Text = PictureBox64.BackColor.B

        PictureBox64.BackColor = Color.FromArgb(TrackBar64.Value, color_r.Text, color_g.Text, color_b.Text)
    End Sub

    Private Sub Button65_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button65.Click
        ColorDialog1.FullOpen = True
        ColorDialog1.Color = Color.FromArgb(255, PictureBox65.BackColor)
        Me.ColorDialog1.ShowDialog()
        PictureBox65.BackColor = ColorDialog1.Color

        ' texte25 gets the picked colour as its ForeColor, before the slider alpha is applied to
        ' the swatch.
        texte25.ForeColor = ColorDialog1.Color

        TextBox129.Text = """" & ColorDialog1.Color.R & " " & ColorDialog1.Color.G & " " & ColorDialog1.Color.B & " "
        color_r.Text = PictureBox65.BackColor.R
        color_g.Text = PictureBox65.BackColor.G
        color_b.Text = PictureBox65.BackColor.B

        PictureBox65.BackColor = Color.FromArgb(TrackBar65.Value, color_r.Text, color_g.Text, color_b.Text)
    End Sub

    Private Sub TrackBar65_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar65.Scroll
        TextBox130.Text = TrackBar65.Value.ToString + """"
        If TrackBar65.Value < 175 Then
            Label65.Text = "Transparent"
            If TrackBar65.Value < 20 Then
                Label65.Text = "Invisible"
            End If
        End If
        If TrackBar65.Value > 174 Then
            Label65.Text = "Opaque"
        End If

        color_r.Text = PictureBox65.BackColor.R
        color_g.Text = PictureBox65.BackColor.G
        color_b.Text = PictureBox65.BackColor.B

        ' The end state matches every other scroll handler: the swatch keeps its RGB with alpha
        ' equal to TrackBar65.Value, and color_r, color_g and color_b are left showing swatch 65's
        ' components.
        PictureBox65.BackColor = Color.FromArgb(TrackBar65.Value, color_r.Text, color_g.Text, color_b.Text)
    End Sub


End Class
