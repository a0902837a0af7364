' Most numbered swatches pair a picture box with a button and a trackbar: the button picks an RGB
' colour through the shared ColorDialog1, and the trackbar sets the swatch's alpha. Both kinds of
' handler copy the swatch's current red, green and blue into the shared color_r, color_g and
' color_b text boxes. They then rebuild the back colour from those texts plus the trackbar value,
' so colour and transparency stay combined whichever control moved last. Text boxes receive quoted
' fragments: the RGB triple from a button and the alpha from a trackbar. Some buttons also
' recolour other form controls with the picked colour.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Applies the slider value as swatch 46's alpha while keeping its current RGB, and describes
    ''' the level in Label46.
    ''' </summary>
    Private Sub TrackBar46_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar46.Scroll
        ' The text is the slider value followed by a double quote, so a value of 200 gives 200".
        TextBox92.Text = TrackBar46.Value.ToString & Chr(34)

        ' There are three bands: below 20 is Invisible, 20 to 174 is Transparent, and 175 or more
        ' is Opaque. For example, 19 shows Invisible, 20 and 174 show Transparent, and 175 shows
        ' Opaque. The ElseIf is reached exactly when the integer value is 175 or more.
        If TrackBar46.Value < 175 Then
            Label46.Text = "Transparent"
            If TrackBar46.Value < 20 Then Label46.Text = "Invisible"
        ElseIf TrackBar46.Value > 174 Then
            Label46.Text = "Opaque"
        End If

        ' RGB is staged as text in the shared color_r, color_g and color_b boxes, which every
        ' handler here overwrites, so they only ever hold the channels of the swatch touched last.
        color_r.Text = PictureBox46.BackColor.R
        color_g.Text = PictureBox46.BackColor.G
        color_b.Text = PictureBox46.BackColor.B

        ' The texts convert back to integers implicitly. FromArgb needs each argument in 0 to 255,
        ' so a trackbar range beyond that would throw here. Whatever alpha the swatch had before
        ' is replaced by the slider's.
        PictureBox46.BackColor = Color.FromArgb(TrackBar46.Value, color_r.Text, color_g.Text, color_b.Text)
    End Sub

    ''' <summary>
    ''' Lets the user pick a new RGB for swatch 47, then reapplies TrackBar47's alpha so the pick
    ''' does not reset its transparency.
    ''' </summary>
    Private Sub Button47_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button47.Click
        ' FullOpen shows the custom-colour section of the dialog from the start.
        ColorDialog1.FullOpen = True
        ' The dialog is seeded with the swatch's current colour, alpha included.
        ColorDialog1.Color = PictureBox47.BackColor
        ' The dialog result is not inspected, so the lines below run with whatever
        ' ColorDialog1.Color holds once the dialog closes, whichever way it was closed.
        ColorDialog1.ShowDialog()
        PictureBox47.BackColor = ColorDialog1.Color
        ' The text is an opening quote, then R, G and B separated by spaces, with a trailing
        ' space. Together with TextBox94 from TrackBar47, R 12, G 34, B 56 and slider 200 give "12
        ' 34 56 followed by 200".
        TextBox93.Text = Chr(34) & ColorDialog1.Color.R & " " & ColorDialog1.Color.G & " " & ColorDialog1.Color.B & " "
        color_r.Text = PictureBox47.BackColor.R
        color_g.Text = PictureBox47.BackColor.G
        color_b.Text = PictureBox47.BackColor.B
        ' This replaces the picked colour set four lines above with the same RGB carrying
        ' TrackBar47's alpha.
        PictureBox47.BackColor = Color.FromArgb(TrackBar47.Value, color_r.Text, color_g.Text, color_b.Text)
    End Sub

    Private Sub TrackBar47_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar47.Scroll
        TextBox94.Text = TrackBar47.Value.ToString & Chr(34)

        If TrackBar47.Value < 175 Then
            Label47.Text = "Transparent"
            If TrackBar47.Value < 20 Then Label47.Text = "Invisible"
        ElseIf TrackBar47.Value > 174 Then
            Label47.Text = "Opaque"
        End If

        ' Reading from the picture box rather than the dialog keeps the swatch's last committed
        ' RGB, whichever handler set it.
        color_r.Text = PictureBox47.BackColor.R
        color_g.Text = PictureBox47.BackColor.G
        color_b.Text = PictureBox47.BackColor.B

        PictureBox47.BackColor = Color.FromArgb(TrackBar47.Value, color_r.Text, color_g.Text, color_b.Text)
    End Sub

    Private Sub Button48_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button48.Click
        ColorDialog1.FullOpen = True
        ColorDialog1.Color = PictureBox48.BackColor
        ColorDialog1.ShowDialog()
        PictureBox48.BackColor = ColorDialog1.Color
        TextBox95.Text = Chr(34) & ColorDialog1.Color.R & " " & ColorDialog1.Color.G & " " & ColorDialog1.Color.B & " "
        color_r.Text = PictureBox48.BackColor.R
        color_g.Text = PictureBox48.BackColor.G
        color_b.Text = PictureBox48.BackColor.B
        ' If TrackBar48 sits at 0, the swatch gets alpha 0 right after a pick, even though the
        ' dialog showed the colour opaque.
        PictureBox48.BackColor = Color.FromArgb(TrackBar48.Value, color_r.Text, color_g.Text, color_b.Text)
    End Sub

    Private Sub TrackBar48_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar48.Scroll
        TextBox96.Text = TrackBar48.Value.ToString & Chr(34)

        If TrackBar48.Value < 175 Then
            Label48.Text = "Transparent"
            If TrackBar48.Value < 20 Then Label48.Text = "Invisible"
        ElseIf TrackBar48.Value > 174 Then
            Label48.Text = "Opaque"
        End If

        color_r.Text = PictureBox48.BackColor.R
        color_g.Text = PictureBox48.BackColor.G
        color_b.Text = PictureBox48.BackColor.B

        PictureBox48.BackColor = Color.FromArgb(TrackBar48.Value, color_r.Text, color_g.Text, color_b.Text)
    End Sub

    Private Sub Button49_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button49.Click
        ColorDialog1.FullOpen = True
        ColorDialog1.Color = PictureBox49.BackColor
        ColorDialog1.ShowDialog()
        PictureBox49.BackColor = ColorDialog1.Color
        TextBox97.Text = Chr(34) & ColorDialog1.Color.R & " " & ColorDialog1.Color.G & " " & ColorDialog1.Color.B & " "
        color_r.Text = PictureBox49.BackColor.R
        color_g.Text = PictureBox49.BackColor.G
        color_b.Text = PictureBox49.BackColor.B
        PictureBox49.BackColor = Color.FromArgb(TrackBar49.Value, color_r.Text, color_g.Text, color_b.Text)
    End Sub

    Private Sub TrackBar49_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar49.Scroll
        TextBox98.Text = TrackBar49.Value.ToString & Chr(34)

        If TrackBar49.Value < 175 Then
            Label49.Text = "Transparent"
            If TrackBar49.Value < 20 Then Label49.Text = "Invisible"
        ElseIf TrackBar49.Value > 174 Then
            Label49.Text = "Opaque"
        End If

        color_r.Text = PictureBox49.BackColor.R
        color_g.Text = PictureBox49.BackColor.G
        color_b.Text = PictureBox49.BackColor.B

        PictureBox49.BackColor = Color.FromArgb(TrackBar49.Value, color_r.Text, color_g.Text, color_b.Text)
    End Sub

    ''' <summary>
    ''' Unlike swatches 46 to 49, the dialog seed is forced opaque, and the chosen colour is also
    ''' copied to fenetre12 and fenetre13.
    ''' </summary>
    Private Sub Button50_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button50.Click
        ColorDialog1.FullOpen = True
        ' FromArgb(255, c) keeps c's RGB and sets alpha to 255. For example, a swatch at alpha 100
        ' with RGB 12, 34, 56 seeds the dialog with 255, 12, 34, 56.
        ColorDialog1.Color = Color.FromArgb(255, PictureBox50.BackColor)
        ColorDialog1.ShowDialog()
        PictureBox50.BackColor = ColorDialog1.Color
        ' fenetre12 and fenetre13 get the dialog colour itself, not the alpha-adjusted colour
        ' applied to PictureBox50 below, so TrackBar50 never affects them.
        fenetre12.BackColor = ColorDialog1.Color
        fenetre13.BackColor = ColorDialog1.Color
        TextBox99.Text = Chr(34) & ColorDialog1.Color.R & " " & ColorDialog1.Color.G & " " & ColorDialog1.Color.B & " "
        color_r.Text = PictureBox50.BackColor.R
        color_g.Text = PictureBox50.BackColor.G
        color_b.Text = PictureBox50.BackColor.B
        PictureBox50.BackColor = Color.FromArgb(TrackBar50.Value, color_r.Text, color_g.Text, color_b.Text)
    End Sub

    ''' <summary>
    ''' Only PictureBox50 takes the new alpha. The fenetre12 and fenetre13 colours set by Button50
    ''' are not touched here.
    ''' </summary>
    Private Sub TrackBar50_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar50.Scroll
        TextBox100.Text = TrackBar50.Value.ToString & Chr(34)

        If TrackBar50.Value < 175 Then
            Label50.Text = "Transparent"
            If TrackBar50.Value < 20 Then Label50.Text = "Invisible"
        ElseIf TrackBar50.Value > 174 Then
            Label50.Text = "Opaque"
        End If

        color_r.Text = PictureBox50.BackColor.R
        color_g.Text = PictureBox50.BackColor.G
        color_b.Text = PictureBox50.BackColor.B

        PictureBox50.BackColor = Color.FromArgb(TrackBar50.Value, color_r.Text, color_g.Text, color_b.Text)
    End Sub

    ''' <summary>
    ''' Uses the same opaque seeding as Button50. The picked colour also goes to fenetre11.
    ''' </summary>
    Private Sub Button51_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button51.Click
        ColorDialog1.FullOpen = True
        ColorDialog1.Color = Color.FromArgb(255, PictureBox51.BackColor)
        ColorDialog1.ShowDialog()
        PictureBox51.BackColor = ColorDialog1.Color
        fenetre11.BackColor = ColorDialog1.Color
        TextBox101.Text = Chr(34) & ColorDialog1.Color.R & " " & ColorDialog1.Color.G & " " & ColorDialog1.Color.B & " "
        color_r.Text = PictureBox51.BackColor.R
        color_g.Text = PictureBox51.BackColor.G
        color_b.Text = PictureBox51.BackColor.B
        PictureBox51.BackColor = Color.FromArgb(TrackBar51.Value, color_r.Text, color_g.Text, color_b.Text)
    End Sub

    Private Sub TrackBar51_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar51.Scroll
        TextBox102.Text = TrackBar51.Value.ToString & Chr(34)

        If TrackBar51.Value < 175 Then
            Label51.Text = "Transparent"
            If TrackBar51.Value < 20 Then Label51.Text = "Invisible"
        ElseIf TrackBar51.Value > 174 Then
            Label51.Text = "Opaque"
        End If

        color_r.Text = PictureBox51.BackColor.R
        color_g.Text = PictureBox51.BackColor.G
        color_b.Text = PictureBox51.BackColor.B

        ' Only PictureBox51 changes. fenetre11 keeps the dialog colour Button51 gave it.
        PictureBox51.BackColor = Color.FromArgb(TrackBar51.Value, color_r.Text, color_g.Text, color_b.Text)
    End Sub

    ''' <summary>
    ''' The picked colour becomes the fore colour of whichever of boutonradio1 and boutonradio2 are
    ''' unchecked at the moment of the click. Button53 handles the checked ones.
    ''' </summary>
    Private Sub Button52_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button52.Click
        ColorDialog1.FullOpen = True
        ColorDialog1.Color = Color.FromArgb(255, PictureBox52.BackColor)
        ColorDialog1.ShowDialog()
        PictureBox52.BackColor = ColorDialog1.Color
        ' Check state is read only here. A radio button that changes state later keeps whatever
        ' fore colour it had, until one of these two buttons is clicked again.
        If boutonradio1.Checked = False Then boutonradio1.ForeColor = ColorDialog1.Color
        If boutonradio2.Checked = False Then boutonradio2.ForeColor = ColorDialog1.Color
        TextBox103.Text = Chr(34) & ColorDialog1.Color.R & " " & ColorDialog1.Color.G & " " & ColorDialog1.Color.B & " "
        color_r.Text = PictureBox52.BackColor.R
        color_g.Text = PictureBox52.BackColor.G
        color_b.Text = PictureBox52.BackColor.B
        PictureBox52.BackColor = Color.FromArgb(TrackBar52.Value, color_r.Text, color_g.Text, color_b.Text)
    End Sub

    ''' <summary>
    ''' The slider alpha affects only PictureBox52. The radio buttons keep the dialog colour
    ''' Button52 gave them.
    ''' </summary>
    Private Sub TrackBar52_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar52.Scroll
        TextBox104.Text = TrackBar52.Value.ToString & Chr(34)

        If TrackBar52.Value < 175 Then
            Label52.Text = "Transparent"
            If TrackBar52.Value < 20 Then Label52.Text = "Invisible"
        ElseIf TrackBar52.Value > 174 Then
            Label52.Text = "Opaque"
        End If

        color_r.Text = PictureBox52.BackColor.R
        color_g.Text = PictureBox52.BackColor.G
        color_b.Text = PictureBox52.BackColor.B

        PictureBox52.BackColor = Color.FromArgb(TrackBar52.Value, color_r.Text, color_g.Text, color_b.Text)
    End Sub

    ''' <summary>
    ''' This mirrors Button52: only radio buttons checked at click time receive the picked colour as
    ''' fore colour.
    ''' </summary>
    Private Sub Button53_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button53.Click
        ColorDialog1.FullOpen = True
        ColorDialog1.Color = Color.FromArgb(255, PictureBox53.BackColor)
        ColorDialog1.ShowDialog()
        PictureBox53.BackColor = ColorDialog1.Color
        If boutonradio1.Checked = True Then boutonradio1.ForeColor = ColorDialog1.Color
        ' When neither radio button is checked, no fore colour changes and only swatch 53 and
        ' TextBox105 are updated.
        If boutonradio2.Checked = True Then boutonradio2.ForeColor = ColorDialog1.Color
        TextBox105.Text = Chr(34) & ColorDialog1.Color.R & " " & ColorDialog1.Color.G & " " & ColorDialog1.Color.B & " "
        color_r.Text = PictureBox53.BackColor.R
        color_g.Text = PictureBox53.BackColor.G
        color_b.Text = PictureBox53.BackColor.B
        PictureBox53.BackColor = Color.FromArgb(TrackBar53.Value, color_r.Text, color_g.Text, color_b.Text)
    End Sub

    Private Sub TrackBar53_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar53.Scroll
        TextBox106.Text = TrackBar53.Value.ToString & Chr(34)

        If TrackBar53.Value < 175 Then
            Label53.Text = "Transparent"
            If TrackBar53.Value < 20 Then Label53.Text = "Invisible"
        ElseIf TrackBar53.Value > 174 Then
            Label53.Text = "Opaque"
        End If

        color_r.Text = PictureBox53.BackColor.R
        color_g.Text = PictureBox53.BackColor.G
        color_b.Text = PictureBox53.BackColor.B

        PictureBox53.BackColor = Color.FromArgb(TrackBar53.Value, color_r.Text, color_g.Text, color_b.Text)
    End Sub

    ''' <summary>
    ''' Seeding returns to the direct form used for swatches 46 to 49: the dialog receives
    ''' PictureBox54's colour with its current alpha, not forced to 255.
    ''' </summary>
    Private Sub Button54_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button54.Click
        ColorDialog1.FullOpen = True
        ColorDialog1.Color = PictureBox54.BackColor
        ColorDialog1.ShowDialog()
        PictureBox54.BackColor = ColorDialog1.Color
        TextBox107.Text = Chr(34) & ColorDialog1.Color.R & " " & ColorDialog1.Color.G & " " & ColorDialog1.Color.B & " "
        color_r.Text = PictureBox54.BackColor.R
        color_g.Text = PictureBox54.BackColor.G
        color_b.Text = PictureBox54.BackColor.B
        PictureBox54.BackColor = Color.FromArgb(TrackBar54.Value, color_r.Text, color_g.Text, color_b.Text)
    End Sub

    Private Sub TrackBar54_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar54.Scroll
        TextBox108.Text = TrackBar54.Value.ToString & Chr(34)

        If TrackBar54.Value < 175 Then
            Label54.Text = "Transparent"
            If TrackBar54.Value < 20 Then Label54.Text = "Invisible"
        ElseIf TrackBar54.Value > 174 Then
            Label54.Text = "Opaque"
        End If

        ' Channels are read before PictureBox54 is reassigned, so the RGB chosen through Button54
        ' survives the alpha change.
        color_r.Text = PictureBox54.BackColor.R
        color_g.Text = PictureBox54.BackColor.G
        color_b.Text = PictureBox54.BackColor.B

        PictureBox54.BackColor = Color.FromArgb(TrackBar54.Value, color_r.Text, color_g.Text, color_b.Text)
    End Sub

    ''' <summary>
    ''' Updates only swatch 55 and TextBox109. No other control takes this colour.
    ''' </summary>
    Private Sub Button55_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button55.Click
        ColorDialog1.FullOpen = True
        ColorDialog1.Color = PictureBox55.BackColor
        ColorDialog1.ShowDialog()
        PictureBox55.BackColor = ColorDialog1.Color
        TextBox109.Text = Chr(34) & ColorDialog1.Color.R & " " & ColorDialog1.Color.G & " " & ColorDialog1.Color.B & " "
        color_r.Text = PictureBox55.BackColor.R
        color_g.Text = PictureBox55.BackColor.G
        color_b.Text = PictureBox55.BackColor.B
        PictureBox55.BackColor = Color.FromArgb(TrackBar55.Value, color_r.Text, color_g.Text, color_b.Text)
    End Sub

    Private Sub TrackBar55_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar55.Scroll
        TextBox110.Text = TrackBar55.Value.ToString & Chr(34)

        If TrackBar55.Value < 175 Then
            Label55.Text = "Transparent"
            If TrackBar55.Value < 20 Then Label55.Text = "Invisible"
        ElseIf TrackBar55.Value > 174 Then
            Label55.Text = "Opaque"
        End If

        color_r.Text = PictureBox55.BackColor.R
        color_g.Text = PictureBox55.BackColor.G
        color_b.Text = PictureBox55.BackColor.B

        ' Scrolling repeatedly never drifts the RGB, because each pass reads the exact channels
        ' just written and changes only the alpha.
        PictureBox55.BackColor = Color.FromArgb(TrackBar55.Value, color_r.Text, color_g.Text, color_b.Text)
    End Sub

    ''' <summary>
    ''' Picks a colour for swatch 56, writes the quoted RGB fragment to TextBox111 and reapplies
    ''' TrackBar56's value as alpha, like the other swatches.
    ''' </summary>
    Private Sub Button56_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button56.Click
        ColorDialog1.FullOpen = True
        ColorDialog1.Color = PictureBox56.BackColor
        ColorDialog1.ShowDialog()
        PictureBox56.BackColor = ColorDialog1.Color
        TextBox111.Text = Chr(34) & ColorDialog1.Color.R & " " & ColorDialog1.Color.G & " " & ColorDialog1.Color.B & " "
        color_r.Text = PictureBox56.BackColor.R
        color_g.Text = PictureBox56.BackColor.G
        color_b.Text = PictureBox56.BackColor.B
        ' TrackBar56.Value is read directly here, so the swatch takes the slider's current
        ' position even if the slider has not been scrolled since the form opened.
        PictureBox56.BackColor = Color.FromArgb(TrackBar56.Value, color_r.Text, color_g.Text, color_b.Text)
    End Sub

End Class
