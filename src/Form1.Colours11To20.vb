' Pairs each of ten colour swatches, PictureBox11 to PictureBox20, with a button that picks the
' swatch's RGB through the shared ColorDialog1 and a trackbar that sets its alpha. Both handlers
' of a pair end the same way. They copy the swatch's R, G and B into the shared color_r, color_g
' and color_b text boxes, then rebuild the swatch colour from those values plus the trackbar
' value, so the swatch alpha always follows its trackbar. The button writes the opening RGB part
' of a quoted "R G B A" string into one text box, and the trackbar writes the closing alpha part
' into the next one. Some buttons also push the picked colour onto the preview controls
' boutoncocher1 or texte24.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form


#Region "Couleur sable"

    ''' <summary>
    ''' The ShowDialog result is not checked. The dialog is first loaded with the current swatch
    ''' colour at full opacity, so a cancelled dialog hands that same colour back, the swatch keeps
    ''' its RGB and the preview stays opaque.
    ''' </summary>
    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        ColorDialog1.FullOpen = True
        ColorDialog1.Color = Color.FromArgb(255, PictureBox11.BackColor)
        ColorDialog1.ShowDialog()
        PictureBox11.BackColor = ColorDialog1.Color
        ' The colour reaches boutoncocher1's text only while it is unchecked, so the preview only
        ' changes when it is showing the state this swatch belongs to.
        If boutoncocher1.Checked = False Then
            boutoncocher1.ForeColor = ColorDialog1.Color
        End If
        ' Builds the RGB half of a quoted value: a quote, then R, G and B, each followed by a
        ' space; 200, 180, 120 gives "200 180 120 and TrackBar11_Scroll adds 128" in TextBox22, so
        ' the pair reads "200 180 120 128" for a trackbar at 128.
        TextBox21.Text = Chr(34) & ColorDialog1.Color.R & " " & ColorDialog1.Color.G & " " & ColorDialog1.Color.B & " "
        ' color_r, color_g and color_b are scratch boxes shared by every swatch, so after any
        ' handler they hold the RGB of whichever swatch was touched last.
        color_r.Text = PictureBox11.BackColor.R
        color_g.Text = PictureBox11.BackColor.G
        color_b.Text = PictureBox11.BackColor.B
        ' Re-applies the trackbar value as alpha over the picked RGB; the text values convert back
        ' to integers implicitly, and Color.FromArgb throws if the trackbar value falls outside 0
        ' to 255, so the trackbar's range must stay within it.
        PictureBox11.BackColor = Color.FromArgb(TrackBar11.Value, color_r.Text, color_g.Text, color_b.Text)
    End Sub
    ''' <summary>
    ''' Shows the trackbar value, sorts it into a band and re-applies it as the swatch's alpha
    ''' without changing the RGB.
    ''' </summary>
    Private Sub TrackBar11_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar11.Scroll
        ' Writes the alpha half of the quoted value, the number then the closing quote, so 128
        ' becomes 128".
        TextBox22.Text = TrackBar11.Value.ToString & Chr(34)
        ' There are three bands: below 20 is Invisible, 20 to 174 is Transparent, and 175 and up
        ' is Opaque; 19 gives Invisible, 174 Transparent, 175 Opaque. The inner test overwrites
        ' the outer label, and because the value is an integer the ElseIf catches every value the
        ' first branch misses.
        If TrackBar11.Value < 175 Then
            Label11.Text = "Transparent"
            If TrackBar11.Value < 20 Then
                Label11.Text = "Invisible"
            End If
        ElseIf TrackBar11.Value > 174 Then
            Label11.Text = "Opaque"
        End If
        ' Reading RGB back from the swatch itself, not from the dialog, keeps this swatch's picked
        ' colour even if the dialog has since been used for another swatch.
        color_r.Text = PictureBox11.BackColor.R
        color_g.Text = PictureBox11.BackColor.G
        color_b.Text = PictureBox11.BackColor.B
        PictureBox11.BackColor = Color.FromArgb(TrackBar11.Value, color_r.Text, color_g.Text, color_b.Text)
    End Sub
#End Region

#Region "Couleur sable"


    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        ColorDialog1.FullOpen = True
        ColorDialog1.Color = Color.FromArgb(255, PictureBox12.BackColor)
        ColorDialog1.ShowDialog()
        PictureBox12.BackColor = ColorDialog1.Color
        ' Here the colour goes to boutoncocher1's text only while it is checked, the opposite test
        ' to Button11, so the two swatches hold the checked and unchecked text colours.
        If boutoncocher1.Checked = True Then
            boutoncocher1.ForeColor = ColorDialog1.Color
        End If
        ' TextBox23 and TextBox24 form this swatch's quoted string, the same odd and even pairing
        ' as TextBox21 and TextBox22.
        TextBox23.Text = Chr(34) & ColorDialog1.Color.R & " " & ColorDialog1.Color.G & " " & ColorDialog1.Color.B & " "
        color_r.Text = PictureBox12.BackColor.R
        color_g.Text = PictureBox12.BackColor.G
        color_b.Text = PictureBox12.BackColor.B
        PictureBox12.BackColor = Color.FromArgb(TrackBar12.Value, color_r.Text, color_g.Text, color_b.Text)
    End Sub

    Private Sub TrackBar12_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar12.Scroll
        TextBox24.Text = TrackBar12.Value.ToString & Chr(34)
        If TrackBar12.Value < 175 Then
            Label12.Text = "Transparent"
            If TrackBar12.Value < 20 Then
                Label12.Text = "Invisible"
            End If
        ElseIf TrackBar12.Value > 174 Then
            Label12.Text = "Opaque"
        End If
        color_r.Text = PictureBox12.BackColor.R
        color_g.Text = PictureBox12.BackColor.G
        color_b.Text = PictureBox12.BackColor.B
        PictureBox12.BackColor = Color.FromArgb(TrackBar12.Value, color_r.Text, color_g.Text, color_b.Text)
    End Sub
#End Region

#Region "Couleur sable"

    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        ColorDialog1.FullOpen = True
        ColorDialog1.Color = Color.FromArgb(255, PictureBox13.BackColor)
        ColorDialog1.ShowDialog()
        PictureBox13.BackColor = ColorDialog1.Color
        ' This sets boutoncocher1's background whatever its checked state; the preview gets the
        ' dialog colour as returned, not the trackbar-adjusted one assigned below.
        Me.boutoncocher1.BackColor = ColorDialog1.Color
        TextBox25.Text = Chr(34) & ColorDialog1.Color.R & " " & ColorDialog1.Color.G & " " & ColorDialog1.Color.B & " "
        color_r.Text = PictureBox13.BackColor.R
        color_g.Text = PictureBox13.BackColor.G
        color_b.Text = PictureBox13.BackColor.B
        PictureBox13.BackColor = Color.FromArgb(TrackBar13.Value, color_r.Text, color_g.Text, color_b.Text)
    End Sub
    Private Sub TrackBar13_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar13.Scroll
        TextBox26.Text = TrackBar13.Value.ToString & Chr(34)
        If TrackBar13.Value < 175 Then
            Label13.Text = "Transparent"
            If TrackBar13.Value < 20 Then
                Label13.Text = "Invisible"
            End If
        ElseIf TrackBar13.Value > 174 Then
            Label13.Text = "Opaque"
        End If
        color_r.Text = PictureBox13.BackColor.R
        color_g.Text = PictureBox13.BackColor.G
        color_b.Text = PictureBox13.BackColor.B
        PictureBox13.BackColor = Color.FromArgb(TrackBar13.Value, color_r.Text, color_g.Text, color_b.Text)
    End Sub

#End Region

#Region "Couleur sable"

    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        ColorDialog1.FullOpen = True
        ' Seeds the dialog with the swatch colour as it is, alpha included, while Button11 to
        ' Button13 force alpha 255 first; the closing FromArgb restores the trackbar alpha either
        ' way.
        ColorDialog1.Color = PictureBox14.BackColor
        ColorDialog1.ShowDialog()
        ' The swatch holds the dialog colour only until the trackbar alpha is applied at the end
        ' of this handler.
        PictureBox14.BackColor = ColorDialog1.Color
        TextBox27.Text = Chr(34) & ColorDialog1.Color.R & " " & ColorDialog1.Color.G & " " & ColorDialog1.Color.B & " "
        color_r.Text = PictureBox14.BackColor.R
        color_g.Text = PictureBox14.BackColor.G
        color_b.Text = PictureBox14.BackColor.B
        PictureBox14.BackColor = Color.FromArgb(TrackBar14.Value, color_r.Text, color_g.Text, color_b.Text)
    End Sub
    Private Sub TrackBar14_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar14.Scroll
        ' TextBox28 takes the alpha half that pairs with the RGB half Button14_Click writes into
        ' TextBox27.
        TextBox28.Text = TrackBar14.Value.ToString & Chr(34)
        If TrackBar14.Value < 175 Then
            Label14.Text = "Transparent"
            If TrackBar14.Value < 20 Then
                Label14.Text = "Invisible"
            End If
        ElseIf TrackBar14.Value > 174 Then
            Label14.Text = "Opaque"
        End If
        color_r.Text = PictureBox14.BackColor.R
        color_g.Text = PictureBox14.BackColor.G
        color_b.Text = PictureBox14.BackColor.B
        PictureBox14.BackColor = Color.FromArgb(TrackBar14.Value, color_r.Text, color_g.Text, color_b.Text)
    End Sub

#End Region


#Region "Couleur sable"

    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        ColorDialog1.FullOpen = True
        ColorDialog1.Color = PictureBox15.BackColor
        ColorDialog1.ShowDialog()
        PictureBox15.BackColor = ColorDialog1.Color
        ' TextBox29 holds the RGB half, and TrackBar15_Scroll writes the alpha half into
        ' TextBox30.
        TextBox29.Text = Chr(34) & ColorDialog1.Color.R & " " & ColorDialog1.Color.G & " " & ColorDialog1.Color.B & " "
        color_r.Text = PictureBox15.BackColor.R
        color_g.Text = PictureBox15.BackColor.G
        color_b.Text = PictureBox15.BackColor.B
        PictureBox15.BackColor = Color.FromArgb(TrackBar15.Value, color_r.Text, color_g.Text, color_b.Text)
    End Sub
    Private Sub TrackBar15_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar15.Scroll
        TextBox30.Text = TrackBar15.Value.ToString & Chr(34)
        ' A value of exactly 20 lands in Transparent, since only values below 20 count as
        ' Invisible.
        If TrackBar15.Value < 175 Then
            Label15.Text = "Transparent"
            If TrackBar15.Value < 20 Then
                Label15.Text = "Invisible"
            End If
        ElseIf TrackBar15.Value > 174 Then
            Label15.Text = "Opaque"
        End If
        color_r.Text = PictureBox15.BackColor.R
        color_g.Text = PictureBox15.BackColor.G
        color_b.Text = PictureBox15.BackColor.B
        PictureBox15.BackColor = Color.FromArgb(TrackBar15.Value, color_r.Text, color_g.Text, color_b.Text)
    End Sub

#End Region

#Region "Couleur Fond du champs de saisie"

    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        ColorDialog1.FullOpen = True
        ColorDialog1.Color = PictureBox16.BackColor
        ColorDialog1.ShowDialog()
        PictureBox16.BackColor = ColorDialog1.Color
        ' TextBox31 gets the RGB half here; TrackBar16_Scroll puts the alpha half in TextBox32.
        TextBox31.Text = Chr(34) & ColorDialog1.Color.R & " " & ColorDialog1.Color.G & " " & ColorDialog1.Color.B & " "
        color_r.Text = PictureBox16.BackColor.R
        color_g.Text = PictureBox16.BackColor.G
        color_b.Text = PictureBox16.BackColor.B
        PictureBox16.BackColor = Color.FromArgb(TrackBar16.Value, color_r.Text, color_g.Text, color_b.Text)
    End Sub
    Private Sub TrackBar16_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar16.Scroll
        TextBox32.Text = TrackBar16.Value.ToString & Chr(34)
        ' A value of 174 is the highest that still reads Transparent; 175 switches the label to
        ' Opaque.
        If TrackBar16.Value < 175 Then
            Label16.Text = "Transparent"
            If TrackBar16.Value < 20 Then
                Label16.Text = "Invisible"
            End If
        ElseIf TrackBar16.Value > 174 Then
            Label16.Text = "Opaque"
        End If
        color_r.Text = PictureBox16.BackColor.R
        color_g.Text = PictureBox16.BackColor.G
        color_b.Text = PictureBox16.BackColor.B
        PictureBox16.BackColor = Color.FromArgb(TrackBar16.Value, color_r.Text, color_g.Text, color_b.Text)
    End Sub

#End Region

#Region "Couleur Slider de Defilement scrollbare"

    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        ColorDialog1.FullOpen = True
        ColorDialog1.Color = Color.FromArgb(255, PictureBox17.BackColor)
        ColorDialog1.ShowDialog()
        PictureBox17.BackColor = ColorDialog1.Color
        ' texte24 takes this colour for its text straight from the dialog, and Button19 sets its
        ' background, so the two swatches preview together on that one control.
        Me.texte24.ForeColor = ColorDialog1.Color
        TextBox33.Text = Chr(34) & ColorDialog1.Color.R & " " & ColorDialog1.Color.G & " " & ColorDialog1.Color.B & " "
        color_r.Text = PictureBox17.BackColor.R
        color_g.Text = PictureBox17.BackColor.G
        color_b.Text = PictureBox17.BackColor.B
        PictureBox17.BackColor = Color.FromArgb(TrackBar17.Value, color_r.Text, color_g.Text, color_b.Text)
    End Sub
    Private Sub TrackBar17_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar17.Scroll
        ' TextBox34 is the alpha half matching TextBox33's RGB half from Button17_Click.
        TextBox34.Text = TrackBar17.Value.ToString & Chr(34)
        If TrackBar17.Value < 175 Then
            Label17.Text = "Transparent"
            If TrackBar17.Value < 20 Then
                Label17.Text = "Invisible"
            End If
        ElseIf TrackBar17.Value > 174 Then
            Label17.Text = "Opaque"
        End If
        ' If the trackbar moves before any colour is picked, alpha is applied over whatever RGB
        ' the swatch already has.
        color_r.Text = PictureBox17.BackColor.R
        color_g.Text = PictureBox17.BackColor.G
        color_b.Text = PictureBox17.BackColor.B
        PictureBox17.BackColor = Color.FromArgb(TrackBar17.Value, color_r.Text, color_g.Text, color_b.Text)
    End Sub

#End Region

#Region "Couleur Slider de Defilement scrollbare"

    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        ColorDialog1.FullOpen = True
        ' Like Button14, this passes the swatch colour to the dialog with its current alpha rather
        ' than forcing 255.
        ColorDialog1.Color = PictureBox18.BackColor
        ColorDialog1.ShowDialog()
        PictureBox18.BackColor = ColorDialog1.Color
        TextBox35.Text = Chr(34) & ColorDialog1.Color.R & " " & ColorDialog1.Color.G & " " & ColorDialog1.Color.B & " "
        color_r.Text = PictureBox18.BackColor.R
        color_g.Text = PictureBox18.BackColor.G
        color_b.Text = PictureBox18.BackColor.B
        PictureBox18.BackColor = Color.FromArgb(TrackBar18.Value, color_r.Text, color_g.Text, color_b.Text)
    End Sub
    Private Sub TrackBar18_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar18.Scroll
        TextBox36.Text = TrackBar18.Value.ToString & Chr(34)
        ' The same banding as the other trackbars: 0 to 19 Invisible, 20 to 174 Transparent, 175
        ' and up Opaque.
        If TrackBar18.Value < 175 Then
            Label18.Text = "Transparent"
            If TrackBar18.Value < 20 Then
                Label18.Text = "Invisible"
            End If
        ElseIf TrackBar18.Value > 174 Then
            Label18.Text = "Opaque"
        End If
        color_r.Text = PictureBox18.BackColor.R
        color_g.Text = PictureBox18.BackColor.G
        color_b.Text = PictureBox18.BackColor.B
        PictureBox18.BackColor = Color.FromArgb(TrackBar18.Value, color_r.Text, color_g.Text, color_b.Text)
    End Sub

#End Region

#Region "Couleur Slider de Defilement scrollbare"

    Private Sub Button19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button19.Click
        ColorDialog1.FullOpen = True
        ColorDialog1.Color = Color.FromArgb(255, PictureBox19.BackColor)
        ColorDialog1.ShowDialog()
        PictureBox19.BackColor = ColorDialog1.Color
        ' texte24's background takes the dialog colour before the trackbar alpha is applied, so
        ' the preview does not reflect TrackBar19's value.
        Me.texte24.BackColor = ColorDialog1.Color
        TextBox37.Text = Chr(34) & ColorDialog1.Color.R & " " & ColorDialog1.Color.G & " " & ColorDialog1.Color.B & " "
        color_r.Text = PictureBox19.BackColor.R
        color_g.Text = PictureBox19.BackColor.G
        color_b.Text = PictureBox19.BackColor.B
        PictureBox19.BackColor = Color.FromArgb(TrackBar19.Value, color_r.Text, color_g.Text, color_b.Text)
    End Sub
    Private Sub TrackBar19_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar19.Scroll
        ' TextBox38 pairs with TextBox37 from Button19_Click to complete the quoted RGB and alpha
        ' string.
        TextBox38.Text = TrackBar19.Value.ToString & Chr(34)
        If TrackBar19.Value < 175 Then
            Label19.Text = "Transparent"
            If TrackBar19.Value < 20 Then
                Label19.Text = "Invisible"
            End If
        ElseIf TrackBar19.Value > 174 Then
            Label19.Text = "Opaque"
        End If
        color_r.Text = PictureBox19.BackColor.R
        color_g.Text = PictureBox19.BackColor.G
        color_b.Text = PictureBox19.BackColor.B
        PictureBox19.BackColor = Color.FromArgb(TrackBar19.Value, color_r.Text, color_g.Text, color_b.Text)
    End Sub

#End Region

#Region "Couleur scrollbare"

    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click
        ColorDialog1.FullOpen = True
        ColorDialog1.Color = PictureBox20.BackColor
        ColorDialog1.ShowDialog()
        PictureBox20.BackColor = ColorDialog1.Color
        ' The RGB half goes to TextBox39, following the same format as the other swatches.
        TextBox39.Text = Chr(34) & ColorDialog1.Color.R & " " & ColorDialog1.Color.G & " " & ColorDialog1.Color.B & " "
        color_r.Text = PictureBox20.BackColor.R
        color_g.Text = PictureBox20.BackColor.G
        color_b.Text = PictureBox20.BackColor.B
        ' The alpha is whatever TrackBar20 holds at the moment of the click, so the same 0 to 255
        ' limit applies to it.
        PictureBox20.BackColor = Color.FromArgb(TrackBar20.Value, color_r.Text, color_g.Text, color_b.Text)
    End Sub

#End Region

End Class
