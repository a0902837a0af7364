Partial Public Class Form1

    Inherits System.Windows.Forms.Form

#Region " Code généré par le Concepteur Windows Form "

    ''' <summary>
    ''' Applies fixed property values, in order, to several groups of controls: the fenetre frames
    ''' with their texte and bouton labels, the tab titled Aide and its read-only text box, several
    ''' dialogs and timers, the hidden bug and langue_tf controls, and the form itself. It then ends
    ''' initialization and resumes layout for the containers and ISupportInitialize controls across
    ''' the tab pages. All property assignments come before those closing calls, so deferred checks
    ''' and layout run once the values are in place. DebuggerStepThrough makes the debugger step
    ''' over this method rather than into it.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeApercuAideAndForm()

        ' The manager is bound to the Form1 type, so its lookups read the resources stored for
        ' this form. It serves the RichTextBox3 text and the form icon under "$this.Icon" below.
        ' Each key must exist there for its lookup to return a value.
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        '
        'fenetre5
        '
        Me.fenetre5.TabStop = False
        '
        'texte9
        '
        Me.texte9.AutoSize = True
        ' Each colour channel is cast to Byte and then to Integer, which keeps every constant in
        ' the 0 to 255 range that Color.FromArgb accepts. Red 255, green 155 and blue 0 give an
        ' orange fill, the only non-grey background among the texte labels, against the dark grey
        ' 50,50,50 of fenetre7.
        Me.texte9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(0, Byte), Integer))
        ' Arial 9 point bold, with 9.0! as a Single literal and a GDI character set of 0. The same
        ' font is repeated in the block of each texte and bouton label, so a change of style must
        ' be made in every one of those blocks.
        Me.texte9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.texte9.ForeColor = System.Drawing.Color.Black
        ' At (445,135) the label sits 6 pixels right of and 6 below the (439,129) origin of
        ' fenetre7, and it ends at (539,150), inside the frame's (575,155) corner. Each texte and
        ' bouton label in this group likewise falls inside the rectangle of one fenetre frame in
        ' the same coordinate space, so moving a frame means moving its label by the same amount.
        Me.texte9.Location = New System.Drawing.Point(445, 135)
        Me.texte9.Name = "texte9"
        ' AutoSize is True, so this 94 by 15 size is recomputed from the text and font, and
        ' editing the text changes the width.
        Me.texte9.Size = New System.Drawing.Size(94, 15)
        ' TabIndex values run from 13 here down to 0 for fenetre1 in the order the blocks appear,
        ' skipping 2 and 1.
        Me.texte9.TabIndex = 13
        Me.texte9.Text = "Texte selection"
        '
        'fenetre7
        '
        Me.fenetre7.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        ' Fixed3D draws a three-dimensional border within the frame's bounds, while the dark 50
        ' grey fill contrasts with the orange of texte9.
        Me.fenetre7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.fenetre7.Location = New System.Drawing.Point(439, 129)
        Me.fenetre7.Name = "fenetre7"
        Me.fenetre7.Size = New System.Drawing.Size(136, 26)
        Me.fenetre7.TabIndex = 12
        ' TabStop False keeps the frames out of keyboard tab navigation even though they carry a
        ' TabIndex. fenetre5 at the top receives this same setting and nothing else in this
        ' method.
        Me.fenetre7.TabStop = False
        '
        'texte3
        '
        Me.texte3.AutoSize = True
        ' The 75,75,75 grey equals the BackColor of fenetre4, the frame around this label, so the
        ' label's background blends into its frame. The same matching holds for texte2 on
        ' fenetre2, texte1 on fenetre1, bouton1 on fenetre8 and bouton2 on fenetre3, but not for
        ' texte9.
        Me.texte3.BackColor = System.Drawing.Color.FromArgb(CType(CType(75, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(75, Byte), Integer))
        Me.texte3.Cursor = System.Windows.Forms.Cursors.Default
        Me.texte3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' Light grey text with 216 on each channel, on the 75 grey background.
        Me.texte3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(216, Byte), Integer))
        ' At (124,392) with size 129 by 15, the label ends at (253,407), inside fenetre4, which
        ' spans (121,387) to (257,413).
        Me.texte3.Location = New System.Drawing.Point(124, 392)
        Me.texte3.Name = "texte3"
        Me.texte3.Size = New System.Drawing.Size(129, 15)
        Me.texte3.TabIndex = 11
        ' Because AutoSize follows the text, the trailing spaces widen the label to 129 pixels,
        ' close to the 136-pixel width of fenetre4. Removing them would shrink the grey background
        ' strip to the width of the word alone.
        Me.texte3.Text = "Texte                              "
        '
        'fenetre4
        '
        Me.fenetre4.BackColor = System.Drawing.Color.FromArgb(CType(CType(75, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(75, Byte), Integer))
        Me.fenetre4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.fenetre4.Cursor = System.Windows.Forms.Cursors.Default
        ' fenetre4 is 136 by 26, the same size as fenetre7, so the frames around texte3 and texte9
        ' match in size.
        Me.fenetre4.Location = New System.Drawing.Point(121, 387)
        Me.fenetre4.Name = "fenetre4"
        Me.fenetre4.Size = New System.Drawing.Size(136, 26)
        Me.fenetre4.TabIndex = 10
        Me.fenetre4.TabStop = False
        '
        'bouton2
        '
        Me.bouton2.AutoSize = True
        ' The background grey of 100 equals that of fenetre3, the frame that surrounds this label.
        Me.bouton2.BackColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.bouton2.Cursor = System.Windows.Forms.Cursors.Default
        Me.bouton2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bouton2.ForeColor = System.Drawing.Color.White
        ' At (129,301) with size 47 by 15, the label ends at (176,316), inside fenetre3, which
        ' spans (117,295) to (193,321).
        Me.bouton2.Location = New System.Drawing.Point(129, 301)
        Me.bouton2.Name = "bouton2"
        Me.bouton2.Size = New System.Drawing.Size(47, 15)
        Me.bouton2.TabIndex = 9
        Me.bouton2.Text = "Bouton"
        '
        'bouton1
        '
        Me.bouton1.AutoSize = True
        ' The 75 grey matches fenetre8. Its rectangle, (684,129) to (805,155), holds this label,
        ' which ends at (801,150) given its 113 by 15 size.
        Me.bouton1.BackColor = System.Drawing.Color.FromArgb(CType(CType(75, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(75, Byte), Integer))
        Me.bouton1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bouton1.ForeColor = System.Drawing.Color.White
        Me.bouton1.Location = New System.Drawing.Point(688, 135)
        Me.bouton1.Name = "bouton1"
        Me.bouton1.Size = New System.Drawing.Size(113, 15)
        Me.bouton1.TabIndex = 8
        Me.bouton1.Text = "Bouton sans focus"
        '
        'fenetre3
        '
        Me.fenetre3.BackColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.fenetre3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.fenetre3.Cursor = System.Windows.Forms.Cursors.Default
        ' At 76 pixels wide, fenetre3 leaves 12 pixels left of bouton2 (129 minus 117) and 17 to
        ' its right (193 minus 176). Lengthening the bouton2 text means widening this frame.
        Me.fenetre3.Location = New System.Drawing.Point(117, 295)
        Me.fenetre3.Name = "fenetre3"
        Me.fenetre3.Size = New System.Drawing.Size(76, 26)
        Me.fenetre3.TabIndex = 7
        Me.fenetre3.TabStop = False
        '
        'texte2
        '
        Me.texte2.AutoSize = True
        ' The 90 grey matches fenetre2, the large frame from (99,232) to (614,637). This label
        ' sits inside it near its top-left corner, at (118,249).
        Me.texte2.BackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(90, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.texte2.Cursor = System.Windows.Forms.Cursors.Default
        Me.texte2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.texte2.ForeColor = System.Drawing.Color.White
        Me.texte2.Location = New System.Drawing.Point(118, 249)
        Me.texte2.Name = "texte2"
        Me.texte2.Size = New System.Drawing.Size(84, 15)
        Me.texte2.TabIndex = 6
        Me.texte2.Text = "Label Fenetre"
        '
        'fenetre8
        '
        Me.fenetre8.BackColor = System.Drawing.Color.FromArgb(CType(CType(75, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(75, Byte), Integer))
        Me.fenetre8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        ' At 121 pixels wide, 15 narrower than fenetre4 and fenetre7, fenetre8 leaves exactly 4
        ' pixels on each side of bouton1 (688 minus 684 and 805 minus 801).
        Me.fenetre8.Location = New System.Drawing.Point(684, 129)
        Me.fenetre8.Name = "fenetre8"
        Me.fenetre8.Size = New System.Drawing.Size(121, 26)
        Me.fenetre8.TabIndex = 5
        Me.fenetre8.TabStop = False
        '
        'texte1
        '
        Me.texte1.AutoSize = True
        ' The 65 grey matches fenetre1, the large frame that holds this label at (436,34), 27
        ' pixels right of and 17 below the frame's (409,17) origin.
        Me.texte1.BackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(65, Byte), Integer))
        Me.texte1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.texte1.ForeColor = System.Drawing.Color.White
        Me.texte1.Location = New System.Drawing.Point(436, 34)
        Me.texte1.Name = "texte1"
        Me.texte1.Size = New System.Drawing.Size(150, 15)
        Me.texte1.TabIndex = 4
        Me.texte1.Text = "Label Fenetre sans focus"
        '
        'fenetre2
        '
        Me.fenetre2.BackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(90, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.fenetre2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.fenetre2.Cursor = System.Windows.Forms.Cursors.Default
        Me.fenetre2.Location = New System.Drawing.Point(99, 232)
        Me.fenetre2.Name = "fenetre2"
        ' fenetre2, from (99,232) to (614,637), encloses fenetre3, fenetre4, texte2, texte3 and
        ' bouton2. fenetre1 likewise encloses fenetre7, fenetre8, texte1, texte9 and bouton1.
        Me.fenetre2.Size = New System.Drawing.Size(515, 405)
        Me.fenetre2.TabIndex = 3
        Me.fenetre2.TabStop = False
        '
        'fenetre1
        '
        Me.fenetre1.BackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(65, Byte), Integer))
        Me.fenetre1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.fenetre1.Cursor = System.Windows.Forms.Cursors.Default
        Me.fenetre1.Location = New System.Drawing.Point(409, 17)
        Me.fenetre1.Name = "fenetre1"
        ' fenetre1 and fenetre2 share the size 515 by 405. fenetre1 spans (409,17) to (924,422),
        ' so in one coordinate space the two large frames overlap from x 409 to 614 and from y 232
        ' to 422.
        Me.fenetre1.Size = New System.Drawing.Size(515, 405)
        Me.fenetre1.TabIndex = 0
        Me.fenetre1.TabStop = False
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.Panel1)
        ' TabPage7 receives Panel1 as its one child here, and Panel1 receives RichTextBox3, so the
        ' text sits two containers deep. The 976 by 680 page leaves Panel1, at (12,13) with size
        ' 947 by 652, a margin of 17 on the right and 15 at the bottom.
        Me.TabPage7.Location = New System.Drawing.Point(4, 24)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(976, 680)
        Me.TabPage7.TabIndex = 8
        Me.TabPage7.Text = "Aide"
        ' UseVisualStyleBackColor lets the page paint the visual-style background instead of a
        ' plain BackColor.
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.RichTextBox3)
        ' Inside the FixedSingle border, RichTextBox3 at (3,3) with size 937 by 642 ends at
        ' (940,645). That leaves 7 pixels to the right and below within the 947 by 652 panel.
        Me.Panel1.Location = New System.Drawing.Point(12, 13)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(947, 652)
        Me.Panel1.TabIndex = 0
        '
        'RichTextBox3
        '
        Me.RichTextBox3.BackColor = System.Drawing.Color.White
        Me.RichTextBox3.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox3.ForeColor = System.Drawing.Color.Black
        Me.RichTextBox3.Location = New System.Drawing.Point(3, 3)
        Me.RichTextBox3.Name = "RichTextBox3"
        ' ReadOnly stops the user from editing the text, while selection and copying still work.
        Me.RichTextBox3.ReadOnly = True
        Me.RichTextBox3.Size = New System.Drawing.Size(937, 642)
        Me.RichTextBox3.TabIndex = 0
        ' The text is read from the form's resources under the key "RichTextBox3.Text" rather than
        ' written inline. Renaming that resource entry without updating this key would break the
        ' lookup.
        Me.RichTextBox3.Text = resources.GetString("RichTextBox3.Text")
        '
        'FontDialog1
        '
        Me.FontDialog1.MaxSize = 40
        ' The dialog offers point sizes from 1 to 40, the same range as the Minimum and Maximum of
        ' the tb2font07 and tb3font07 track bars below. A size chosen in either place therefore
        ' fits the other, provided both ranges are changed together.
        Me.FontDialog1.MinSize = 1
        '
        'FolderBrowserDialog1
        '
        Me.FolderBrowserDialog1.Description = "Dossier ""Resource""        Exemple :       C:\Program Files\Steam\SteamApps\VOTRE_CO" & _
            "MPTE\counter-strike source\cstrike\resource"
        ' The doubled quotes in the description produce literal quote marks, and the two parts
        ' joined by & form one string shown above the folder tree. With RootFolder set to
        ' MyComputer, the tree starts at the computer's drives rather than the desktop.
        Me.FolderBrowserDialog1.RootFolder = System.Environment.SpecialFolder.MyComputer
        '
        'Timer2
        '
        Me.Timer2.Enabled = True
        ' Timer2 is enabled with a 150 millisecond interval, so it ticks about six or seven times
        ' a second (1000 / 150 ≈ 6.7) once running. Timer4 receives only a 1000 millisecond
        ' interval here and stays disabled until some code enables it.
        Me.Timer2.Interval = 150
        '
        'Timer3
        '
        Me.Timer3.Enabled = True
        ' Timer3 uses the same enabled 150 millisecond setting as Timer2, but each timer keeps its
        ' own interval, so changing one leaves the other as it is.
        Me.Timer3.Interval = 150
        '
        'Timer4
        '
        Me.Timer4.Interval = 1000
        '
        'bug5
        '
        Me.bug5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' bug5 and bug9 are hidden 18 by 26 labels, never shown while Visible stays False. The
        ' tripled quotes make bug5 hold a leading quote mark followed by 0 0 0 and a space, and
        ' bug9 hold 128 followed by a closing quote.
        Me.bug5.Location = New System.Drawing.Point(263, 83)
        Me.bug5.Name = "bug5"
        Me.bug5.Size = New System.Drawing.Size(18, 26)
        Me.bug5.TabIndex = 31
        ' Placed end to end, the bug5 and bug9 texts read "0 0 0 128" in quotes. Those four
        ' numbers match the black 0,0,0 fill of bug7 and the initial 128 of bug3, and the trailing
        ' space in bug5 separates the third number from the fourth.
        Me.bug5.Text = """0 0 0 "
        Me.bug5.Visible = False
        '
        'bug9
        '
        Me.bug9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bug9.Location = New System.Drawing.Point(263, 102)
        Me.bug9.Name = "bug9"
        Me.bug9.Size = New System.Drawing.Size(18, 26)
        Me.bug9.TabIndex = 30
        ' bug9 carries only the last number and the closing quote, pairing with bug5 the way bug11
        ' pairs with bug10.
        Me.bug9.Text = "128"""
        Me.bug9.Visible = False
        '
        'bug7
        '
        Me.bug7.BackColor = System.Drawing.Color.Black
        ' bug7 is filled black with a Fixed3D border, the colour that its companion text in bug5
        ' spells as 0 0 0.
        Me.bug7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.bug7.Location = New System.Drawing.Point(0, 0)
        Me.bug7.Name = "bug7"
        Me.bug7.Size = New System.Drawing.Size(58, 49)
        Me.bug7.TabIndex = 29
        Me.bug7.TabStop = False
        '
        'bug
        '
        Me.bug.AutoSize = True
        ' bug (at y 112) and bug4 (at y 54) both read Opacité and are 58 pixels apart. That is the
        ' same step as between bug3 and bug6 (83 and 25), bug1 and bug2 (79 and 21), and bug9 and
        ' bug11 (102 and 44), so the lower row repeats the upper one 58 pixels further down.
        Me.bug.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bug.Location = New System.Drawing.Point(155, 112)
        Me.bug.Name = "bug"
        Me.bug.Size = New System.Drawing.Size(55, 16)
        Me.bug.TabIndex = 28
        Me.bug.Text = "Opacité"
        '
        'bug3
        '
        Me.bug3.BackColor = System.Drawing.Color.White
        Me.bug3.Location = New System.Drawing.Point(105, 83)
        ' Maximum 255 is assigned before Value 128. A TrackBar's default range is 0 to 10, and
        ' outside initialization it rejects an out-of-range Value with an exception, so assigning
        ' the value first would fail.
        Me.bug3.Maximum = 255
        Me.bug3.Name = "bug3"
        Me.bug3.Size = New System.Drawing.Size(156, 45)
        Me.bug3.TabIndex = 27
        ' Value 128, about half of 255, is the starting level that bug9 repeats as 128.
        Me.bug3.Value = 128
        '
        'bug1
        '
        Me.bug1.Location = New System.Drawing.Point(6, 79)
        Me.bug1.Name = "bug1"
        Me.bug1.Size = New System.Drawing.Size(92, 49)
        Me.bug1.TabIndex = 26
        Me.bug1.Text = "Arrière - plan"
        Me.bug1.UseVisualStyleBackColor = True
        '
        'bug10
        '
        Me.bug10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bug10.Location = New System.Drawing.Point(263, 25)
        Me.bug10.Name = "bug10"
        Me.bug10.Size = New System.Drawing.Size(18, 26)
        Me.bug10.TabIndex = 25
        ' bug10 and bug11 mirror bug5 and bug9 for the upper row. End to end they read "255 255
        ' 255 255" in quotes, matching the white fill of bug8 and the 255 value of bug6.
        Me.bug10.Text = """255 255 255 "
        Me.bug10.Visible = False
        '
        'bug11
        '
        Me.bug11.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bug11.Location = New System.Drawing.Point(263, 44)
        Me.bug11.Name = "bug11"
        Me.bug11.Size = New System.Drawing.Size(18, 26)
        Me.bug11.TabIndex = 24
        Me.bug11.Text = "255"""
        Me.bug11.Visible = False
        '
        'bug8
        '
        Me.bug8.BackColor = System.Drawing.Color.White
        ' bug8 is filled white, the colour bug10 spells as 255 255 255. At (287,21) it sits to the
        ' right of bug6, which spans x 105 to 261, and of the hidden labels at x 263.
        Me.bug8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.bug8.Location = New System.Drawing.Point(287, 21)
        Me.bug8.Name = "bug8"
        Me.bug8.Size = New System.Drawing.Size(58, 49)
        Me.bug8.TabIndex = 23
        Me.bug8.TabStop = False
        '
        'bug4
        '
        Me.bug4.AutoSize = True
        Me.bug4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bug4.Location = New System.Drawing.Point(155, 54)
        Me.bug4.Name = "bug4"
        Me.bug4.Size = New System.Drawing.Size(55, 16)
        Me.bug4.TabIndex = 22
        Me.bug4.Text = "Opacité"
        '
        'bug6
        '
        Me.bug6.BackColor = System.Drawing.Color.White
        Me.bug6.Location = New System.Drawing.Point(105, 25)
        Me.bug6.Maximum = 255
        Me.bug6.Name = "bug6"
        Me.bug6.Size = New System.Drawing.Size(156, 45)
        Me.bug6.TabIndex = 21
        ' Maximum 255 again precedes Value 255, so the starting value stays inside the range at
        ' each step.
        Me.bug6.Value = 255
        '
        'bug2
        '
        Me.bug2.Location = New System.Drawing.Point(6, 21)
        Me.bug2.Name = "bug2"
        Me.bug2.Size = New System.Drawing.Size(92, 49)
        Me.bug2.TabIndex = 20
        Me.bug2.Text = "Premier plan"
        Me.bug2.UseVisualStyleBackColor = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'tb2font07
        '
        Me.tb2font07.BackColor = System.Drawing.Color.White
        Me.tb2font07.Location = New System.Drawing.Point(119, 107)
        ' Maximum 40 is set before Minimum 1 and Value 16, so each step stays valid from the
        ' default 0 to 10 range. Assigned first, 16 would exceed the default maximum of 10.
        Me.tb2font07.Maximum = 40
        Me.tb2font07.Minimum = 1
        Me.tb2font07.Name = "tb2font07"
        Me.tb2font07.Size = New System.Drawing.Size(103, 45)
        Me.tb2font07.TabIndex = 82
        Me.tb2font07.Value = 16
        '
        'tb3font07
        '
        Me.tb3font07.BackColor = System.Drawing.Color.White
        Me.tb3font07.Location = New System.Drawing.Point(119, 115)
        Me.tb3font07.Maximum = 40
        Me.tb3font07.Minimum = 1
        Me.tb3font07.Name = "tb3font07"
        Me.tb3font07.Size = New System.Drawing.Size(103, 45)
        Me.tb3font07.TabIndex = 83
        ' tb3font07 starts at 10 and tb2font07 at 16, both within 1 to 40. The two bars share x
        ' 119, are each 103 by 45, and sit only 8 pixels apart vertically, at y 107 and y 115.
        Me.tb3font07.Value = 10
        '
        'langue_tf
        '
        Me.langue_tf.Location = New System.Drawing.Point(505, 329)
        Me.langue_tf.Name = "langue_tf"
        Me.langue_tf.Size = New System.Drawing.Size(22, 22)
        Me.langue_tf.TabIndex = 208
        ' langue_tf starts with the text "fr" and is hidden, so code can read the value without it
        ' being shown.
        Me.langue_tf.Text = "fr"
        Me.langue_tf.Visible = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        ' With AutoScaleMode Font and base dimensions of 6 by 13, the form scales its controls by
        ' the ratio of the current font's dimensions to these. For example, a font measuring 7.5
        ' by 16.25 scales positions and sizes by 1.25.
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DodgerBlue
        ' A 1008 by 732 client area inside the fixed 1024 by 768 outer size leaves 16 pixels
        ' across and 36 down for the borders and title bar.
        Me.ClientSize = New System.Drawing.Size(1008, 732)
        Me.Controls.Add(Me.TabControl1)
        ' The icon is read from the form's resources under "$this.Icon" and cast to Icon, and the
        ' cast throws if that entry holds an object of another type.
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        ' Maximum and minimum size are both 1024 by 768, and MaximizeBox is off, so the window
        ' cannot be resized or maximized. A layout that needs more room must change these two
        ' sizes and ClientSize together.
        Me.MaximumSize = New System.Drawing.Size(1024, 768)
        Me.MinimumSize = New System.Drawing.Size(1024, 768)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "VGUI Generator  - Sans titre"
        ' From here on, containers resume layout and controls end their initialization, after all
        ' the property values above are set. ResumeLayout(False) re-enables layout logic without
        ' running a pass, and a following PerformLayout runs one pass for that container at that
        ' point.
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        ' CType to ISupportInitialize requires the named control to implement that interface, or
        ' the cast throws InvalidCastException at run time. EndInit lets such a control apply work
        ' it held back while initializing.
        CType(Me.lauchcss, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox22.ResumeLayout(False)
        Me.GroupBox22.PerformLayout()
        CType(Me.meopacity, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.francais, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.anglais, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox21.ResumeLayout(False)
        Me.GroupBox21.PerformLayout()
        CType(Me.about, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage1.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar17, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        CType(Me.PictureBox49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar48, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        CType(Me.PictureBox36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar35, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar21, System.ComponentModel.ISupportInitialize).EndInit()
        ' Each GroupBox is followed by EndInit calls for PictureBox and TrackBar controls with
        ' matching numbers, such as PictureBox3 with TrackBar3. A control that enters BeginInit
        ' needs its matching EndInit line in this sequence.
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        CType(Me.PictureBox53, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar53, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar52, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        CType(Me.PictureBox30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar23, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox17.PerformLayout()
        CType(Me.PictureBox66, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar66, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox65, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar65, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox64, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar64, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox62, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar62, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox63, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar63, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox16.PerformLayout()
        CType(Me.PictureBox61, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar61, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox60, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar60, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        CType(Me.PictureBox57, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar57, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox56, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar56, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox55, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar55, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox54, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar54, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        CType(Me.PictureBox43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar37, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        CType(Me.PictureBox47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar44, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage5.ResumeLayout(False)
        Me.GroupBox20.ResumeLayout(False)
        Me.GroupBox20.PerformLayout()
        CType(Me.PictureBox75, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar75, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox74, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar74, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox19.PerformLayout()
        CType(Me.PictureBox73, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar73, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox72, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar72, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox71, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar71, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox18.PerformLayout()
        CType(Me.PictureBox70, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar70, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox69, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar69, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox68, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar68, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox67, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar67, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        CType(Me.PictureBox59, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar59, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox58, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar58, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        CType(Me.PictureBox51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar50, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        CType(Me.PictureBox34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar31, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage8.ResumeLayout(False)
        Me.GroupBox24.ResumeLayout(False)
        Me.GroupBox24.PerformLayout()
        Me.GroupBox23.ResumeLayout(False)
        Me.GroupBox23.PerformLayout()
        Me.TabPage9.ResumeLayout(False)
        Me.TabPage9.PerformLayout()
        ' fenetre1 to fenetre5, fenetre7 and fenetre8, configured at the top of this method, end
        ' their initialization here, after TabPage9 resumes and lays out.
        CType(Me.fenetre21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fenetre23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fenetre22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fenetre20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fenetre16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fenetre14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fenetre15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fenetre12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fenetre13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fenetre11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fenetre10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fenetre9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fenetre5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fenetre7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fenetre4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fenetre3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fenetre8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fenetre2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fenetre1, System.ComponentModel.ISupportInitialize).EndInit()
        ' TabPage7 and then Panel1 resume without a PerformLayout call, so their layout runs on
        ' the next layout event.
        Me.TabPage7.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        ' bug3 and bug6 close with values 128 and 255, both within their 0 to 255 range, so ending
        ' their initialization raises no range error.
        CType(Me.bug7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bug3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bug8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bug6, System.ComponentModel.ISupportInitialize).EndInit()
        ' tb2font07 and tb3font07 close with values 16 and 10, both inside their 1 to 40 range.
        CType(Me.tb2font07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tb3font07, System.ComponentModel.ISupportInitialize).EndInit()
        ' The form itself resumes last, after the containers above, with no forced pass, so its
        ' layout runs when it is next laid out, for example when first shown.
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
