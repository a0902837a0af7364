' Keeps ten colour swatches, PictureBox20 to PictureBox29, each paired with a trackbar that sets
' its alpha; swatches 21 to 29 also have a button that picks RGB through the shared ColorDialog1.
' A button click seeds the dialog from its swatch, applies the pick to the swatch and to some
' preview controls, and writes the quoted RGB numbers into one text box. A trackbar scroll writes
' its value into the next text box, labels it Invisible, Transparent or Opaque, and rebuilds the
' swatch colour with that alpha. Both paths pass the swatch components through the shared color_r,
' color_g and color_b text boxes before calling Color.FromArgb.
Imports System.Drawing.Drawing2D
Imports Microsoft.Win32

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rebuilds PictureBox20's colour with the trackbar value as alpha, keeping its R, G and B.
    ''' </summary>
    Private Sub TrackBar20_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar20.Scroll
        ' Chr(34) is a double quote, so a value of 200 gives the text 200 followed by a closing
        ' quote; in the button handlers the quote comes first, before the RGB numbers.
        TextBox40.Text = (TrackBar20.Value.ToString + Chr(34))
        ' Thresholds: 0 to 19 reads Invisible, 20 to 174 Transparent, 175 and up Opaque; a value
        ' of 19 first sets Transparent, then the inner test overwrites it with Invisible.
        If TrackBar20.Value < 175 Then
            Label20.Text = ("Transparent")
            If TrackBar20.Value < 20 Then
                Label20.Text = ("Invisible")
            End If
        ElseIf TrackBar20.Value > 174 Then
            Label20.Text = ("Opaque")
        End If
        ' The Byte components become text by implicit conversion and are read back with CInt;
        ' every handler here uses the same three text boxes, so after any event they hold the
        ' last-edited swatch's components.
        color_r.Text = PictureBox20.BackColor.R
        color_g.Text = PictureBox20.BackColor.G
        color_b.Text = PictureBox20.BackColor.B
        ' Color.FromArgb accepts each argument only from 0 to 255 and throws outside it, so the
        ' trackbar's range has to stay within that.
        PictureBox20.BackColor = Color.FromArgb(TrackBar20.Value, CInt(color_r.Text), CInt(color_g.Text), CInt(color_b.Text))
    End Sub

    ''' <summary>
    ''' Picks the RGB of PictureBox21 and of the preview controls that share that colour.
    ''' </summary>
    Private Sub Button21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button21.Click
        ColorDialog1.FullOpen = True
        ' Forcing alpha to 255 seeds the dialog with the swatch's RGB without its current
        ' transparency.
        ColorDialog1.Color = Color.FromArgb(255, PictureBox21.BackColor)
        ColorDialog1.ShowDialog()
        ' The swatch takes the dialog colour as returned; the last step of this handler puts the
        ' trackbar alpha back.
        PictureBox21.BackColor = ColorDialog1.Color
        ' Preview controls get the picked colour without the trackbar alpha; texte19 and fenetre21
        ' are also painted by Button24 and Button27, so whichever was clicked last shows.
        fenetre2.BackColor = ColorDialog1.Color
        texte2.BackColor = ColorDialog1.Color
        boutonradio2.BackColor = ColorDialog1.Color
        texte13.BackColor = ColorDialog1.Color
        boutonradio1.BackColor = ColorDialog1.Color
        texte19.BackColor = ColorDialog1.Color
        texte20.BackColor = ColorDialog1.Color
        boutoncocher1.BackColor = ColorDialog1.Color
        fenetre21.BackColor = ColorDialog1.Color
        ' Writes an opening quote, then R, G and B each followed by a space, so a pick of (10, 20,
        ' 30) gives a quote, then 10 20 30 and a trailing space; the TrackBar21 handler writes the
        ' alpha and the closing quote into TextBox42.
        TextBox41.Text = (Chr(34) + ColorDialog1.Color.R.ToString + " " + ColorDialog1.Color.G.ToString + " " + ColorDialog1.Color.B.ToString + " ")
        color_r.Text = PictureBox21.BackColor.R
        color_g.Text = PictureBox21.BackColor.G
        color_b.Text = PictureBox21.BackColor.B
        ' Worked case: with the trackbar at 100 and a pick of (10, 20, 30), the swatch ends at
        ' ARGB (100, 10, 20, 30).
        PictureBox21.BackColor = Color.FromArgb(TrackBar21.Value, CInt(color_r.Text), CInt(color_g.Text), CInt(color_b.Text))
    End Sub

    ''' <summary>
    ''' Same scheme as TrackBar20_Scroll, writing to TextBox42 and Label21 and keeping the RGB last
    ''' chosen through Button21.
    ''' </summary>
    Private Sub TrackBar21_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar21.Scroll
        TextBox42.Text = (TrackBar21.Value.ToString + Chr(34))
        If TrackBar21.Value < 175 Then
            Label21.Text = ("Transparent")
            If TrackBar21.Value < 20 Then
                Label21.Text = ("Invisible")
            End If
        ElseIf TrackBar21.Value > 174 Then
            Label21.Text = ("Opaque")
        End If
        ' Reading the components back from the swatch itself means an alpha change never alters
        ' its RGB.
        color_r.Text = PictureBox21.BackColor.R
        color_g.Text = PictureBox21.BackColor.G
        color_b.Text = PictureBox21.BackColor.B
        PictureBox21.BackColor = Color.FromArgb(TrackBar21.Value, CInt(color_r.Text), CInt(color_g.Text), CInt(color_b.Text))
    End Sub

    ''' <summary>
    ''' Button22 drives fenetre1, texte1, texte10, texte26 and fenetre23 along with its swatch.
    ''' </summary>
    Private Sub Button22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button22.Click
        ColorDialog1.FullOpen = True
        ColorDialog1.Color = Color.FromArgb(255, PictureBox22.BackColor)
        ColorDialog1.ShowDialog()
        PictureBox22.BackColor = ColorDialog1.Color
        ' texte26 and fenetre23 also get their background from Button26 and Button28, so the last
        ' of those clicks decides what they show.
        fenetre1.BackColor = ColorDialog1.Color
        texte1.BackColor = ColorDialog1.Color
        texte10.BackColor = ColorDialog1.Color
        texte26.BackColor = ColorDialog1.Color
        fenetre23.BackColor = ColorDialog1.Color
        ' TextBox43 holds the RGB part of this swatch's value; TextBox44 holds the alpha part.
        TextBox43.Text = (Chr(34) + ColorDialog1.Color.R.ToString + " " + ColorDialog1.Color.G.ToString + " " + ColorDialog1.Color.B.ToString + " ")
        color_r.Text = PictureBox22.BackColor.R
        color_g.Text = PictureBox22.BackColor.G
        color_b.Text = PictureBox22.BackColor.B
        PictureBox22.BackColor = Color.FromArgb(TrackBar22.Value, CInt(color_r.Text), CInt(color_g.Text), CInt(color_b.Text))
    End Sub

    ''' <summary>
    ''' Alpha for PictureBox22, with the same thresholds as the other trackbars.
    ''' </summary>
    Private Sub TrackBar22_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar22.Scroll
        TextBox44.Text = (TrackBar22.Value.ToString + Chr(34))
        If TrackBar22.Value < 175 Then
            Label22.Text = ("Transparent")
            If TrackBar22.Value < 20 Then
                Label22.Text = ("Invisible")
            End If
        ElseIf TrackBar22.Value > 174 Then
            Label22.Text = ("Opaque")
        End If
        color_r.Text = PictureBox22.BackColor.R
        color_g.Text = PictureBox22.BackColor.G
        color_b.Text = PictureBox22.BackColor.B
        PictureBox22.BackColor = Color.FromArgb(TrackBar22.Value, CInt(color_r.Text), CInt(color_g.Text), CInt(color_b.Text))
    End Sub

    ''' <summary>
    ''' Button23 sets the text colour (ForeColor) of texte19, while Button21 and Button24 set its
    ''' background.
    ''' </summary>
    Private Sub Button23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button23.Click
        ColorDialog1.FullOpen = True
        ColorDialog1.Color = Color.FromArgb(255, PictureBox23.BackColor)
        ColorDialog1.ShowDialog()
        PictureBox23.BackColor = ColorDialog1.Color
        texte19.ForeColor = ColorDialog1.Color
        TextBox45.Text = (Chr(34) + ColorDialog1.Color.R.ToString + " " + ColorDialog1.Color.G.ToString + " " + ColorDialog1.Color.B.ToString + " ")
        color_r.Text = PictureBox23.BackColor.R
        color_g.Text = PictureBox23.BackColor.G
        color_b.Text = PictureBox23.BackColor.B
        ' Only the swatch gets TrackBar23's alpha; texte19's ForeColor keeps the colour as the
        ' dialog returned it.
        PictureBox23.BackColor = Color.FromArgb(TrackBar23.Value, CInt(color_r.Text), CInt(color_g.Text), CInt(color_b.Text))
    End Sub

    ''' <summary>
    ''' Alpha for PictureBox23, reported in TextBox46 and Label23.
    ''' </summary>
    Private Sub TrackBar23_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar23.Scroll
        TextBox46.Text = (TrackBar23.Value.ToString + Chr(34))
        If TrackBar23.Value < 175 Then
            Label23.Text = ("Transparent")
            If TrackBar23.Value < 20 Then
                Label23.Text = ("Invisible")
            End If
        ElseIf TrackBar23.Value > 174 Then
            Label23.Text = ("Opaque")
        End If
        color_r.Text = PictureBox23.BackColor.R
        color_g.Text = PictureBox23.BackColor.G
        color_b.Text = PictureBox23.BackColor.B
        PictureBox23.BackColor = Color.FromArgb(TrackBar23.Value, CInt(color_r.Text), CInt(color_g.Text), CInt(color_b.Text))
    End Sub

    ''' <summary>
    ''' Button24 paints texte19's background, the same property Button21 sets.
    ''' </summary>
    Private Sub Button24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button24.Click
        ColorDialog1.FullOpen = True
        ColorDialog1.Color = Color.FromArgb(255, PictureBox24.BackColor)
        ColorDialog1.ShowDialog()
        PictureBox24.BackColor = ColorDialog1.Color
        texte19.BackColor = ColorDialog1.Color
        TextBox47.Text = (Chr(34) + ColorDialog1.Color.R.ToString + " " + ColorDialog1.Color.G.ToString + " " + ColorDialog1.Color.B.ToString + " ")
        color_r.Text = PictureBox24.BackColor.R
        color_g.Text = PictureBox24.BackColor.G
        color_b.Text = PictureBox24.BackColor.B
        PictureBox24.BackColor = Color.FromArgb(TrackBar24.Value, CInt(color_r.Text), CInt(color_g.Text), CInt(color_b.Text))
    End Sub

    ''' <summary>
    ''' Alpha for PictureBox24; at 175 the label flips from Transparent to Opaque.
    ''' </summary>
    Private Sub TrackBar24_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar24.Scroll
        TextBox48.Text = (TrackBar24.Value.ToString + Chr(34))
        If TrackBar24.Value < 175 Then
            Label24.Text = ("Transparent")
            If TrackBar24.Value < 20 Then
                Label24.Text = ("Invisible")
            End If
        ElseIf TrackBar24.Value > 174 Then
            Label24.Text = ("Opaque")
        End If
        color_r.Text = PictureBox24.BackColor.R
        color_g.Text = PictureBox24.BackColor.G
        color_b.Text = PictureBox24.BackColor.B
        PictureBox24.BackColor = Color.FromArgb(TrackBar24.Value, CInt(color_r.Text), CInt(color_g.Text), CInt(color_b.Text))
    End Sub

    ''' <summary>
    ''' Button25 sets the text colour of texte26; Button22 and Button26 set its background.
    ''' </summary>
    Private Sub Button25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button25.Click
        ColorDialog1.FullOpen = True
        ColorDialog1.Color = Color.FromArgb(255, PictureBox25.BackColor)
        ColorDialog1.ShowDialog()
        PictureBox25.BackColor = ColorDialog1.Color
        texte26.ForeColor = ColorDialog1.Color
        TextBox49.Text = (Chr(34) + ColorDialog1.Color.R.ToString + " " + ColorDialog1.Color.G.ToString + " " + ColorDialog1.Color.B.ToString + " ")
        color_r.Text = PictureBox25.BackColor.R
        color_g.Text = PictureBox25.BackColor.G
        color_b.Text = PictureBox25.BackColor.B
        PictureBox25.BackColor = Color.FromArgb(TrackBar25.Value, CInt(color_r.Text), CInt(color_g.Text), CInt(color_b.Text))
    End Sub

    ''' <summary>
    ''' Alpha for PictureBox25, reported in TextBox50 and Label25.
    ''' </summary>
    Private Sub TrackBar25_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar25.Scroll
        TextBox50.Text = (TrackBar25.Value.ToString + Chr(34))
        If TrackBar25.Value < 175 Then
            Label25.Text = ("Transparent")
            If TrackBar25.Value < 20 Then
                Label25.Text = ("Invisible")
            End If
        ElseIf TrackBar25.Value > 174 Then
            Label25.Text = ("Opaque")
        End If
        color_r.Text = PictureBox25.BackColor.R
        color_g.Text = PictureBox25.BackColor.G
        color_b.Text = PictureBox25.BackColor.B
        PictureBox25.BackColor = Color.FromArgb(TrackBar25.Value, CInt(color_r.Text), CInt(color_g.Text), CInt(color_b.Text))
    End Sub

    ''' <summary>
    ''' Button26 paints texte26's background, a property Button22 also sets.
    ''' </summary>
    Private Sub Button26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button26.Click
        ColorDialog1.FullOpen = True
        ColorDialog1.Color = Color.FromArgb(255, PictureBox26.BackColor)
        ColorDialog1.ShowDialog()
        PictureBox26.BackColor = ColorDialog1.Color
        texte26.BackColor = ColorDialog1.Color
        TextBox51.Text = (Chr(34) + ColorDialog1.Color.R.ToString + " " + ColorDialog1.Color.G.ToString + " " + ColorDialog1.Color.B.ToString + " ")
        color_r.Text = PictureBox26.BackColor.R
        color_g.Text = PictureBox26.BackColor.G
        color_b.Text = PictureBox26.BackColor.B
        PictureBox26.BackColor = Color.FromArgb(TrackBar26.Value, CInt(color_r.Text), CInt(color_g.Text), CInt(color_b.Text))
    End Sub

    ''' <summary>
    ''' Alpha for PictureBox26; 20 is the lowest value that reads Transparent instead of Invisible.
    ''' </summary>
    Private Sub TrackBar26_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar26.Scroll
        TextBox52.Text = (TrackBar26.Value.ToString + Chr(34))
        If TrackBar26.Value < 175 Then
            Label26.Text = ("Transparent")
            If TrackBar26.Value < 20 Then
                Label26.Text = ("Invisible")
            End If
        ElseIf TrackBar26.Value > 174 Then
            Label26.Text = ("Opaque")
        End If
        color_r.Text = PictureBox26.BackColor.R
        color_g.Text = PictureBox26.BackColor.G
        color_b.Text = PictureBox26.BackColor.B
        PictureBox26.BackColor = Color.FromArgb(TrackBar26.Value, CInt(color_r.Text), CInt(color_g.Text), CInt(color_b.Text))
    End Sub

    ''' <summary>
    ''' Button27 paints fenetre21's background, which Button21 also sets.
    ''' </summary>
    Private Sub Button27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button27.Click
        ColorDialog1.FullOpen = True
        ColorDialog1.Color = Color.FromArgb(255, PictureBox27.BackColor)
        ColorDialog1.ShowDialog()
        PictureBox27.BackColor = ColorDialog1.Color
        fenetre21.BackColor = ColorDialog1.Color
        TextBox53.Text = (Chr(34) + ColorDialog1.Color.R.ToString + " " + ColorDialog1.Color.G.ToString + " " + ColorDialog1.Color.B.ToString + " ")
        color_r.Text = PictureBox27.BackColor.R
        color_g.Text = PictureBox27.BackColor.G
        color_b.Text = PictureBox27.BackColor.B
        PictureBox27.BackColor = Color.FromArgb(TrackBar27.Value, CInt(color_r.Text), CInt(color_g.Text), CInt(color_b.Text))
    End Sub

    ''' <summary>
    ''' Alpha for PictureBox27, reported in TextBox54 and Label27.
    ''' </summary>
    Private Sub TrackBar27_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar27.Scroll
        TextBox54.Text = (TrackBar27.Value.ToString + Chr(34))
        If TrackBar27.Value < 175 Then
            Label27.Text = ("Transparent")
            If TrackBar27.Value < 20 Then
                Label27.Text = ("Invisible")
            End If
        ElseIf TrackBar27.Value > 174 Then
            Label27.Text = ("Opaque")
        End If
        color_r.Text = PictureBox27.BackColor.R
        color_g.Text = PictureBox27.BackColor.G
        color_b.Text = PictureBox27.BackColor.B
        PictureBox27.BackColor = Color.FromArgb(TrackBar27.Value, CInt(color_r.Text), CInt(color_g.Text), CInt(color_b.Text))
    End Sub

    ''' <summary>
    ''' Button28 paints fenetre23's background, which Button22 also sets.
    ''' </summary>
    Private Sub Button28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button28.Click
        ColorDialog1.FullOpen = True
        ColorDialog1.Color = Color.FromArgb(255, PictureBox28.BackColor)
        ColorDialog1.ShowDialog()
        PictureBox28.BackColor = ColorDialog1.Color
        fenetre23.BackColor = ColorDialog1.Color
        TextBox55.Text = (Chr(34) + ColorDialog1.Color.R.ToString + " " + ColorDialog1.Color.G.ToString + " " + ColorDialog1.Color.B.ToString + " ")
        color_r.Text = PictureBox28.BackColor.R
        color_g.Text = PictureBox28.BackColor.G
        color_b.Text = PictureBox28.BackColor.B
        PictureBox28.BackColor = Color.FromArgb(TrackBar28.Value, CInt(color_r.Text), CInt(color_g.Text), CInt(color_b.Text))
    End Sub

    ''' <summary>
    ''' Alpha for PictureBox28, reported in TextBox56 and Label28.
    ''' </summary>
    Private Sub TrackBar28_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar28.Scroll
        TextBox56.Text = (TrackBar28.Value.ToString + Chr(34))
        If TrackBar28.Value < 175 Then
            Label28.Text = ("Transparent")
            If TrackBar28.Value < 20 Then
                Label28.Text = ("Invisible")
            End If
        ElseIf TrackBar28.Value > 174 Then
            Label28.Text = ("Opaque")
        End If
        color_r.Text = PictureBox28.BackColor.R
        color_g.Text = PictureBox28.BackColor.G
        color_b.Text = PictureBox28.BackColor.B
        PictureBox28.BackColor = Color.FromArgb(TrackBar28.Value, CInt(color_r.Text), CInt(color_g.Text), CInt(color_b.Text))
    End Sub

    ''' <summary>
    ''' Unlike Buttons 21 to 28, this handler updates only its own swatch and text box, with no
    ''' preview controls.
    ''' </summary>
    Private Sub Button29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button29.Click
        ColorDialog1.FullOpen = True
        ' The swatch colour is passed with its alpha intact, whereas the other buttons force alpha
        ' to 255 first.
        ColorDialog1.Color = PictureBox29.BackColor
        ColorDialog1.ShowDialog()
        PictureBox29.BackColor = ColorDialog1.Color
        TextBox57.Text = (Chr(34) + ColorDialog1.Color.R.ToString + " " + ColorDialog1.Color.G.ToString + " " + ColorDialog1.Color.B.ToString + " ")
        color_r.Text = PictureBox29.BackColor.R
        color_g.Text = PictureBox29.BackColor.G
        color_b.Text = PictureBox29.BackColor.B
        ' The trackbar value replaces whatever alpha the dialog colour carried.
        PictureBox29.BackColor = Color.FromArgb(TrackBar29.Value, CInt(color_r.Text), CInt(color_g.Text), CInt(color_b.Text))
    End Sub

    ''' <summary>
    ''' Alpha for PictureBox29, the last swatch, reported in TextBox58 and Label29.
    ''' </summary>
    Private Sub TrackBar29_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar29.Scroll
        TextBox58.Text = (TrackBar29.Value.ToString + Chr(34))
        If TrackBar29.Value < 175 Then
            Label29.Text = ("Transparent")
            If TrackBar29.Value < 20 Then
                Label29.Text = ("Invisible")
            End If
        ElseIf TrackBar29.Value > 174 Then
            Label29.Text = ("Opaque")
        End If
        color_r.Text = PictureBox29.BackColor.R
        color_g.Text = PictureBox29.BackColor.G
        color_b.Text = PictureBox29.BackColor.B
        ' Color is an immutable structure, so as in every handler here a new Color is built from
        ' the text round-trip and assigned, rather than BackColor being edited in place.
        PictureBox29.BackColor = Color.FromArgb(TrackBar29.Value, CInt(color_r.Text), CInt(color_g.Text), CInt(color_b.Text))
    End Sub

End Class
