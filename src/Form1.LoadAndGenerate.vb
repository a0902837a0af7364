' Writes a scheme file named SourceScheme.res into a folder the user picks, filling its color,
' timing and font settings from the form's controls. The folder is remembered as the first line of
' VG_Log.log in the user's application data folder, and that line is the state shared by
' Form1_Load and save_Click. The save button works in two phases: while no log exists, a click
' only asks for a folder and records it; once the log exists, every click reads the folder back,
' restarts the progress timer and rewrites the whole file. Color values reach the file as text
' held in pairs of text boxes, and Button1_Click shows how the first box of a pair is filled from
' a color dialog.
Option Explicit On

Partial Public Class Form1

    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Runs once when the form loads: it presets the two effect-time combo boxes, starts the
    ''' welcome and the once-a-second timers, and shows the remembered output folder in the fichier
    ''' label.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Only the Text of the combo boxes is set here, while save_Click reads SelectedItem when
        ' it writes the two transition times.
        ComboBox1.Text = "0.3"
        ComboBox2.Text = "0.3"
        Timer4.Interval = 2000
        ' The handlers are attached in code rather than with Handles, so each AddHandler adds one
        ' more subscription; Load runs once per form, so each timer has one.
        AddHandler Timer4.Tick, AddressOf Me.ShowWelcome
        Timer4.Start()
        Timer2.Interval = 1000
        AddHandler Timer2.Tick, AddressOf Me.Increasevglb
        Timer2.Start()

        ' Fonction pour le fichier log

        If System.IO.File.Exists(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\VG_Log.log") = True Then
            ' Only the first line of the log is read, because save_Click writes exactly one line,
            ' the chosen folder path.
            Dim fich As New System.IO.StreamReader(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\VG_Log.log")
            ' An empty log makes ReadLine return Nothing, and concatenating Nothing yields just
            ' the "Dossier :   " prefix.
            Me.fichier.Text = "Dossier :   " & fich.ReadLine()
            fich.Close()
        Else : Me.fichier.Text = "Dossier :   "
        End If

    End Sub


#Region " Generer VGUI "

    ''' <summary>
    ''' Generates the scheme file when the folder log exists; otherwise it only asks for a folder,
    ''' so a first-time user has to click twice before any file is written.
    ''' </summary>
    Private Sub save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles save.Click

        ' Fonction pour le fichier log

        If System.IO.File.Exists(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\VG_Log.log") = True Then


            Dim fich As New System.IO.StreamReader(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\VG_Log.log")
            ' The output folder is taken from the log on every click, so changing the log's first
            ' line changes where the next file goes.
            compte.Text = fich.ReadLine()
            fich.Close()

            ' The bar is set back to zero before Timer1 starts, so each generation starts the
            ' progress display from empty.
            Me.ProgressBar1.Value = 0
            Timer1.Interval = 20
            ' Removing before adding keeps exactly one subscription; without it, every extra click
            ' would attach IncreaseProgressBar once more and it would run several times per 20 ms
            ' tick.
            RemoveHandler Timer1.Tick, AddressOf Me.IncreaseProgressBar
            AddHandler Timer1.Tick, AddressOf Me.IncreaseProgressBar
            Timer1.Start()


            ' The path is the logged folder plus "\SourceScheme.res"; for a folder D:\Out this
            ' gives D:\Out\SourceScheme.res, and an existing file there is overwritten rather than
            ' appended to.
            Dim fichier As New System.IO.StreamWriter(Me.compte.Text & "\SourceScheme.res")
            fichier.WriteLine("/////////////////////////////////////////////////////////")
            fichier.WriteLine("//          File Created by VGUI Generator             //")
            fichier.WriteLine("//                                                     //")
            fichier.WriteLine("//       This Software was created by LannoZa          //")
            fichier.WriteLine("//                                                     //")
            fichier.WriteLine("//   If you have any questions, go to www.seldazo.example   //")
            fichier.WriteLine("/////////////////////////////////////////////////////////")
            fichier.WriteLine("")
            fichier.WriteLine("Scheme")
            fichier.WriteLine("{")
            ' The tab characters inside these literals are written as-is and do the column
            ' alignment in the output file.
            fichier.WriteLine("	//////////////////////// COLORS ///////////////////////////")
            fichier.WriteLine("	Colors")
            fichier.WriteLine("	{")
            ' These named colors form the palette that later entries such as ListPanel and
            ' ScrollBarButton refer to by name, so renaming one here breaks those references.
            fichier.WriteLine("		" & """White""				""255 255 255 255""")
            fichier.WriteLine("		" & """OffWhite""			""216 216 216 255""")
            fichier.WriteLine("		" & """DullWhite""			""142 142 142 255""")
            fichier.WriteLine("		" & """Orange""			""255 155 0 255""")
            fichier.WriteLine("		" & """TransparentBlack""	""0 0 0 128""")
            fichier.WriteLine("		" & """Black""				""0 0 0 255""")
            fichier.WriteLine("")
            fichier.WriteLine("		" & """Blank""				""0 0 0 0""")
            fichier.WriteLine("	}")
            fichier.WriteLine("")
            fichier.WriteLine("	///////////////////// BASE SETTINGS ////////////////////////")
            fichier.WriteLine("	BaseSettings")
            fichier.WriteLine("	{")
            ' Each color value is two text boxes joined with nothing in between; Button1_Click
            ' fills TextBox1 with a quote, the red, green and blue numbers and a trailing space (a
            ' pick of 255, 155, 0 gives "255 155 0 ), and the even-numbered partner's text follows
            ' directly after it.
            fichier.WriteLine("		" & "Border.Bright					" & Me.TextBox1.Text & Me.TextBox2.Text)
            fichier.WriteLine("		" & "Border.Dark 					" & Me.TextBox3.Text & Me.TextBox4.Text)
            fichier.WriteLine("		" & "Border.Selection				" & Me.TextBox5.Text & Me.TextBox6.Text)
            fichier.WriteLine("")
            fichier.WriteLine("		" & "Button.TextColor				" & Me.TextBox7.Text & Me.TextBox8.Text)
            fichier.WriteLine("		" & "Button.BgColor		    		" & Me.TextBox9.Text & Me.TextBox10.Text)
            fichier.WriteLine("		" & "Button.ArmedTextColor			" & Me.TextBox11.Text & Me.TextBox12.Text)
            fichier.WriteLine("		" & "Button.ArmedBgColor				" & Me.TextBox13.Text & Me.TextBox14.Text)
            fichier.WriteLine("		" & "Button.DepressedTextColor		" & Me.TextBox15.Text & Me.TextBox16.Text)
            fichier.WriteLine("		" & "Button.DepressedBgColor			" & Me.TextBox17.Text & Me.TextBox18.Text)
            fichier.WriteLine("		" & "Button.FocusBorderColor			" & Me.TextBox19.Text & Me.TextBox20.Text)
            fichier.WriteLine("")
            fichier.WriteLine("		" & "CheckButton.TextColor			" & Me.TextBox21.Text & Me.TextBox22.Text)
            fichier.WriteLine("		" & "CheckButton.SelectedTextColor	" & Me.TextBox23.Text & Me.TextBox24.Text)
            fichier.WriteLine("		" & "CheckButton.BgColor		    	" & Me.TextBox25.Text & Me.TextBox26.Text)
            fichier.WriteLine("		" & "CheckButton.Border1		    	" & Me.TextBox27.Text & Me.TextBox28.Text)
            fichier.WriteLine("		" & "CheckButton.Border2     		" & Me.TextBox29.Text & Me.TextBox30.Text)
            fichier.WriteLine("		" & "CheckButton.Check   			" & Me.TextBox31.Text & Me.TextBox32.Text)
            fichier.WriteLine("")
            fichier.WriteLine("		" & "ComboBoxButton.ArrowColor		" & Me.TextBox33.Text & Me.TextBox34.Text)
            fichier.WriteLine("		" & "ComboBoxButton.ArmedArrowColor	" & Me.TextBox35.Text & Me.TextBox36.Text)
            fichier.WriteLine("		" & "ComboBoxButton.BgColor  		" & Me.TextBox37.Text & Me.TextBox38.Text)
            fichier.WriteLine("		" & "ComboBoxButton.DisabledBgColor	" & Me.TextBox39.Text & Me.TextBox40.Text)
            fichier.WriteLine("")
            ' Frame insets and the other bare numbers on later lines are fixed in code and written
            ' without quotes, unlike the user-controlled entries.
            fichier.WriteLine("		" & "Frame.TitleTextInsetX			" & "16")
            fichier.WriteLine("		" & "Frame.ClientInsetX				" & "8")
            fichier.WriteLine("		" & "Frame.ClientInsetY				" & "6")
            fichier.WriteLine("		" & "Frame.BgColor					" & Me.TextBox41.Text & Me.TextBox42.Text)
            fichier.WriteLine("		" & "Frame.OutOfFocusBgColor			" & Me.TextBox43.Text & Me.TextBox44.Text)
            ' SelectedItem is an Object joined with +, so the value written is the selected list
            ' entry, not free text typed into the combo box.
            fichier.WriteLine("		Frame.FocusTransitionEffectTime	""" + Me.ComboBox1.SelectedItem + """")
            fichier.WriteLine("		Frame.TransitionEffectTime		""" + Me.ComboBox2.SelectedItem + """")
            ' Chr(34) and a doubled quote inside a literal both produce a single quote character,
            ' so the two styles used across this method give identical output.
            fichier.WriteLine("		" & "Frame.AutoSnapRange				" & Chr(34) & "0" & Chr(34))
            fichier.WriteLine("		" & "FrameGrip.Color1				" & Chr(34) & "200 200 200 196" & Chr(34))
            fichier.WriteLine("		" & "FrameGrip.Color2				" & Chr(34) & "0 0 0 196" & Chr(34))
            fichier.WriteLine("		" & "FrameTitleButton.FgColor		" & Me.TextBox45.Text & Me.TextBox46.Text)
            fichier.WriteLine("		" & "FrameTitleButton.BgColor		" & Me.TextBox47.Text & Me.TextBox48.Text)
            fichier.WriteLine("		" & "FrameTitleButton.DisabledFgColor " & Me.TextBox49.Text & Me.TextBox50.Text)
            fichier.WriteLine("		" & "FrameTitleButton.DisabledBgColor " & Me.TextBox51.Text & Me.TextBox52.Text)
            fichier.WriteLine("		" & "FrameSystemButton.FgColor		" & Me.TextBox53.Text & Me.TextBox54.Text)
            fichier.WriteLine("		" & "FrameSystemButton.BgColor		" & Me.TextBox55.Text & Me.TextBox56.Text)
            fichier.WriteLine("		" & "FrameSystemButton.Icon			" & Me.TextBox57.Text & Me.TextBox58.Text)
            fichier.WriteLine("		" & "FrameSystemButton.DisabledIcon	" & Me.TextBox59.Text & Me.TextBox60.Text)
            ' Unlike the color lines, whose quotes come from the text boxes themselves, the font
            ' name is wrapped in quotes here.
            fichier.WriteLine("		" & "FrameTitleBar.Font				" & Chr(34) & Me.tbfont3.Text & Chr(34))
            fichier.WriteLine("		" & "FrameTitleBar.TextColor			" & Me.TextBox61.Text & Me.TextBox62.Text)
            fichier.WriteLine("		" & "FrameTitleBar.BgColor			" & Me.TextBox63.Text & Me.TextBox64.Text)
            fichier.WriteLine("		" & "FrameTitleBar.DisabledTextColor	" & Me.TextBox65.Text & Me.TextBox66.Text)
            fichier.WriteLine("		" & "FrameTitleBar.DisabledBgColor	" & Me.TextBox67.Text & Me.TextBox68.Text)
            fichier.WriteLine("")
            fichier.WriteLine("		" & "GraphPanel.FgColor				" & Me.TextBox69.Text & Me.TextBox70.Text)
            fichier.WriteLine("		" & "GraphPanel.BgColor				" & Me.TextBox71.Text & Me.TextBox72.Text)
            fichier.WriteLine("")
            fichier.WriteLine("		" & "Label.TextDullColor				" & Me.TextBox73.Text & Me.TextBox74.Text)
            fichier.WriteLine("		" & "Label.TextColor					" & Me.TextBox75.Text & Me.TextBox76.Text)
            fichier.WriteLine("		" & "Label.TextBrightColor			" & Me.TextBox77.Text & Me.TextBox78.Text)
            fichier.WriteLine("		" & "Label.SelectedTextColor			" & Me.TextBox79.Text & Me.TextBox80.Text)
            fichier.WriteLine("		" & "Label.BgColor					" & Me.TextBox81.Text & Me.TextBox82.Text)
            fichier.WriteLine("		" & "Label.DisabledFgColor1			" & Me.TextBox83.Text & Me.TextBox84.Text)
            fichier.WriteLine("		" & "Label.DisabledFgColor2			" & Me.TextBox85.Text & Me.TextBox86.Text)
            fichier.WriteLine("")
            ' Entries with fixed values use either a palette name from the Colors block or a
            ' literal red green blue alpha string, as on the SelectedOutOfFocusBgColor line.
            fichier.WriteLine("		" & "ListPanel.TextColor				    " & """OffWhite""")
            fichier.WriteLine("		" & "ListPanel.TextBgColor				" & """Blank""")
            fichier.WriteLine("		" & "ListPanel.BgColor					" & """TransparentBlack""")
            fichier.WriteLine("		" & "ListPanel.SelectedTextColor			" & """Black""")
            fichier.WriteLine("		" & "ListPanel.SelectedBgColor			" & """Orange""")
            fichier.WriteLine("		" & "ListPanel.SelectedOutOfFocusBgColor	" & """255 155 0 128""")
            fichier.WriteLine("		" & "ListPanel.EmptyListInfoTextColor	" & """OffWhite""")
            fichier.WriteLine("")
            fichier.WriteLine("		" & "Menu.TextColor					" & Me.TextBox87.Text & Me.TextBox88.Text)
            fichier.WriteLine("		" & "Menu.BgColor					" & Me.TextBox89.Text & Me.TextBox90.Text)
            fichier.WriteLine("		" & "Menu.ArmedTextColor				" & Me.TextBox91.Text & Me.TextBox92.Text)
            fichier.WriteLine("		" & "Menu.ArmedBgColor				" & Me.TextBox93.Text & Me.TextBox94.Text)
            fichier.WriteLine("		" & "Menu.TextInset					" & """6""")
            fichier.WriteLine("")
            fichier.WriteLine("		" & "Panel.FgColor					" & Me.TextBox95.Text & Me.TextBox96.Text)
            fichier.WriteLine("		" & "Panel.BgColor					" & Me.TextBox97.Text & Me.TextBox98.Text)
            fichier.WriteLine("")
            fichier.WriteLine("		" & "ProgressBar.FgColor				" & Me.TextBox99.Text & Me.TextBox100.Text)
            fichier.WriteLine("		" & "ProgressBar.BgColor				" & Me.TextBox101.Text & Me.TextBox102.Text)
            fichier.WriteLine("")
            fichier.WriteLine("		" & "PropertySheet.TextColor			" & """OffWhite""")
            fichier.WriteLine("		" & "PropertySheet.SelectedTextColor	" & """White""")
            fichier.WriteLine("		" & "PropertySheet.TransitionEffectTime	" & Chr(34) & "0.25" & Chr(34))
            fichier.WriteLine("")
            fichier.WriteLine("		" & "RadioButton.TextColor			" & Me.TextBox103.Text & Me.TextBox104.Text)
            fichier.WriteLine("		" & "RadioButton.SelectedTextColor	" & Me.TextBox105.Text & Me.TextBox106.Text)
            fichier.WriteLine("")
            fichier.WriteLine("		" & "RichText.TextColor				" & Me.TextBox107.Text & Me.TextBox108.Text)
            fichier.WriteLine("		" & "RichText.BgColor				" & Me.TextBox109.Text & Me.TextBox110.Text)
            fichier.WriteLine("		" & "RichText.SelectedTextColor		" & Me.TextBox111.Text & Me.TextBox112.Text)
            fichier.WriteLine("		" & "RichText.SelectedBgColor		" & Me.TextBox113.Text & Me.TextBox114.Text)
            fichier.WriteLine("")
            fichier.WriteLine("		" & "ScrollBar.Wide					" & "17")
            fichier.WriteLine("")
            fichier.WriteLine("		" & "ScrollBarButton.FgColor				" & """White""")
            fichier.WriteLine("		" & "ScrollBarButton.BgColor				" & """Blank""")
            fichier.WriteLine("		" & "ScrollBarButton.ArmedFgColor		" & """White""")
            fichier.WriteLine("		" & "ScrollBarButton.ArmedBgColor		" & """Blank""")
            fichier.WriteLine("		" & "ScrollBarButton.DepressedFgColor	" & """White""")
            fichier.WriteLine("		" & "ScrollBarButton.DepressedBgColor	" & """Blank""")
            fichier.WriteLine("")
            fichier.WriteLine("		" & "ScrollBarSlider.FgColor				" & Me.TextBox115.Text & Me.TextBox116.Text)
            fichier.WriteLine("		" & "ScrollBarSlider.BgColor				" & Me.TextBox117.Text & Me.TextBox118.Text)
            fichier.WriteLine("")
            fichier.WriteLine("		" & "SectionedListPanel.HeaderTextColor	" & """White""")
            fichier.WriteLine("		" & "SectionedListPanel.HeaderBgColor	" & """Blank""")
            fichier.WriteLine("		" & "SectionedListPanel.DividerColor		" & """Black""")
            fichier.WriteLine("		" & "SectionedListPanel.TextColor		" & """DullWhite""")
            fichier.WriteLine("		" & "SectionedListPanel.BrightTextColor	" & Chr(34) & "White" & Chr(34))
            fichier.WriteLine("		" & "SectionedListPanel.BgColor			" & Chr(34) & "TransparentBlack" & Chr(34))
            fichier.WriteLine("		" & "SectionedListPanel.SelectedTextColor			" & Chr(34) & "Black" & Chr(34))
            fichier.WriteLine("		" & "SectionedListPanel.SelectedBgColor				" & Chr(34) & "Orange" & Chr(34))
            fichier.WriteLine("		" & "SectionedListPanel.OutOfFocusSelectedTextColor	" & Chr(34) & "Black" & Chr(34))
            fichier.WriteLine("		" & "SectionedListPanel.OutOfFocusSelectedBgColor	" & Chr(34) & "255 155 0 128" & Chr(34))
            fichier.WriteLine("")
            fichier.WriteLine("		" & "Slider.NobColor				" & Chr(34) & "108 108 108 255" & Chr(34))
            fichier.WriteLine("		" & "Slider.TextColor			" & Chr(34) & "180 180 180 255" & Chr(34))
            fichier.WriteLine("		" & "Slider.TrackColor			" & Chr(34) & "31 31 31 255" & Chr(34))
            fichier.WriteLine("		" & "Slider.DisabledTextColor1	" & Chr(34) & "117 117 117 255" & Chr(34))
            fichier.WriteLine("		" & "Slider.DisabledTextColor2	" & Chr(34) & "30 30 30 255" & Chr(34))
            fichier.WriteLine("")
            fichier.WriteLine("		" & "TextEntry.TextColor			" & Me.TextBox119.Text & Me.TextBox120.Text)
            fichier.WriteLine("		" & "TextEntry.BgColor			" & Me.TextBox121.Text & Me.TextBox122.Text)
            fichier.WriteLine("		" & "TextEntry.CursorColor		" & """OffWhite""")
            ' The text box pairs are not in numeric order here: 125 to 132 are written first, and
            ' 123 and 124 follow on the OutOfFocusSelectedBgColor line.
            fichier.WriteLine("		" & "TextEntry.DisabledTextColor	" & Me.TextBox125.Text & Me.TextBox126.Text)
            fichier.WriteLine("		" & "TextEntry.DisabledBgColor	" & Me.TextBox127.Text & Me.TextBox128.Text)
            fichier.WriteLine("		" & "TextEntry.SelectedTextColor	" & Me.TextBox129.Text & Me.TextBox130.Text)
            fichier.WriteLine("		" & "TextEntry.SelectedBgColor	" & Me.TextBox131.Text & Me.TextBox132.Text)
            fichier.WriteLine("		" & "TextEntry.OutOfFocusSelectedBgColor	" & Me.TextBox123.Text & Me.TextBox124.Text)
            fichier.WriteLine("		" & "TextEntry.FocusEdgeColor	" & Chr(34) & "0 0 0 196" & Chr(34))
            fichier.WriteLine("")
            fichier.WriteLine("		" & "ToggleButton.SelectedTextColor	" & Me.TextBox133.Text & Me.TextBox134.Text)
            fichier.WriteLine("")
            fichier.WriteLine("		" & "Tooltip.TextColor			" & Me.TextBox135.Text & Me.TextBox136.Text)
            fichier.WriteLine("		" & "Tooltip.BgColor				" & Me.TextBox137.Text & Me.TextBox138.Text)
            fichier.WriteLine("")
            fichier.WriteLine("		" & "TreeView.BgColor			" & Me.TextBox139.Text & Me.TextBox140.Text)
            fichier.WriteLine("")
            fichier.WriteLine("		" & "WizardSubPanel.BgColor		" & Chr(34) & "Blank" & Chr(34))
            fichier.WriteLine("")
            ' This comment line is copied into the generated file.
            fichier.WriteLine("		" & "// scheme-specific colors")
            fichier.WriteLine("		" & "MainMenu.TextColor			" & Me.TextBox141.Text & Me.TextBox142.Text)
            fichier.WriteLine("		" & "MainMenu.ArmedTextColor		" & Me.TextBox143.Text & Me.TextBox144.Text)
            fichier.WriteLine("		" & "MainMenu.DepressedTextColor	" & Me.TextBox145.Text & Me.TextBox146.Text)
            fichier.WriteLine("		" & "MainMenu.MenuItemHeight		" & """30""")
            fichier.WriteLine("		" & "MainMenu.Inset				" & """32""")
            fichier.WriteLine("		" & "MainMenu.Backdrop			" & Chr(34) & "0 0 0 156" & Chr(34))
            fichier.WriteLine("")
            fichier.WriteLine("		" & "Console.TextColor			" & Me.TextBox147.Text & Me.TextBox148.Text)
            fichier.WriteLine("		" & "Console.DevTextColor		" & Me.TextBox149.Text & Me.TextBox150.Text)
            fichier.WriteLine("")
            fichier.WriteLine("		" & "NewGame.TextColor			" & """White""")
            fichier.WriteLine("		" & "NewGame.FillColor			" & """0 0 0 255""")
            fichier.WriteLine("		" & "NewGame.SelectionColor		" & """Orange""")
            fichier.WriteLine("		" & "NewGame.DisabledColor		" & """128 128 128 196""")
            ' This closes only BaseSettings; no literal line in this method closes the outer
            ' Scheme block, so the rich text boxes' contents have to supply the remaining sections
            ' and braces for the file to stay balanced.
            fichier.WriteLine("	}")
            fichier.WriteLine("")
            ' RichTextBox1's text is written verbatim, and the name, tall and weight lines that
            ' follow are inserted inside whatever block it opens, so its text has to end where
            ' those fields belong.
            fichier.WriteLine(Me.RichTextBox1.Text)
            ' Font fields are indented four tabs and take their values from the tb3font controls;
            ' the next group uses tb2font controls after RichTextBox2.
            fichier.WriteLine("				" & """name""		" & Chr(34) & Me.tb3font3.Text & Chr(34))
            fichier.WriteLine("				" & """tall""		" & Chr(34) & Me.tb3font7.Text & Chr(34))
            fichier.WriteLine("				" & """weight""	" & Chr(34) & Me.tb3font9.Text & Chr(34))
            fichier.WriteLine(Me.RichTextBox2.Text)
            fichier.WriteLine("				" & """name""		" & Chr(34) & Me.tb2font3.Text & Chr(34))
            fichier.WriteLine("				" & """tall""		" & Chr(34) & Me.tb2font7.Text & Chr(34))
            fichier.WriteLine("				" & """weight""	" & Chr(34) & Me.tb2font9.Text & Chr(34))
            ' RichTextBox4's text is the last thing written and ends the file.
            fichier.WriteLine(Me.RichTextBox4.Text)
            ' The file's content is not guaranteed to be complete on disk until Close runs.
            fichier.Flush()
            fichier.Close()
        Else

            ' The progress bar and its label are cleared because this branch writes no scheme.
            Me.ProgressBar1.Value = 0
            Me.pgrbarlb.Text = ""
            ' The dialog's result is ignored; on first use a cancel leaves SelectedPath empty, and
            ' that empty value is what the check below stops on.
            Me.FolderBrowserDialog1.ShowDialog()
            Me.compte.Text = FolderBrowserDialog1.SelectedPath

            If compte.Text = "" Then
                ' The message tells the user that a folder must be chosen; nothing is logged, so
                ' the next click asks again.
                MessageBox.Show("  Vous devez choisir un dossier !")
                Exit Sub
            Else
                ' The log lives in the user's application data folder, which needs no administrator
                ' rights to write.
                Dim fichier As New System.IO.StreamWriter(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\VG_Log.log")
                ' The path is the log's only line, which is what Form1_Load and the other branch
                ' of this method read back.
                fichier.WriteLine(compte.Text)
                fichier.Flush()
                fichier.Close()
                ' The message invites the user to generate; the scheme itself is written only on
                ' the next click, when the log exists.
                MessageBox.Show(" Vous pouvez Generer votre VGUI")
                Me.fichier.Text = "Dossier :   " & FolderBrowserDialog1.SelectedPath

            End If

        End If
    End Sub
#End Region


#Region " Click_Buttons "
    ''' <summary>
    ''' Lets the user pick the color for the first text box pair and previews it in PictureBox1 with
    ''' the alpha from TrackBar1.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ColorDialog1.FullOpen = True
        ' Seeding the dialog with the current preview color means a cancel leaves
        ' ColorDialog1.Color unchanged, so the text and preview are rebuilt from the same color.
        ColorDialog1.Color = PictureBox1.BackColor
        ColorDialog1.ShowDialog()
        PictureBox1.BackColor = ColorDialog1.Color
        ' Only the opening quote and the three channel numbers with a trailing space go into
        ' TextBox1; TextBox2's text is appended after it in save_Click.
        TextBox1.Text = """" & ColorDialog1.Color.R & " " & ColorDialog1.Color.G & " " & ColorDialog1.Color.B & " "
        color_r.Text = PictureBox1.BackColor.R
        color_g.Text = PictureBox1.BackColor.G
        color_b.Text = PictureBox1.BackColor.B
        ' This replaces the color assigned above with one whose alpha is TrackBar1.Value; the
        ' channel texts convert back to integers, so picking 255, 155, 0 with the slider at 128
        ' previews ARGB 128, 255, 155, 0, and a slider value outside 0 to 255 makes FromArgb
        ' throw.
        PictureBox1.BackColor = Color.FromArgb(TrackBar1.Value, color_r.Text, color_g.Text, color_b.Text)
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click

    End Sub

#End Region

End Class
