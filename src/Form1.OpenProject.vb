' Loads a saved .gui project into the form. After the user picks a file, one handler reads it line
' by line in a fixed order into 225 numbered text boxes, 75 track bars, 75 colour swatches, two
' combo boxes and several font fields. It then recolours the preview controls from the swatch
' colours. The file has no keys or headers, so position alone decides which control each line
' fills. The controls themselves are the shared state: the preview step reads the PictureBox
' colours set during loading, so it must run after the reading block. A failed conversion stops
' the load partway and leaves the controls filled before it already changed.
Imports System.IO

Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Runs when openall is clicked and does everything in one pass on the UI thread: pick a file,
    ''' read 309 lines into controls, restyle the previews, then report success. Nothing here
    ''' catches exceptions, so a bad line stops the handler at that point and neither the title nor
    ''' the success message is updated.
    ''' </summary>
    Private Sub openall_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles openall.Click

        ' Only files with the .gui extension are offered; the label text before the bar is what
        ' the user sees in the dialog.
        OpenFileDialog1.Filter = "Fichier GUI  (*.gui)|*.gui"
        ' Clearing the name first makes a cancelled dialog leave it empty, which is how the check
        ' below detects cancel; otherwise a name from an earlier open would remain and that file
        ' would be loaded again.
        OpenFileDialog1.FileName = ""
        ' The returned DialogResult is ignored; the empty-name test takes its place.
        OpenFileDialog1.ShowDialog()

        ' Cancelling or closing the dialog ends here, before any control is touched.
        If OpenFileDialog1.FileName = "" Then Exit Sub
        Using r As StreamReader = New StreamReader(OpenFileDialog1.FileName)
            ' Text boxes take the line as it is, with no parsing, so any content including an
            ' empty line is accepted. Past the end of the file ReadLine returns Nothing, which a
            ' TextBox shows as empty text.
            TextBox1.Text = r.ReadLine
            TextBox2.Text = r.ReadLine
            TextBox3.Text = r.ReadLine
            TextBox4.Text = r.ReadLine
            TextBox5.Text = r.ReadLine
            TextBox6.Text = r.ReadLine
            TextBox7.Text = r.ReadLine
            TextBox8.Text = r.ReadLine
            TextBox9.Text = r.ReadLine
            TextBox10.Text = r.ReadLine
            TextBox11.Text = r.ReadLine
            TextBox12.Text = r.ReadLine
            TextBox13.Text = r.ReadLine
            TextBox14.Text = r.ReadLine
            TextBox15.Text = r.ReadLine
            TextBox16.Text = r.ReadLine
            TextBox17.Text = r.ReadLine
            TextBox18.Text = r.ReadLine
            TextBox19.Text = r.ReadLine
            TextBox20.Text = r.ReadLine
            TextBox21.Text = r.ReadLine
            TextBox22.Text = r.ReadLine
            TextBox23.Text = r.ReadLine
            TextBox24.Text = r.ReadLine
            TextBox25.Text = r.ReadLine
            TextBox26.Text = r.ReadLine
            TextBox27.Text = r.ReadLine
            TextBox28.Text = r.ReadLine
            TextBox29.Text = r.ReadLine
            TextBox30.Text = r.ReadLine
            TextBox31.Text = r.ReadLine
            TextBox32.Text = r.ReadLine
            TextBox33.Text = r.ReadLine
            TextBox34.Text = r.ReadLine
            TextBox35.Text = r.ReadLine
            TextBox36.Text = r.ReadLine
            TextBox37.Text = r.ReadLine
            TextBox38.Text = r.ReadLine
            TextBox39.Text = r.ReadLine
            TextBox40.Text = r.ReadLine
            TextBox41.Text = r.ReadLine
            TextBox42.Text = r.ReadLine
            TextBox43.Text = r.ReadLine
            TextBox44.Text = r.ReadLine
            TextBox45.Text = r.ReadLine
            TextBox46.Text = r.ReadLine
            TextBox47.Text = r.ReadLine
            TextBox48.Text = r.ReadLine
            TextBox49.Text = r.ReadLine
            TextBox50.Text = r.ReadLine
            TextBox51.Text = r.ReadLine
            TextBox52.Text = r.ReadLine
            TextBox53.Text = r.ReadLine
            TextBox54.Text = r.ReadLine
            TextBox55.Text = r.ReadLine
            TextBox56.Text = r.ReadLine
            TextBox57.Text = r.ReadLine
            TextBox58.Text = r.ReadLine
            TextBox59.Text = r.ReadLine
            TextBox60.Text = r.ReadLine
            TextBox61.Text = r.ReadLine
            TextBox62.Text = r.ReadLine
            TextBox63.Text = r.ReadLine
            TextBox64.Text = r.ReadLine
            TextBox65.Text = r.ReadLine
            TextBox66.Text = r.ReadLine
            TextBox67.Text = r.ReadLine
            TextBox68.Text = r.ReadLine
            TextBox69.Text = r.ReadLine
            TextBox70.Text = r.ReadLine
            TextBox71.Text = r.ReadLine
            TextBox72.Text = r.ReadLine
            TextBox73.Text = r.ReadLine
            TextBox74.Text = r.ReadLine
            TextBox75.Text = r.ReadLine
            TextBox76.Text = r.ReadLine
            TextBox77.Text = r.ReadLine
            TextBox78.Text = r.ReadLine
            TextBox79.Text = r.ReadLine
            TextBox80.Text = r.ReadLine
            TextBox81.Text = r.ReadLine
            TextBox82.Text = r.ReadLine
            TextBox83.Text = r.ReadLine
            TextBox84.Text = r.ReadLine
            TextBox85.Text = r.ReadLine
            TextBox86.Text = r.ReadLine
            TextBox87.Text = r.ReadLine
            TextBox88.Text = r.ReadLine
            TextBox89.Text = r.ReadLine
            TextBox90.Text = r.ReadLine
            TextBox91.Text = r.ReadLine
            TextBox92.Text = r.ReadLine
            TextBox93.Text = r.ReadLine
            TextBox94.Text = r.ReadLine
            TextBox95.Text = r.ReadLine
            TextBox96.Text = r.ReadLine
            TextBox97.Text = r.ReadLine
            TextBox98.Text = r.ReadLine
            TextBox99.Text = r.ReadLine
            TextBox100.Text = r.ReadLine
            TextBox101.Text = r.ReadLine
            TextBox102.Text = r.ReadLine
            TextBox103.Text = r.ReadLine
            TextBox104.Text = r.ReadLine
            TextBox105.Text = r.ReadLine
            TextBox106.Text = r.ReadLine
            TextBox107.Text = r.ReadLine
            TextBox108.Text = r.ReadLine
            TextBox109.Text = r.ReadLine
            TextBox110.Text = r.ReadLine
            TextBox111.Text = r.ReadLine
            TextBox112.Text = r.ReadLine
            TextBox113.Text = r.ReadLine
            TextBox114.Text = r.ReadLine
            TextBox115.Text = r.ReadLine
            TextBox116.Text = r.ReadLine
            TextBox117.Text = r.ReadLine
            TextBox118.Text = r.ReadLine
            TextBox119.Text = r.ReadLine
            TextBox120.Text = r.ReadLine
            TextBox121.Text = r.ReadLine
            TextBox122.Text = r.ReadLine
            TextBox123.Text = r.ReadLine
            TextBox124.Text = r.ReadLine
            TextBox125.Text = r.ReadLine
            TextBox126.Text = r.ReadLine
            TextBox127.Text = r.ReadLine
            TextBox128.Text = r.ReadLine
            TextBox129.Text = r.ReadLine
            TextBox130.Text = r.ReadLine
            TextBox131.Text = r.ReadLine
            TextBox132.Text = r.ReadLine
            TextBox133.Text = r.ReadLine
            TextBox134.Text = r.ReadLine
            TextBox135.Text = r.ReadLine
            TextBox136.Text = r.ReadLine
            TextBox137.Text = r.ReadLine
            TextBox138.Text = r.ReadLine
            TextBox139.Text = r.ReadLine
            TextBox140.Text = r.ReadLine
            TextBox141.Text = r.ReadLine
            TextBox142.Text = r.ReadLine
            TextBox143.Text = r.ReadLine
            TextBox144.Text = r.ReadLine
            TextBox145.Text = r.ReadLine
            TextBox146.Text = r.ReadLine
            TextBox147.Text = r.ReadLine
            TextBox148.Text = r.ReadLine
            TextBox149.Text = r.ReadLine
            ' TextBox150 holds the last free-text value; the numeric block starts on the next
            ' line.
            TextBox150.Text = r.ReadLine
            TrackBar1.Value = r.ReadLine
            TrackBar2.Value = r.ReadLine
            TrackBar3.Value = r.ReadLine
            TrackBar4.Value = r.ReadLine
            TrackBar5.Value = r.ReadLine
            TrackBar6.Value = r.ReadLine
            TrackBar7.Value = r.ReadLine
            TrackBar8.Value = r.ReadLine
            TrackBar9.Value = r.ReadLine
            TrackBar10.Value = r.ReadLine
            TrackBar11.Value = r.ReadLine
            TrackBar12.Value = r.ReadLine
            TrackBar13.Value = r.ReadLine
            TrackBar14.Value = r.ReadLine
            TrackBar15.Value = r.ReadLine
            TrackBar16.Value = r.ReadLine
            TrackBar17.Value = r.ReadLine
            TrackBar18.Value = r.ReadLine
            TrackBar19.Value = r.ReadLine
            TrackBar20.Value = r.ReadLine
            TrackBar21.Value = r.ReadLine
            TrackBar22.Value = r.ReadLine
            TrackBar23.Value = r.ReadLine
            TrackBar24.Value = r.ReadLine
            TrackBar25.Value = r.ReadLine
            TrackBar26.Value = r.ReadLine
            TrackBar27.Value = r.ReadLine
            TrackBar28.Value = r.ReadLine
            TrackBar29.Value = r.ReadLine
            TrackBar30.Value = r.ReadLine
            TrackBar31.Value = r.ReadLine
            TrackBar32.Value = r.ReadLine
            TrackBar33.Value = r.ReadLine
            TrackBar34.Value = r.ReadLine
            TrackBar35.Value = r.ReadLine
            TrackBar36.Value = r.ReadLine
            TrackBar37.Value = r.ReadLine
            TrackBar38.Value = r.ReadLine
            TrackBar39.Value = r.ReadLine
            TrackBar40.Value = r.ReadLine
            TrackBar41.Value = r.ReadLine
            TrackBar42.Value = r.ReadLine
            TrackBar43.Value = r.ReadLine
            TrackBar44.Value = r.ReadLine
            TrackBar45.Value = r.ReadLine
            TrackBar46.Value = r.ReadLine
            TrackBar47.Value = r.ReadLine
            TrackBar48.Value = r.ReadLine
            TrackBar49.Value = r.ReadLine
            TrackBar50.Value = r.ReadLine
            TrackBar51.Value = r.ReadLine
            TrackBar52.Value = r.ReadLine
            TrackBar53.Value = r.ReadLine
            TrackBar54.Value = r.ReadLine
            TrackBar55.Value = r.ReadLine
            TrackBar56.Value = r.ReadLine
            TrackBar57.Value = r.ReadLine
            TrackBar58.Value = r.ReadLine
            TrackBar59.Value = r.ReadLine
            TrackBar60.Value = r.ReadLine
            TrackBar61.Value = r.ReadLine
            TrackBar62.Value = r.ReadLine
            TrackBar63.Value = r.ReadLine
            TrackBar64.Value = r.ReadLine
            TrackBar65.Value = r.ReadLine
            TrackBar66.Value = r.ReadLine
            TrackBar67.Value = r.ReadLine
            TrackBar68.Value = r.ReadLine
            TrackBar69.Value = r.ReadLine
            TrackBar70.Value = r.ReadLine
            TrackBar71.Value = r.ReadLine
            TrackBar72.Value = r.ReadLine
            TrackBar73.Value = r.ReadLine
            TrackBar74.Value = r.ReadLine
            TrackBar75.Value = r.ReadLine
            TextBox151.Text = r.ReadLine
            ' The text is converted to a 32-bit Integer, which Color.FromArgb reads as packed ARGB
            ' with alpha in the top byte. For example, -16777216 is hex FF000000: alpha 255 and
            ' red, green and blue 0, an opaque black. Text that is not an integer, or is outside
            ' Integer range, throws before the swatch changes.
            PictureBox1.BackColor = Color.FromArgb(TextBox151.Text)
            TextBox152.Text = r.ReadLine
            PictureBox2.BackColor = Color.FromArgb(TextBox152.Text)
            TextBox153.Text = r.ReadLine
            PictureBox3.BackColor = Color.FromArgb(TextBox153.Text)
            TextBox154.Text = r.ReadLine
            PictureBox4.BackColor = Color.FromArgb(TextBox154.Text)
            TextBox155.Text = r.ReadLine
            PictureBox5.BackColor = Color.FromArgb(TextBox155.Text)
            TextBox156.Text = r.ReadLine
            PictureBox6.BackColor = Color.FromArgb(TextBox156.Text)
            TextBox157.Text = r.ReadLine
            PictureBox7.BackColor = Color.FromArgb(TextBox157.Text)
            TextBox158.Text = r.ReadLine
            PictureBox8.BackColor = Color.FromArgb(TextBox158.Text)
            TextBox159.Text = r.ReadLine
            PictureBox9.BackColor = Color.FromArgb(TextBox159.Text)
            TextBox160.Text = r.ReadLine
            PictureBox10.BackColor = Color.FromArgb(TextBox160.Text)
            TextBox161.Text = r.ReadLine
            PictureBox11.BackColor = Color.FromArgb(TextBox161.Text)
            TextBox162.Text = r.ReadLine
            PictureBox12.BackColor = Color.FromArgb(TextBox162.Text)
            TextBox163.Text = r.ReadLine
            PictureBox13.BackColor = Color.FromArgb(TextBox163.Text)
            TextBox164.Text = r.ReadLine
            PictureBox14.BackColor = Color.FromArgb(TextBox164.Text)
            TextBox165.Text = r.ReadLine
            PictureBox15.BackColor = Color.FromArgb(TextBox165.Text)
            TextBox166.Text = r.ReadLine
            PictureBox16.BackColor = Color.FromArgb(TextBox166.Text)
            TextBox167.Text = r.ReadLine
            PictureBox17.BackColor = Color.FromArgb(TextBox167.Text)
            TextBox168.Text = r.ReadLine
            PictureBox18.BackColor = Color.FromArgb(TextBox168.Text)
            TextBox169.Text = r.ReadLine
            PictureBox19.BackColor = Color.FromArgb(TextBox169.Text)
            TextBox170.Text = r.ReadLine
            PictureBox20.BackColor = Color.FromArgb(TextBox170.Text)
            TextBox171.Text = r.ReadLine
            PictureBox21.BackColor = Color.FromArgb(TextBox171.Text)
            TextBox172.Text = r.ReadLine
            PictureBox22.BackColor = Color.FromArgb(TextBox172.Text)
            TextBox173.Text = r.ReadLine
            PictureBox23.BackColor = Color.FromArgb(TextBox173.Text)
            TextBox174.Text = r.ReadLine
            PictureBox24.BackColor = Color.FromArgb(TextBox174.Text)
            TextBox175.Text = r.ReadLine
            PictureBox25.BackColor = Color.FromArgb(TextBox175.Text)
            TextBox176.Text = r.ReadLine
            PictureBox26.BackColor = Color.FromArgb(TextBox176.Text)
            TextBox177.Text = r.ReadLine
            PictureBox27.BackColor = Color.FromArgb(TextBox177.Text)
            TextBox178.Text = r.ReadLine
            PictureBox28.BackColor = Color.FromArgb(TextBox178.Text)
            TextBox179.Text = r.ReadLine
            PictureBox29.BackColor = Color.FromArgb(TextBox179.Text)
            TextBox180.Text = r.ReadLine
            PictureBox30.BackColor = Color.FromArgb(TextBox180.Text)
            TextBox181.Text = r.ReadLine
            PictureBox31.BackColor = Color.FromArgb(TextBox181.Text)
            TextBox182.Text = r.ReadLine
            PictureBox32.BackColor = Color.FromArgb(TextBox182.Text)
            TextBox183.Text = r.ReadLine
            PictureBox33.BackColor = Color.FromArgb(TextBox183.Text)
            TextBox184.Text = r.ReadLine
            PictureBox34.BackColor = Color.FromArgb(TextBox184.Text)
            TextBox185.Text = r.ReadLine
            PictureBox35.BackColor = Color.FromArgb(TextBox185.Text)
            TextBox186.Text = r.ReadLine
            PictureBox36.BackColor = Color.FromArgb(TextBox186.Text)
            TextBox187.Text = r.ReadLine
            PictureBox37.BackColor = Color.FromArgb(TextBox187.Text)
            TextBox188.Text = r.ReadLine
            PictureBox38.BackColor = Color.FromArgb(TextBox188.Text)
            TextBox189.Text = r.ReadLine
            PictureBox39.BackColor = Color.FromArgb(TextBox189.Text)
            TextBox190.Text = r.ReadLine
            PictureBox40.BackColor = Color.FromArgb(TextBox190.Text)
            TextBox191.Text = r.ReadLine
            PictureBox41.BackColor = Color.FromArgb(TextBox191.Text)
            TextBox192.Text = r.ReadLine
            PictureBox42.BackColor = Color.FromArgb(TextBox192.Text)
            TextBox193.Text = r.ReadLine
            PictureBox43.BackColor = Color.FromArgb(TextBox193.Text)
            TextBox194.Text = r.ReadLine
            PictureBox44.BackColor = Color.FromArgb(TextBox194.Text)
            TextBox195.Text = r.ReadLine
            PictureBox45.BackColor = Color.FromArgb(TextBox195.Text)
            TextBox196.Text = r.ReadLine
            PictureBox46.BackColor = Color.FromArgb(TextBox196.Text)
            TextBox197.Text = r.ReadLine
            PictureBox47.BackColor = Color.FromArgb(TextBox197.Text)
            TextBox198.Text = r.ReadLine
            PictureBox48.BackColor = Color.FromArgb(TextBox198.Text)
            TextBox199.Text = r.ReadLine
            PictureBox49.BackColor = Color.FromArgb(TextBox199.Text)
            TextBox200.Text = r.ReadLine
            PictureBox50.BackColor = Color.FromArgb(TextBox200.Text)
            TextBox201.Text = r.ReadLine
            PictureBox51.BackColor = Color.FromArgb(TextBox201.Text)
            TextBox202.Text = r.ReadLine
            PictureBox52.BackColor = Color.FromArgb(TextBox202.Text)
            TextBox203.Text = r.ReadLine
            PictureBox53.BackColor = Color.FromArgb(TextBox203.Text)
            TextBox204.Text = r.ReadLine
            PictureBox54.BackColor = Color.FromArgb(TextBox204.Text)
            TextBox205.Text = r.ReadLine
            PictureBox55.BackColor = Color.FromArgb(TextBox205.Text)
            TextBox206.Text = r.ReadLine
            PictureBox56.BackColor = Color.FromArgb(TextBox206.Text)
            TextBox207.Text = r.ReadLine
            PictureBox57.BackColor = Color.FromArgb(TextBox207.Text)
            TextBox208.Text = r.ReadLine
            PictureBox58.BackColor = Color.FromArgb(TextBox208.Text)
            TextBox209.Text = r.ReadLine
            PictureBox59.BackColor = Color.FromArgb(TextBox209.Text)
            TextBox210.Text = r.ReadLine
            PictureBox60.BackColor = Color.FromArgb(TextBox210.Text)
            TextBox211.Text = r.ReadLine
            PictureBox61.BackColor = Color.FromArgb(TextBox211.Text)
            TextBox212.Text = r.ReadLine
            PictureBox62.BackColor = Color.FromArgb(TextBox212.Text)
            TextBox213.Text = r.ReadLine
            PictureBox63.BackColor = Color.FromArgb(TextBox213.Text)
            TextBox214.Text = r.ReadLine
            PictureBox64.BackColor = Color.FromArgb(TextBox214.Text)
            TextBox215.Text = r.ReadLine
            PictureBox65.BackColor = Color.FromArgb(TextBox215.Text)
            TextBox216.Text = r.ReadLine
            PictureBox66.BackColor = Color.FromArgb(TextBox216.Text)
            TextBox217.Text = r.ReadLine
            PictureBox67.BackColor = Color.FromArgb(TextBox217.Text)
            TextBox218.Text = r.ReadLine
            PictureBox68.BackColor = Color.FromArgb(TextBox218.Text)
            TextBox219.Text = r.ReadLine
            PictureBox69.BackColor = Color.FromArgb(TextBox219.Text)
            TextBox220.Text = r.ReadLine
            PictureBox70.BackColor = Color.FromArgb(TextBox220.Text)
            TextBox221.Text = r.ReadLine
            PictureBox71.BackColor = Color.FromArgb(TextBox221.Text)
            TextBox222.Text = r.ReadLine
            PictureBox72.BackColor = Color.FromArgb(TextBox222.Text)
            TextBox223.Text = r.ReadLine
            PictureBox73.BackColor = Color.FromArgb(TextBox223.Text)
            TextBox224.Text = r.ReadLine
            PictureBox74.BackColor = Color.FromArgb(TextBox224.Text)
            TextBox225.Text = r.ReadLine
            PictureBox75.BackColor = Color.FromArgb(TextBox225.Text)
            ComboBox1.Text = r.ReadLine
            ComboBox2.Text = r.ReadLine
            tbfont3.Text = r.ReadLine
            tb2font3.Text = r.ReadLine
            tb3font3.Text = r.ReadLine
            ' tb2font7 and tb3font7 are each followed by a second control whose Value is set from
            ' the same text, so each pair shows the same loaded number.
            tb2font7.Text = r.ReadLine
            ' This assignment converts the text just read to the type of Value, so a non-numeric
            ' line throws here.
            tb2font07.Value = tb2font7.Text
            tb3font7.Text = r.ReadLine
            tb3font07.Value = tb3font7.Text
            tb2font9.Text = r.ReadLine
            tb3font9.Text = r.ReadLine

            ' All reading is finished at this point. Every step below takes colours from the
            ' swatches, not from the file. The file is closed here, or when a line above fails to
            ' convert.
        End Using
        ' Preview colouring. Each target is assigned from a swatch's BackColor, which now holds
        ' the loaded colour, so this must run after the swatch block; run earlier, it would show
        ' the colours that were on screen before the load.
        fenetre1.BackColor = PictureBox22.BackColor
        fenetre2.BackColor = PictureBox21.BackColor

        texte9.BackColor = PictureBox62.BackColor
        texte24.ForeColor = PictureBox17.BackColor
        texte24.BackColor = PictureBox19.BackColor
        ' bouton2 and fenetre3 both take their background from PictureBox5, so that one swatch
        ' recolours both.
        bouton2.ForeColor = PictureBox4.BackColor
        fenetre3.BackColor = PictureBox5.BackColor
        bouton2.BackColor = PictureBox5.BackColor

        ' Radio button text colour depends on the button's state at load time. For each button
        ' exactly one of its two lines below applies: PictureBox52 when unchecked, PictureBox53
        ' when checked. This handler does not change the colour again if the user later toggles
        ' the button.
        If boutonradio1.Checked = False Then boutonradio1.ForeColor = PictureBox52.BackColor
        If boutonradio2.Checked = False Then boutonradio2.ForeColor = PictureBox52.BackColor
        If boutonradio1.Checked = True Then boutonradio1.ForeColor = PictureBox53.BackColor
        If boutonradio2.Checked = True Then boutonradio2.ForeColor = PictureBox53.BackColor


        ' Most labels below come in ForeColor/BackColor pairs taken from consecutive swatches; for
        ' example, texte19 uses PictureBox23 for text and PictureBox24 for background.
        texte19.ForeColor = PictureBox23.BackColor
        texte19.BackColor = PictureBox24.BackColor
        texte26.ForeColor = PictureBox25.BackColor
        texte26.BackColor = PictureBox26.BackColor
        fenetre21.BackColor = PictureBox27.BackColor
        fenetre23.BackColor = PictureBox28.BackColor
        texte13.ForeColor = PictureBox38.BackColor
        texte13.BackColor = PictureBox41.BackColor
        texte20.ForeColor = PictureBox42.BackColor
        texte20.BackColor = PictureBox43.BackColor
        texte3.ForeColor = PictureBox60.BackColor
        texte3.BackColor = PictureBox61.BackColor
        texte9.BackColor = PictureBox62.BackColor
        texte25.ForeColor = PictureBox65.BackColor
        texte25.BackColor = PictureBox66.BackColor

        ' The checkbox follows the radio button pattern, with PictureBox11 when unchecked and
        ' PictureBox12 when checked. Its background from PictureBox13 applies in either state.
        If boutoncocher1.Checked = False Then boutoncocher1.ForeColor = PictureBox11.BackColor
        If boutoncocher1.Checked = True Then boutoncocher1.ForeColor = PictureBox12.BackColor
        boutoncocher1.BackColor = PictureBox13.BackColor

        ' PictureBox44 and PictureBox45 are shared: texte11 and texte8 get identical text and
        ' background colours, and PictureBox45 also fills fenetre5 and fenetre9, so changing that
        ' one swatch recolours four controls.
        texte11.ForeColor = PictureBox44.BackColor
        texte8.ForeColor = PictureBox44.BackColor
        texte11.BackColor = PictureBox45.BackColor
        texte8.BackColor = PictureBox45.BackColor

        fenetre5.BackColor = PictureBox45.BackColor

        fenetre9.BackColor = PictureBox45.BackColor

        ' texte2 and texte1 use the consecutive swatches 31 to 34, text colour first and then
        ' background.
        texte2.ForeColor = PictureBox31.BackColor
        texte2.BackColor = PictureBox32.BackColor
        texte1.ForeColor = PictureBox33.BackColor
        texte1.BackColor = PictureBox34.BackColor

        ' fenetre12 and fenetre13 both follow PictureBox50; the other windows here each have their
        ' own swatch.
        fenetre12.BackColor = PictureBox50.BackColor

        fenetre13.BackColor = PictureBox50.BackColor
        fenetre11.BackColor = PictureBox51.BackColor
        fenetre15.BackColor = PictureBox58.BackColor
        fenetre10.BackColor = PictureBox59.BackColor
        ' Only the text colour is set for texte16 and texte12, both from PictureBox71; their
        ' backgrounds keep whatever they had before.
        texte16.ForeColor = PictureBox71.BackColor
        texte12.ForeColor = PictureBox71.BackColor

        texte16.Font = tb2font3.Font
        texte12.Font = tb2font3.Font


        ' The title and confirmation are reached only when all 309 lines converted without error.
        ' The title shows the full path of the loaded file.
        Me.Text = "VGUI Generator  -  " + OpenFileDialog1.FileName
        MessageBox.Show(" Le VGUI   '" + OpenFileDialog1.FileName + "'  à été chargé avec succès")
    End Sub

End Class
