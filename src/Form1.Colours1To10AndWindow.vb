' Lets the user pick ten colours, each with its own alpha slider, and also sets the window's
' background colour and overall opacity, fading the window out before exiting. Each colour has a
' picture box as its live swatch, a trackbar whose value becomes the swatch's alpha (echoed in a
' text box and a label) and, from swatch 2 on, a button that opens the shared ColorDialog1 and
' shows the chosen RGB in another text box. Every button and trackbar handler sends the red, green
' and blue bytes through the shared color_r, color_g and color_b text boxes, then rebuilds the
' swatch colour with its trackbar's alpha. Those three boxes therefore hold the channels of
' whichever swatch a handler last touched. Handlers for one swatch can run in any order because
' each one rereads that swatch's current colour first.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'partie des couleurs du tout
    Private Sub TrackBar1_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar1.Scroll

        ' Copies the swatch's current red, green and blue into the shared text boxes. The alpha is
        ' dropped here and supplied by the slider in the last line, so sliding never changes the
        ' hue.
        color_r.Text = PictureBox1.BackColor.R
        color_g.Text = PictureBox1.BackColor.G
        color_b.Text = PictureBox1.BackColor.B
        ' Chr(34) is a double quote, so a value of 100 shows as 100" in TextBox2.
        TextBox2.Text = TrackBar1.Value.ToString() + Chr(34)
        ' Three bands: below 20 reads Invisible, 20 to 174 reads Transparent, and 175 and above
        ' reads Opaque. For example, 19 gives Invisible, 20 and 174 give Transparent, and 175
        ' gives Opaque. The inner If overwrites Transparent for the lowest band.
        If TrackBar1.Value < 175 Then
            Label1.Text = "Transparent"
            If TrackBar1.Value < 20 Then Label1.Text = "Invisible"

        ElseIf TrackBar1.Value > 174 Then
            Label1.Text = "Opaque"
        End If


        ' CInt parses back the text just written, so the bytes round-trip unchanged.
        ' Color.FromArgb throws for an alpha outside 0 to 255, so the slider's range must stay
        ' inside that span.
        PictureBox1.BackColor = Color.FromArgb(TrackBar1.Value, CInt(color_r.Text), CInt(color_g.Text), CInt(color_b.Text))


    End Sub


    ' partie de la couleur du jeu
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' FullOpen shows the custom-colour part of the dialog at once.
        ColorDialog1.FullOpen = True
        ColorDialog1.Color = PictureBox2.BackColor
        ' The dialog's result is not checked, so the lines below run the same way whether the user
        ' confirms or cancels.
        ColorDialog1.ShowDialog()
        PictureBox2.BackColor = ColorDialog1.Color
        ' Writes an opening double quote, then R, G and B each followed by a space. For example,
        ' colour 255,128,0 gives "255 128 0 with a trailing space, and TextBox4 holds the alpha
        ' with the closing quote.
        TextBox3.Text = Chr(34) & ColorDialog1.Color.R & " " & ColorDialog1.Color.G & " " & ColorDialog1.Color.B & " "
        color_r.Text = PictureBox2.BackColor.R
        color_g.Text = PictureBox2.BackColor.G
        color_b.Text = PictureBox2.BackColor.B
        ' The dialog's colour is applied first and then rebuilt with TrackBar2's alpha, so picking
        ' a new colour keeps the swatch's current transparency.
        Me.PictureBox2.BackColor = Color.FromArgb(Me.TrackBar2.Value, CInt(color_r.Text), CInt(color_g.Text), CInt(color_b.Text))
    End Sub

    Private Sub TrackBar2_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar2.Scroll
        ' Reads PictureBox2 rather than the dialog, so the slider works on whatever colour the
        ' swatch already has, including its default before any pick.
        color_r.Text = PictureBox2.BackColor.R
        color_g.Text = PictureBox2.BackColor.G
        color_b.Text = PictureBox2.BackColor.B
        TextBox4.Text = TrackBar2.Value.ToString() + Chr(34)
        If TrackBar2.Value < 175 Then
            Label2.Text = "Transparent"
            If TrackBar2.Value < 20 Then Label2.Text = "Invisible"

        ElseIf TrackBar2.Value > 174 Then
            Label2.Text = "Opaque"
        End If

        PictureBox2.BackColor = Color.FromArgb(TrackBar2.Value, CInt(color_r.Text), CInt(color_g.Text), CInt(color_b.Text))
    End Sub

    ' opacité du logiciel
    Private Sub meopacity_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles meopacity.Scroll
        ' Maps the slider onto the form's 0 to 1 Opacity by dividing by 200. For example, 100
        ' gives 0.5 and 200 gives fully opaque.
        Opacity = meopacity.Value / 200
    End Sub

    'couleur 3 e
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ColorDialog1.FullOpen = True
        ' Opens the dialog on the swatch's current colour, passing it with its alpha, unlike the
        ' FromArgb(255, ...) preset used for swatches 4 and 5.
        ColorDialog1.Color = PictureBox3.BackColor
        ColorDialog1.ShowDialog()
        PictureBox3.BackColor = ColorDialog1.Color
        TextBox5.Text = Chr(34) & ColorDialog1.Color.R & " " & ColorDialog1.Color.G & " " & ColorDialog1.Color.B & " "
        color_r.Text = PictureBox3.BackColor.R
        color_g.Text = PictureBox3.BackColor.G
        color_b.Text = PictureBox3.BackColor.B
        PictureBox3.BackColor = Color.FromArgb(TrackBar3.Value, CInt(color_r.Text), CInt(color_g.Text), CInt(color_b.Text))
    End Sub

    Private Sub TrackBar3_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar3.Scroll
        ' Here the label and echo are updated before the channels are read, the reverse of the
        ' first two sliders. The order does not matter, since none of these lines touch the
        ' swatch.
        TextBox6.Text = TrackBar3.Value.ToString() + Chr(34)
        If TrackBar3.Value < 175 Then
            Label3.Text = "Transparent"
            If TrackBar3.Value < 20 Then Label3.Text = "Invisible"

        ElseIf TrackBar3.Value > 174 Then
            Label3.Text = "Opaque"
        End If
        color_r.Text = PictureBox3.BackColor.R
        color_g.Text = PictureBox3.BackColor.G
        color_b.Text = PictureBox3.BackColor.B
        PictureBox3.BackColor = Color.FromArgb(TrackBar3.Value, CInt(color_r.Text), CInt(color_g.Text), CInt(color_b.Text))
    End Sub




    ' partie de la couleur de l'application
    Private Sub appcouleur_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles appcouleur.Click
        ColorDialog1.FullOpen = True
        ' The choice goes to the form background and to the text colour of vglb and fichier with
        ' no alpha step, because there is no slider for this colour.
        ColorDialog1.Color = MyBase.BackColor
        ColorDialog1.ShowDialog()
        MyBase.BackColor = ColorDialog1.Color
        vglb.ForeColor = ColorDialog1.Color
        fichier.ForeColor = ColorDialog1.Color
    End Sub

    'transparence quand on quitte
    Private Sub quitter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles quitter.Click
        ' Steps the opacity down from its current value by 0.03 every 25 ms. Starting from 1.0,
        ' that is 34 steps ending at about 0.01, and the loop stops when the next value goes
        ' negative.
        Dim newopac As Double

        newopac = Opacity
        While newopac >= 0

            Opacity = newopac
            newopac -= 0.03
            ' DoEvents lets the form repaint at each new opacity; otherwise the loop would block
            ' the UI thread for the whole fade and show no change.
            Application.DoEvents()
            Threading.Thread.Sleep(25)

        End While
        ' Exit runs only after the loop, so the window is already nearly invisible when the
        ' application closes.
        Application.Exit()
    End Sub


    'partie des couleurs du bouton 2
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ColorDialog1.FullOpen = True
        ' FromArgb(255, colour) keeps the RGB but forces full alpha, so the dialog is given an
        ' opaque colour even when the swatch is translucent.
        ColorDialog1.Color = Color.FromArgb(255, PictureBox4.BackColor)
        ColorDialog1.ShowDialog()
        PictureBox4.BackColor = ColorDialog1.Color
        ' bouton2's text colour takes the opaque dialog colour, while the swatch below gets
        ' TrackBar4's alpha.
        bouton2.ForeColor = ColorDialog1.Color
        TextBox7.Text = Chr(34) & ColorDialog1.Color.R & " " & ColorDialog1.Color.G & " " & ColorDialog1.Color.B & " "
        color_r.Text = PictureBox4.BackColor.R
        color_g.Text = PictureBox4.BackColor.G
        color_b.Text = PictureBox4.BackColor.B
        PictureBox4.BackColor = Color.FromArgb(TrackBar4.Value, CInt(color_r.Text), CInt(color_g.Text), CInt(color_b.Text))
    End Sub

    Private Sub TrackBar4_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar4.Scroll
        ' Moving TrackBar4 changes only the swatch; bouton2's text colour keeps the opaque colour
        ' last set by Button4.
        TextBox8.Text = TrackBar4.Value.ToString() + Chr(34)
        If TrackBar4.Value < 175 Then
            Label4.Text = "Transparent"
            If TrackBar4.Value < 20 Then Label4.Text = "Invisible"

        ElseIf TrackBar4.Value > 174 Then
            Label4.Text = "Opaque"
        End If
        color_r.Text = PictureBox4.BackColor.R
        color_g.Text = PictureBox4.BackColor.G
        color_b.Text = PictureBox4.BackColor.B
        PictureBox4.BackColor = Color.FromArgb(TrackBar4.Value, CInt(color_r.Text), CInt(color_g.Text), CInt(color_b.Text))
    End Sub


    'par couleur de fond d'écran
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ColorDialog1.FullOpen = True
        ColorDialog1.Color = Color.FromArgb(255, PictureBox5.BackColor)
        ColorDialog1.ShowDialog()
        PictureBox5.BackColor = ColorDialog1.Color
        ' The fenetre3 and bouton2 backgrounds get the opaque dialog colour; only PictureBox5 is
        ' rebuilt with TrackBar5's alpha afterwards.
        fenetre3.BackColor = ColorDialog1.Color
        bouton2.BackColor = ColorDialog1.Color
        TextBox9.Text = Chr(34) & ColorDialog1.Color.R & " " & ColorDialog1.Color.G & " " & ColorDialog1.Color.B & " "
        color_r.Text = PictureBox5.BackColor.R
        color_g.Text = PictureBox5.BackColor.G
        color_b.Text = PictureBox5.BackColor.B
        PictureBox5.BackColor = Color.FromArgb(TrackBar5.Value, CInt(color_r.Text), CInt(color_g.Text), CInt(color_b.Text))
    End Sub

    Private Sub TrackBar5_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar5.Scroll
        ' As with TrackBar4, this slider leaves fenetre3 and bouton2 alone and changes only the
        ' PictureBox5 swatch.
        TextBox10.Text = TrackBar5.Value.ToString() + Chr(34)
        If TrackBar5.Value < 175 Then
            Label5.Text = "Transparent"
            If TrackBar5.Value < 20 Then Label5.Text = "Invisible"

        ElseIf TrackBar5.Value > 174 Then
            Label5.Text = "Opaque"
        End If
        color_r.Text = PictureBox5.BackColor.R
        color_g.Text = PictureBox5.BackColor.G
        color_b.Text = PictureBox5.BackColor.B
        PictureBox5.BackColor = Color.FromArgb(TrackBar5.Value, CInt(color_r.Text), CInt(color_g.Text), CInt(color_b.Text))
    End Sub

    'couleur 6 g
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ColorDialog1.FullOpen = True
        ' Swatches 6 to 10 repeat the pattern of swatches 2 and 3: the dialog opens on the swatch
        ' colour with its alpha, and only the swatch and its text box are updated.
        ColorDialog1.Color = PictureBox6.BackColor
        ColorDialog1.ShowDialog()
        PictureBox6.BackColor = ColorDialog1.Color
        TextBox11.Text = Chr(34) & ColorDialog1.Color.R & " " & ColorDialog1.Color.G & " " & ColorDialog1.Color.B & " "
        color_r.Text = PictureBox6.BackColor.R
        color_g.Text = PictureBox6.BackColor.G
        color_b.Text = PictureBox6.BackColor.B
        PictureBox6.BackColor = Color.FromArgb(TrackBar6.Value, CInt(color_r.Text), CInt(color_g.Text), CInt(color_b.Text))
    End Sub

    Private Sub TrackBar6_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar6.Scroll
        TextBox12.Text = TrackBar6.Value.ToString() + Chr(34)
        If TrackBar6.Value < 175 Then
            Label6.Text = "Transparent"
            If TrackBar6.Value < 20 Then Label6.Text = "Invisible"

        ElseIf TrackBar6.Value > 174 Then
            Label6.Text = "Opaque"
        End If
        color_r.Text = PictureBox6.BackColor.R
        color_g.Text = PictureBox6.BackColor.G
        color_b.Text = PictureBox6.BackColor.B
        ' The alpha is replaced, not combined, because the channels were reread without it, so
        ' sliding back and forth is lossless.
        PictureBox6.BackColor = Color.FromArgb(TrackBar6.Value, CInt(color_r.Text), CInt(color_g.Text), CInt(color_b.Text))
    End Sub

    'couleur 7 e
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        ColorDialog1.FullOpen = True
        ColorDialog1.Color = PictureBox7.BackColor
        ColorDialog1.ShowDialog()
        PictureBox7.BackColor = ColorDialog1.Color
        TextBox13.Text = Chr(34) & ColorDialog1.Color.R & " " & ColorDialog1.Color.G & " " & ColorDialog1.Color.B & " "
        color_r.Text = PictureBox7.BackColor.R
        color_g.Text = PictureBox7.BackColor.G
        color_b.Text = PictureBox7.BackColor.B
        PictureBox7.BackColor = Color.FromArgb(TrackBar7.Value, CInt(color_r.Text), CInt(color_g.Text), CInt(color_b.Text))
    End Sub

    Private Sub TrackBar7_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar7.Scroll
        TextBox14.Text = TrackBar7.Value.ToString() + Chr(34)
        If TrackBar7.Value < 175 Then
            Label7.Text = "Transparent"
            If TrackBar7.Value < 20 Then Label7.Text = "Invisible"

        ElseIf TrackBar7.Value > 174 Then
            Label7.Text = "Opaque"
        End If
        color_r.Text = PictureBox7.BackColor.R
        color_g.Text = PictureBox7.BackColor.G
        color_b.Text = PictureBox7.BackColor.B
        PictureBox7.BackColor = Color.FromArgb(TrackBar7.Value, CInt(color_r.Text), CInt(color_g.Text), CInt(color_b.Text))
    End Sub

    ' couleur 8 e
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        ColorDialog1.FullOpen = True
        ColorDialog1.Color = PictureBox8.BackColor
        ColorDialog1.ShowDialog()
        PictureBox8.BackColor = ColorDialog1.Color
        TextBox15.Text = Chr(34) & ColorDialog1.Color.R & " " & ColorDialog1.Color.G & " " & ColorDialog1.Color.B & " "
        color_r.Text = PictureBox8.BackColor.R
        color_g.Text = PictureBox8.BackColor.G
        color_b.Text = PictureBox8.BackColor.B
        ' The dialog colour has its own alpha, but it is overwritten here with TrackBar8's value,
        ' so the slider alone decides transparency.
        PictureBox8.BackColor = Color.FromArgb(TrackBar8.Value, CInt(color_r.Text), CInt(color_g.Text), CInt(color_b.Text))
    End Sub

    Private Sub TrackBar8_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar8.Scroll
        TextBox16.Text = TrackBar8.Value.ToString() + Chr(34)
        If TrackBar8.Value < 175 Then
            Label8.Text = "Transparent"
            If TrackBar8.Value < 20 Then Label8.Text = "Invisible"

        ElseIf TrackBar8.Value > 174 Then
            Label8.Text = "Opaque"
        End If
        color_r.Text = PictureBox8.BackColor.R
        color_g.Text = PictureBox8.BackColor.G
        color_b.Text = PictureBox8.BackColor.B
        PictureBox8.BackColor = Color.FromArgb(TrackBar8.Value, CInt(color_r.Text), CInt(color_g.Text), CInt(color_b.Text))
    End Sub

    ' couleur 9 e
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        ColorDialog1.FullOpen = True
        ColorDialog1.Color = PictureBox9.BackColor
        ColorDialog1.ShowDialog()
        PictureBox9.BackColor = ColorDialog1.Color
        TextBox17.Text = Chr(34) & ColorDialog1.Color.R & " " & ColorDialog1.Color.G & " " & ColorDialog1.Color.B & " "
        color_r.Text = PictureBox9.BackColor.R
        color_g.Text = PictureBox9.BackColor.G
        color_b.Text = PictureBox9.BackColor.B
        ' CInt on the shared box could fail if the user had typed into color_r, color_g or
        ' color_b, since the text is written and read back within the same handler.
        PictureBox9.BackColor = Color.FromArgb(TrackBar9.Value, CInt(color_r.Text), CInt(color_g.Text), CInt(color_b.Text))
    End Sub

    Private Sub TrackBar9_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar9.Scroll
        TextBox18.Text = TrackBar9.Value.ToString() + Chr(34)
        If TrackBar9.Value < 175 Then
            Label9.Text = "Transparent"
            If TrackBar9.Value < 20 Then Label9.Text = "Invisible"

        ElseIf TrackBar9.Value > 174 Then
            Label9.Text = "Opaque"
        End If
        color_r.Text = PictureBox9.BackColor.R
        color_g.Text = PictureBox9.BackColor.G
        color_b.Text = PictureBox9.BackColor.B
        PictureBox9.BackColor = Color.FromArgb(TrackBar9.Value, CInt(color_r.Text), CInt(color_g.Text), CInt(color_b.Text))
    End Sub

    'couleur de police 10 e
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        ColorDialog1.FullOpen = True
        ColorDialog1.Color = PictureBox10.BackColor
        ColorDialog1.ShowDialog()
        PictureBox10.BackColor = ColorDialog1.Color
        TextBox19.Text = Chr(34) & ColorDialog1.Color.R & " " & ColorDialog1.Color.G & " " & ColorDialog1.Color.B & " "
        color_r.Text = PictureBox10.BackColor.R
        color_g.Text = PictureBox10.BackColor.G
        color_b.Text = PictureBox10.BackColor.B
        PictureBox10.BackColor = Color.FromArgb(TrackBar10.Value, CInt(color_r.Text), CInt(color_g.Text), CInt(color_b.Text))
    End Sub

    Private Sub TrackBar10_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar10.Scroll
        ' The same thresholds apply to all ten sliders; to change a band, each handler's 20 and
        ' 175 limits must be edited together, or labels will disagree between swatches.
        TextBox20.Text = TrackBar10.Value.ToString() + Chr(34)
        If TrackBar10.Value < 175 Then
            Label10.Text = "Transparent"
            If TrackBar10.Value < 20 Then Label10.Text = "Invisible"

        ElseIf TrackBar10.Value > 174 Then
            Label10.Text = "Opaque"
        End If
        color_r.Text = PictureBox10.BackColor.R
        color_g.Text = PictureBox10.BackColor.G
        color_b.Text = PictureBox10.BackColor.B
        ' This is the last rebuild of the ten; after it, color_r, color_g and color_b show
        ' PictureBox10's channels until another handler runs.
        PictureBox10.BackColor = Color.FromArgb(TrackBar10.Value, CInt(color_r.Text), CInt(color_g.Text), CInt(color_b.Text))
    End Sub



End Class
