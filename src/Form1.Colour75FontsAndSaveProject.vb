' Sets a colour swatch's RGB and transparency, applies fonts to several text controls, and saves
' the form's state to a text file. Button75_Click and TrackBar75_Scroll both rebuild
' PictureBox75's colour from its current RGB channels, copied through color_r, color_g and
' color_b, plus TrackBar75 as alpha, so a new colour keeps the chosen transparency and a new
' transparency keeps the colour. The font handlers share FontDialog1 and either copy its result to
' their controls or build fixed bold fonts. The TextChanged handlers clear any entry that is not
' numeric. saveall_Click writes one value per line in a fixed order of 309 lines, and that order
' is the whole file format.
Imports System.IO
Partial Public Class Form1
    Inherits Form

    Private Sub Button75_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button75.Click

        ' FullOpen opens the dialog with its custom-colour section already expanded.
        ColorDialog1.FullOpen = True

        ' The dialog opens on the swatch's colour. ShowDialog's result is not checked, so the
        ' lines below also run after Cancel, using whatever Color the dialog still holds.
        ColorDialog1.Color = PictureBox75.BackColor
        ColorDialog1.ShowDialog()

        ' Any alpha in the dialog's colour lasts only until the swatch is rebuilt below with the
        ' trackbar's alpha.
        PictureBox75.BackColor = ColorDialog1.Color
        ' TextBox149 gets an opening double quote, then each channel followed by a space. For
        ' (255, 128, 0) it holds "255 128 0 , and TextBox150, which TrackBar75_Scroll fills with
        ' the alpha and a closing quote, completes it as 200".
        TextBox149.Text = Chr(34) & ColorDialog1.Color.R & " " & ColorDialog1.Color.G & " " & ColorDialog1.Color.B & " "
        ' The channels are copied into text boxes and then passed back to Color.FromArgb as
        ' strings, which Visual Basic converts to integers. Because each channel is a byte, the
        ' values always lie between 0 and 255.
        color_r.Text = PictureBox75.BackColor.R
        color_g.Text = PictureBox75.BackColor.G
        color_b.Text = PictureBox75.BackColor.B

        ' TrackBar75.Value becomes the alpha. Color.FromArgb throws if any argument is outside 0
        ' to 255, so the trackbar's range must stay inside that.
        PictureBox75.BackColor = Color.FromArgb(TrackBar75.Value, color_r.Text, color_g.Text, color_b.Text)

    End Sub

    Private Sub TrackBar75_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBar75.Scroll
        ' For a value of 200 this gives 200", the closing half of the quoted string that
        ' Button75_Click begins in TextBox149.
        TextBox150.Text = TrackBar75.Value.ToString & Chr(34)
        ' The label bands are: 0 to 19 is Invisible, 20 to 174 is Transparent, and 175 and up is
        ' Opaque. For example, 10 gives Invisible and 100 gives Transparent. For integers the
        ' ElseIf is the exact complement of this test, so the label is set on every scroll.
        If TrackBar75.Value < 175 Then
            Label75.Text = "Transparent"

            If TrackBar75.Value < 20 Then
                Label75.Text = "Invisible"
            End If
        ElseIf TrackBar75.Value > 174 Then
            Label75.Text = "Opaque"
        End If

        ' Reading back the swatch's current RGB means only the alpha changes. With a swatch at
        ' (255, 128, 0) and the trackbar moved to 50, the result is ARGB (50, 255, 128, 0).
        color_r.Text = PictureBox75.BackColor.R
        color_g.Text = PictureBox75.BackColor.G
        color_b.Text = PictureBox75.BackColor.B

        PictureBox75.BackColor = Color.FromArgb(TrackBar75.Value, color_r.Text, color_g.Text, color_b.Text)
    End Sub

    Private Sub tb2font_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb2font.Click

        ' ShowEffects False hides the strikeout, underline and colour options, and
        ' AllowScriptChange False locks the script list. These settings stay on the shared dialog
        ' for tb3font_Click as well.
        FontDialog1.ShowEffects = False
        FontDialog1.AllowScriptChange = False
        ' The dialog starts on texte16's font, so after Cancel it returns that same font and the
        ' lines below reapply it.
        FontDialog1.Font = texte16.Font
        FontDialog1.ShowDialog()
        ' tb2font3 gets the face name, which saveall_Click writes out as the second font line.
        tb2font3.Text = FontDialog1.Font.Name
        ' All three controls receive the same Font object that the dialog returns, not separate
        ' copies.
        tb2font4.Font = FontDialog1.Font
        texte16.Font = FontDialog1.Font
        texte12.Font = FontDialog1.Font


    End Sub

    Private Sub tb2font5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb2font5.Click
        ' This resets to a fixed face, bold, at tb2font07.Value points. Each control gets its own
        ' new Font object built from the same three arguments.
        tb2font3.Text = "Verdana"
        texte16.Font = New Font(tb2font3.Text, tb2font07.Value, FontStyle.Bold)
        texte12.Font = New Font(tb2font3.Text, tb2font07.Value, FontStyle.Bold)
        tb2font4.Font = New Font(tb2font3.Text, tb2font07.Value, FontStyle.Bold)
    End Sub

    Private Sub tb3font_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb3font.Click
        ' FontDialog1 is shared with tb2font_Click, so ShowEffects and AllowScriptChange stay False
        ' once that handler has run. It starts on a copy of tb3font4's font, which it disposes when
        ' another font is picked, instead of the font that it gave the other labels.
        FontDialog1.Font = tb3font4.Font
        FontDialog1.ShowDialog()
        ' Only tb3font3 and tb3font4 change here, unlike tb2font_Click, which updates four
        ' controls.
        tb3font3.Text = FontDialog1.Font.Name
        tb3font4.Font = FontDialog1.Font
    End Sub

    Private Sub tb3font5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb3font5.Click
        ' Only the name text is reset. tb3font4 keeps whatever font it already had, and
        ' saveall_Click saves this text as the third font line.
        tb3font3.Text = "Lucida Console"

    End Sub

    Private Sub tb2font7_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb2font7.TextChanged
        If Not IsNumeric(tb2font7.Text) Then
            ' Clearing re-enters this handler with an empty string, and the check below then skips
            ' the font change, as it does for a size of 0 or less, which New Font refuses.
            tb2font7.Clear()
        End If
        ' Val reads only the leading digits and uses "." as the decimal point, while IsNumeric and
        ' CSng follow the current culture. With a culture that uses a comma, "1,5" passes
        ' IsNumeric, and Val gives 1, so the font is applied at CSng's 1.5.
        If Val(tb2font7.Text) <= 0 Then
        Else
            ' The face comes from texte16's own current font, so a face picked through the dialog
            ' is kept and only the size changes, always bold. For example, "14" gives texte16's
            ' face, 14 pt, bold.
            texte16.Font = New Font(texte16.Font.Name, CSng(tb2font7.Text), FontStyle.Bold)

        End If
    End Sub

    'ne laisse pas d'autres caractères que des chiffres dans le textbox
    Private Sub tb2font9_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb2font9.TextChanged
        ' IsNumeric accepts signs, decimal separators and surrounding spaces, so "-2.5" stays. Any
        ' other character wipes the whole entry, so "12a" becomes empty. Clearing empty text does
        ' not raise TextChanged again, so this handler fires itself only once.
        If Not IsNumeric(tb2font9.Text) Then
            tb2font9.Clear()
        End If

    End Sub

    Private Sub tb3font7_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb3font7.TextChanged
        ' A non-numeric entry is cleared here. The re-entered call sees empty text, which fails
        ' IsNumeric but is already empty, and Val gives 0, which passes the range test below.
        If Not IsNumeric(tb3font7.Text) Then
            tb3font7.Clear()
        End If

        ' The zero test compares text, so it matches only exactly "0". The upper bound uses Val,
        ' so "40" stays and "41" becomes "1". Setting "1" re-enters the handler, passes both tests
        ' and stops. Visual Basic's Or evaluates both sides.
        If tb3font7.Text = "0" Or Val(tb3font7.Text) > 40 Then
            tb3font7.Text = "1"
            ' Selecting the replaced "1" means the next keystroke overwrites it instead of
            ' appending to it.
            tb3font7.SelectAll()

        End If
    End Sub

    Private Sub tb3font9_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb3font9.TextChanged
        ' Numeric entries such as "3" or "-1" are left unchanged, and anything else is emptied, as
        ' in tb2font9_TextChanged.
        If Not IsNumeric(tb3font9.Text) Then
            tb3font9.Clear()
        End If
    End Sub

    Private Sub saveall_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles saveall.Click
        ' The filter offers only the .gui pattern, but a name typed with another extension is kept
        ' as typed.
        SaveFileDialog1.Filter = "Fichier GUI  (*.gui)|*.gui"


        ' Clearing the name first makes Cancel leave it empty, and the check below relies on that
        ' instead of on ShowDialog's result.
        SaveFileDialog1.FileName = ""
        SaveFileDialog1.ShowDialog()

        If SaveFileDialog1.FileName = "" Then
            Exit Sub
        End If

        ' StreamWriter creates the chosen file or overwrites an existing one.
        Dim sw As New StreamWriter(SaveFileDialog1.FileName)

        sw.WriteLine(TextBox1.Text)
        sw.WriteLine(TextBox2.Text)
        sw.WriteLine(TextBox3.Text)
        sw.WriteLine(TextBox4.Text)
        sw.WriteLine(TextBox5.Text)
        sw.WriteLine(TextBox6.Text)
        sw.WriteLine(TextBox7.Text)
        sw.WriteLine(TextBox8.Text)
        sw.WriteLine(TextBox9.Text)
        sw.WriteLine(TextBox10.Text)
        sw.WriteLine(TextBox11.Text)
        sw.WriteLine(TextBox12.Text)
        sw.WriteLine(TextBox13.Text)
        sw.WriteLine(TextBox14.Text)
        sw.WriteLine(TextBox15.Text)
        sw.WriteLine(TextBox16.Text)
        sw.WriteLine(TextBox17.Text)
        sw.WriteLine(TextBox18.Text)
        sw.WriteLine(TextBox19.Text)
        sw.WriteLine(TextBox20.Text)
        sw.WriteLine(TextBox21.Text)
        sw.WriteLine(TextBox22.Text)
        sw.WriteLine(TextBox23.Text)
        sw.WriteLine(TextBox24.Text)
        sw.WriteLine(TextBox25.Text)
        sw.WriteLine(TextBox26.Text)
        sw.WriteLine(TextBox27.Text)
        sw.WriteLine(TextBox28.Text)
        sw.WriteLine(TextBox29.Text)
        sw.WriteLine(TextBox30.Text)
        sw.WriteLine(TextBox31.Text)
        sw.WriteLine(TextBox32.Text)
        sw.WriteLine(TextBox33.Text)
        sw.WriteLine(TextBox34.Text)
        sw.WriteLine(TextBox35.Text)
        sw.WriteLine(TextBox36.Text)
        sw.WriteLine(TextBox37.Text)
        sw.WriteLine(TextBox38.Text)
        sw.WriteLine(TextBox39.Text)
        sw.WriteLine(TextBox40.Text)
        sw.WriteLine(TextBox41.Text)
        sw.WriteLine(TextBox42.Text)
        sw.WriteLine(TextBox43.Text)
        sw.WriteLine(TextBox44.Text)
        sw.WriteLine(TextBox45.Text)
        sw.WriteLine(TextBox46.Text)
        sw.WriteLine(TextBox47.Text)
        sw.WriteLine(TextBox48.Text)
        sw.WriteLine(TextBox49.Text)
        sw.WriteLine(TextBox50.Text)
        sw.WriteLine(TextBox51.Text)
        sw.WriteLine(TextBox52.Text)
        sw.WriteLine(TextBox53.Text)
        sw.WriteLine(TextBox54.Text)
        sw.WriteLine(TextBox55.Text)
        sw.WriteLine(TextBox56.Text)
        sw.WriteLine(TextBox57.Text)
        sw.WriteLine(TextBox58.Text)
        sw.WriteLine(TextBox59.Text)
        sw.WriteLine(TextBox60.Text)
        sw.WriteLine(TextBox61.Text)
        sw.WriteLine(TextBox62.Text)
        sw.WriteLine(TextBox63.Text)
        sw.WriteLine(TextBox64.Text)
        sw.WriteLine(TextBox65.Text)
        sw.WriteLine(TextBox66.Text)
        sw.WriteLine(TextBox67.Text)
        sw.WriteLine(TextBox68.Text)
        sw.WriteLine(TextBox69.Text)
        sw.WriteLine(TextBox70.Text)
        sw.WriteLine(TextBox71.Text)
        sw.WriteLine(TextBox72.Text)
        sw.WriteLine(TextBox73.Text)
        sw.WriteLine(TextBox74.Text)
        sw.WriteLine(TextBox75.Text)
        sw.WriteLine(TextBox76.Text)
        sw.WriteLine(TextBox77.Text)
        sw.WriteLine(TextBox78.Text)
        sw.WriteLine(TextBox79.Text)
        sw.WriteLine(TextBox80.Text)
        sw.WriteLine(TextBox81.Text)
        sw.WriteLine(TextBox82.Text)
        sw.WriteLine(TextBox83.Text)
        sw.WriteLine(TextBox84.Text)
        sw.WriteLine(TextBox85.Text)
        sw.WriteLine(TextBox86.Text)
        sw.WriteLine(TextBox87.Text)
        sw.WriteLine(TextBox88.Text)
        sw.WriteLine(TextBox89.Text)
        sw.WriteLine(TextBox90.Text)
        sw.WriteLine(TextBox91.Text)
        sw.WriteLine(TextBox92.Text)
        sw.WriteLine(TextBox93.Text)
        sw.WriteLine(TextBox94.Text)
        sw.WriteLine(TextBox95.Text)
        sw.WriteLine(TextBox96.Text)
        sw.WriteLine(TextBox97.Text)
        sw.WriteLine(TextBox98.Text)
        sw.WriteLine(TextBox99.Text)
        sw.WriteLine(TextBox100.Text)
        sw.WriteLine(TextBox101.Text)
        sw.WriteLine(TextBox102.Text)
        sw.WriteLine(TextBox103.Text)
        sw.WriteLine(TextBox104.Text)
        sw.WriteLine(TextBox105.Text)
        sw.WriteLine(TextBox106.Text)
        sw.WriteLine(TextBox107.Text)
        sw.WriteLine(TextBox108.Text)
        sw.WriteLine(TextBox109.Text)
        sw.WriteLine(TextBox110.Text)
        sw.WriteLine(TextBox111.Text)
        sw.WriteLine(TextBox112.Text)
        sw.WriteLine(TextBox113.Text)
        sw.WriteLine(TextBox114.Text)
        sw.WriteLine(TextBox115.Text)
        sw.WriteLine(TextBox116.Text)
        sw.WriteLine(TextBox117.Text)
        sw.WriteLine(TextBox118.Text)
        sw.WriteLine(TextBox119.Text)
        sw.WriteLine(TextBox120.Text)
        sw.WriteLine(TextBox121.Text)
        sw.WriteLine(TextBox122.Text)
        sw.WriteLine(TextBox123.Text)
        sw.WriteLine(TextBox124.Text)
        sw.WriteLine(TextBox125.Text)
        sw.WriteLine(TextBox126.Text)
        sw.WriteLine(TextBox127.Text)
        sw.WriteLine(TextBox128.Text)
        sw.WriteLine(TextBox129.Text)
        sw.WriteLine(TextBox130.Text)
        sw.WriteLine(TextBox131.Text)
        sw.WriteLine(TextBox132.Text)
        sw.WriteLine(TextBox133.Text)
        sw.WriteLine(TextBox134.Text)
        sw.WriteLine(TextBox135.Text)
        sw.WriteLine(TextBox136.Text)
        sw.WriteLine(TextBox137.Text)
        sw.WriteLine(TextBox138.Text)
        sw.WriteLine(TextBox139.Text)
        sw.WriteLine(TextBox140.Text)
        sw.WriteLine(TextBox141.Text)
        sw.WriteLine(TextBox142.Text)
        sw.WriteLine(TextBox143.Text)
        sw.WriteLine(TextBox144.Text)
        sw.WriteLine(TextBox145.Text)
        sw.WriteLine(TextBox146.Text)
        sw.WriteLine(TextBox147.Text)
        sw.WriteLine(TextBox148.Text)
        sw.WriteLine(TextBox149.Text)
        sw.WriteLine(TextBox150.Text)

        'tracbar
        sw.WriteLine(TrackBar1.Value.ToString)
        sw.WriteLine(TrackBar2.Value.ToString)
        sw.WriteLine(TrackBar3.Value.ToString)
        sw.WriteLine(TrackBar4.Value.ToString)
        sw.WriteLine(TrackBar5.Value.ToString)
        sw.WriteLine(TrackBar6.Value.ToString)
        sw.WriteLine(TrackBar7.Value.ToString)
        sw.WriteLine(TrackBar8.Value.ToString)
        sw.WriteLine(TrackBar9.Value.ToString)
        sw.WriteLine(TrackBar10.Value.ToString)
        sw.WriteLine(TrackBar11.Value.ToString)
        sw.WriteLine(TrackBar12.Value.ToString)
        sw.WriteLine(TrackBar13.Value.ToString)
        sw.WriteLine(TrackBar14.Value.ToString)
        sw.WriteLine(TrackBar15.Value.ToString)
        sw.WriteLine(TrackBar16.Value.ToString)
        sw.WriteLine(TrackBar17.Value.ToString)
        sw.WriteLine(TrackBar18.Value.ToString)
        sw.WriteLine(TrackBar19.Value.ToString)
        sw.WriteLine(TrackBar20.Value.ToString)
        sw.WriteLine(TrackBar21.Value.ToString)
        sw.WriteLine(TrackBar22.Value.ToString)
        sw.WriteLine(TrackBar23.Value.ToString)
        sw.WriteLine(TrackBar24.Value.ToString)
        sw.WriteLine(TrackBar25.Value.ToString)
        sw.WriteLine(TrackBar26.Value.ToString)
        sw.WriteLine(TrackBar27.Value.ToString)
        sw.WriteLine(TrackBar28.Value.ToString)
        sw.WriteLine(TrackBar29.Value.ToString)
        sw.WriteLine(TrackBar30.Value.ToString)
        sw.WriteLine(TrackBar31.Value.ToString)
        sw.WriteLine(TrackBar32.Value.ToString)
        sw.WriteLine(TrackBar33.Value.ToString)
        sw.WriteLine(TrackBar34.Value.ToString)
        sw.WriteLine(TrackBar35.Value.ToString)
        sw.WriteLine(TrackBar36.Value.ToString)
        sw.WriteLine(TrackBar37.Value.ToString)
        sw.WriteLine(TrackBar38.Value.ToString)
        sw.WriteLine(TrackBar39.Value.ToString)
        sw.WriteLine(TrackBar40.Value.ToString)
        sw.WriteLine(TrackBar41.Value.ToString)
        sw.WriteLine(TrackBar42.Value.ToString)
        sw.WriteLine(TrackBar43.Value.ToString)
        sw.WriteLine(TrackBar44.Value.ToString)
        sw.WriteLine(TrackBar45.Value.ToString)
        sw.WriteLine(TrackBar46.Value.ToString)
        sw.WriteLine(TrackBar47.Value.ToString)
        sw.WriteLine(TrackBar48.Value.ToString)
        sw.WriteLine(TrackBar49.Value.ToString)
        sw.WriteLine(TrackBar50.Value.ToString)
        sw.WriteLine(TrackBar51.Value.ToString)
        sw.WriteLine(TrackBar52.Value.ToString)
        sw.WriteLine(TrackBar53.Value.ToString)
        sw.WriteLine(TrackBar54.Value.ToString)
        sw.WriteLine(TrackBar55.Value.ToString)
        sw.WriteLine(TrackBar56.Value.ToString)
        sw.WriteLine(TrackBar57.Value.ToString)
        sw.WriteLine(TrackBar58.Value.ToString)
        sw.WriteLine(TrackBar59.Value.ToString)
        sw.WriteLine(TrackBar60.Value.ToString)
        sw.WriteLine(TrackBar61.Value.ToString)
        sw.WriteLine(TrackBar62.Value.ToString)
        sw.WriteLine(TrackBar63.Value.ToString)
        sw.WriteLine(TrackBar64.Value.ToString)
        sw.WriteLine(TrackBar65.Value.ToString)
        sw.WriteLine(TrackBar66.Value.ToString)
        sw.WriteLine(TrackBar67.Value.ToString)
        sw.WriteLine(TrackBar68.Value.ToString)
        sw.WriteLine(TrackBar69.Value.ToString)
        sw.WriteLine(TrackBar70.Value.ToString)
        sw.WriteLine(TrackBar71.Value.ToString)
        sw.WriteLine(TrackBar72.Value.ToString)
        sw.WriteLine(TrackBar73.Value.ToString)
        sw.WriteLine(TrackBar74.Value.ToString)
        sw.WriteLine(TrackBar75.Value.ToString)
        'couleurs
        sw.WriteLine(PictureBox1.BackColor.ToArgb)
        sw.WriteLine(PictureBox2.BackColor.ToArgb)
        sw.WriteLine(PictureBox3.BackColor.ToArgb)
        sw.WriteLine(PictureBox4.BackColor.ToArgb)
        sw.WriteLine(PictureBox5.BackColor.ToArgb)
        sw.WriteLine(PictureBox6.BackColor.ToArgb)
        sw.WriteLine(PictureBox7.BackColor.ToArgb)
        sw.WriteLine(PictureBox8.BackColor.ToArgb)
        sw.WriteLine(PictureBox9.BackColor.ToArgb)
        sw.WriteLine(PictureBox10.BackColor.ToArgb)
        sw.WriteLine(PictureBox11.BackColor.ToArgb)
        sw.WriteLine(PictureBox12.BackColor.ToArgb)
        sw.WriteLine(PictureBox13.BackColor.ToArgb)
        sw.WriteLine(PictureBox14.BackColor.ToArgb)
        sw.WriteLine(PictureBox15.BackColor.ToArgb)
        sw.WriteLine(PictureBox16.BackColor.ToArgb)
        sw.WriteLine(PictureBox17.BackColor.ToArgb)
        sw.WriteLine(PictureBox18.BackColor.ToArgb)
        sw.WriteLine(PictureBox19.BackColor.ToArgb)
        sw.WriteLine(PictureBox20.BackColor.ToArgb)
        sw.WriteLine(PictureBox21.BackColor.ToArgb)
        sw.WriteLine(PictureBox22.BackColor.ToArgb)
        sw.WriteLine(PictureBox23.BackColor.ToArgb)
        sw.WriteLine(PictureBox24.BackColor.ToArgb)
        sw.WriteLine(PictureBox25.BackColor.ToArgb)
        sw.WriteLine(PictureBox26.BackColor.ToArgb)
        sw.WriteLine(PictureBox27.BackColor.ToArgb)
        sw.WriteLine(PictureBox28.BackColor.ToArgb)
        sw.WriteLine(PictureBox29.BackColor.ToArgb)
        sw.WriteLine(PictureBox30.BackColor.ToArgb)
        sw.WriteLine(PictureBox31.BackColor.ToArgb)
        sw.WriteLine(PictureBox32.BackColor.ToArgb)
        sw.WriteLine(PictureBox33.BackColor.ToArgb)
        sw.WriteLine(PictureBox34.BackColor.ToArgb)
        sw.WriteLine(PictureBox35.BackColor.ToArgb)
        sw.WriteLine(PictureBox36.BackColor.ToArgb)
        sw.WriteLine(PictureBox37.BackColor.ToArgb)
        sw.WriteLine(PictureBox38.BackColor.ToArgb)
        sw.WriteLine(PictureBox39.BackColor.ToArgb)
        sw.WriteLine(PictureBox40.BackColor.ToArgb)
        sw.WriteLine(PictureBox41.BackColor.ToArgb)
        sw.WriteLine(PictureBox42.BackColor.ToArgb)
        sw.WriteLine(PictureBox43.BackColor.ToArgb)
        sw.WriteLine(PictureBox44.BackColor.ToArgb)
        sw.WriteLine(PictureBox45.BackColor.ToArgb)
        sw.WriteLine(PictureBox46.BackColor.ToArgb)
        sw.WriteLine(PictureBox47.BackColor.ToArgb)
        sw.WriteLine(PictureBox48.BackColor.ToArgb)
        sw.WriteLine(PictureBox49.BackColor.ToArgb)
        sw.WriteLine(PictureBox50.BackColor.ToArgb)
        sw.WriteLine(PictureBox51.BackColor.ToArgb)
        sw.WriteLine(PictureBox52.BackColor.ToArgb)
        sw.WriteLine(PictureBox53.BackColor.ToArgb)
        sw.WriteLine(PictureBox54.BackColor.ToArgb)
        sw.WriteLine(PictureBox55.BackColor.ToArgb)
        sw.WriteLine(PictureBox56.BackColor.ToArgb)
        sw.WriteLine(PictureBox57.BackColor.ToArgb)
        sw.WriteLine(PictureBox58.BackColor.ToArgb)
        sw.WriteLine(PictureBox59.BackColor.ToArgb)
        sw.WriteLine(PictureBox60.BackColor.ToArgb)
        sw.WriteLine(PictureBox61.BackColor.ToArgb)
        sw.WriteLine(PictureBox62.BackColor.ToArgb)
        sw.WriteLine(PictureBox63.BackColor.ToArgb)
        sw.WriteLine(PictureBox64.BackColor.ToArgb)
        sw.WriteLine(PictureBox65.BackColor.ToArgb)
        sw.WriteLine(PictureBox66.BackColor.ToArgb)
        sw.WriteLine(PictureBox67.BackColor.ToArgb)
        sw.WriteLine(PictureBox68.BackColor.ToArgb)
        sw.WriteLine(PictureBox69.BackColor.ToArgb)
        sw.WriteLine(PictureBox70.BackColor.ToArgb)
        sw.WriteLine(PictureBox71.BackColor.ToArgb)
        sw.WriteLine(PictureBox72.BackColor.ToArgb)
        sw.WriteLine(PictureBox73.BackColor.ToArgb)
        sw.WriteLine(PictureBox74.BackColor.ToArgb)
        sw.WriteLine(PictureBox75.BackColor.ToArgb)
        'combo
        sw.WriteLine(ComboBox1.SelectedItem.ToString)
        sw.WriteLine(ComboBox2.SelectedItem.ToString)
        'fonts
        sw.WriteLine(tbfont3.Text)
        sw.WriteLine(tb2font3.Text)
        sw.WriteLine(tb3font3.Text)
        sw.WriteLine(tb2font7.Text)
        sw.WriteLine(tb3font7.Text)
        sw.WriteLine(tb2font9.Text)
        sw.WriteLine(tb3font9.Text)
        'end


        sw.Flush()   'Flush() écrase d'un coup le contenu du fichier sur le disque
        ' Close releases the file so other programs can open it. After Close, sw must not be
        ' written to again.
        sw.Close()
        ' The title shows the full path that the dialog returned, not only the file name.
        Me.Text = "VGUI Generator  -  " & SaveFileDialog1.FileName()
        ' The message is shown only once every write has completed and the file is closed.
        MessageBox.Show(" Le VGUI   '" & SaveFileDialog1.FileName() & "'  à été sauvegardé avec succès")

    End Sub


End Class
