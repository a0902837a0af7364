' Lets the user pick a colour and an opacity for each of the numbered swatches 37 to 46. Each
' number links ButtonN, PictureBoxN, TrackBarN and LabelN. The button takes an RGB colour from the
' shared ColorDialog1, and the track bar supplies the alpha. Both handlers rebuild the swatch as
' Color.FromArgb(TrackBarN.Value, R, G, B), carrying the channels through the shared scratch boxes
' color_r, color_g and color_b. The results also go into two text boxes per swatch, RGB in one and
' alpha in the next, so the pair reads as one quoted "R G B A" value. Some buttons also copy the
' picked colour to preview controls such as texte13, texte20, texte11, texte8, fenetre5 and
' fenetre9.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sets the RGB of swatch 37 and keeps the alpha chosen on TrackBar37. The dialog is seeded
    ''' with the swatch's current colour, alpha included. The ShowDialog result is not examined, so
    ''' whatever ColorDialog1.Color holds afterwards is applied, whether or not the user confirmed.
    ''' </summary>
    Private Sub Button37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button37.Click
        ColorDialog1.FullOpen = True
        ColorDialog1.Color = PictureBox37.BackColor
        ColorDialog1.ShowDialog()
        PictureBox37.BackColor = ColorDialog1.Color
        ' Writes the first half of the quoted value: an opening quote, then R, G and B separated
        ' by spaces, with a trailing space before the alpha that TextBox74 holds. For example,
        ' colour 10, 20, 30 with TrackBar37 at 200 gives TextBox73 = "10 20 30 and TextBox74 =
        ' 200", which together read "10 20 30 200".
        TextBox73.Text = """" & ColorDialog1.Color.R & " " & ColorDialog1.Color.G & " " & ColorDialog1.Color.B & " "
        ' The channels pass through the shared color_r, color_g and color_b text boxes as strings
        ' and are converted back to integers when passed to FromArgb. They must be read before the
        ' last line overwrites BackColor.
        color_r.Text = PictureBox37.BackColor.R
        color_g.Text = PictureBox37.BackColor.G
        color_b.Text = PictureBox37.BackColor.B
        ' Reapplies the current TrackBar37 position as alpha, so picking a new colour never resets
        ' the opacity. FromArgb throws ArgumentException if any value is outside 0 to 255. Label37
        ' and TextBox74 are not refreshed here; only a scroll updates them.
        PictureBox37.BackColor = Color.FromArgb(TrackBar37.Value, color_r.Text, color_g.Text, color_b.Text)
    End Sub

    ''' <summary>
    ''' Changes only the alpha of swatch 37 and keeps its RGB.
    ''' </summary>
    Private Sub TrackBar37_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar37.Scroll
        ' Writes the second half of the quoted value: the alpha, then the closing quote that
        ' matches the opening quote Button37_Click puts in TextBox73.
        TextBox74.Text = TrackBar37.Value.ToString + """"
        ' Sorts the value into three bands. Below 175 the label is first set to "Transparent", and
        ' below 20 the inner test overrides it with "Invisible". So 19 gives Invisible, 20 and 174
        ' give Transparent, and 175 gives Opaque. The ElseIf is the exact complement of the If, so
        ' every value sets one label.
        If TrackBar37.Value < 175 Then
            Label37.Text = "Transparent"
            If TrackBar37.Value < 20 Then
                Label37.Text = "Invisible"
            End If
        ElseIf TrackBar37.Value > 174 Then
            Label37.Text = "Opaque"
        End If
        ' Takes RGB from the current BackColor and discards its alpha in favour of the track bar
        ' value. Every handler overwrites the shared scratch boxes, so afterwards they show the
        ' channels of the last swatch touched.
        color_r.Text = PictureBox37.BackColor.R
        color_g.Text = PictureBox37.BackColor.G
        color_b.Text = PictureBox37.BackColor.B
        PictureBox37.BackColor = Color.FromArgb(TrackBar37.Value, color_r.Text, color_g.Text, color_b.Text)
    End Sub

    Private Sub Button38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button38.Click
        ColorDialog1.FullOpen = True
        ' Unlike Button37, this seed forces alpha 255, so the dialog starts from the swatch's
        ' plain RGB whatever its current opacity.
        ColorDialog1.Color = Color.FromArgb(255, PictureBox38.BackColor)
        ColorDialog1.ShowDialog()
        PictureBox38.BackColor = ColorDialog1.Color
        ' texte13 gets the dialog colour itself, assigned before and separately from the
        ' TrackBar38 alpha applied at the end.
        texte13.ForeColor = ColorDialog1.Color
        TextBox75.Text = """" & ColorDialog1.Color.R & " " & ColorDialog1.Color.G & " " & ColorDialog1.Color.B & " "
        color_r.Text = PictureBox38.BackColor.R
        color_g.Text = PictureBox38.BackColor.G
        color_b.Text = PictureBox38.BackColor.B
        PictureBox38.BackColor = Color.FromArgb(TrackBar38.Value, color_r.Text, color_g.Text, color_b.Text)
    End Sub

    Private Sub TrackBar38_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar38.Scroll
        TextBox76.Text = TrackBar38.Value.ToString + """"
        If TrackBar38.Value < 175 Then
            Label38.Text = "Transparent"
            If TrackBar38.Value < 20 Then
                Label38.Text = "Invisible"
            End If
        ElseIf TrackBar38.Value > 174 Then
            Label38.Text = "Opaque"
        End If
        color_r.Text = PictureBox38.BackColor.R
        color_g.Text = PictureBox38.BackColor.G
        color_b.Text = PictureBox38.BackColor.B
        PictureBox38.BackColor = Color.FromArgb(TrackBar38.Value, color_r.Text, color_g.Text, color_b.Text)
    End Sub

    ''' <summary>
    ''' Same flow as Button37_Click, for swatch 39 with its text in TextBox77. The seed keeps the
    ''' swatch's alpha instead of forcing 255.
    ''' </summary>
    Private Sub Button39_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button39.Click
        ColorDialog1.FullOpen = True
        ColorDialog1.Color = PictureBox39.BackColor
        ColorDialog1.ShowDialog()
        PictureBox39.BackColor = ColorDialog1.Color
        TextBox77.Text = """" & ColorDialog1.Color.R & " " & ColorDialog1.Color.G & " " & ColorDialog1.Color.B & " "
        color_r.Text = PictureBox39.BackColor.R
        color_g.Text = PictureBox39.BackColor.G
        color_b.Text = PictureBox39.BackColor.B
        PictureBox39.BackColor = Color.FromArgb(TrackBar39.Value, color_r.Text, color_g.Text, color_b.Text)
    End Sub

    ''' <summary>
    ''' Alpha handler for swatch 39. It writes to TextBox78, the partner of TextBox77.
    ''' </summary>
    Private Sub TrackBar39_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar39.Scroll
        TextBox78.Text = TrackBar39.Value.ToString + """"
        If TrackBar39.Value < 175 Then
            Label39.Text = "Transparent"
            If TrackBar39.Value < 20 Then
                Label39.Text = "Invisible"
            End If
        ElseIf TrackBar39.Value > 174 Then
            Label39.Text = "Opaque"
        End If
        color_r.Text = PictureBox39.BackColor.R
        color_g.Text = PictureBox39.BackColor.G
        color_b.Text = PictureBox39.BackColor.B
        PictureBox39.BackColor = Color.FromArgb(TrackBar39.Value, color_r.Text, color_g.Text, color_b.Text)
    End Sub

    Private Sub Button40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button40.Click
        ColorDialog1.FullOpen = True
        ColorDialog1.Color = PictureBox40.BackColor
        ColorDialog1.ShowDialog()
        PictureBox40.BackColor = ColorDialog1.Color
        TextBox79.Text = """" & ColorDialog1.Color.R & " " & ColorDialog1.Color.G & " " & ColorDialog1.Color.B & " "
        color_r.Text = PictureBox40.BackColor.R
        color_g.Text = PictureBox40.BackColor.G
        color_b.Text = PictureBox40.BackColor.B
        PictureBox40.BackColor = Color.FromArgb(TrackBar40.Value, color_r.Text, color_g.Text, color_b.Text)
    End Sub

    Private Sub TrackBar40_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar40.Scroll
        TextBox80.Text = TrackBar40.Value.ToString + """"
        If TrackBar40.Value < 175 Then
            Label40.Text = "Transparent"
            If TrackBar40.Value < 20 Then
                Label40.Text = "Invisible"
            End If
        ElseIf TrackBar40.Value > 174 Then
            Label40.Text = "Opaque"
        End If
        color_r.Text = PictureBox40.BackColor.R
        color_g.Text = PictureBox40.BackColor.G
        color_b.Text = PictureBox40.BackColor.B
        PictureBox40.BackColor = Color.FromArgb(TrackBar40.Value, color_r.Text, color_g.Text, color_b.Text)
    End Sub

    Private Sub Button41_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button41.Click
        ColorDialog1.FullOpen = True
        ColorDialog1.Color = Color.FromArgb(255, PictureBox41.BackColor)
        ColorDialog1.ShowDialog()
        PictureBox41.BackColor = ColorDialog1.Color
        ' Swatch 41 sets the background of texte13, and swatch 38 sets its text colour, so the two
        ' buttons choose both sides of the same preview.
        texte13.BackColor = ColorDialog1.Color
        TextBox81.Text = """" & ColorDialog1.Color.R & " " & ColorDialog1.Color.G & " " & ColorDialog1.Color.B & " "
        color_r.Text = PictureBox41.BackColor.R
        color_g.Text = PictureBox41.BackColor.G
        color_b.Text = PictureBox41.BackColor.B
        PictureBox41.BackColor = Color.FromArgb(TrackBar41.Value, color_r.Text, color_g.Text, color_b.Text)
    End Sub

    ''' <summary>
    ''' Changes only PictureBox41. The texte13 background set by Button41_Click does not follow this
    ''' track bar.
    ''' </summary>
    Private Sub TrackBar41_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar41.Scroll
        TextBox82.Text = TrackBar41.Value.ToString + """"
        If TrackBar41.Value < 175 Then
            Label41.Text = "Transparent"
            If TrackBar41.Value < 20 Then
                Label41.Text = "Invisible"
            End If
        ElseIf TrackBar41.Value > 174 Then
            Label41.Text = "Opaque"
        End If
        color_r.Text = PictureBox41.BackColor.R
        color_g.Text = PictureBox41.BackColor.G
        color_b.Text = PictureBox41.BackColor.B
        PictureBox41.BackColor = Color.FromArgb(TrackBar41.Value, color_r.Text, color_g.Text, color_b.Text)
    End Sub

    Private Sub Button42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button42.Click
        ColorDialog1.FullOpen = True
        ColorDialog1.Color = Color.FromArgb(255, PictureBox42.BackColor)
        ColorDialog1.ShowDialog()
        PictureBox42.BackColor = ColorDialog1.Color
        ' Swatches 42 and 43 play the same text and background roles for texte20 that 38 and 41
        ' play for texte13.
        texte20.ForeColor = ColorDialog1.Color
        TextBox83.Text = """" & ColorDialog1.Color.R & " " & ColorDialog1.Color.G & " " & ColorDialog1.Color.B & " "
        color_r.Text = PictureBox42.BackColor.R
        color_g.Text = PictureBox42.BackColor.G
        color_b.Text = PictureBox42.BackColor.B
        PictureBox42.BackColor = Color.FromArgb(TrackBar42.Value, color_r.Text, color_g.Text, color_b.Text)
    End Sub

    Private Sub TrackBar42_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar42.Scroll
        TextBox84.Text = TrackBar42.Value.ToString + """"
        If TrackBar42.Value < 175 Then
            Label42.Text = "Transparent"
            If TrackBar42.Value < 20 Then
                Label42.Text = "Invisible"
            End If
        ElseIf TrackBar42.Value > 174 Then
            Label42.Text = "Opaque"
        End If
        color_r.Text = PictureBox42.BackColor.R
        color_g.Text = PictureBox42.BackColor.G
        color_b.Text = PictureBox42.BackColor.B
        PictureBox42.BackColor = Color.FromArgb(TrackBar42.Value, color_r.Text, color_g.Text, color_b.Text)
    End Sub

    Private Sub Button43_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button43.Click
        ColorDialog1.FullOpen = True
        ColorDialog1.Color = Color.FromArgb(255, PictureBox43.BackColor)
        ColorDialog1.ShowDialog()
        PictureBox43.BackColor = ColorDialog1.Color
        texte20.BackColor = ColorDialog1.Color
        TextBox85.Text = """" & ColorDialog1.Color.R & " " & ColorDialog1.Color.G & " " & ColorDialog1.Color.B & " "
        color_r.Text = PictureBox43.BackColor.R
        color_g.Text = PictureBox43.BackColor.G
        color_b.Text = PictureBox43.BackColor.B
        PictureBox43.BackColor = Color.FromArgb(TrackBar43.Value, color_r.Text, color_g.Text, color_b.Text)
    End Sub

    ''' <summary>
    ''' Alpha handler for swatch 43. Like the others, it leaves texte20 unchanged.
    ''' </summary>
    Private Sub TrackBar43_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar43.Scroll
        TextBox86.Text = TrackBar43.Value.ToString + """"
        If TrackBar43.Value < 175 Then
            Label43.Text = "Transparent"
            If TrackBar43.Value < 20 Then
                Label43.Text = "Invisible"
            End If
        ElseIf TrackBar43.Value > 174 Then
            Label43.Text = "Opaque"
        End If
        color_r.Text = PictureBox43.BackColor.R
        color_g.Text = PictureBox43.BackColor.G
        color_b.Text = PictureBox43.BackColor.B
        PictureBox43.BackColor = Color.FromArgb(TrackBar43.Value, color_r.Text, color_g.Text, color_b.Text)
    End Sub

    Private Sub Button44_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button44.Click
        ColorDialog1.FullOpen = True
        ColorDialog1.Color = Color.FromArgb(255, PictureBox44.BackColor)
        ColorDialog1.ShowDialog()
        PictureBox44.BackColor = ColorDialog1.Color
        ' One pick sets the text colour of both texte11 and texte8. Their background comes from
        ' swatch 45.
        texte11.ForeColor = ColorDialog1.Color
        texte8.ForeColor = ColorDialog1.Color
        TextBox87.Text = """" & ColorDialog1.Color.R & " " & ColorDialog1.Color.G & " " & ColorDialog1.Color.B & " "
        color_r.Text = PictureBox44.BackColor.R
        color_g.Text = PictureBox44.BackColor.G
        color_b.Text = PictureBox44.BackColor.B
        PictureBox44.BackColor = Color.FromArgb(TrackBar44.Value, color_r.Text, color_g.Text, color_b.Text)
    End Sub

    Private Sub TrackBar44_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar44.Scroll
        TextBox88.Text = TrackBar44.Value.ToString + """"
        If TrackBar44.Value < 175 Then
            Label44.Text = "Transparent"
            If TrackBar44.Value < 20 Then
                Label44.Text = "Invisible"
            End If
        ElseIf TrackBar44.Value > 174 Then
            Label44.Text = "Opaque"
        End If
        color_r.Text = PictureBox44.BackColor.R
        color_g.Text = PictureBox44.BackColor.G
        color_b.Text = PictureBox44.BackColor.B
        PictureBox44.BackColor = Color.FromArgb(TrackBar44.Value, color_r.Text, color_g.Text, color_b.Text)
    End Sub

    Private Sub Button45_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button45.Click
        ColorDialog1.FullOpen = True
        ColorDialog1.Color = Color.FromArgb(255, PictureBox45.BackColor)
        ColorDialog1.ShowDialog()
        PictureBox45.BackColor = ColorDialog1.Color
        texte11.BackColor = ColorDialog1.Color
        texte8.BackColor = ColorDialog1.Color
        ' The same colour also becomes the background of fenetre5 and fenetre9. Like the other
        ' preview controls, they get the dialog colour without the TrackBar45 alpha.
        fenetre5.BackColor = ColorDialog1.Color
        fenetre9.BackColor = ColorDialog1.Color
        TextBox89.Text = """" & ColorDialog1.Color.R & " " & ColorDialog1.Color.G & " " & ColorDialog1.Color.B & " "
        color_r.Text = PictureBox45.BackColor.R
        color_g.Text = PictureBox45.BackColor.G
        color_b.Text = PictureBox45.BackColor.B
        PictureBox45.BackColor = Color.FromArgb(TrackBar45.Value, color_r.Text, color_g.Text, color_b.Text)
    End Sub

    ''' <summary>
    ''' Alpha handler for swatch 45. It updates only PictureBox45, so texte11, texte8, fenetre5 and
    ''' fenetre9 keep the colour Button45_Click gave them.
    ''' </summary>
    Private Sub TrackBar45_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar45.Scroll
        TextBox90.Text = TrackBar45.Value.ToString + """"
        If TrackBar45.Value < 175 Then
            Label45.Text = "Transparent"
            If TrackBar45.Value < 20 Then
                Label45.Text = "Invisible"
            End If
        ElseIf TrackBar45.Value > 174 Then
            Label45.Text = "Opaque"
        End If
        color_r.Text = PictureBox45.BackColor.R
        color_g.Text = PictureBox45.BackColor.G
        color_b.Text = PictureBox45.BackColor.B
        PictureBox45.BackColor = Color.FromArgb(TrackBar45.Value, color_r.Text, color_g.Text, color_b.Text)
    End Sub

    ''' <summary>
    ''' Colour picker for swatch 46, with its RGB text in TextBox91. Like Button37_Click, it seeds
    ''' the dialog without forcing alpha 255 and copies the colour to no preview control. The
    ''' opacity comes from TrackBar46.Value at the moment of the click.
    ''' </summary>
    Private Sub Button46_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button46.Click
        ColorDialog1.FullOpen = True
        ColorDialog1.Color = PictureBox46.BackColor
        ColorDialog1.ShowDialog()
        PictureBox46.BackColor = ColorDialog1.Color
        TextBox91.Text = """" & ColorDialog1.Color.R & " " & ColorDialog1.Color.G & " " & ColorDialog1.Color.B & " "
        color_r.Text = PictureBox46.BackColor.R
        color_g.Text = PictureBox46.BackColor.G
        color_b.Text = PictureBox46.BackColor.B
        PictureBox46.BackColor = Color.FromArgb(TrackBar46.Value, color_r.Text, color_g.Text, color_b.Text)
    End Sub

End Class
