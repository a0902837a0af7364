' Lets the user pick a colour and an opacity for each preview numbered 66 to 74. It also opens two
' web pages, shows an about dialog and checks for a scheme file. Each ButtonNN handler runs the
' shared ColorDialog1, stores the chosen colour on PictureBoxNN and writes its RGB as text into a
' TextBox. The matching TrackBarNN handler writes the alpha into the next TextBox, labels the
' opacity level and reapplies the alpha to the same preview. Between calls, each preview's colour
' lives only in its picture box's BackColor, so both handlers read RGB back from it. The color_r,
' color_g and color_b boxes are shared by every handler and show whichever preview changed last.
Imports System.IO
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs dialog, preview, sample control, RGB text and then the trackbar alpha in that order.
    ''' The last step reads RGB back from the preview, so it must come after the dialog colour is
    ''' stored there.
    ''' </summary>
    Private Sub Button66_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button66.Click
        ColorDialog1.FullOpen = True
        ' The dialog starts at the preview's current colour at full opacity, so reopening it keeps
        ' the last choice selected and a cancel hands back no alpha.
        ColorDialog1.Color = Color.FromArgb(255, PictureBox66.BackColor)
        ' The dialog result is not checked. After a cancel, ColorDialog1.Color still holds the
        ' colour set just above, and the steps below run again with it.
        ColorDialog1.ShowDialog()
        PictureBox66.BackColor = ColorDialog1.Color
        ' texte25 gets the dialog colour as returned, without the trackbar alpha that the last
        ' line applies to the preview.
        texte25.BackColor = ColorDialog1.Color
        ' For red 255, green 128 and blue 0, the box holds a double quote, then 255 128 0 and a
        ' trailing space. TrackBar66_Scroll puts the alpha and the closing quote in TextBox132.
        TextBox131.Text = """" & ColorDialog1.Color.R & " " & ColorDialog1.Color.G & " " & ColorDialog1.Color.B & " "
        ' The channels pass through the shared text boxes as strings. The FromArgb call below
        ' turns them back into numbers through VB's implicit string-to-number conversion.
        color_r.Text = PictureBox66.BackColor.R
        color_g.Text = PictureBox66.BackColor.G
        color_b.Text = PictureBox66.BackColor.B

        ' Reapplies the trackbar alpha so the preview keeps its opacity after the dialog.
        ' Color.FromArgb throws if any argument is outside 0 to 255, so the trackbar range must
        ' stay inside that.
        PictureBox66.BackColor = Color.FromArgb(TrackBar66.Value, color_r.Text, color_g.Text, color_b.Text)
    End Sub

    ''' <summary>
    ''' Scroll fires only as the user moves the trackbar, so the alpha text and label change then
    ''' and not when a colour is picked.
    ''' </summary>
    Private Sub TrackBar66_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar66.Scroll
        ' The value plus a closing double quote completes the string begun in TextBox131; for
        ' example, 200 becomes 200 followed by the quote.
        TextBox132.Text = TrackBar66.Value.ToString & """"
        ' There are three bands. Below 20 reads Invisible, 20 to 174 reads Transparent, and 175 or
        ' more reads Opaque; so 19 gives Invisible, 20 gives Transparent and 175 gives Opaque.
        If TrackBar66.Value < 175 Then
            Label66.Text = "Transparent"
            If TrackBar66.Value < 20 Then
                Label66.Text = "Invisible"
            End If
        ElseIf TrackBar66.Value > 174 Then
            Label66.Text = "Opaque"
        End If
        ' RGB is read back from the preview so only the alpha changes and the colour picked
        ' earlier is kept.
        color_r.Text = PictureBox66.BackColor.R
        color_g.Text = PictureBox66.BackColor.G
        color_b.Text = PictureBox66.BackColor.B
        ' The rebuilt colour carries the new alpha on top of the preview's existing channels.
        PictureBox66.BackColor = Color.FromArgb(TrackBar66.Value, color_r.Text, color_g.Text, color_b.Text)
    End Sub

    ''' <summary>
    ''' Opens the first site in Firefox when its executable is at the fixed install path, and
    ''' otherwise in Internet Explorer at its fixed path.
    ''' </summary>
    Private Sub teamesp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles teamesp.Click
        ' Only this one location is checked. File.Exists returns False instead of throwing when
        ' the path can't be checked, which sends the call to the Internet Explorer branch.
        If File.Exists("C:\Program Files\Mozilla Firefox\firefox.exe") Then
            ' Shell starts the executable with the URL as its argument and returns without waiting
            ' for the browser.
            Shell("C:\Program Files\Mozilla Firefox\firefox.exe http://clan.example/")
        Else
            Shell("C:\Program Files\Internet Explorer\IEXPLORE.EXE http://clan.example/")
        End If
    End Sub

    ''' <summary>
    ''' Same as teamesp_Click, for the second site.
    ''' </summary>
    Private Sub cssbase_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cssbase.Click
        If File.Exists("C:\Program Files\Mozilla Firefox\firefox.exe") Then
            Shell("C:\Program Files\Mozilla Firefox\firefox.exe http://www.forum.example/")
        Else
            Shell("C:\Program Files\Internet Explorer\IEXPLORE.EXE http://www.forum.example/")
        End If
    End Sub

    Private Sub about_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles about.Click
        ' ShowDialog blocks this form until Dialog1 is closed.
        Dialog1.ShowDialog()
    End Sub

    Private Sub existence_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles existence.Click
        ' The relative name resolves against the process's current directory, not necessarily the
        ' program's folder. The answer therefore depends on where the program was started or which
        ' directory it last changed to.
        If File.Exists("SourceScheme.res") Then
            MessageBox.Show(" Un VGUI existe déjà dans le dossier courant ")
        Else
            MessageBox.Show(" Aucun VGUI n'existe dans le dossier courant ")
        End If
    End Sub

    ''' <summary>
    ''' Follows the same flow as Button66_Click, without a sample control.
    ''' </summary>
    Private Sub Button67_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button67.Click
        ColorDialog1.FullOpen = True
        ' Unlike Button66_Click and Button71_Click, the preview colour is passed as is, with its
        ' current alpha, not forced to 255. The last line reapplies the trackbar alpha either way.
        ColorDialog1.Color = PictureBox67.BackColor
        ColorDialog1.ShowDialog()
        PictureBox67.BackColor = ColorDialog1.Color
        TextBox133.Text = """" & ColorDialog1.Color.R & " " & ColorDialog1.Color.G & " " & ColorDialog1.Color.B & " "
        color_r.Text = PictureBox67.BackColor.R
        color_g.Text = PictureBox67.BackColor.G
        color_b.Text = PictureBox67.BackColor.B
        ' The preview ends with the trackbar alpha, whatever alpha the dialog colour carried.
        PictureBox67.BackColor = Color.FromArgb(TrackBar67.Value, color_r.Text, color_g.Text, color_b.Text)
    End Sub

    ''' <summary>
    ''' Uses the same bands and alpha handling as TrackBar66_Scroll, writing to TextBox134 and
    ''' Label67.
    ''' </summary>
    Private Sub TrackBar67_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar67.Scroll
        TextBox134.Text = TrackBar67.Value.ToString & """"
        If TrackBar67.Value < 175 Then
            Label67.Text = "Transparent"
            If TrackBar67.Value < 20 Then
                Label67.Text = "Invisible"
            End If
        ElseIf TrackBar67.Value > 174 Then
            Label67.Text = "Opaque"
        End If
        color_r.Text = PictureBox67.BackColor.R
        color_g.Text = PictureBox67.BackColor.G
        color_b.Text = PictureBox67.BackColor.B
        PictureBox67.BackColor = Color.FromArgb(TrackBar67.Value, color_r.Text, color_g.Text, color_b.Text)
    End Sub

    ''' <summary>
    ''' Same flow as Button67_Click, writing RGB to TextBox135 and alpha from TrackBar68.
    ''' </summary>
    Private Sub Button68_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button68.Click
        ColorDialog1.FullOpen = True
        ColorDialog1.Color = PictureBox68.BackColor
        ColorDialog1.ShowDialog()
        PictureBox68.BackColor = ColorDialog1.Color
        TextBox135.Text = """" & ColorDialog1.Color.R & " " & ColorDialog1.Color.G & " " & ColorDialog1.Color.B & " "
        color_r.Text = PictureBox68.BackColor.R
        color_g.Text = PictureBox68.BackColor.G
        color_b.Text = PictureBox68.BackColor.B
        PictureBox68.BackColor = Color.FromArgb(TrackBar68.Value, color_r.Text, color_g.Text, color_b.Text)
    End Sub

    ''' <summary>
    ''' Same bands as TrackBar66_Scroll; the alpha text goes to TextBox136.
    ''' </summary>
    Private Sub TrackBar68_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar68.Scroll
        TextBox136.Text = TrackBar68.Value.ToString & """"
        If TrackBar68.Value < 175 Then
            Label68.Text = "Transparent"
            If TrackBar68.Value < 20 Then
                Label68.Text = "Invisible"
            End If
        ElseIf TrackBar68.Value > 174 Then
            Label68.Text = "Opaque"
        End If
        color_r.Text = PictureBox68.BackColor.R
        color_g.Text = PictureBox68.BackColor.G
        color_b.Text = PictureBox68.BackColor.B
        PictureBox68.BackColor = Color.FromArgb(TrackBar68.Value, color_r.Text, color_g.Text, color_b.Text)
    End Sub

    ''' <summary>
    ''' Same flow as Button67_Click for preview 69, with the text in TextBox137.
    ''' </summary>
    Private Sub Button69_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button69.Click
        ColorDialog1.FullOpen = True
        ColorDialog1.Color = PictureBox69.BackColor
        ColorDialog1.ShowDialog()
        PictureBox69.BackColor = ColorDialog1.Color
        TextBox137.Text = """" & ColorDialog1.Color.R & " " & ColorDialog1.Color.G & " " & ColorDialog1.Color.B & " "
        color_r.Text = PictureBox69.BackColor.R
        color_g.Text = PictureBox69.BackColor.G
        color_b.Text = PictureBox69.BackColor.B
        PictureBox69.BackColor = Color.FromArgb(TrackBar69.Value, color_r.Text, color_g.Text, color_b.Text)
    End Sub

    ''' <summary>
    ''' Same bands as TrackBar66_Scroll; the alpha text goes to TextBox138.
    ''' </summary>
    Private Sub TrackBar69_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar69.Scroll
        TextBox138.Text = TrackBar69.Value.ToString & """"
        If TrackBar69.Value < 175 Then
            Label69.Text = "Transparent"
            If TrackBar69.Value < 20 Then
                Label69.Text = "Invisible"
            End If
        ElseIf TrackBar69.Value > 174 Then
            Label69.Text = "Opaque"
        End If
        color_r.Text = PictureBox69.BackColor.R
        color_g.Text = PictureBox69.BackColor.G
        color_b.Text = PictureBox69.BackColor.B
        PictureBox69.BackColor = Color.FromArgb(TrackBar69.Value, color_r.Text, color_g.Text, color_b.Text)
    End Sub

    ''' <summary>
    ''' Same flow as Button67_Click for preview 70, with the text in TextBox139.
    ''' </summary>
    Private Sub Button70_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button70.Click
        ColorDialog1.FullOpen = True
        ColorDialog1.Color = PictureBox70.BackColor
        ColorDialog1.ShowDialog()
        PictureBox70.BackColor = ColorDialog1.Color
        TextBox139.Text = """" & ColorDialog1.Color.R & " " & ColorDialog1.Color.G & " " & ColorDialog1.Color.B & " "
        color_r.Text = PictureBox70.BackColor.R
        color_g.Text = PictureBox70.BackColor.G
        color_b.Text = PictureBox70.BackColor.B
        PictureBox70.BackColor = Color.FromArgb(TrackBar70.Value, color_r.Text, color_g.Text, color_b.Text)
    End Sub

    ''' <summary>
    ''' Same bands as TrackBar66_Scroll; the alpha text goes to TextBox140.
    ''' </summary>
    Private Sub TrackBar70_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar70.Scroll
        TextBox140.Text = TrackBar70.Value.ToString & """"
        If TrackBar70.Value < 175 Then
            Label70.Text = "Transparent"
            If TrackBar70.Value < 20 Then
                Label70.Text = "Invisible"
            End If
        ElseIf TrackBar70.Value > 174 Then
            Label70.Text = "Opaque"
        End If
        color_r.Text = PictureBox70.BackColor.R
        color_g.Text = PictureBox70.BackColor.G
        color_b.Text = PictureBox70.BackColor.B
        PictureBox70.BackColor = Color.FromArgb(TrackBar70.Value, color_r.Text, color_g.Text, color_b.Text)
    End Sub

    ''' <summary>
    ''' Like Button66_Click, the dialog starts from the preview colour at full opacity. The chosen
    ''' colour also colours the text of two sample controls.
    ''' </summary>
    Private Sub Button71_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button71.Click
        ColorDialog1.FullOpen = True
        ColorDialog1.Color = Color.FromArgb(255, PictureBox71.BackColor)
        ColorDialog1.ShowDialog()
        PictureBox71.BackColor = ColorDialog1.Color
        ' texte16 and texte12 take the dialog colour without the trackbar alpha applied to the
        ' preview.
        texte16.ForeColor = ColorDialog1.Color
        texte12.ForeColor = ColorDialog1.Color
        TextBox141.Text = """" & ColorDialog1.Color.R & " " & ColorDialog1.Color.G & " " & ColorDialog1.Color.B & " "
        color_r.Text = PictureBox71.BackColor.R
        color_g.Text = PictureBox71.BackColor.G
        color_b.Text = PictureBox71.BackColor.B
        PictureBox71.BackColor = Color.FromArgb(TrackBar71.Value, color_r.Text, color_g.Text, color_b.Text)
    End Sub

    ''' <summary>
    ''' Same bands as TrackBar66_Scroll. It changes only PictureBox71, so texte16 and texte12 keep
    ''' the colour set by Button71_Click.
    ''' </summary>
    Private Sub TrackBar71_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar71.Scroll
        TextBox142.Text = TrackBar71.Value.ToString & """"
        If TrackBar71.Value < 175 Then
            Label71.Text = "Transparent"
            If TrackBar71.Value < 20 Then
                Label71.Text = "Invisible"
            End If
        ElseIf TrackBar71.Value > 174 Then
            Label71.Text = "Opaque"
        End If
        color_r.Text = PictureBox71.BackColor.R
        color_g.Text = PictureBox71.BackColor.G
        color_b.Text = PictureBox71.BackColor.B
        PictureBox71.BackColor = Color.FromArgb(TrackBar71.Value, color_r.Text, color_g.Text, color_b.Text)
    End Sub

    ''' <summary>
    ''' Same flow as Button67_Click for preview 72, with the text in TextBox143.
    ''' </summary>
    Private Sub Button72_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button72.Click
        ColorDialog1.FullOpen = True
        ColorDialog1.Color = PictureBox72.BackColor
        ColorDialog1.ShowDialog()
        PictureBox72.BackColor = ColorDialog1.Color
        TextBox143.Text = """" & ColorDialog1.Color.R & " " & ColorDialog1.Color.G & " " & ColorDialog1.Color.B & " "
        color_r.Text = PictureBox72.BackColor.R
        color_g.Text = PictureBox72.BackColor.G
        color_b.Text = PictureBox72.BackColor.B
        PictureBox72.BackColor = Color.FromArgb(TrackBar72.Value, color_r.Text, color_g.Text, color_b.Text)
    End Sub

    ''' <summary>
    ''' Same bands as TrackBar66_Scroll; the alpha text goes to TextBox144.
    ''' </summary>
    Private Sub TrackBar72_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar72.Scroll
        TextBox144.Text = TrackBar72.Value.ToString & """"
        If TrackBar72.Value < 175 Then
            Label72.Text = "Transparent"
            If TrackBar72.Value < 20 Then
                Label72.Text = "Invisible"
            End If
        ElseIf TrackBar72.Value > 174 Then
            Label72.Text = "Opaque"
        End If
        color_r.Text = PictureBox72.BackColor.R
        color_g.Text = PictureBox72.BackColor.G
        color_b.Text = PictureBox72.BackColor.B
        PictureBox72.BackColor = Color.FromArgb(TrackBar72.Value, color_r.Text, color_g.Text, color_b.Text)
    End Sub

    ''' <summary>
    ''' Same flow as Button67_Click for preview 73, with the text in TextBox145.
    ''' </summary>
    Private Sub Button73_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button73.Click
        ColorDialog1.FullOpen = True
        ColorDialog1.Color = PictureBox73.BackColor
        ColorDialog1.ShowDialog()
        PictureBox73.BackColor = ColorDialog1.Color
        TextBox145.Text = """" & ColorDialog1.Color.R & " " & ColorDialog1.Color.G & " " & ColorDialog1.Color.B & " "
        color_r.Text = PictureBox73.BackColor.R
        color_g.Text = PictureBox73.BackColor.G
        color_b.Text = PictureBox73.BackColor.B
        PictureBox73.BackColor = Color.FromArgb(TrackBar73.Value, color_r.Text, color_g.Text, color_b.Text)
    End Sub

    ''' <summary>
    ''' Same bands as TrackBar66_Scroll; the alpha text goes to TextBox146.
    ''' </summary>
    Private Sub TrackBar73_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar73.Scroll
        TextBox146.Text = TrackBar73.Value.ToString & """"
        If TrackBar73.Value < 175 Then
            Label73.Text = "Transparent"
            If TrackBar73.Value < 20 Then
                Label73.Text = "Invisible"
            End If
        ElseIf TrackBar73.Value > 174 Then
            Label73.Text = "Opaque"
        End If
        color_r.Text = PictureBox73.BackColor.R
        color_g.Text = PictureBox73.BackColor.G
        color_b.Text = PictureBox73.BackColor.B
        PictureBox73.BackColor = Color.FromArgb(TrackBar73.Value, color_r.Text, color_g.Text, color_b.Text)
    End Sub

    ''' <summary>
    ''' Same flow as Button67_Click for preview 74, with the text in TextBox147.
    ''' </summary>
    Private Sub Button74_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button74.Click
        ColorDialog1.FullOpen = True
        ColorDialog1.Color = PictureBox74.BackColor
        ColorDialog1.ShowDialog()
        PictureBox74.BackColor = ColorDialog1.Color
        TextBox147.Text = """" & ColorDialog1.Color.R & " " & ColorDialog1.Color.G & " " & ColorDialog1.Color.B & " "
        color_r.Text = PictureBox74.BackColor.R
        color_g.Text = PictureBox74.BackColor.G
        color_b.Text = PictureBox74.BackColor.B
        PictureBox74.BackColor = Color.FromArgb(TrackBar74.Value, color_r.Text, color_g.Text, color_b.Text)
    End Sub

    ''' <summary>
    ''' Same bands as TrackBar66_Scroll; the alpha text goes to TextBox148.
    ''' </summary>
    Private Sub TrackBar74_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar74.Scroll
        TextBox148.Text = TrackBar74.Value.ToString & """"
        If TrackBar74.Value < 175 Then
            Label74.Text = "Transparent"
            If TrackBar74.Value < 20 Then
                Label74.Text = "Invisible"
            End If
        ElseIf TrackBar74.Value > 174 Then
            Label74.Text = "Opaque"
        End If
        ' These writes replace whatever another preview's handler left in the shared boxes, so
        ' afterwards they show preview 74's channels.
        color_r.Text = PictureBox74.BackColor.R
        color_g.Text = PictureBox74.BackColor.G
        color_b.Text = PictureBox74.BackColor.B
        PictureBox74.BackColor = Color.FromArgb(TrackBar74.Value, color_r.Text, color_g.Text, color_b.Text)
    End Sub

End Class
