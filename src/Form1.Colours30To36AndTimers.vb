' Event handlers for one window: seven colour pickers numbered 30 to 36, each a button, picture
' box and track bar, plus a folder chooser, a font chooser and some timer-driven animations. A
' colour button takes a colour from ColorDialog1, writes its R, G and B as text, then re-applies
' its track bar's value as alpha. The matching scroll handler reads R, G and B back from the
' picture box and changes only the alpha, and both pass through the shared color_r, color_g and
' color_b text. Increasevglb and Increasevglb2 hand control back and forth between Timer2 and
' Timer3 to spell out vglb's text one step per tick, while ShowWelcome and HideWelcome use Timer4
' and Timer5 to show Welcome for one second. The timer methods have no Handles clause and act only
' once attached to a Tick event with AddHandler.
Imports Microsoft.Win32
Imports System.IO.IsolatedStorage
Imports System.IO
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Seeds ColorDialog1 with PictureBox30's colour, alpha included, and uses whatever colour the
    ''' dialog holds afterwards. The picture box first takes that colour, then its R, G and B go as
    ''' text into color_r, color_g and color_b and back through FromArgb with TrackBar30's value as
    ''' alpha, so the slider's opacity survives a new pick.
    ''' </summary>
    Private Sub Button30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button30.Click
        ColorDialog1.FullOpen = True
        ColorDialog1.Color = PictureBox30.BackColor
        ColorDialog1.ShowDialog()
        PictureBox30.BackColor = ColorDialog1.Color
        ' An opening quote and each channel followed by a space: red 12, green 34, blue 56 gives
        ' "12 34 56 ". TrackBar30_Scroll writes the alpha and a closing quote into TextBox60, so
        ' side by side the two read as one quoted R G B A group.
        TextBox59.Text = """" & ColorDialog1.Color.R & " " & ColorDialog1.Color.G & " " & ColorDialog1.Color.B & " "
        color_r.Text = PictureBox30.BackColor.R
        color_g.Text = PictureBox30.BackColor.G
        color_b.Text = PictureBox30.BackColor.B
        ' The channel texts come from a Color and stay within 0 to 255, but FromArgb throws
        ' ArgumentException if the track bar's value falls outside that range.
        PictureBox30.BackColor = Color.FromArgb(TrackBar30.Value, color_r.Text, color_g.Text, color_b.Text)
    End Sub

    ''' <summary>
    ''' Labels the chosen alpha and applies it to PictureBox30 while keeping its red, green and
    ''' blue. Bands: below 20 is Invisible, 20 to 174 Transparent, 175 and up Opaque; so 19 gives
    ''' Invisible, 20 Transparent and 175 Opaque.
    ''' </summary>
    Private Sub TrackBar30_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar30.Scroll
        TextBox60.Text = TrackBar30.Value.ToString + """"

        If TrackBar30.Value < 175 Then
            Label30.Text = "Transparent"
            If TrackBar30.Value < 20 Then
                Label30.Text = "Invisible"
            End If
        ElseIf TrackBar30.Value > 174 Then
            Label30.Text = "Opaque"
        End If

        ' Channels are read from the picture box, not the dialog, so the colour last picked keeps
        ' its R, G and B. A Color with alpha 0 still carries them, so sliding up from zero brings
        ' back the same hue.
        color_r.Text = PictureBox30.BackColor.R
        color_g.Text = PictureBox30.BackColor.G
        color_b.Text = PictureBox30.BackColor.B

        PictureBox30.BackColor = Color.FromArgb(TrackBar30.Value, color_r.Text, color_g.Text, color_b.Text)
    End Sub

    Private Sub tbfont_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbfont.Click
        ' The dialog starts on a copy of tbfont4's font, which it disposes when another font is
        ' picked, instead of the font that it gave the other labels. If it is cancelled, the font
        ' that it shows is applied all the same.
        FontDialog1.Font = tbfont4.Font
        FontDialog1.ShowDialog()
        ' Only the family name is shown, not the size or style carried by the font that tbfont4
        ' receives.
        tbfont3.Text = FontDialog1.Font.Name
        tbfont4.Font = FontDialog1.Font
    End Sub

    Private Sub tbfont5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbfont5.Click
        ' Only the name text changes; tbfont4's font stays as it was, so name and sample can
        ' disagree afterwards.
        tbfont3.Text = "UiBold"
    End Sub

    ''' <summary>
    ''' Shows the chosen folder in compte and fichier and records it in VG_Log.log in the user's
    ''' roaming application-data folder.
    ''' </summary>
    Private Sub modifpath_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles modifpath.Click
        FolderBrowserDialog1.ShowDialog()
        compte.Text = FolderBrowserDialog1.SelectedPath

        Dim writerOUT As System.IO.StreamWriter
        ' This StreamWriter constructor overwrites an existing file, so afterwards the log holds
        ' just this one line; an empty SelectedPath still writes an empty line.
        writerOUT = New System.IO.StreamWriter(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\VG_Log.log")
        writerOUT.WriteLine(FolderBrowserDialog1.SelectedPath)
        writerOUT.Flush()
        writerOUT.Close()

        ' An empty path leaves fichier's text unchanged, though compte and the log have already
        ' taken the empty value above.
        If FolderBrowserDialog1.SelectedPath = "" Then
            fichier.Text = fichier.Text
        Else
            fichier.Text = "Dossier :   " & FolderBrowserDialog1.SelectedPath
        End If
    End Sub

    ''' <summary>
    ''' Advances ProgressBar1 by one per call and shows the value with a percent sign, which is a
    ''' true percentage only when the bar runs from 0 to 100. Increment stops at Maximum, and
    ''' reaching it stops Timer1; from 0 with Maximum 100 that takes 100 calls.
    ''' </summary>
    Public Sub IncreaseProgressBar(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ProgressBar1.Increment(1)
        pgrbarlb.Text = ProgressBar1.Value.ToString & "%"
        If ProgressBar1.Value = ProgressBar1.Maximum Then
            Timer1.Stop()
        End If
    End Sub

    ''' <summary>
    ''' Timer2's half of a typing loop for vglb: each call moves the text on one step and hands the
    ''' next step to Increasevglb2 on Timer3. Empty text or "VGUI Generator :" starts again at "V";
    ''' the other tests extend a partial word by a letter, or by a space and letter. Text matching
    ''' no test is left alone, and Timer2 keeps ticking with no effect.
    ''' </summary>
    Public Sub Increasevglb(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' These are separate Ifs, not ElseIf, so one call could take several steps; only one
        ' happens because no text written here matches a later test in this method, and any new
        ' step must keep that true.
        If vglb.Text = "" Then
            vglb.Text = "V"
            If vglb.Text = "V" Then
                ' Stopping Timer2 before starting Timer3 keeps only one of the pair running, so
                ' the label moves once per 150 ms.
                Timer2.Stop()
                Timer3.Interval = 150
                ' Removing before adding keeps repeated rounds from stacking Increasevglb2
                ' subscriptions on Timer3; RemoveHandler does nothing if the handler is not
                ' attached. Stacked subscriptions would push the text several steps per tick.
                RemoveHandler Timer3.Tick, AddressOf Increasevglb2
                AddHandler Timer3.Tick, AddressOf Increasevglb2
                Timer3.Start()
            End If
        End If
        If vglb.Text = "VGUI Generator :" Then
            vglb.Text = "V"
            If vglb.Text = "V" Then
                Timer2.Stop()
                Timer3.Interval = 150
                RemoveHandler Timer3.Tick, AddressOf Increasevglb2
                AddHandler Timer3.Tick, AddressOf Increasevglb2
                Timer3.Start()
            End If
        End If
        If vglb.Text = "VG" Then
            vglb.Text = "VGU"
            If vglb.Text = "VGU" Then
                Timer2.Stop()
                Timer3.Interval = 150
                RemoveHandler Timer3.Tick, AddressOf Increasevglb2
                AddHandler Timer3.Tick, AddressOf Increasevglb2
                Timer3.Start()
            End If
        End If
        If vglb.Text = "VGUI" Then
            vglb.Text = "VGUI G"
            If vglb.Text = "VGUI G" Then
                Timer2.Stop()
                Timer3.Interval = 150
                RemoveHandler Timer3.Tick, AddressOf Increasevglb2
                AddHandler Timer3.Tick, AddressOf Increasevglb2
                Timer3.Start()
            End If
        End If
        If vglb.Text = "VGUI Ge" Then
            vglb.Text = "VGUI Gen"
            If vglb.Text = "VGUI Gen" Then
                Timer2.Stop()
                Timer3.Interval = 150
                RemoveHandler Timer3.Tick, AddressOf Increasevglb2
                AddHandler Timer3.Tick, AddressOf Increasevglb2
                Timer3.Start()
            End If
        End If
        If vglb.Text = "VGUI Gene" Then
            vglb.Text = "VGUI Gener"
            If vglb.Text = "VGUI Gener" Then
                Timer2.Stop()
                Timer3.Interval = 150
                RemoveHandler Timer3.Tick, AddressOf Increasevglb2
                AddHandler Timer3.Tick, AddressOf Increasevglb2
                Timer3.Start()
            End If
        End If
        If vglb.Text = "VGUI Genera" Then
            vglb.Text = "VGUI Generat"
            If vglb.Text = "VGUI Generat" Then
                Timer2.Stop()
                Timer3.Interval = 150
                RemoveHandler Timer3.Tick, AddressOf Increasevglb2
                AddHandler Timer3.Tick, AddressOf Increasevglb2
                Timer3.Start()
            End If
        End If
        If vglb.Text = "VGUI Generato" Then
            vglb.Text = "VGUI Generator"
            If vglb.Text = "VGUI Generator" Then
                Timer2.Stop()
                ' The finished word gets a longer 500 ms before Increasevglb2 clears it.
                Timer3.Interval = 500
                RemoveHandler Timer3.Tick, AddressOf Increasevglb2
                AddHandler Timer3.Tick, AddressOf Increasevglb2
                Timer3.Start()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Timer3's half of the loop, taking each text left by Increasevglb one step further and
    ''' handing back to Timer2. A full cycle runs "" to "V" to "VG" and on to "VGUI Generator", then
    ''' back to "" here: 150 ms per step, 500 ms on the whole word and 400 ms on the blank label.
    ''' </summary>
    Public Sub Increasevglb2(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If vglb.Text = "V" Then
            vglb.Text = "VG"
            If vglb.Text = "VG" Then
                Timer3.Stop()
                Timer2.Interval = 150
                RemoveHandler Timer2.Tick, AddressOf Increasevglb
                AddHandler Timer2.Tick, AddressOf Increasevglb
                Timer2.Start()
            End If
        End If
        If vglb.Text = "VGU" Then
            vglb.Text = "VGUI"
            If vglb.Text = "VGUI" Then
                Timer3.Stop()
                Timer2.Interval = 150
                RemoveHandler Timer2.Tick, AddressOf Increasevglb
                AddHandler Timer2.Tick, AddressOf Increasevglb
                Timer2.Start()
            End If
        End If
        If vglb.Text = "VGUI G" Then
            vglb.Text = "VGUI Ge"
            If vglb.Text = "VGUI Ge" Then
                Timer3.Stop()
                Timer2.Interval = 150
                RemoveHandler Timer2.Tick, AddressOf Increasevglb
                AddHandler Timer2.Tick, AddressOf Increasevglb
                Timer2.Start()
            End If
        End If
        If vglb.Text = "VGUI Gen" Then
            vglb.Text = "VGUI Gene"
            If vglb.Text = "VGUI Gene" Then
                Timer3.Stop()
                Timer2.Interval = 150
                RemoveHandler Timer2.Tick, AddressOf Increasevglb
                AddHandler Timer2.Tick, AddressOf Increasevglb
                Timer2.Start()
            End If
        End If
        If vglb.Text = "VGUI Gener" Then
            vglb.Text = "VGUI Genera"
            If vglb.Text = "VGUI Genera" Then
                Timer3.Stop()
                Timer2.Interval = 150
                RemoveHandler Timer2.Tick, AddressOf Increasevglb
                AddHandler Timer2.Tick, AddressOf Increasevglb
                Timer2.Start()
            End If
        End If
        If vglb.Text = "VGUI Generat" Then
            vglb.Text = "VGUI Generato"
            If vglb.Text = "VGUI Generato" Then
                Timer3.Stop()
                Timer2.Interval = 150
                RemoveHandler Timer2.Tick, AddressOf Increasevglb
                AddHandler Timer2.Tick, AddressOf Increasevglb
                Timer2.Start()
            End If
        End If
        If vglb.Text = "VGUI Generator" Then
            ' Clearing the text restarts the cycle, as Increasevglb turns an empty label into "V";
            ' the 400 ms below is how long the label stays blank.
            vglb.Text = ""
            If vglb.Text = "" Then
                Timer3.Stop()
                Timer2.Interval = 400
                RemoveHandler Timer2.Tick, AddressOf Increasevglb
                AddHandler Timer2.Tick, AddressOf Increasevglb
                Timer2.Start()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Acts only while Welcome is hidden: it shows it, stops Timer4 and arms Timer5 so HideWelcome
    ''' hides it after 1000 ms. If Welcome is already visible, nothing happens and Timer4 keeps
    ''' running.
    ''' </summary>
    Public Sub ShowWelcome(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If Welcome.Visible = False Then
            Welcome.Visible = True
            If Welcome.Visible = True Then
                Timer4.Stop()
                Timer5.Interval = 1000
                ' No RemoveHandler comes first, so each showing adds one more HideWelcome
                ' subscription to Timer5; since HideWelcome only hides and stops, running it
                ' several times in one tick ends the same way.
                AddHandler Timer5.Tick, AddressOf HideWelcome
                Timer5.Start()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Timer4 is not restarted here, so Welcome shows again only after Timer4 is started once more.
    ''' </summary>
    Public Sub HideWelcome(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Welcome.Visible = False
        Timer5.Stop()
    End Sub

    ''' <summary>
    ''' Same flow as Button30_Click, but the dialog is seeded with an opaque copy of PictureBox31's
    ''' colour, since FromArgb(255, colour) keeps R, G and B and replaces only the alpha. texte2's
    ''' text colour takes the dialog colour before the alpha step, so it never receives TrackBar31's
    ''' alpha.
    ''' </summary>
    Private Sub Button31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button31.Click
        ColorDialog1.FullOpen = True
        ColorDialog1.Color = Color.FromArgb(255, PictureBox31.BackColor)
        ColorDialog1.ShowDialog()
        PictureBox31.BackColor = ColorDialog1.Color
        texte2.ForeColor = ColorDialog1.Color
        TextBox61.Text = """" & ColorDialog1.Color.R & " " & ColorDialog1.Color.G & " " & ColorDialog1.Color.B & " "
        color_r.Text = PictureBox31.BackColor.R
        color_g.Text = PictureBox31.BackColor.G
        color_b.Text = PictureBox31.BackColor.B
        PictureBox31.BackColor = Color.FromArgb(TrackBar31.Value, color_r.Text, color_g.Text, color_b.Text)
    End Sub

    ''' <summary>
    ''' Same bands and alpha update as TrackBar30_Scroll, for PictureBox31 and TextBox62; texte2's
    ''' colour is left as Button31_Click set it.
    ''' </summary>
    Private Sub TrackBar31_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar31.Scroll
        TextBox62.Text = TrackBar31.Value.ToString + """"

        If TrackBar31.Value < 175 Then
            Label31.Text = "Transparent"
            If TrackBar31.Value < 20 Then
                Label31.Text = "Invisible"
            End If
        ElseIf TrackBar31.Value > 174 Then
            Label31.Text = "Opaque"
        End If

        color_r.Text = PictureBox31.BackColor.R
        color_g.Text = PictureBox31.BackColor.G
        color_b.Text = PictureBox31.BackColor.B

        PictureBox31.BackColor = Color.FromArgb(TrackBar31.Value, color_r.Text, color_g.Text, color_b.Text)
    End Sub

    ''' <summary>
    ''' As Button31_Click, but the dialog colour goes to texte2's background rather than its text.
    ''' </summary>
    Private Sub Button32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button32.Click
        ColorDialog1.FullOpen = True
        ColorDialog1.Color = Color.FromArgb(255, PictureBox32.BackColor)
        ColorDialog1.ShowDialog()
        PictureBox32.BackColor = ColorDialog1.Color
        texte2.BackColor = ColorDialog1.Color
        TextBox63.Text = """" & ColorDialog1.Color.R & " " & ColorDialog1.Color.G & " " & ColorDialog1.Color.B & " "
        color_r.Text = PictureBox32.BackColor.R
        color_g.Text = PictureBox32.BackColor.G
        color_b.Text = PictureBox32.BackColor.B
        PictureBox32.BackColor = Color.FromArgb(TrackBar32.Value, color_r.Text, color_g.Text, color_b.Text)
    End Sub

    ''' <summary>
    ''' Same bands and alpha update as TrackBar30_Scroll, for PictureBox32; texte2's background is
    ''' not touched.
    ''' </summary>
    Private Sub TrackBar32_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar32.Scroll
        TextBox64.Text = TrackBar32.Value.ToString + """"

        If TrackBar32.Value < 175 Then
            Label32.Text = "Transparent"
            If TrackBar32.Value < 20 Then
                Label32.Text = "Invisible"
            End If
        ElseIf TrackBar32.Value > 174 Then
            Label32.Text = "Opaque"
        End If

        color_r.Text = PictureBox32.BackColor.R
        color_g.Text = PictureBox32.BackColor.G
        color_b.Text = PictureBox32.BackColor.B

        PictureBox32.BackColor = Color.FromArgb(TrackBar32.Value, color_r.Text, color_g.Text, color_b.Text)
    End Sub

    ''' <summary>
    ''' As Button31_Click, but for PictureBox33, and the dialog colour goes to texte1's text colour.
    ''' </summary>
    Private Sub Button33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button33.Click
        ColorDialog1.FullOpen = True
        ColorDialog1.Color = Color.FromArgb(255, PictureBox33.BackColor)
        ColorDialog1.ShowDialog()
        PictureBox33.BackColor = ColorDialog1.Color
        texte1.ForeColor = ColorDialog1.Color
        TextBox65.Text = """" & ColorDialog1.Color.R & " " & ColorDialog1.Color.G & " " & ColorDialog1.Color.B & " "
        color_r.Text = PictureBox33.BackColor.R
        color_g.Text = PictureBox33.BackColor.G
        color_b.Text = PictureBox33.BackColor.B
        PictureBox33.BackColor = Color.FromArgb(TrackBar33.Value, color_r.Text, color_g.Text, color_b.Text)
    End Sub

    ''' <summary>
    ''' Same bands and alpha update as TrackBar30_Scroll, applied only to PictureBox33.
    ''' </summary>
    Private Sub TrackBar33_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar33.Scroll
        TextBox66.Text = TrackBar33.Value.ToString + """"

        If TrackBar33.Value < 175 Then
            Label33.Text = "Transparent"
            If TrackBar33.Value < 20 Then
                Label33.Text = "Invisible"
            End If
        ElseIf TrackBar33.Value > 174 Then
            Label33.Text = "Opaque"
        End If

        color_r.Text = PictureBox33.BackColor.R
        color_g.Text = PictureBox33.BackColor.G
        color_b.Text = PictureBox33.BackColor.B

        PictureBox33.BackColor = Color.FromArgb(TrackBar33.Value, color_r.Text, color_g.Text, color_b.Text)
    End Sub

    ''' <summary>
    ''' As Button31_Click, but for PictureBox34, and the dialog colour goes to texte1's background.
    ''' </summary>
    Private Sub Button34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button34.Click
        ColorDialog1.FullOpen = True
        ColorDialog1.Color = Color.FromArgb(255, PictureBox34.BackColor)
        ColorDialog1.ShowDialog()
        PictureBox34.BackColor = ColorDialog1.Color
        texte1.BackColor = ColorDialog1.Color
        TextBox67.Text = """" & ColorDialog1.Color.R & " " & ColorDialog1.Color.G & " " & ColorDialog1.Color.B & " "
        color_r.Text = PictureBox34.BackColor.R
        color_g.Text = PictureBox34.BackColor.G
        color_b.Text = PictureBox34.BackColor.B
        PictureBox34.BackColor = Color.FromArgb(TrackBar34.Value, color_r.Text, color_g.Text, color_b.Text)
    End Sub

    ''' <summary>
    ''' Same bands and alpha update as TrackBar30_Scroll, applied only to PictureBox34.
    ''' </summary>
    Private Sub TrackBar34_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar34.Scroll
        TextBox68.Text = TrackBar34.Value.ToString + """"

        If TrackBar34.Value < 175 Then
            Label34.Text = "Transparent"
            If TrackBar34.Value < 20 Then
                Label34.Text = "Invisible"
            End If
        ElseIf TrackBar34.Value > 174 Then
            Label34.Text = "Opaque"
        End If

        color_r.Text = PictureBox34.BackColor.R
        color_g.Text = PictureBox34.BackColor.G
        color_b.Text = PictureBox34.BackColor.B

        PictureBox34.BackColor = Color.FromArgb(TrackBar34.Value, color_r.Text, color_g.Text, color_b.Text)
    End Sub

    ''' <summary>
    ''' Like Button30_Click, the seed keeps the picture box's current alpha, and no text control is
    ''' recoloured.
    ''' </summary>
    Private Sub Button35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button35.Click
        ColorDialog1.FullOpen = True
        ColorDialog1.Color = PictureBox35.BackColor
        ColorDialog1.ShowDialog()
        PictureBox35.BackColor = ColorDialog1.Color
        TextBox69.Text = """" & ColorDialog1.Color.R & " " & ColorDialog1.Color.G & " " & ColorDialog1.Color.B & " "
        color_r.Text = PictureBox35.BackColor.R
        color_g.Text = PictureBox35.BackColor.G
        color_b.Text = PictureBox35.BackColor.B
        PictureBox35.BackColor = Color.FromArgb(TrackBar35.Value, color_r.Text, color_g.Text, color_b.Text)
    End Sub

    ''' <summary>
    ''' Same bands and alpha update as TrackBar30_Scroll, for PictureBox35 and TextBox70.
    ''' </summary>
    Private Sub TrackBar35_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar35.Scroll
        TextBox70.Text = TrackBar35.Value.ToString + """"

        If TrackBar35.Value < 175 Then
            Label35.Text = "Transparent"
            If TrackBar35.Value < 20 Then
                Label35.Text = "Invisible"
            End If
        ElseIf TrackBar35.Value > 174 Then
            Label35.Text = "Opaque"
        End If

        color_r.Text = PictureBox35.BackColor.R
        color_g.Text = PictureBox35.BackColor.G
        color_b.Text = PictureBox35.BackColor.B

        PictureBox35.BackColor = Color.FromArgb(TrackBar35.Value, color_r.Text, color_g.Text, color_b.Text)
    End Sub

    ''' <summary>
    ''' Like Button30_Click, for PictureBox36, writing its channel text into TextBox71.
    ''' </summary>
    Private Sub Button36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button36.Click
        ColorDialog1.FullOpen = True
        ColorDialog1.Color = PictureBox36.BackColor
        ColorDialog1.ShowDialog()
        PictureBox36.BackColor = ColorDialog1.Color
        TextBox71.Text = """" & ColorDialog1.Color.R & " " & ColorDialog1.Color.G & " " & ColorDialog1.Color.B & " "
        color_r.Text = PictureBox36.BackColor.R
        color_g.Text = PictureBox36.BackColor.G
        color_b.Text = PictureBox36.BackColor.B
        PictureBox36.BackColor = Color.FromArgb(TrackBar36.Value, color_r.Text, color_g.Text, color_b.Text)
    End Sub

    ''' <summary>
    ''' Same bands and alpha update as TrackBar30_Scroll, for PictureBox36 and TextBox72.
    ''' </summary>
    Private Sub TrackBar36_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar36.Scroll
        TextBox72.Text = TrackBar36.Value.ToString + """"

        If TrackBar36.Value < 175 Then
            Label36.Text = "Transparent"
            If TrackBar36.Value < 20 Then
                Label36.Text = "Invisible"
            End If
        ElseIf TrackBar36.Value > 174 Then
            Label36.Text = "Opaque"
        End If

        ' All seven pickers share color_r, color_g and color_b, which keep whatever the last
        ' handler wrote; each handler writes them just before reading them, so none relies on
        ' another's values.
        color_r.Text = PictureBox36.BackColor.R
        color_g.Text = PictureBox36.BackColor.G
        color_b.Text = PictureBox36.BackColor.B

        PictureBox36.BackColor = Color.FromArgb(TrackBar36.Value, color_r.Text, color_g.Text, color_b.Text)
    End Sub

End Class
