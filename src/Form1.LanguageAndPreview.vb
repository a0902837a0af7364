' Localizes the designer window and provides small interactive behaviours for its preview. Two
' click handlers rewrite every caption in either English or French, and they record the choice in
' langue_tf. The CheckedChanged handlers read that field later to pick the wording for the check
' and radio samples. Hover and check handlers recolour preview controls from the BackColor of
' specific PictureBox controls, so those boxes act as colour swatches for the preview. The
' remaining handlers fade the window out on close, let the user load a background image, and start
' external programs at fixed install paths.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub anglais_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles anglais.Click

        ' Only the button for the other language stays visible, so the two buttons work as a
        ' toggle, with each click handler hiding its own button.
        francais.Visible = True
        anglais.Visible = False

        ' langue_tf is the language flag for the whole form. The CheckedChanged handlers test only
        ' for "fr", so "uk" or any other value gives English text.
        langue_tf.Text = "uk"

        ' Swaps the help text by copying whatever RichTextBox6 holds, while the French handler
        ' copies RichTextBox5. Each language's help text therefore has to be kept in its own box.
        RichTextBox3.Text = RichTextBox6.Text

        ' The captions from here on must name the same controls as the French handler. A control
        ' added to one list but not the other keeps its old language after a switch.
        GroupBox1.Text = "Border"
        GroupBox2.Text = "Button"
        GroupBox3.Text = "Check Button"
        GroupBox4.Text = "List"
        GroupBox5.Text = "Window"
        GroupBox6.Text = "Menu"
        GroupBox7.Text = "Title Bar"
        GroupBox8.Text = "Graph Panel"
        GroupBox9.Text = "Label"
        GroupBox10.Text = "Combo List"
        GroupBox11.Text = "Panel (tab)"
        GroupBox12.Text = "Progress Bar"
        GroupBox13.Text = "Radio Button"
        GroupBox14.Text = "Special Window Text"
        GroupBox15.Text = "Scroll Bar Slider (up, down)"
        GroupBox16.Text = "Text Entry"
        GroupBox17.Text = "Text Entry II"
        GroupBox18.Text = "Miscellaneous"
        GroupBox19.Text = "Main Menu  (Find Servers, etc)"
        GroupBox20.Text = "Console"
        GroupBox21.Text = "SourceScheme"
        GroupBox22.Text = "Appearence"
        GroupBox23.Text = "Button Text Menu (Find Servers, etc)"
        GroupBox24.Text = "Net_Graph"

        quitlog.Text = "Close"
        opacityfen.Text = "Window Opacity :"
        colorprinc.Text = "Main Color :"
        appcouleur.Text = "Window of VGUI Generator"
        save.Text = "Generate VGUI"
        saveall.Text = "Save VGUI"
        openall.Text = "Open a VGUI"
        modifpath.Text = "Change the Path"
        existence.Text = "Find a VGUI"
        langue.Text = "Language :"

        tef.Text = "Focus Transition Time with 2 Windows :"
        ftet.Text = "Closing Time Windows :"
        temps.Text = "0.1 = Fast"
        temps2.Text = "1.0 = Slow"
        temps3.Text = "0.1 = Fast"
        temps4.Text = "1.0 = Slow"

        ' The tbfont, tb2font and tb3font groups label three parallel font sections. Only the last
        ' two have Tall and Weight captions, matching the controls the French handler also sets.
        tbfont.Text = "Title Bar"
        tbfont2.Text = "Font :"
        tbfont4.Text = "| View |"
        tbfont5.Text = "Default"

        tb2font.Text = "Menu Button"
        tb2font2.Text = "Font :"
        tb2font4.Text = "| View |"
        tb2font5.Text = "Default"
        tb2font6.Text = "Tall :"
        tb2font8.Text = "Weight :"

        tb3font.Text = "Net_graph"
        tb3font2.Text = "Font :"
        tb3font4.Text = "| View |"
        tb3font5.Text = "Default"
        tb3font6.Text = "Tall :"
        tb3font8.Text = "Weight :"

        TabPage1.Text = "Window"
        TabPage2.Text = "Button"
        TabPage3.Text = "Text"
        TabPage4.Text = "Component"
        TabPage5.Text = "Others"
        TabPage7.Text = "Help"
        TabPage8.Text = "Font"
        TabPage9.Text = "View"

        ' The Button captions repeat generic words such as Text and BackGround because each one is
        ' read inside its GroupBox. The same word appears under several groups on purpose.
        Button1.Text = "Bright Side"
        Button2.Text = "Dark Side"
        Button3.Text = "Selection"
        Button4.Text = "Text"
        Button5.Text = "BackGround"
        Button6.Text = "Focus + Text"
        Button7.Text = "' ' BackGround"
        Button8.Text = "Text without Focus"
        Button9.Text = "' ' BackGround"
        Button10.Text = "Focus Border"
        Button11.Text = "Text"
        Button12.Text = "Selected Text"
        Button13.Text = "BackGround"
        Button14.Text = "Border 1"
        Button15.Text = "Border 2"
        Button16.Text = "Check"
        Button17.Text = "Arrow"
        Button18.Text = "Focus Arrow"
        Button19.Text = "BackGround"
        Button20.Text = "BackGround   BG"
        Button21.Text = "BackGround"
        Button22.Text = "Without Focus: BG"
        Button23.Text = "Title Bt 1stG"
        Button24.Text = "Title Bt 2ndG"
        Button25.Text = "' ' 1st Disabled"
        Button26.Text = "' ' 2nd Disabled"
        Button27.Text = "System 1stG"
        Button28.Text = "System 2ndG"
        Button29.Text = "System Icon"
        Button30.Text = "' '  Disabled"
        Button31.Text = "Text"
        Button32.Text = "BackGround"
        Button33.Text = "Disabled Text"
        Button34.Text = "Disabled BG"
        Button35.Text = "First Ground"
        Button36.Text = "BackGround"
        Button37.Text = "Text Dull"
        Button38.Text = "Text"
        Button39.Text = "Text bright"
        Button40.Text = "Selected Text"
        Button41.Text = "BackGround"
        Button42.Text = "1st Ground disabled"
        Button43.Text = "' ' 2"
        Button44.Text = "Text"
        Button45.Text = "BackGround"
        Button46.Text = "Text"
        Button47.Text = "Text + Focus"
        Button48.Text = "First Ground"
        Button49.Text = "BackGround"
        Button50.Text = "First Ground"
        Button51.Text = "BackGround"
        Button52.Text = "Text"
        Button53.Text = "Selected Text"
        Button54.Text = "Text"
        Button55.Text = "BackGround"
        Button56.Text = "Selected Text"
        Button57.Text = "Selected BG"
        Button58.Text = "First Ground"
        Button59.Text = "BackGround"
        Button60.Text = "Text"
        Button61.Text = "BG Text"
        Button62.Text = "BackGround 'BG'"
        Button63.Text = "Disabled Text"
        Button64.Text = "' '  BG"
        Button65.Text = "Selected Text"
        Button66.Text = "' '  BG"
        Button67.Text = "Button On/Off"
        Button68.Text = "Tooltip Text"
        Button69.Text = "Tooltip BG"
        Button70.Text = "TreeView BG"
        Button71.Text = "Text"
        Button72.Text = "Text 1st Ground"
        Button73.Text = "Text 2nd Ground"
        Button74.Text = "Text"
        Button75.Text = "System Text"

        texte1.Text = "Label Windows without focus"
        texte2.Text = "Label Windows"
        texte3.Text = "Text                               "
        texte7.Text = "Selected Text List     "
        texte8.Text = "List Text"
        texte9.Text = "Selected Text"
        texte10.Text = "Label without focus"
        texte11.Text = "List Combo"
        texte12.Text = "CREATE SERVERS"
        texte13.Text = "Label"
        texte16.Text = "FIND SERVERS"
        texte20.Text = "Label disabled"
        texte22.Text = "List"
        texte23.Text = "Selected List"
        texte25.Text = "Selected Text"
        bouton1.Text = "Button without focus"
        bouton2.Text = "Button"

        ' The check-button caption depends on its current state. CheckedChanged only fires on a
        ' change, so a language switch has to rebuild this text itself. ForeColor is not touched
        ' here because the state has not changed.
        If boutoncocher1.Checked = True Then
            boutoncocher1.Text = "Checked Button"
        Else
            boutoncocher1.Text = "Unchecked Button"
        End If

        ' The two radio captions are set as a pair from boutonradio1 alone. If boutonradio1 is
        ' unchecked, boutonradio2 is labelled as the selected one.
        If boutonradio1.Checked = True Then
            boutonradio1.Text = "Selected Radio Button"
            boutonradio2.Text = "Radio Button"
        Else
            boutonradio1.Text = "Radio Button"
            boutonradio2.Text = "Selected Radio Button"
        End If

    End Sub

    Private Sub francais_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles francais.Click

        ' Mirror of the English handler. The visibility, flag, help text and every caption are set
        ' the same way, with French wording.
        anglais.Visible = True
        francais.Visible = False

        ' "fr" is the one value the CheckedChanged handlers compare against, so this exact string
        ' must be kept.
        langue_tf.Text = "fr"

        ' French help text comes from RichTextBox5, the counterpart of RichTextBox6 in the English
        ' handler.
        RichTextBox3.Text = RichTextBox5.Text

        GroupBox1.Text = "Bordure"
        GroupBox2.Text = "Bouton"
        GroupBox3.Text = "Bouton 'Cocher'"
        GroupBox4.Text = "Liste"
        GroupBox5.Text = "Fenetre"
        GroupBox6.Text = "Menu"
        GroupBox7.Text = "Bar des Titres"
        GroupBox8.Text = "Menu Graphique"
        GroupBox9.Text = "Label,  en-tête"
        GroupBox10.Text = "Liste Deroulante"
        GroupBox11.Text = "Panneau (onglet)"
        GroupBox12.Text = "Bar de Progression"
        GroupBox13.Text = "Bouton Radio"
        GroupBox14.Text = "Texte de Fenetre speciale"
        GroupBox15.Text = "Bar  'Defiler' (haut, bas)"
        GroupBox16.Text = "Entrée Texte"
        GroupBox17.Text = "Entrée Texte (suite)"
        GroupBox18.Text = "Divers"
        GroupBox19.Text = "Menu Principal  (Recherche Serveurs, etc)"
        GroupBox20.Text = "Console"
        GroupBox21.Text = "SourceScheme"
        GroupBox22.Text = "Apparence"
        GroupBox23.Text = "Texte boutons menu (Recherche Serveur, etc)"
        GroupBox24.Text = "Net_Graph"
        quitlog.Text = "Fermer"
        opacityfen.Text = "Opacité de la fenêtre :"
        colorprinc.Text = "Couleur Principale :"
        appcouleur.Text = "Fenetre du VGUI Generator"
        save.Text = "Generer VGUI"
        saveall.Text = "Sauvegarder VGUI"
        openall.Text = "Ouvrir un VGUI"
        modifpath.Text = "Modifier Chemin"
        existence.Text = "Trouver un VGUI"
        langue.Text = "Langue :"

        tef.Text = "Temps de Transitions entres 2 Fenetres :"
        ftet.Text = "Temps de Fermeture de Fenetres :"
        temps.Text = "0.1 = Rapide"
        temps2.Text = "1.0 = Lent"
        temps3.Text = "0.1 = Rapide"
        temps4.Text = "1.0 = Lent"

        tbfont.Text = "Bar des Titres"
        tbfont2.Text = "Police :"
        tbfont4.Text = "| Apercu |"
        tbfont5.Text = "Defaut"

        tb2font.Text = "Bouton Menu"
        tb2font2.Text = "Police :"
        tb2font4.Text = "| Apercu |"
        tb2font5.Text = "Defaut"
        tb2font6.Text = "Hauteur :"
        tb2font8.Text = "Epaisseur :"

        tb3font.Text = "Net_graph"
        tb3font2.Text = "Police :"
        tb3font4.Text = "| Apercu |"
        tb3font5.Text = "Defaut"
        tb3font6.Text = "Hauteur :"
        tb3font8.Text = "Epaisseur :"

        TabPage1.Text = "Fenetre"
        TabPage2.Text = "Bouton"
        TabPage3.Text = "Texte"
        TabPage4.Text = "Composant"
        TabPage5.Text = "Autres"
        TabPage7.Text = "Aide"
        TabPage8.Text = "Police"
        TabPage9.Text = "Aperçu"

        Button1.Text = "Coté Eclairé"
        Button2.Text = "Coté Sombre"
        Button3.Text = "Selection"
        Button4.Text = "Texte"
        Button5.Text = "Arrière - plan"
        Button6.Text = "Focus Texte"
        Button7.Text = "' ' Arrière - plan"
        Button8.Text = "Texte sans Focus"
        Button9.Text = "' ' Arrière - plan"
        Button10.Text = "Focus Bordure"
        Button11.Text = "Texte"
        Button12.Text = "Texte Select"
        Button13.Text = "Arrière - plan"
        Button14.Text = "Bordure 1"
        Button15.Text = "Bordure 2"
        Button16.Text = "Croix 'Cocher'"
        Button17.Text = "Flèche"
        Button18.Text = "Focus Flèche"
        Button19.Text = "Arrière - plan"
        Button20.Text = "Fond BG"
        Button21.Text = "Arrière - plan"
        Button22.Text = "Sans Focus: BG"
        Button23.Text = "Titre Bouton 1P"
        Button24.Text = "Titre Bouton 2P"
        Button25.Text = "' ' 1P Desactivé"
        Button26.Text = "' ' 2P Desactivé"
        Button27.Text = "Systeme 1P"
        Button28.Text = "Systeme 2P"
        Button29.Text = "Systeme Icone"
        Button30.Text = "' '  Desactivé"
        Button31.Text = "Texte"
        Button32.Text = "Arrière - plan"
        Button33.Text = "Texte désactivé"
        Button34.Text = "BG Désactivé"
        Button35.Text = "Premier plan"
        Button36.Text = "Arrière - plan"
        Button37.Text = "Texte terne"
        Button38.Text = "Texte"
        Button39.Text = "Texte brillance"
        Button40.Text = "Texte selection"
        Button41.Text = "Arrière - plan"
        Button42.Text = "1er Plan Désactivé"
        Button43.Text = "' ' 2"
        Button44.Text = "Texte"
        Button45.Text = "Arrière - plan"
        Button46.Text = "Texte"
        Button47.Text = "Texte + Focus"
        Button48.Text = "Premier plan"
        Button49.Text = "Arrière - plan"
        Button50.Text = "Premier - plan"
        Button51.Text = "Arrière - plan"
        Button52.Text = "Texte"
        Button53.Text = "Texte selection"
        Button54.Text = "Texte"
        Button55.Text = "Arrière - plan"
        Button56.Text = "Texte selection"
        Button57.Text = "BG selection"
        Button58.Text = "Premier - plan"
        Button59.Text = "Arrière - plan"
        Button60.Text = "Texte"
        Button61.Text = "BG Texte"
        Button62.Text = "arriere plan 'BG'"
        Button63.Text = "Texte desactivé"
        Button64.Text = "' '  BG"
        Button65.Text = "Texte selection"
        Button66.Text = "' '  BG"
        Button67.Text = "Bouton On/Off"
        Button68.Text = "Info-bulle Texte"
        Button69.Text = "Info-bulle BG"
        Button70.Text = "Liste BG"
        Button71.Text = "Texte"
        Button72.Text = "Texte 1er Plan"
        Button73.Text = "Texte 2ème Plan"
        Button74.Text = "Texte"
        Button75.Text = "Texte Systeme"

        texte1.Text = "Label Fenetre sans focus"
        texte2.Text = "Label Fenetre"
        texte3.Text = "Texte                              "
        texte7.Text = "Liste Texte selection "
        texte8.Text = "Liste Texte"
        texte9.Text = "Texte selection"
        texte10.Text = "Label sans focus"
        texte11.Text = "Liste deroulante"
        texte12.Text = "CREATION SERVEURS"
        texte13.Text = "Label"
        texte16.Text = "RECHERCHE SERVEURS"
        texte20.Text = "Label desactivé"
        texte22.Text = "Liste"
        texte23.Text = "Liste selection"
        texte25.Text = "Texte selection"
        bouton1.Text = "Bouton sans focus"
        bouton2.Text = "Bouton"

        ' Same state-dependent caption as in the English handler, written on a single line. The
        ' behaviour is identical.
        If boutoncocher1.Checked = True Then boutoncocher1.Text = "Bouton cocher" Else boutoncocher1.Text = "Bouton decocher"

        If boutonradio1.Checked = True Then
            boutonradio1.Text = "Bouton Radio selection"
            boutonradio2.Text = "Bouton Radio"
        Else
            boutonradio1.Text = "Bouton Radio"
            boutonradio2.Text = "Bouton Radio selection"
        End If

    End Sub

    ''' <summary>
    ''' Fades the window out before the application ends. Opacity runs from 0.0 to 1.0 on a form.
    ''' </summary>
    Private Sub Form1_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        Dim i As Double

        ' Starting from full opacity, i takes the values 1.00, 0.97, 0.94 and so on down to about
        ' 0.01. The next step would be below zero, so the loop stops after 34 passes. At 25 ms per
        ' pass that is roughly 0.85 s plus drawing time. If Opacity starts at 0, the body runs
        ' once.
        For i = Opacity To 0 Step -0.03
            Opacity = i
            ' Without DoEvents the window would not repaint between steps, so the fade would not
            ' be visible while the thread sleeps.
            Application.DoEvents()
            Threading.Thread.Sleep(25)
        Next

        ' Application.Exit ends the message loop of every open form, not just this one.
        Application.Exit()
    End Sub

    Private Sub changebg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles changebg.Click

        ' The filter string has the form "description|patterns". Semicolons separate the
        ' extensions accepted under the single entry.
        OpenFileDialog1.Filter = "Fichier Image |*.jpg;*.bmp;*.png;*.gif"
        ' FileName is cleared before the dialog is shown. A cancelled dialog then leaves it empty
        ' instead of keeping the file picked on an earlier call.
        OpenFileDialog1.FileName = ""

        ' The DialogResult is not checked; the empty-FileName test below stands in for detecting a
        ' cancel.
        OpenFileDialog1.ShowDialog()

        ' An empty name means the dialog was cancelled, so the empty branch leaves the background
        ' unchanged.
        If OpenFileDialog1.FileName = "" Then

        Else
            ' Image.FromFile throws OutOfMemoryException if the file cannot be read as an image;
            ' the background then stays as it was. The image it replaces is disposed, which
            ' releases its file.
            Dim previousImage As Image = TabPage6.BackgroundImage
            Try
                TabPage6.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)
                ' The old image is disposed only after the new one has loaded and been assigned.
                ' If loading fails, the previous background is still shown and still valid.
                If previousImage IsNot Nothing Then previousImage.Dispose()
            Catch ex As OutOfMemoryException
                ' Only OutOfMemoryException is caught, and its message is in French whatever
                ' language is selected. Other exceptions from FromFile propagate.
                MessageBox.Show(" Ce fichier n'est pas une image ")
            End Try
        End If

    End Sub

    ''' <summary>
    ''' Tries two fixed install paths in order and launches the first executable found, passing it
    ''' the "-applaunch 240" argument. If neither file exists, nothing happens and no message is
    ''' shown.
    ''' </summary>
    Private Sub lauchcss_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lauchcss.Click

        If IO.File.Exists("C:\Program Files\Steam\Steam.exe") = True Then
            ' Shell starts the program and returns at once. The process ID it returns is not kept.
            Shell("C:\Program Files\Steam\Steam.exe -applaunch 240")
        ElseIf IO.File.Exists("C:\Program Files\Valve\Steam\Steam.exe") = True Then
            Shell("C:\Program Files\Valve\Steam\Steam.exe -applaunch 240")
        End If

    End Sub

    ''' <summary>
    ''' Hover colour for this preview label comes from the PictureBox72 swatch. Changing that
    ''' swatch's BackColor changes the hover colour here and for texte12.
    ''' </summary>
    Private Sub texte16_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles texte16.MouseEnter

        texte16.ForeColor = PictureBox72.BackColor

    End Sub

    Private Sub texte16_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles texte16.MouseLeave

        ' The MouseLeave colour is read from PictureBox71 again at leave time. It is not the
        ' colour the label had before the hover, so any ForeColor set elsewhere is overwritten.
        texte16.ForeColor = PictureBox71.BackColor

    End Sub

    ''' <summary>
    ''' texte12 shares the swatches PictureBox72 (hover) and PictureBox71 (normal) with texte16, so
    ''' both menu preview labels always hover alike.
    ''' </summary>
    Private Sub texte12_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles texte12.MouseEnter

        texte12.ForeColor = PictureBox72.BackColor

    End Sub

    Private Sub texte12_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles texte12.MouseLeave

        texte12.ForeColor = PictureBox71.BackColor

    End Sub

    ''' <summary>
    ''' Rebuilds the caption and colour of boutonradio1 whenever its state changes. The selected
    ''' state uses the PictureBox53 swatch and the normal state uses PictureBox52.
    ''' </summary>
    Private Sub boutonradio1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles boutonradio1.CheckedChanged

        ' Any value of langue_tf other than "fr" falls through to the English text, so this test
        ' is the only place the flag's value matters.
        If langue_tf.Text = "fr" Then
            If boutonradio1.Checked = True Then
                boutonradio1.Text = "Bouton Radio selection"
                boutonradio1.ForeColor = PictureBox53.BackColor
            Else
                boutonradio1.Text = "Bouton Radio"
                boutonradio1.ForeColor = PictureBox52.BackColor
            End If
        Else
            If boutonradio1.Checked = True Then
                boutonradio1.Text = "Selected Radio Button"
                boutonradio1.ForeColor = PictureBox53.BackColor
            Else
                boutonradio1.Text = "Radio Button"
                boutonradio1.ForeColor = PictureBox52.BackColor
            End If
        End If

    End Sub

    ''' <summary>
    ''' Same logic as the boutonradio1 handler, using the same swatches. Both radio samples
    ''' therefore show one shared pair of selected and normal colours.
    ''' </summary>
    Private Sub boutonradio2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles boutonradio2.CheckedChanged

        If langue_tf.Text = "fr" Then
            If boutonradio2.Checked = True Then
                boutonradio2.Text = "Bouton Radio selection"
                boutonradio2.ForeColor = PictureBox53.BackColor
            Else
                boutonradio2.Text = "Bouton Radio"
                boutonradio2.ForeColor = PictureBox52.BackColor
            End If
        Else
            If boutonradio2.Checked = True Then
                boutonradio2.Text = "Selected Radio Button"
                boutonradio2.ForeColor = PictureBox53.BackColor
            Else
                boutonradio2.Text = "Radio Button"
                boutonradio2.ForeColor = PictureBox52.BackColor
            End If
        End If

    End Sub

    ''' <summary>
    ''' The check-button sample uses PictureBox12 as its checked colour and PictureBox11 as its
    ''' unchecked colour. The caption texts match those set by the language handlers, so the two
    ''' places must be edited together.
    ''' </summary>
    Private Sub boutoncocher1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles boutoncocher1.CheckedChanged

        If langue_tf.Text = "fr" Then
            If boutoncocher1.Checked = True Then
                boutoncocher1.Text = "Bouton cocher"
                boutoncocher1.ForeColor = PictureBox12.BackColor
            Else
                boutoncocher1.Text = "Bouton decocher"
                boutoncocher1.ForeColor = PictureBox11.BackColor
            End If
        Else
            If boutoncocher1.Checked = True Then
                boutoncocher1.Text = "Checked Button"
                boutoncocher1.ForeColor = PictureBox12.BackColor
            Else
                boutoncocher1.Text = "Unchecked Button"
                boutoncocher1.ForeColor = PictureBox11.BackColor
            End If
        End If
    End Sub

    ''' <summary>
    ''' texte24 hovers with the PictureBox18 swatch. Its colours are separate from the texte12 and
    ''' texte16 pair.
    ''' </summary>
    Private Sub texte24_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles texte24.MouseEnter

        texte24.ForeColor = PictureBox18.BackColor

    End Sub

    Private Sub texte24_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles texte24.MouseLeave

        ' On leave, texte24 takes the PictureBox17 swatch's colour, read at the moment the mouse
        ' leaves.
        texte24.ForeColor = PictureBox17.BackColor

    End Sub

    ''' <summary>
    ''' Opens a web page in a browser found at fixed install paths. The first path is used only if
    ''' its file exists; otherwise the second path is used without checking.
    ''' </summary>
    Private Sub freedesign_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles freedesign.Click

        If IO.File.Exists("C:\Program Files\Mozilla Firefox\firefox.exe") = True Then
            Shell("C:\Program Files\Mozilla Firefox\firefox.exe http://www.studio-site.example/")
        Else
            Shell("C:\Program Files\Internet Explorer\IEXPLORE.EXE http://www.studio-site.example/")
        End If

    End Sub

End Class
